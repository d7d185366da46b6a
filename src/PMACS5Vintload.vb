Option Strict Off
Option Explicit On
Friend Class PMACS5Vintload
    Inherits System.Windows.Forms.Form

#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As PMACS5Vintload
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As PMACS5Vintload
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag makes the constructor take this new form as the default instance. A
                ' disposed form is replaced by a fresh one.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACS5Vintload()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PMACS5Vintload)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    Private Sub PMACS5Vintload_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Short
        ' Depot users still see the screen but cannot open a load's configuration or use the
        ' switches.
        If LoginType = 2 Then 'DEPOT USER
            For I = 0 To 1
                LabelIntLoad5(I).Enabled = False
                IntLoad5(I).Enabled = False
                Switch5(I).Enabled = False
            Next I
        End If

        'Set Converter LED checkboxes.  Turn Green if switched on.
        If MVConverters(0).ConverterStatus = 1 Or MVConverters(1).ConverterStatus = 1 Then
            ' Lime as soon as either converter reports status 1. Red only when neither does.
            ConF.ForeColor = Color.Lime
            'Converter is ON, update display as good
        Else
            ConF.ForeColor = Color.Red
            'Converter is OFF, update display as locked out
        End If

    End Sub


    Private Sub IntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5.Click, IntLoad5.DoubleClick
        ' Index is 0 or 1 and picks the matching configuration box and ID textbox.
        Dim Index As Short = IntLoad5.GetIndex(eventSender)

        'to prevent a yellow screen event from interrupting the configuration window, set activeFlag to true.
        'once config window is closed, set equal to false
        activeFlag = True

        'If active window is already open, then close it
        For I As Short = 0 To 1
            ' Both configuration boxes share one location and size, so the other must be hidden or
            ' it would overlap the one shown.
            IntLoad5Config(I).Visible = False
        Next I

        'Make configuration window visible and direct focus to textbox to configure ID
        IntLoad5Config(Index).Visible = True
        LoadID5Int(Index).Focus()

    End Sub

    Private Sub LabelIntLoad5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelIntLoad5.Click, LabelIntLoad5.DoubleClick
        Dim Index As Short = LabelIntLoad5.GetIndex(eventSender)

        'to prevent a yellow screen event from interrupting the configuration window, set activeFlag to true.
        'once config window is closed, set equal to false
        activeFlag = True

        'If active window is already open, then close it
        For I As Short = 0 To 1
            IntLoad5Config(I).Visible = False
        Next I

        'Make configuration window visible and direct focus to textbox to configure ID
        IntLoad5Config(Index).Visible = True
        LoadID5Int(Index).Focus()

    End Sub

    Private Sub IntLoad5Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntLoad5Close.Click
        Dim Index As Short = IntLoad5Close.GetIndex(eventSender)
        IntLoad5Config(Index).Visible = False
        ' Clears the flag set when the configuration box was opened.
        activeFlag = False
    End Sub

    ' Joined by AddHandler in New.
    ' 5 V loads are /1/internal/(index+1). Send takes the box's name, limit (A) and switch radios.
    Private Sub IntLoad5Send_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = IntLoad5Send.GetIndex(eventSender)
        Initialization.SetLoadState("/1/internal/" & (Index + 1), IIf(IntLoad5SwitchClose(Index).Checked, 1, 0), LoadID5Int(Index).Text, Val(Int5ILimit(Index).Text))
        IntLoad5Close_Click(IntLoad5Close(Index), eventArgs)
    End Sub

    Private Sub Switch5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Index As Short = Switch5.GetIndex(eventSender)
        Initialization.ConfirmAndSetLoadState("/1/internal/" & (Index + 1), IIf(IntLoads5(Index).Load5S, 0, 1))
    End Sub

End Class
