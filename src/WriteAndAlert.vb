Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.FileSystem
Imports Microsoft.VisualBasic.Compatibility
Imports System.Web
Imports System.Web.Mail

Module WriteAndAlert

	''' <summary>
	''' Appends one row for the external load list to the day's ExtLoad.csv, writing the column
	''' header first when the file does not exist yet. Every column is right-aligned to a fixed
	''' width so rows line up under the header.
	''' </summary>
	Public Sub WriteDataExtload(ByVal ExtLoad As edu.bellanex.calveto.aloha.loadListType)
		Dim j As Integer
		Dim CurrentDir As String
		Dim msg As String = ""
		Dim Day As Integer
		Dim FName As String
		Dim MyFile As String
		Dim DirName As String
		Dim FilePathName As String
		Dim MonthNum As Integer
		Dim str1 As String
		Dim MonthName As String

        Dim System1Time As Integer

		'Fetch current system date and time
		System1Time = Year(Now)
		MonthNum = Month(Now)
		MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
		Day = Microsoft.VisualBasic.Day(Now)

		'current directory
		CurrentDir = CurDir
		' The day folder is the year, then the abbreviated month name joined directly to the
		' unpadded day number, so day 7 ends in "7", not "07".
		DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
		' Dir returns an empty string when nothing matches, so an empty result means the day
		' folder is missing and must be created.
		MyFile = Dir(DirName, vbDirectory)
		If MyFile = "" Then
			MkDir(DirName)
			' The current directory changes only on the call that creates the folder. Later calls
			' on the same day leave it where it is.
			ChDir(DirName)
		End If

		'directory has been created and enterred, now write file
		FName = "ExtLoad.csv"

		'specify the full path with the  file name
		FilePathName = DirName & "\" & FName

		'first check if the file exists 
		MyFile = Dir(FilePathName, vbDirectory)

		'is not exists, then prepare the header first. then append the lines
		If MyFile = "" Then

			' The first column title is 13 spaces plus 13 characters, 26 in all, which matches the
			' leading space plus the 25-wide time column of each data row.
			msg = "             Date and Time  Unix Seconds Micro-Seconds           Load Name Port             Bus           Error Current Current Limit Switch Deadface Breaker"
			' This loop adds 15 more groups, so the header has 16 load groups, matching the data
			' loop over entries 0 to 15.
			For j = 0 To 14
				msg = msg & "           Load Name" & " Port" & "             Bus" & "           Error" & " Current" & " Current Limit" & " Switch" & " Deadface" & " Breaker"
			Next j

			' The header ends with a line break and the data row is appended to the same string,
			' so both go out in one PrintLine.
			msg = msg & vbCrLf

		End If
		'file has been created already; now prepare the data lines and append to the file
		str1 = "           " & ExtUTCTime
		' Right keeps only the last n characters, so a value longer than the column loses its
		' leading characters instead of widening the row.
		msg = msg & " " & Right(str1, 25)
		str1 = "           " & ExtLoad.tsecs
		msg = msg & " " & Right(str1, 13)
		str1 = "           " & ExtLoad.tusecs
		msg = msg & " " & Right(str1, 13)
		' Reads entries 0 to 15, so data must hold at least 16 loads.
		For j = 0 To 15
			str1 = "                       " & ExtLoad.data(j).name
			msg = msg & " " & Right(str1, 19)
			str1 = "           " & ExtLoad.data(j).port
			msg = msg & " " & Right(str1, 4)
			str1 = "           " & ExtLoad.data(j).bus
			msg = msg & " " & Right(str1, 15)
			' An empty error string is written as "n/a" so the column is never blank.
			If ExtLoad.data(j).error = "" Then
				str1 = "                  n/a"
				msg = msg & " " & Right(str1, 15)
			Else
				str1 = "                  " & ExtLoad.data(j).error
				msg = msg & " " & Right(str1, 15)
			End If
			str1 = "                " & ExtLoad.data(j).current
			msg = msg & " " & Right(str1, 7)
			str1 = "                " & ExtLoad.data(j).current_limit
			msg = msg & " " & Right(str1, 13)
			str1 = "                " & ExtLoad.data(j).switch
			msg = msg & " " & Right(str1, 6)
			str1 = "                " & ExtLoad.data(j).deadface
			msg = msg & " " & Right(str1, 8)
			str1 = "                " & ExtLoad.data(j).breaker
			msg = msg & " " & Right(str1, 7)
		Next j

		' Each writer uses its own file number (10 to 18), and the file is opened and closed
		' within the call, so no handle stays open between rows.
		FileOpen(10, FilePathName, OpenMode.Append)
		PrintLine(10, msg)
		FileClose(10)


	End Sub

	''' <summary>
	''' Same layout as WriteDataExtload, but with IntUTCTime, IntLoad.csv and file number 11.
	''' </summary>
	Public Sub WriteDataIntload(ByVal IntLoad As edu.bellanex.calveto.aloha.loadListType)
		Dim k As Integer
		Dim CurrentDir As String
		Dim msg As String = ""
		Dim Day As Integer
		Dim FName As String
		Dim MyFile As String
		Dim DirName As String
		Dim FilePathName As String
		Dim MonthNum As Integer
		Dim str1 As String
		Dim MonthName As String

        Dim System1Time As Integer

		'Fetch current system date and time
		System1Time = Year(Now)
		MonthNum = Month(Now)
		MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
		Day = Microsoft.VisualBasic.Day(Now)

		'current directory
		CurrentDir = CurDir
		DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
		MyFile = Dir(DirName, vbDirectory)
		If MyFile = "" Then
			MkDir(DirName)
			ChDir(DirName)
		End If

		'directory has been created and enterred, now write file
		FName = "IntLoad.csv"

		'specify the full path with the  file name
		FilePathName = DirName & "\" & FName

		'first check if the file exists 
		MyFile = Dir(FilePathName, vbDirectory)

		'is not exists, then prepare the header first. then append the lines
		If MyFile = "" Then

            msg = "             Date and Time  Unix Seconds Micro-Seconds           Load Name Port             Bus           Error Current Current Limit Switch Deadface Breaker"

			' 1 group in the first header line plus 15 here gives 16, matching the data loop over
			' 0 to 15.
			For k = 0 To 14
				msg = msg & "           Load Name" & " Port" & "             Bus" & "           Error" & " Current" & " Current Limit" & " Switch" & " Deadface" & " Breaker"
			Next k

			msg = msg & vbCrLf

		End If
		'file has been created already; now prepare the data lines and append to the file
		str1 = "           " & IntUTCTime
		msg = msg & " " & Right(str1, 25)
		str1 = "           " & IntLoad.tsecs
		msg = msg & " " & Right(str1, 13)
		str1 = "           " & IntLoad.tusecs
		msg = msg & " " & Right(str1, 13)
		For k = 0 To 15
			str1 = "                       " & IntLoad.data(k).name
			msg = msg & " " & Right(str1, 19)
			str1 = "           " & IntLoad.data(k).port
			msg = msg & " " & Right(str1, 4)
			str1 = "           " & IntLoad.data(k).bus
			msg = msg & " " & Right(str1, 15)
			If IntLoad.data(k).error = "" Then
				str1 = "                  n/a"
				msg = msg & " " & Right(str1, 15)
			Else
				str1 = "                  " & IntLoad.data(k).error
				msg = msg & " " & Right(str1, 15)
			End If
			str1 = "                " & IntLoad.data(k).current
			msg = msg & " " & Right(str1, 7)
			str1 = "                " & IntLoad.data(k).current_limit
			msg = msg & " " & Right(str1, 13)
			str1 = "                " & IntLoad.data(k).switch
			msg = msg & " " & Right(str1, 6)
			str1 = "                " & IntLoad.data(k).deadface
			msg = msg & " " & Right(str1, 8)
			str1 = "                " & IntLoad.data(k).breaker
			msg = msg & " " & Right(str1, 7)
		Next k

		FileOpen(11, FilePathName, OpenMode.Append)
		PrintLine(11, msg)
		FileClose(11)


	End Sub

	''' <summary>
	''' Appends one bus row to Bus.csv, with three columns per bus.
	''' </summary>
	Public Sub WriteDataBus(ByVal Bus As edu.bellanex.calveto.aloha.busListType)
		Dim l As Integer
		Dim CurrentDir As String
		Dim msg As String = ""
		Dim Day As Integer
		Dim FName As String
		Dim MyFile As String
		Dim DirName As String
		Dim FilePathName As String
		Dim MonthNum As Integer
		Dim str1 As String
		Dim MonthName As String

        Dim System1Time As Integer

		'Fetch current system date and time
		System1Time = Year(Now)
		MonthNum = Month(Now)
		MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
		Day = Microsoft.VisualBasic.Day(Now)

		'current directory
		CurrentDir = CurDir
		DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
		MyFile = Dir(DirName, vbDirectory)
		If MyFile = "" Then
			MkDir(DirName)
			ChDir(DirName)
		End If

		'directory has been created and enterred, now write file
		FName = "Bus.csv"

		'specify the full path with the  file name
		FilePathName = DirName & "\" & FName

		'first check if the file exists 
		MyFile = Dir(FilePathName, vbDirectory)

		'is not exists, then prepare the header first. then append the lines
		If MyFile = "" Then

			msg = "             Date and Time  Unix Seconds Micro-Seconds       Bus Name Voltage Current"

			' 1 header group plus 5 here gives 6, matching the data loop over entries 0 to 5.
			For l = 0 To 4
				msg = msg & "       Bus Name" & " Voltage" & " Current"
			Next l

			msg = msg & vbCrLf

		End If
		'file has been created already; now prepare the data lines and append to the file
		str1 = "           " & BusUTCTime
		msg = msg & " " & Right(str1, 25)
		str1 = "           " & Bus.tsecs
		msg = msg & " " & Right(str1, 13)
		str1 = "           " & Bus.tusecs
		msg = msg & " " & Right(str1, 13)
		' Bus.data must hold at least 6 entries.
		For l = 0 To 5
			str1 = "           " & Bus.data(l).name
			msg = msg & " " & Right(str1, 14)
			str1 = "           " & Bus.data(l).voltage
			msg = msg & " " & Right(str1, 7)
			str1 = "           " & Bus.data(l).current
			msg = msg & " " & Right(str1, 7)
		Next l

		FileOpen(12, FilePathName, OpenMode.Append)
		PrintLine(12, msg)
		FileClose(12)


	End Sub

	''' <summary>
	''' Appends one sensor row to Sensor.csv, pairing each raw value with its filtered value.
	''' </summary>
	Public Sub WriteDataSensor(ByVal Sensor As edu.bellanex.calveto.aloha.sensorListType)
		Dim am As Integer
		Dim CurrentDir As String
		Dim msg As String = ""
		Dim Day As Integer
		Dim FName As String
		Dim MyFile As String
		Dim DirName As String
		Dim FilePathName As String
		Dim MonthNum As Integer
		Dim str1 As String
		Dim MonthName As String

        Dim System1Time As Integer

		'Fetch current system date and time
		System1Time = Year(Now)
		MonthNum = Month(Now)
		MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
		Day = Microsoft.VisualBasic.Day(Now)

		'current directory
		CurrentDir = CurDir
		DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
		MyFile = Dir(DirName, vbDirectory)
		If MyFile = "" Then
			MkDir(DirName)
			ChDir(DirName)
		End If

		'directory has been created and enterred, now write file
		FName = "Sensor.csv"

		'specify the full path with the  file name
		FilePathName = DirName & "\" & FName

		'first check if the file exists 
		MyFile = Dir(FilePathName, vbDirectory)

		'is not exists, then prepare the header first. then append the lines
		If MyFile = "" Then

			msg = "             Date and Time  Unix Seconds Micro-Seconds       Sensor Name              Value     Filtered Value          Unit"
            ' Running to sensornum - 2 adds sensornum - 1 groups after the first, so the header
            ' has sensornum groups. For example, 10 sensors give 1 + 9 = 10 groups.
            For am = 0 To sensornum - 2
                msg = msg & "       Sensor Name" & "              Value" & "     Filtered Value" & "          Unit"
			Next am

			msg = msg & vbCrLf

		End If
		'file has been created already; now prepare the data lines and append to the file
		str1 = "           " & SensorUTCTime
		msg = msg & " " & Right(str1, 25)
		str1 = "           " & Sensor.tsecs
		msg = msg & " " & Right(str1, 13)
		str1 = "           " & Sensor.tusecs
		msg = msg & " " & Right(str1, 13)

        ' Both Sensor.data and FilteredSensors must hold at least sensornum entries, and each
        ' index must refer to the same sensor in both.
        For am = 0 To sensornum - 1
            str1 = "           " & Sensor.data(am).name
            msg = msg & " " & Right(str1, 17)
            str1 = "                        " & Sensor.data(am).value
            msg = msg & " " & Right(str1, 18)
            str1 = "                        " & FilteredSensors(am).SensorValue
            msg = msg & " " & Right(str1, 18)
            str1 = "           " & Sensor.data(am).units
            msg = msg & " " & Right(str1, 13)
        Next am

		FileOpen(13, FilePathName, OpenMode.Append)
		PrintLine(13, msg)
		FileClose(13)


	End Sub

	''' <summary>
	''' Writes the converter fields separated by single spaces, with no header and no fixed widths.
	''' Each row starts with a space.
	''' </summary>
	Public Sub WriteDataMVConverter(ByVal MVConverter As edu.bellanex.calveto.aloha.mvType)
		Dim pk As Integer
		Dim CurrentDir As String
		Dim msg As String = ""
		Dim Day As Integer
		Dim FName As String
		Dim MyFile As String
		Dim DirName As String
		Dim MonthNum As Integer
		Dim MonthName As String

        Dim System1Time As Integer

		'Fetch current system date and time
		System1Time = Year(Now)
		MonthNum = Month(Now)
		MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
		Day = Microsoft.VisualBasic.Day(Now)

		'current directory
		CurrentDir = CurDir
		DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day

		MyFile = Dir(DirName, vbDirectory)
		If MyFile = "" Then
			MkDir(DirName)
			ChDir(DirName)
		End If

		'directory has been created and enterred, now write file
		FName = "MVConverter.csv"

		msg = msg & " " & MVConverter.tsecs
		msg = msg & " " & MVConverter.tusecs
		msg = msg & " " & MVConverter.current
		msg = msg & " " & MVConverter.voltage
		msg = msg & " " & MVConverter.current_diff
		msg = msg & " " & MVConverter.aworking
		msg = msg & " " & MVConverter.aok
		msg = msg & " " & MVConverter.i400a
		msg = msg & " " & MVConverter.v400a

		' Six stage values are written for side A and six for side B.
		For pk = 0 To 5
			msg = msg & " " & MVConverter.astages(pk)
		Next pk

		msg = msg & " " & MVConverter.bworking
		msg = msg & " " & MVConverter.bok
		msg = msg & " " & MVConverter.i400b
		msg = msg & " " & MVConverter.v400b

		For pk = 0 To 5
			msg = msg & " " & MVConverter.bstages(pk)
		Next pk

		' FName is joined to DirName, so the file is opened in the day folder, not relative to
		' the process's current directory.
		FileOpen(14, DirName & "\" & FName, OpenMode.Append)
		PrintLine(14, msg)
		FileClose(14)

	End Sub

    ''' <summary>
    ''' ShoreTime is supplied by the caller rather than read from a global like the other writers
    ''' use.
    ''' </summary>
    Public Sub WriteDataShorePowerSupply(ByVal ShoreData As edu.bellanex.calveto.aloha.spsType, ByVal ShoreTime As String)
        Dim msg As String = ""
        Dim FName As String
        Dim MyFile As String
        Dim DirName As String
        Dim FilePathName As String
        Dim Day As Integer
        Dim CurrentDir As String
        Dim System1Time As Integer
        Dim MonthName As String
        Dim str1 As String
        Dim MonthNum As Integer


        'Fetch current system date and time
        System1Time = Year(Now)
        MonthNum = Month(Now)
        MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
        Day = Microsoft.VisualBasic.Day(Now)

        'current directory
        CurrentDir = CurDir
        DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
        MyFile = Dir(DirName, vbDirectory)
        If MyFile = "" Then
            MkDir(DirName)
            ChDir(DirName)
        End If

        'directory has been created and entered, now write file
        FName = "ShorePowerSupply.csv"

        'specify the full path with the  file name
        FilePathName = DirName & "\" & FName

        'first check if the file exists 
        MyFile = Dir(FilePathName, vbDirectory)

        'if not exists, then prepare the header first. then append the lines
        If MyFile = "" Then

            ' The title is 26 characters wide, matching the leading space plus the 25-wide time
            ' column.
            msg = "             Date and Time   Status    Current    Voltage    Ramping Time Constant"

            msg = msg & vbCrLf
        End If

        'file has been created already; now prepare the data lines and append to the file
        str1 = "           " & ShoreTime
        msg = msg & " " & Right(str1, 25)
        str1 = "           " & ShoreData.state
        msg = msg & " " & Right(str1, 8)
        str1 = "           " & ShoreData.current
        msg = msg & " " & Right(str1, 10)
        str1 = "           " & ShoreData.voltage
        msg = msg & " " & Right(str1, 10)

        'ramping time constant
        str1 = "                          " & ShoreData.tc
        msg = msg & " " & Right(str1, 24)

        FileOpen(15, FilePathName, OpenMode.Append)
        PrintLine(15, msg)
        FileClose(15)

    End Sub

    ''' <summary>
    ''' Appends the message text exactly as given, with no header or padding. ShowMessage passes its
    ''' numbered block with the separator line.
    ''' </summary>
    Public Sub WriteDataAlertMessages(ByVal myMessage As String)
        Dim msg As String = ""
        Dim FName As String
        Dim MyFile As String
        Dim DirName As String
        Dim FilePathName As String
        Dim Day As Integer
        Dim CurrentDir As String
        Dim System1Time As Integer
        Dim MonthName As String
        Dim MonthNum As Integer


        'Fetch current system date and time
        System1Time = Year(Now)
        MonthNum = Month(Now)
        MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
        Day = Microsoft.VisualBasic.Day(Now)

        'current directory
        CurrentDir = CurDir
        DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
        MyFile = Dir(DirName, vbDirectory)
        If MyFile = "" Then
            MkDir(DirName)
            ChDir(DirName)
        End If

        'directory has been created and entered, now write file
        FName = "AlertMessage.csv"

        'specify the full path with the  file name
        FilePathName = DirName & "\" & FName

        msg = msg & myMessage

        FileOpen(18, FilePathName, OpenMode.Append)
        PrintLine(18, msg)
        FileClose(18)

    End Sub

    ''' <summary>
    ''' Appends one operator event. The time comes from the row's Date field, while seconds and
    ''' microseconds come from the arguments.
    ''' </summary>
    Public Sub WriteDataOperations(ByVal Row As System.Data.DataRow, ByVal mySec As Integer, ByVal myMicrosec As Integer)
        Dim msg As String = ""
        Dim FName As String
        Dim MyFile As String
        Dim DirName As String
        Dim FilePathName As String
        Dim Day As Integer
        Dim CurrentDir As String
        Dim System1Time As Integer
        Dim MonthName As String
        Dim str1 As String
        Dim MonthNum As Integer


        'Fetch current system date and time
        System1Time = Year(Now)
        MonthNum = Month(Now)
        MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
        Day = Microsoft.VisualBasic.Day(Now)

        'current directory
        CurrentDir = CurDir
        DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
        MyFile = Dir(DirName, vbDirectory)
        If MyFile = "" Then
            MkDir(DirName)
            ChDir(DirName)
        End If
        'directory has been created and entered, now write file
        FName = "Event Log.csv"

        'specify the full path with the  file name
        FilePathName = DirName & "\" & FName

        'first check if the file exists
        MyFile = Dir(FilePathName, vbDirectory)

        'if not exists, then prepare the header first. then append the lines
        If MyFile = "" Then
            ' Column titles are spaced to match the fixed widths used below: 25, 13, 13, 24, 17,
            ' 11, 11, 18, 18 and 34.
            msg = "             Date and Time  Unix Seconds Micro-Seconds           Load ID/Bus ID              Type  Old Status  New Status  Old Current Limit  New Current Limit                        Description"
            msg = msg & vbCrLf
        End If

        str1 = "              " & CType(Row.Item("Date"), String)
        msg = msg & " " & Right(str1, 25)
        str1 = "               " & mySec
        msg = msg & " " & Right(str1, 13)
        str1 = "               " & myMicrosec
        msg = msg & " " & Right(str1, 13)
        ' With Option Strict Off, the row items are converted to strings at run time when joined
        ' with "+".
        str1 = "                                  " + Row.Item("Load")
        msg = msg & " " & Right(str1, 24)
        str1 = "           " + Row.Item("Type")
        msg = msg & " " & Right(str1, 17)
        str1 = "           " + Row.Item("Old Status")
        msg = msg & " " & Right(str1, 11)
        str1 = "           " + Row.Item("New Status")
        msg = msg & " " & Right(str1, 11)
        str1 = "                " + Row.Item("Old Current Limit")
        msg = msg & " " & Right(str1, 18)
        str1 = "                " + Row.Item("New Current Limit")
        msg = msg & " " & Right(str1, 18)
        str1 = "                                  " + Row.Item("Description")
        msg = msg & " " & Right(str1, 34)

        FileOpen(16, FilePathName, OpenMode.Append)
        PrintLine(16, msg)
        FileClose(16)

    End Sub

    ''' <summary>
    ''' Appends one state-estimate row. Each value is right-aligned, and its unit is written after
    ''' the column.
    ''' </summary>
    Public Sub WriteDataSE(ByVal SERow As System.Data.DataRow)
        Dim msg As String = ""
        Dim FName As String
        Dim MyFile As String
        Dim DirName As String
        Dim FilePathName As String
        Dim Day As Integer
        Dim CurrentDir As String
        Dim System1Time As Integer
        Dim MonthName As String
        Dim str1 As String
        Dim MonthNum As Integer


        'Fetch current system date and time
        System1Time = Year(Now)
        MonthNum = Month(Now)
        MonthName = Microsoft.VisualBasic.MonthName(MonthNum, True)
        Day = Microsoft.VisualBasic.Day(Now)

        'current directory
        CurrentDir = CurDir
        DirName = BaseDir & "\" & System1Time & "\" & MonthName & Day
        MyFile = Dir(DirName, vbDirectory)
        If MyFile = "" Then
            MkDir(DirName)
            ChDir(DirName)
        End If
        'directory has been created and entered, now write file
        FName = "StateEstimation.csv"

        'specify the full path with the  file name
        FilePathName = DirName & "\" & FName

        'first check if the file exists
        MyFile = Dir(FilePathName, vbDirectory)

        'if not exists, then prepare the header first. then append the lines
        If MyFile = "" Then
            msg = "             Date and Time  Estimated Shore Voltage  Estimated Shore Current  Estimated Science Node Voltage  Estimated Science Node Current"
            msg = msg & vbCrLf
        End If

        str1 = "              " & CType(SERow.Item("Date"), String)
        msg = msg & " " & Right(str1, 25)
        str1 = "                             " + SERow.Item("SESSVoltage")
        ' The " V" and " A" suffixes follow the fixed-width value, so each column is 2 characters
        ' wider than the Right width.
        msg = msg & " " & Right(str1, 22) & " V"
        str1 = "                             " + SERow.Item("SESSCurrent")
        msg = msg & " " & Right(str1, 22) & " A"
        str1 = "                             " + SERow.Item("SESNVoltage")
        msg = msg & " " & Right(str1, 29) & " V"
        str1 = "                             " + SERow.Item("SESNCurrent")
        msg = msg & " " & Right(str1, 29) & " A"


        FileOpen(17, FilePathName, OpenMode.Append)
        PrintLine(17, msg)
        FileClose(17)

    End Sub


    ''' <summary>
    ''' Adds the message to the text already shown in the pop-up, logs it, and brings the window
    ''' forward at a fixed size and position.
    ''' </summary>
    Public Sub ShowMessage(ByVal MsgBody As String)
        Dim temp1 As String = MyMsgBoxForm.DefInstance.Label1.Text
        Dim msgbodyAll As String
        ' The number shown is MessageCount + 1 because the counter is only incremented further
        ' down. The label, the log block and the counter therefore agree.
        Dim ordering As String = "Message #" & MessageCount + 1 & vbCrLf

        ' No line break is added after MsgBody, so the separator starts on its own line only when
        ' the body ends with one.
        ordering = ordering & MsgBody
        ordering = ordering & "===================================================" & vbCrLf
        msgbodyAll = temp1 & ordering

        MyMsgBoxForm.DefInstance.Label2.Text = "You have " & MessageCount + 1 & " new message(s)!"

        MyMsgBoxForm.DefInstance.Text = "New Message"

        ' Label1 accumulates every message shown so far; earlier text is kept in front.
        MyMsgBoxForm.DefInstance.Label1.Text = msgbodyAll
        WriteDataAlertMessages(ordering)
        If (MessageBottom = True) Then
            ' Len(temp1) is where the new block starts, so scrolling to it shows the newest
            ' message from its first line.
            MyMsgBoxForm.DefInstance.Label1.SelectionStart = Len(temp1)
            MyMsgBoxForm.DefInstance.Label1.ScrollToCaret()
        End If

        Dim MyMail As New MailMessage
        MyMail.From = "pmacs-alerts@mail.example"
        MyMail.To = "pmacs-operator@mail.example"
        MyMail.Subject = "PMACS Alert Message"
        MyMail.Body = MsgBody
        MyMail.Priority = MailPriority.High

        MessageCount = MessageCount + 1

        MyMsgBoxForm.DefInstance.Show()
        MyMsgBoxForm.DefInstance.Focus()
        ' Size and position are set after Show, so they override whatever the form had from the
        ' previous display.
        MyMsgBoxForm.DefInstance.Width = 560
        MyMsgBoxForm.DefInstance.Height = 344
        MyMsgBoxForm.DefInstance.WindowState = System.Windows.Forms.FormWindowState.Normal

        MyMsgBoxForm.DefInstance.Left = 360
        MyMsgBoxForm.DefInstance.Top = 364

    End Sub

End Module
