''' <summary>
''' Builds and feeds the Windows Forms DataGrid displays on the PMACSmain and PMACSalarm forms:
''' shore-station and science-node readings, state-estimation results and an alarm log. Each
''' Initialize routine first fills a separate header grid with fixed label rows. It then creates a
''' text-only table, binds it and sets column widths equal to the header grid's, so the two line up.
''' Load routines turn the current Shore and Science readings into fixed-width strings for the Add
''' routines. Those append to module-level tables, rebind and may scroll to the newest row through
''' marsScrollDataGrid, so Initialize must run before any Load, Add or Clear call.
''' </summary>
Module DataGridModules

    ''' <summary>
    ''' Sets up the shore grid (DataGrid1, four columns) and the science grid (DataGrid2, three
    ''' columns), each after its header grid. LoadGrid, LoadShoreGrid, LoadScienceGrid, the Add
    ''' routines and the Clear routines all use TableShoreData, TableScienceData and the datasets
    ''' created here, so they depend on this running first.
    ''' </summary>
    Public Sub InitializeGrid()

        'Set the first line to show one row of headers that are frozen in the Datagrid

        DisplayShoreHeaderDummyDatagrid()
        ' The header grids are built before the data grids; their column widths are repeated
        ' below, so each header cell sits over the matching data column.
        DisplayScienceHeaderDummyDatagrid()

        ' These locals only carry each new column to Columns.Add; the table keeps the columns, not
        ' the variables.
        Dim ShoreColDate As DataColumn
        Dim ShoreColVoltage As DataColumn
        Dim ShoreColCurrent As DataColumn
        Dim ShoreColPower As DataColumn


        'Create a datatable for the Shore grid
        TableShoreData = New DataTable("ShoreDataTableToBind")

        ' Every column holds text, because the Load routines pass readings already formatted and
        ' padded; the grid shows them exactly as given. The order Date, Voltage, Current, Power
        ' fixes the style positions 0 to 3 used for the widths below.
        ShoreColDate = New DataColumn("Date")
        ShoreColDate.DataType = System.Type.GetType("System.String")
        TableShoreData.Columns.Add(ShoreColDate)

        ShoreColVoltage = New DataColumn("Voltage")
        ShoreColVoltage.DataType = System.Type.GetType("System.String")
        TableShoreData.Columns.Add(ShoreColVoltage)

        ShoreColCurrent = New DataColumn("Current")
        ShoreColCurrent.DataType = System.Type.GetType("System.String")
        TableShoreData.Columns.Add(ShoreColCurrent)

        ShoreColPower = New DataColumn("Power")
        ShoreColPower.DataType = System.Type.GetType("System.String")
        TableShoreData.Columns.Add(ShoreColPower)

        ' The table sits in its own dataset and is bound by table name; the Add and Clear routines
        ' rebind with this same dataset and name, so renaming the table means changing each of
        ' those calls too.
        DatasetForShoreData = New DataSet
        DatasetForShoreData.Tables.Add(TableShoreData)

        ' Binding before the table style is added lets the style find a bound table with the
        ' matching name.
        PMACSmain.DefInstance.DataGrid1.SetDataBinding(DatasetForShoreData, "ShoreDataTableToBind")

        'The set data binding already created a tablestyle for you.
        'Just use Item(0) to reference the first table style
        'and then set table style property
        Dim ShoreMyTableStyle As New DataGridTableStyle
        ' DataTable.ToString yields the table name here, and a table style applies only when its
        ' MappingName equals the name of the bound table.
        ShoreMyTableStyle.MappingName = DatasetForShoreData.Tables.Item(0).ToString()

        PMACSmain.DefInstance.DataGrid1.TableStyles.Add(ShoreMyTableStyle)
        ' GridColumnStyles is indexed by column position: 0 is Date at 300, and 1 to 3 are
        ' Voltage, Current and Power at 90. These widths must stay equal to those in
        ' DisplayShoreHeaderDummyDatagrid, or the headers drift off their columns.
        PMACSmain.DefInstance.DataGrid1.TableStyles.Item(0).RowHeadersVisible = False
        PMACSmain.DefInstance.DataGrid1.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.DataGrid1.TableStyles.Item(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGrid1.TableStyles.Item(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGrid1.TableStyles.Item(0).GridColumnStyles(3).Width = 90

        ' The science table has no Current column, so it has one column fewer than the shore
        ' table.
        Dim ScienceColDate As DataColumn
        Dim ScienceColVoltage As DataColumn
        Dim ScienceColPower As DataColumn

        'Create a a datatable for the Science grid
        TableScienceData = New DataTable("ScienceDataTableToBind")

        ' Same pattern as the shore table but three columns, so only style positions 0 to 2 exist
        ' on DataGrid2; asking for position 3 there would fail.
        ScienceColDate = New DataColumn("Date")
        ScienceColDate.DataType = System.Type.GetType("System.String")
        TableScienceData.Columns.Add(ScienceColDate)

        ScienceColVoltage = New DataColumn("Voltage")
        ScienceColVoltage.DataType = System.Type.GetType("System.String")
        TableScienceData.Columns.Add(ScienceColVoltage)

        ScienceColPower = New DataColumn("Power")
        ScienceColPower.DataType = System.Type.GetType("System.String")
        TableScienceData.Columns.Add(ScienceColPower)

        DatasetForScienceData = New DataSet
        DatasetForScienceData.Tables.Add(TableScienceData)

        ' Same dataset-and-name binding as the shore grid; AddScienceNodeLineToDataGrid and
        ' ClearScienceDataGrid rebind with this exact pair.
        PMACSmain.DefInstance.DataGrid2.SetDataBinding(DatasetForScienceData, "ScienceDataTableToBind")

        'The set data binding already created a tablestyle for you.
        'Just use Item(0) to reference the first table style
        'and then set table style property
        Dim ScienceMyTableStyle As New DataGridTableStyle
        ScienceMyTableStyle.MappingName = DatasetForScienceData.Tables.Item(0).ToString()

        ' The style is matched to the science table by name, as for the shore grid.
        PMACSmain.DefInstance.DataGrid2.TableStyles.Add(ScienceMyTableStyle)
        PMACSmain.DefInstance.DataGrid2.TableStyles.Item(0).RowHeadersVisible = False
        ' Widths 300, 90, 90 must match those set on DataGridDumHeaderFirstLine2.
        PMACSmain.DefInstance.DataGrid2.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.DataGrid2.TableStyles.Item(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGrid2.TableStyles.Item(0).GridColumnStyles(2).Width = 90

        ' With these boxes checked, each later Add call moves its grid to the newest row;
        ' unchecking them leaves the view where the user put it.
        PMACSmain.DefInstance.CheckBoxAutoBottom.Checked = True
        PMACSmain.DefInstance.CheckBoxAutoBottom1.Checked = True

    End Sub

    ''' <summary>
    ''' Fills DataGridDumHeaderFirstLine with two fixed rows, labels then units, using the same four
    ''' columns and widths as DataGrid1. No rows are added to it afterwards, so it stays a static
    ''' header above the data grid.
    ''' </summary>
    Public Sub DisplayShoreHeaderDummyDatagrid()

        ' Column names match the data table's, so both tables share one column layout.
        Dim ShoreColDate As DataColumn
        Dim ShoreColVoltage As DataColumn
        Dim ShoreColCurrent As DataColumn
        Dim ShoreColPower As DataColumn

        'Create a dummy datatable for the Shore grid
        'This datagrid will be painted above the main datagrid
        TableShoreDataDum = New DataTable("ShoreDataTableToBindDum")

        ' All header cells are text, matching the data table's string columns.
        ShoreColDate = New DataColumn("Date")
        ShoreColDate.DataType = System.Type.GetType("System.String")
        TableShoreDataDum.Columns.Add(ShoreColDate)

        ShoreColVoltage = New DataColumn("Voltage")
        ShoreColVoltage.DataType = System.Type.GetType("System.String")
        TableShoreDataDum.Columns.Add(ShoreColVoltage)

        ShoreColCurrent = New DataColumn("Current")
        ShoreColCurrent.DataType = System.Type.GetType("System.String")
        TableShoreDataDum.Columns.Add(ShoreColCurrent)

        ShoreColPower = New DataColumn("Power")
        ShoreColPower.DataType = System.Type.GetType("System.String")
        TableShoreDataDum.Columns.Add(ShoreColPower)

        ' A separate dataset keeps the header table apart from the data dataset, so clearing or
        ' rebinding the data grid leaves the header untouched.
        DatasetForShoreDataDum = New DataSet
        DatasetForShoreDataDum.Tables.Add(TableShoreDataDum)

        'Attach the dataset/datatable to the datagrid control
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.SetDataBinding(DatasetForShoreDataDum, "ShoreDataTableToBindDum")

        'Create new row
        Dim RowData As DataRow = TableShoreDataDum.NewRow()
        ' The grid draws text left-aligned by default, so leading spaces are what place each label
        ' roughly over the middle of its column.
        RowData("Date") = "           Date & Time"
        RowData("Voltage") = "  Voltage"
        RowData("Current") = "  Current"
        RowData("Power") = "   Power"
        TableShoreDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableShoreDataDum.NewRow()
        ' The second row gives the units the data rows use: UTC time, volts, amps and watts.
        RowData("Date") = "              (UTC)"
        RowData("Voltage") = "  (volts)"
        RowData("Current") = "  (amps)"
        RowData("Power") = "  (Watts)"
        TableShoreDataDum.Rows.Add(RowData)

        'Set style of datagrid
        Dim ShoreMyTableStyleDum As New DataGridTableStyle
        ' DataTable.ToString gives the header table's name, which the style needs as its
        ' MappingName to apply to this grid.
        ShoreMyTableStyleDum.MappingName = DatasetForShoreDataDum.Tables.Item(0).ToString()

        ' The row headers are hidden here as on DataGrid1, so both grids start their first column
        ' at the same horizontal position.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Add(ShoreMyTableStyleDum)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).RowHeadersVisible = False
        ' Widths 300, 90, 90, 90 by position must equal those set on DataGrid1 in InitializeGrid.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridColumnStyles(2).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridColumnStyles(3).Width = 90

        ' Grey background on both normal and alternating rows, black text and solid black lines
        ' make the two rows read as a fixed header rather than data.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).BackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).AlternatingBackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).ForeColor = System.Drawing.SystemColors.WindowText  'rgb(0,0,0)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridLineStyle = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine.TableStyles.Item(0).GridLineColor = System.Drawing.SystemColors.WindowText 'rgb(0,0,0)

    End Sub

    ''' <summary>
    ''' Science counterpart of the shore header: the same two label rows without a Current column,
    ''' bound to DataGridDumHeaderFirstLine2 with widths 300, 90, 90 to match DataGrid2.
    ''' </summary>
    Public Sub DisplayScienceHeaderDummyDatagrid()

        ' Three columns only, to line up with the three-column science data table.
        Dim ScienceColDate As DataColumn
        Dim ScienceColVoltage As DataColumn
        Dim ScienceColPower As DataColumn

        'Create a dummy datatable for the Science Grid
        'This datagrid will be painted above the main datagrid
        TableScienceDataDum = New DataTable("scienceDataTableToBindDum")

        ScienceColDate = New DataColumn("Date")
        ScienceColDate.DataType = System.Type.GetType("System.String")
        TableScienceDataDum.Columns.Add(ScienceColDate)

        ScienceColVoltage = New DataColumn("Voltage")
        ScienceColVoltage.DataType = System.Type.GetType("System.String")
        TableScienceDataDum.Columns.Add(ScienceColVoltage)

        ScienceColPower = New DataColumn("Power")
        ScienceColPower.DataType = System.Type.GetType("System.String")
        TableScienceDataDum.Columns.Add(ScienceColPower)

        ' The header table's name starts with a lowercase letter, and the binding call below uses
        ' that same spelling, so the two must change together.
        DatasetForScienceDataDum = New DataSet
        DatasetForScienceDataDum.Tables.Add(TableScienceDataDum)

        'Attach the dataset/datatable to the datagrid control
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.SetDataBinding(DatasetForScienceDataDum, "scienceDataTableToBindDum")

        'Create new row
        Dim RowData As DataRow = TableScienceDataDum.NewRow()
        ' No Current cell is set because this table has no such column; naming one in the row
        ' indexer would throw.
        RowData("Date") = "           Date & Time"
        RowData("Voltage") = "  Voltage"
        RowData("Power") = "   Power"
        TableScienceDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableScienceDataDum.NewRow()
        ' Units row as for the shore header, again leaving out current.
        RowData("Date") = "              (UTC)"
        RowData("Voltage") = "  (volts)"
        RowData("Power") = "  (Watts)"
        TableScienceDataDum.Rows.Add(RowData)

        'Set style of datagrid
        Dim ScienceMyTableStyleDum As New DataGridTableStyle
        ' The style finds the header table through its name, as in the shore header routine.
        ScienceMyTableStyleDum.MappingName = DatasetForScienceDataDum.Tables.Item(0).ToString()

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Add(ScienceMyTableStyleDum)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).RowHeadersVisible = False
        ' These widths must equal those set on DataGrid2 in InitializeGrid.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).GridColumnStyles(1).Width = 90
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).GridColumnStyles(2).Width = 90

        ' Same grey-and-black header look as the shore header grid.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).BackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).AlternatingBackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).ForeColor = System.Drawing.SystemColors.WindowText  'rgb(0,0,0)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).GridLineStyle = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine2.TableStyles.Item(0).GridLineColor = System.Drawing.SystemColors.WindowText 'rgb(0,0,0)

    End Sub

    ''' <summary>
    ''' Takes one set of readings: reads the current Shore and Science values, turns each into a
    ''' nine-character right-aligned string, and appends one row to the science grid and one to the
    ''' shore grid. The two timestamp strings go unchanged into the Date columns. InitializeGrid
    ''' must have run, since the Add routines write to its tables.
    ''' </summary>
    Public Sub LoadGrid(ByVal ShoreDateTime As String, ByVal ScienceDateTime As String)

        'This function is called from the MainModule
        'This function Loads Shore and Science data to
        'the datagrid on the setting tab.
        'This function is used to write messages to the datagrid every 4 seconds.


        Dim ShoreTimeDate As String
        Dim ScienceTimeDate As String
        Dim CurrentShoreVoltage As String
        Dim CurrentShoreCurrent As String
        Dim CurrentShorePower As String
        Dim CurrentScienceVoltage As String
        Dim CurrentScienceCurrent As String
        Dim CurrentSciencePower As String
        Dim TempShore As Double
        Dim TempScience As Double
        Dim tmpStr As String


        ShoreTimeDate = ShoreDateTime
        ScienceTimeDate = ScienceDateTime

        'Load Shore Voltage/Power measurement data into datagrid

        'Shore Voltage
        TempShore = Shore.ShoreVoltage
        ' Format gives at least one integer digit and one decimal, so 230.0 becomes "230.0". Eight
        ' spaces go in front and Right keeps the last nine characters, giving "    230.0", so
        ' values in the left-aligned column line up on their right edge.
        tmpStr = Format(TempShore, "####0.0")
        tmpStr = "        " & tmpStr
        CurrentShoreVoltage = Right(tmpStr, 9)

        'Shore Current
        TempShore = Shore.ShoreCurrent
        ' Currents and powers keep two decimals: 1.5 becomes "1.50", then "     1.50". A result of
        ' ten or more characters loses its leading digits to Right, e.g. "1234567.89" shows as
        ' "234567.89".
        tmpStr = Format(TempShore, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentShoreCurrent = Right(tmpStr, 9)

        'Shore Power
        TempShore = Shore.ShorePower
        tmpStr = Format(TempShore, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentShorePower = Right(tmpStr, 9)

        'Science Node Voltage
        TempScience = Science.SciVoltage
        ' Science readings use the same decimals and width as the shore ones, so both grids align
        ' alike.
        tmpStr = Format(TempScience, "####0.0")
        tmpStr = "        " & tmpStr
        CurrentScienceVoltage = Right(tmpStr, 9)

        'Science Node Current
        TempScience = Science.SciCurrent
        tmpStr = Format(TempScience, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentScienceCurrent = Right(tmpStr, 9)

        'Science Power
        TempScience = Science.SciPower
        tmpStr = Format(TempScience, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentSciencePower = Right(tmpStr, 9)

        'Write current data to datagrid
        AddScienceNodeLineToDataGrid(ScienceTimeDate, CurrentScienceVoltage, CurrentSciencePower)
        AddShoreStationLineToDataGrid(ShoreTimeDate, CurrentShoreVoltage, CurrentShoreCurrent, CurrentShorePower)

    End Sub
    ''' <summary>
    ''' Shore-only form of LoadGrid: it reads and formats voltage, current and power the same way,
    ''' then adds a single row to DataGrid1 and leaves the science grid unchanged.
    ''' </summary>
    Public Sub LoadShoreGrid(ByVal ShoreDateTime As String)

        'This function is called from the WriteAndAlert Module
        'This function Loads Shore Station data to
        'the datagrid on the setting tab.
        'This function is used to write only shore station data
        'when an increase/decrease occurs before 4 seconds is up.

        Dim ShoreTimeDate As String
        Dim CurrentShoreVoltage As String
        Dim CurrentShoreCurrent As String
        Dim CurrentShorePower As String
        Dim TempShore As Double
        Dim tmpStr As String


        ShoreTimeDate = ShoreDateTime

        'Load Shore Voltage/Power measurement data into datagrid

        'Shore Voltage
        TempShore = Shore.ShoreVoltage
        ' The formatting must stay identical to LoadGrid, or rows written by the two routines
        ' would not line up in the same column.
        tmpStr = Format(TempShore, "####0.0")
        tmpStr = "        " & tmpStr
        CurrentShoreVoltage = Right(tmpStr, 9)

        'Shore Current
        TempShore = Shore.ShoreCurrent
        tmpStr = Format(TempShore, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentShoreCurrent = Right(tmpStr, 9)

        'Shore Power
        TempShore = Shore.ShorePower
        tmpStr = Format(TempShore, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentShorePower = Right(tmpStr, 9)

        'Write current data to datagrid
        AddShoreStationLineToDataGrid(ShoreTimeDate, CurrentShoreVoltage, CurrentShoreCurrent, CurrentShorePower)


    End Sub
    ''' <summary>
    ''' Science-only form of LoadGrid: it appends a single row to DataGrid2 using the same
    ''' formatting.
    ''' </summary>
    Public Sub LoadScienceGrid(ByVal ScienceDateTime As String)

        'This function is called from the WriteAndAlert Module
        'This function Loads Science Node data to
        'the datagrid on the setting tab.
        'This function is used to write only science node data
        'when an increase/decrease occurs before 4 seconds is up.

        Dim ScienceTimeDate As String
        Dim CurrentScienceVoltage As String
        Dim CurrentScienceCurrent As String
        Dim CurrentSciencePower As String
        Dim TempScience As Double
        Dim tmpStr As String

        ScienceTimeDate = ScienceDateTime

        'Load Science Voltage/Power measurement data into datagrid

        'Science Node Voltage
        TempScience = Science.SciVoltage
        ' One decimal for voltage and two for power, as in LoadGrid, keep these rows aligned with
        ' the regular ones.
        tmpStr = Format(TempScience, "####0.0")
        tmpStr = "        " & tmpStr
        CurrentScienceVoltage = Right(tmpStr, 9)

        'Science Node Current
        TempScience = Science.SciCurrent
        tmpStr = Format(TempScience, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentScienceCurrent = Right(tmpStr, 9)

        'Science Power
        TempScience = Science.SciPower
        tmpStr = Format(TempScience, "####0.00")
        tmpStr = "        " & tmpStr
        CurrentSciencePower = Right(tmpStr, 9)

        'Write current data to datagrid
        AddScienceNodeLineToDataGrid(ScienceTimeDate, CurrentScienceVoltage, CurrentSciencePower)

    End Sub

    ''' <summary>
    ''' Appends one row built from four already formatted strings to TableShoreData, then refreshes
    ''' DataGrid1 by binding it again to the same dataset and table name. Rows build up in memory
    ''' until ClearShoreDataGrid empties the table. The routine relies on the table that
    ''' InitializeGrid builds.
    ''' </summary>
    Public Sub AddShoreStationLineToDataGrid(ByVal MyDate As String, _
                    ByVal MyVoltage As String, ByVal MyCurrent As String, _
                    ByVal MyPower As String)
        'This function is called from the DataGridModules
        'This function Adds shore station data to the end of the datagrid
        'This function rewrites the datagrid

        Dim ColDate As DataColumn = New DataColumn("Date")
        Dim ColVoltage As DataColumn = New DataColumn("Voltage")
        Dim ColCurrent As DataColumn = New DataColumn("Current")
        Dim ColPower As DataColumn = New DataColumn("Power")
        ColDate.DataType = System.Type.GetType("System.String")

        ' NewRow gives a detached row with the table's columns; it only appears in the table and
        ' the grid after Rows.Add.
        Dim RowData As DataRow = TableShoreData.NewRow()

        ' Cells are set by column name, so these names must match those created in InitializeGrid
        ' exactly.
        RowData("Date") = MyDate
        RowData("Voltage") = MyVoltage
        RowData("Current") = MyCurrent
        RowData("Power") = MyPower
        TableShoreData.Rows.Add(RowData)

        If DatasetForShoreData.DataSetName Is "NewDataSet" Then
            DatasetForShoreDataDum = New DataSet
        End If
        ' Binding again to the same dataset and member makes the grid take up the new row count
        ' and redraw.
        PMACSmain.DefInstance.DataGrid1.SetDataBinding(DatasetForShoreData, "ShoreDataTableToBind")
        ' 999999 is beyond any real row count. The marsDataGridCurrentRow setter clamps it to the
        ' last row that can head the view, e.g. 50 rows with 20 visible gives 30, so the newest
        ' row shows at the bottom.
        If PMACSmain.DefInstance.CheckBoxAutoBottom.Checked = True Then
            PMACSmain.DefInstance.DataGrid1.marsDataGridCurrentRow = 999999
        End If

    End Sub

    ''' <summary>
    ''' Science counterpart of AddShoreStationLineToDataGrid: three strings go into
    ''' TableScienceData, DataGrid2 is bound again, and the view jumps to the newest row when
    ''' CheckBoxAutoBottom1 is checked.
    ''' </summary>
    Public Sub AddScienceNodeLineToDataGrid(ByVal MyDate As String, _
                ByVal MyVoltage As String, ByVal MyPower As String)

        'This function is called from the DataGridModule
        'This function Adds Science Node Data to the end of the datagrid
        'This function rewrites the datagrid.
        Dim ColDate As DataColumn = New DataColumn("Date")
        Dim ColVoltage As DataColumn = New DataColumn("Voltage")
        Dim ColPower As DataColumn = New DataColumn("Power")
        ColDate.DataType = System.Type.GetType("System.String")

        ' The detached row only enters the table, and so the grid, at Rows.Add below.
        Dim RowData As DataRow = TableScienceData.NewRow()

        RowData("Date") = MyDate
        RowData("Voltage") = MyVoltage
        RowData("Power") = MyPower
        TableScienceData.Rows.Add(RowData)

        If DatasetForScienceData.DataSetName Is "NewDataSet" Then
            DatasetForScienceDataDum = New DataSet
        End If
        PMACSmain.DefInstance.DataGrid2.SetDataBinding(DatasetForScienceData, "ScienceDataTableToBind")
        ' CheckBoxAutoBottom1 is the box paired with DataGrid2; the shore grid uses
        ' CheckBoxAutoBottom.
        If PMACSmain.DefInstance.CheckBoxAutoBottom1.Checked = True Then
            PMACSmain.DefInstance.DataGrid2.marsDataGridCurrentRow = 999999
        End If

    End Sub

    ''' <summary>
    ''' Builds the state-estimation grid the same way as InitializeGrid: header grid first, then an
    ''' eight-column text table bound to StateEstimationDataGrid, with widths that match the header.
    ''' LoadSEGrid, AddSELineToDataGrid and ClearSEDataGrid depend on it having run.
    ''' </summary>
    Public Sub InitializeSEGrid()

        'Set the first line to show one row of headers that are frozen in the Datagrid

        DisplaySEDummyDatagrid()

        Dim SEColDate As DataColumn
        Dim SEColSSVoltage As DataColumn
        Dim SEColSSCurrent As DataColumn
        Dim SEColSESSVoltage As DataColumn
        Dim SEColSESSCurrent As DataColumn
        Dim SEColSNVoltage As DataColumn
        Dim SEColSESNVoltage As DataColumn
        Dim SEColSESNCurrent As DataColumn

        'Create a datatable for the State Estimation grid
        TableSEData = New DataTable("SEDataTableToBind")

        ' The order Date, SSVoltage, SSCurrent, SESSVoltage, SESSCurrent, SNVoltage, SESNVoltage,
        ' SESNCurrent sets style positions 0 to 7 and puts each measured value next to its
        ' estimated one.
        SEColDate = New DataColumn("Date")
        SEColDate.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColDate)

        SEColSSVoltage = New DataColumn("SSVoltage")
        SEColSSVoltage.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSSVoltage)

        SEColSSCurrent = New DataColumn("SSCurrent")
        SEColSSCurrent.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSSCurrent)

        SEColSESSVoltage = New DataColumn("SESSVoltage")
        SEColSESSVoltage.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSESSVoltage)

        SEColSESSCurrent = New DataColumn("SESSCurrent")
        SEColSESSCurrent.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSESSCurrent)

        SEColSNVoltage = New DataColumn("SNVoltage")
        SEColSNVoltage.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSNVoltage)

        SEColSESNVoltage = New DataColumn("SESNVoltage")
        SEColSESNVoltage.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSESNVoltage)

        SEColSESNCurrent = New DataColumn("SESNCurrent")
        SEColSESNCurrent.DataType = System.Type.GetType("System.String")
        TableSEData.Columns.Add(SEColSESNCurrent)


        ' AddSELineToDataGrid and ClearSEDataGrid rebind with this same dataset and table name.
        DatasetForSEData = New DataSet
        DatasetForSEData.Tables.Add(TableSEData)

        PMACSmain.DefInstance.StateEstimationDataGrid.SetDataBinding(DatasetForSEData, "SEDataTableToBind")

        'The set data binding already created a tablestyle for you.
        'Just use Item(0) to reference the first table style
        'and then set table style property
        Dim SEMyTableStyle As New DataGridTableStyle
        ' DataTable.ToString supplies the table name the style must carry to apply.
        SEMyTableStyle.MappingName = DatasetForSEData.Tables.Item(0).ToString()

        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Add(SEMyTableStyle)
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).RowHeadersVisible = False
        ' Widths by position are 300, 120, 120, 140, 140, 120, 140, 140. DisplaySEDummyDatagrid
        ' sets the same list, and the two lists must change together.
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(1).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(2).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(3).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(4).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(5).Width = 120
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(6).Width = 140
        PMACSmain.DefInstance.StateEstimationDataGrid.TableStyles.Item(0).GridColumnStyles(7).Width = 140

        ' Auto-bottom starts on, so each new estimate row scrolls into view.
        PMACSmain.DefInstance.CheckBoxAutoBottom2.Checked = True

    End Sub

    ''' <summary>
    ''' Header grid for the state-estimation table, with the same eight columns and widths. It holds
    ''' four label rows so each title can run down its column, e.g. State Estimated, Shore Station,
    ''' Voltage, (volts).
    ''' </summary>
    Public Sub DisplaySEDummyDatagrid()

        Dim SEColDate As DataColumn
        Dim SEColSSVoltage As DataColumn
        Dim SEColSSCurrent As DataColumn
        Dim SEColSESSVoltage As DataColumn
        Dim SEColSESSCurrent As DataColumn
        Dim SEColSNVoltage As DataColumn
        Dim SEColSESNVoltage As DataColumn
        Dim SEColSESNCurrent As DataColumn

        'Create a dummy datatable for the State Estimation grid
        'This datagrid will be painted above the main datagrid
        TableSEDataDum = New DataTable("SEDataTableToBindDum")

        ' The column names repeat those of TableSEData, so the header and data grids share one
        ' layout.
        SEColDate = New DataColumn("Date")
        SEColDate.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColDate)

        SEColSSVoltage = New DataColumn("SSVoltage")
        SEColSSVoltage.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSSVoltage)

        SEColSSCurrent = New DataColumn("SSCurrent")
        SEColSSCurrent.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSSCurrent)

        SEColSESSVoltage = New DataColumn("SESSVoltage")
        SEColSESSVoltage.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSESSVoltage)

        SEColSESSCurrent = New DataColumn("SESSCurrent")
        SEColSESSCurrent.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSESSCurrent)

        SEColSNVoltage = New DataColumn("SNVoltage")
        SEColSNVoltage.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSNVoltage)

        SEColSESNVoltage = New DataColumn("SESNVoltage")
        SEColSESNVoltage.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSESNVoltage)

        SEColSESNCurrent = New DataColumn("SESNCurrent")
        SEColSESNCurrent.DataType = System.Type.GetType("System.String")
        TableSEDataDum.Columns.Add(SEColSESNCurrent)

        ' A separate dataset keeps these header rows out of the data grid's table.
        DatasetForSEDataDum = New DataSet
        DatasetForSEDataDum.Tables.Add(TableSEDataDum)

        'Attach the dataset/datatable to the datagrid control
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.SetDataBinding(DatasetForSEDataDum, "SEDataTableToBindDum")

        'Create new row
        Dim RowData As DataRow = TableSEDataDum.NewRow()
        ' The first row names the source of each column; rows two to four continue each label
        ' downwards.
        RowData("Date") = "           Date & Time"
        RowData("SSVoltage") = "Shore Station"
        RowData("SSCurrent") = "Shore Station"
        RowData("SESSVoltage") = "State Estimated"
        RowData("SESSCurrent") = "State Estimated"
        RowData("SNVoltage") = " Science Node"
        RowData("SESNVoltage") = "State Estimated"
        RowData("SESNCurrent") = "State Estimated"
        TableSEDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableSEDataDum.NewRow()
        RowData("Date") = "              (UTC)"
        RowData("SSVoltage") = "   Voltage"
        RowData("SSCurrent") = "   Current"
        RowData("SESSVoltage") = " Shore Station"
        RowData("SESSCurrent") = " SHore Station"
        RowData("SNVoltage") = "   Voltage"
        RowData("SESNVoltage") = "  Science Node"
        RowData("SESNCurrent") = "  Science Node"

        TableSEDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableSEDataDum.NewRow()
        ' Empty strings fill cells whose label is already complete, so they show blank instead of
        ' the grid's null text.
        RowData("Date") = ""
        RowData("SSVoltage") = ""
        RowData("SSCurrent") = ""
        RowData("SESSVoltage") = "    Voltage"
        RowData("SESSCurrent") = "    Current"
        RowData("SNVoltage") = ""
        RowData("SESNVoltage") = "    Voltage"
        RowData("SESNCurrent") = "    Current"

        TableSEDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableSEDataDum.NewRow()
        ' The last row holds the units: volts and amps, with no unit under Date.
        RowData("Date") = ""
        RowData("SSVoltage") = "   (volts)"
        RowData("SSCurrent") = "    (amps)"
        RowData("SESSVoltage") = "    (volts)"
        RowData("SESSCurrent") = "    (amps)"
        RowData("SNVoltage") = "   (volts)"
        RowData("SESNVoltage") = "    (volts)"
        RowData("SESNCurrent") = "    (amps)"

        TableSEDataDum.Rows.Add(RowData)

        'Set style of datagrid
        Dim SEMyTableStyleDum As New DataGridTableStyle
        ' The style is tied to the header table through its name.
        SEMyTableStyleDum.MappingName = DatasetForSEDataDum.Tables.Item(0).ToString()

        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Add(SEMyTableStyleDum)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).RowHeadersVisible = False
        ' These widths repeat those set on StateEstimationDataGrid in InitializeSEGrid.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(0).Width = 300
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(1).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(2).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(3).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(4).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(5).Width = 120
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(6).Width = 140
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridColumnStyles(7).Width = 140


        ' Same grey background and black text as the other header grids.
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).BackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).AlternatingBackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).ForeColor = System.Drawing.SystemColors.WindowText  'rgb(0,0,0)
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridLineStyle = DataGridLineStyle.Solid
        PMACSmain.DefInstance.DataGridDumHeaderFirstLine3.TableStyles.Item(0).GridLineColor = System.Drawing.SystemColors.WindowText 'rgb(0,0,0)


    End Sub

    ''' <summary>
    ''' Reads the measured shore voltage, shore current and science voltage and formats them. It
    ''' then passes the raw numbers to StateEstimation and formats the three estimates left in
    ''' x_est. The measured and estimated strings go into one row through AddSELineToDataGrid, which
    ''' also hands the row to WriteDataSE.
    ''' </summary>
    Public Sub LoadSEGrid(ByVal DateTime As String)

        'This function is called from the MainModule
        'This function Loads State Estimaion data to
        'the datagrid on the setting tab.
        'This function is used to write messages to the datagrid every 4 seconds.


        Dim TimeDate As String
        Dim CurrentShoreVoltage As String
        Dim CurrentShoreCurrent As String
        Dim CurrentScienceVoltage As String
        Dim TempSSV As Double
        Dim TempSSC As Double
        Dim TempSNV As Double
        Dim intReturnStateEst As Object
        Dim TempSESNV As Double
        Dim TempSESNC As Double
        Dim TempSESNP As Double
        Dim StringSESSV As String
        Dim StringSESSC As String
        Dim StringSESNV As String
        Dim StringSESNC As String
        Dim tmpStr As String

        TimeDate = DateTime

        'Load Shore Voltage/Power measurement data into datagrid

        'Shore Voltage
        TempSSV = Shore.ShoreVoltage
        ' Eleven spaces go in front here, and the shore voltage keeps ten characters where most
        ' columns keep nine, so 375.2 gives "     375.2".
        tmpStr = Format(TempSSV, "####0.0")
        tmpStr = "           " & tmpStr
        CurrentShoreVoltage = Right(tmpStr, 10)

        'Shore Current
        TempSSC = Shore.ShoreCurrent
        tmpStr = Format(TempSSC, "####0.00")
        tmpStr = "           " & tmpStr
        CurrentShoreCurrent = Right(tmpStr, 9)

        'Science Node Voltage
        TempSNV = Science.SciVoltage
        ' The science voltage keeps nine characters, like the shore current.
        tmpStr = Format(TempSNV, "####0.0")
        tmpStr = "           " & tmpStr
        CurrentScienceVoltage = Right(tmpStr, 9)

        'Calculate state estimated values
        'Outputs are in x_est which is a global variable in the VariableModule
        intReturnStateEst = StateEstimation(TempSSV, TempSSC, TempSNV)

        'State Estimated Shore Station Voltage
        TempSESNV = x_est(0, 0)
        tmpStr = Format(TempSESNV, "####0.0")
        tmpStr = "           " & tmpStr
        StringSESSV = Right(tmpStr, 9)

        'State Estimated Science Node Current
        TempSESNC = x_est(1, 0)
        ' This single estimate in x_est(1, 0) fills both estimated-current columns, shore and
        ' science, because StringSESNC is copied from this string further down.
        tmpStr = Format(TempSESNC, "####0.00")
        tmpStr = "           " & tmpStr
        StringSESSC = Right(tmpStr, 9)

        'State Estimated Science Node Voltage
        TempSESNP = x_est(2, 0)
        ' This value keeps eleven characters instead of nine, so it sits two places further right
        ' within its column.
        tmpStr = Format(TempSESNP, "####0.0")
        tmpStr = "           " & tmpStr
        StringSESNV = Right(tmpStr, 11)

        'State Estimated Science Node Current
        StringSESNC = StringSESSC

        'Write current data to  grid
        AddSELineToDataGrid(TimeDate, CurrentShoreVoltage, CurrentShoreCurrent, StringSESSV, StringSESSC, _
                        CurrentScienceVoltage, StringSESNV, StringSESNC)

    End Sub

    ''' <summary>
    ''' Appends one row of eight strings to TableSEData, binds StateEstimationDataGrid again, and
    ''' scrolls to the end when CheckBoxAutoBottom2 is checked. It then passes the same DataRow to
    ''' WriteDataSE. The row is already in the table, with all its values, when that call receives
    ''' it.
    ''' </summary>
    Public Sub AddSELineToDataGrid(ByVal MyDateTime As String, _
                    ByVal MyShoreVoltage As String, ByVal MyShoreCurrent As String, _
                    ByVal MySEShoreVoltage As String, ByVal MySEShoreCurrent As String, _
                    ByVal MyScienceVoltage As String, ByVal MySEScienceVoltage As String, _
                    ByVal MySEScienceCurrent As String)

        Dim SEColDate As DataColumn = New DataColumn("Date")
        Dim SEColSSVoltage As DataColumn = New DataColumn("SSVoltage")
        Dim SEColSSCurrent As DataColumn = New DataColumn("SSCurrent")
        Dim SEColSESSVoltage As DataColumn = New DataColumn("SESSVoltage")
        Dim SEColSESSCurrent As DataColumn = New DataColumn("SESSCurrent")
        Dim SEColSNVoltage As DataColumn = New DataColumn("SNVoltage")
        Dim SEColSESNVoltage As DataColumn = New DataColumn("SESNVoltage")
        Dim SEColSESNCurrent As DataColumn = New DataColumn("SESNCurrent")
        SEColDate.DataType = System.Type.GetType("System.String")

        ' Cells are set by column name, so each name must match those in InitializeSEGrid exactly.
        Dim RowData As DataRow = TableSEData.NewRow()

        RowData("Date") = MyDateTime
        RowData("SSVoltage") = MyShoreVoltage
        RowData("SSCurrent") = MyShoreCurrent
        RowData("SESSVoltage") = MySEShoreVoltage
        RowData("SESSCurrent") = MySEShoreCurrent
        RowData("SNVoltage") = MyScienceVoltage
        RowData("SESNVoltage") = MySEScienceVoltage
        RowData("SESNCurrent") = MySEScienceCurrent
        TableSEData.Rows.Add(RowData)

        If DatasetForSEData.DataSetName Is "NewDataSet" Then
            DatasetForSEDataDum = New DataSet
        End If

        ' Binding again to the same dataset and member refreshes the grid with the new row.
        PMACSmain.DefInstance.StateEstimationDataGrid.SetDataBinding(DatasetForSEData, "SEDataTableToBind")
        ' As with the other Add routines, 999999 is clamped by the setter to the last row that can
        ' head the view.
        If PMACSmain.DefInstance.CheckBoxAutoBottom2.Checked = True Then
            PMACSmain.DefInstance.StateEstimationDataGrid.marsDataGridCurrentRow = 999999
        End If

        ' This runs after the grid update, so the row is already on screen by the time it is
        ' logged.
        WriteDataSE(RowData)

    End Sub

    ''' <summary>
    ''' Removes every row from TableShoreData but keeps its columns, then binds DataGrid1 again so
    ''' it shows the empty table. If the view was scrolled down, marsScrollDataGrid also rebinds on
    ''' its next scroll, because its stored row is now past the row count.
    ''' </summary>
    Public Sub ClearShoreDataGrid()
        'this sub is called from Manualbtn_Click in PMACSmain form
        TableShoreData.Rows.Clear()
        PMACSmain.DefInstance.DataGrid1.SetDataBinding(DatasetForShoreData, "ShoreDataTableToBind")
    End Sub
    ''' <summary>
    ''' Same steps for the science table and DataGrid2.
    ''' </summary>
    Public Sub ClearScienceDataGrid()
        'this sub is called from Manualbtn_Click in PMACSmain form
        TableScienceData.Rows.Clear()
        PMACSmain.DefInstance.DataGrid2.SetDataBinding(DatasetForScienceData, "ScienceDataTableToBind")
    End Sub
    ''' <summary>
    ''' Same steps for the state-estimation table and StateEstimationDataGrid.
    ''' </summary>
    Public Sub ClearSEDataGrid()
        'this sub is called from Manualbtn_Click in PMACSmain form
        TableSEData.Rows.Clear()
        PMACSmain.DefInstance.StateEstimationDataGrid.SetDataBinding(DatasetForSEData, "SEDataTableToBind")
    End Sub
    ''' <summary>
    ''' Alarm counterpart on the PMACSalarm form, using TableAlarmData and DatasetForAlarmData from
    ''' InitializeAlarmGrid.
    ''' </summary>
    Public Sub ClearOperationsDataGrid()
        'this sub is called from Manualbtn_Click and AutoModeBtn_CLick in PMACSmain Form
        TableAlarmData.Rows.Clear()
        PMACSalarm.DefInstance.AlarmGrid.SetDataBinding(DatasetForAlarmData, "AlarmDataTableToBind")
    End Sub

    ''' <summary>
    ''' Builds the alarm log grid on PMACSalarm: header grid first, then an eight-column text table
    ''' bound to AlarmGrid, widths matching the header, and auto-bottom turned on.
    ''' AddAlarmLineToDataGrid and ClearOperationsDataGrid rely on the table and dataset created
    ''' here.
    ''' </summary>
    Public Sub InitializeAlarmGrid()

        'Set the first line to show one row of headers that are frozen in the Datagrid

        DisplayAlarmHeaderDummyDatagrid()

        ' One local per column, each used only to create and add that column.
        Dim AlarmColDate As DataColumn
        Dim AlarmColLoad As DataColumn
        Dim AlarmColType As DataColumn
        Dim AlarmColOldStatus As DataColumn
        Dim AlarmColNewStatus As DataColumn
        Dim AlarmColOldCurrentLimit As DataColumn
        Dim AlarmColNewCurrentLimit As DataColumn
        Dim AlarmColDescription As DataColumn


        'Create a datatable for the Alarm grid
        TableAlarmData = New DataTable("AlarmDataTableToBind")

        ' Some column names contain spaces, e.g. "Old Status" and "Old Current Limit";
        ' AddAlarmLineToDataGrid indexes rows with these exact strings.
        AlarmColDate = New DataColumn("Date")
        AlarmColDate.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColDate)

        AlarmColLoad = New DataColumn("Load")
        AlarmColLoad.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColLoad)

        AlarmColType = New DataColumn("Type")
        AlarmColType.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColType)

        AlarmColOldStatus = New DataColumn("Old Status")
        AlarmColOldStatus.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColOldStatus)

        AlarmColNewStatus = New DataColumn("New Status")
        AlarmColNewStatus.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColNewStatus)

        AlarmColOldCurrentLimit = New DataColumn("Old Current Limit")
        AlarmColOldCurrentLimit.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColOldCurrentLimit)

        AlarmColNewCurrentLimit = New DataColumn("New Current Limit")
        AlarmColNewCurrentLimit.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColNewCurrentLimit)

        AlarmColDescription = New DataColumn("Description")
        AlarmColDescription.DataType = System.Type.GetType("System.String")
        TableAlarmData.Columns.Add(AlarmColDescription)


        ' AddAlarmLineToDataGrid and ClearOperationsDataGrid rebind with this same dataset and
        ' table name.
        DatasetForAlarmData = New DataSet
        DatasetForAlarmData.Tables.Add(TableAlarmData)

        PMACSalarm.DefInstance.AlarmGrid.SetDataBinding(DatasetForAlarmData, "AlarmDataTableToBind")

        'The set data binding already created a tablestyle for you.
        'Just use Item(0) to reference the first table style
        'and then set table style property
        Dim AlarmMyTableStyle As New DataGridTableStyle
        ' The style's MappingName comes from the table name through DataTable.ToString.
        AlarmMyTableStyle.MappingName = DatasetForAlarmData.Tables.Item(0).ToString()

        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Add(AlarmMyTableStyle)
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).RowHeadersVisible = False
        ' Widths by position are 230, 170, 160, 110, 110, 100, 100, 250. They must match
        ' AlarmGridFirstLine in DisplayAlarmHeaderDummyDatagrid.
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(0).Width = 230
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(1).Width = 170
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(2).Width = 160
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(3).Width = 110
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(4).Width = 110
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(5).Width = 100
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(6).Width = 100
        PMACSalarm.DefInstance.AlarmGrid.TableStyles.Item(0).GridColumnStyles(7).Width = 250

        PMACSalarm.DefInstance.CheckBoxAutoBottom.Checked = True

    End Sub
    ''' <summary>
    ''' Two header rows for the alarm grid. The limit titles are split across the rows as Old, Limit
    ''' and New, Limit, and empty strings keep the other second-row cells blank.
    ''' </summary>
    Public Sub DisplayAlarmHeaderDummyDatagrid()

        Dim AlarmColDate As DataColumn
        Dim AlarmColLoad As DataColumn
        Dim AlarmColType As DataColumn
        Dim AlarmColOldStatus As DataColumn
        Dim AlarmColNewStatus As DataColumn
        Dim AlarmColOldCurrentLimit As DataColumn
        Dim AlarmColNewCurrentLimit As DataColumn
        Dim AlarmColDescription As DataColumn


        'Create a dummy datatable for the Alarm grid
        'This datagrid will be painted above the main datagrid
        TableAlarmDataDum = New DataTable("AlarmDataTableToBindDum")

        ' The same eight column names as the alarm data table, so the two grids share one layout.
        AlarmColDate = New DataColumn("Date")
        AlarmColDate.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColDate)

        AlarmColLoad = New DataColumn("Load")
        AlarmColLoad.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColLoad)

        AlarmColType = New DataColumn("Type")
        AlarmColType.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColType)

        AlarmColOldStatus = New DataColumn("Old Status")
        AlarmColOldStatus.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColOldStatus)

        AlarmColNewStatus = New DataColumn("New Status")
        AlarmColNewStatus.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColNewStatus)

        AlarmColOldCurrentLimit = New DataColumn("Old Current Limit")
        AlarmColOldCurrentLimit.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColOldCurrentLimit)

        AlarmColNewCurrentLimit = New DataColumn("New Current Limit")
        AlarmColNewCurrentLimit.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColNewCurrentLimit)

        AlarmColDescription = New DataColumn("Description")
        AlarmColDescription.DataType = System.Type.GetType("System.String")
        TableAlarmDataDum.Columns.Add(AlarmColDescription)

        ' A separate dataset keeps the header rows out of the alarm data.
        DatasetForAlarmDataDum = New DataSet
        DatasetForAlarmDataDum.Tables.Add(TableAlarmDataDum)

        'Attach the dataset/datatable to the datagrid control
        PMACSalarm.DefInstance.AlarmGridFirstLine.SetDataBinding(DatasetForAlarmDataDum, "AlarmDataTableToBindDum")

        'Create new row
        Dim RowData As DataRow = TableAlarmDataDum.NewRow()
        ' Leading spaces place each label roughly in the middle of its left-aligned column.
        RowData("Date") = "        Date & Time"
        RowData("Load") = "   Load ID/Bus ID"
        RowData("Type") = "       Type"
        RowData("Old Status") = " Old Status"
        RowData("New Status") = " New Status"
        RowData("Old Current Limit") = "    Old"
        RowData("New Current Limit") = "    New"
        RowData("Description") = "          Description"
        TableAlarmDataDum.Rows.Add(RowData)

        'Create new row
        RowData = TableAlarmDataDum.NewRow()
        RowData("Date") = "           (UTC)"
        RowData("Load") = ""
        RowData("Type") = ""
        RowData("Old Status") = ""
        RowData("New Status") = ""
        RowData("Old Current Limit") = "   Limit"
        RowData("New Current Limit") = "   Limit"
        RowData("Description") = ""
        TableAlarmDataDum.Rows.Add(RowData)

        'Set style of datagrid
        Dim AlarmMyTableStyleDum As New DataGridTableStyle
        ' The style reaches the header table through its name.
        AlarmMyTableStyleDum.MappingName = DatasetForAlarmDataDum.Tables.Item(0).ToString()

        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Add(AlarmMyTableStyleDum)
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).RowHeadersVisible = False
        ' These widths repeat the AlarmGrid widths in InitializeAlarmGrid.
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(0).Width = 230
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(1).Width = 170
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(2).Width = 160
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(3).Width = 110
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(4).Width = 110
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(5).Width = 100
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(6).Width = 100
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridColumnStyles(7).Width = 250

        ' Same grey header look as the other header grids.
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).BackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).AlternatingBackColor = System.Drawing.SystemColors.ScrollBar  'rgb(192,192,192)
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).ForeColor = System.Drawing.SystemColors.WindowText  'rgb(0,0,0)
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridLineStyle = DataGridLineStyle.Solid
        PMACSalarm.DefInstance.AlarmGridFirstLine.TableStyles.Item(0).GridLineColor = System.Drawing.SystemColors.WindowText 'rgb(0,0,0)

    End Sub
    ''' <summary>
    ''' Builds one alarm row from MyLoad, a late-bound object whose fields depend on MyLoadType.
    ''' Type 1 reads the Load400 fields, 2 the Load48 fields, 3 to 5 the shared Load fields, 6 a
    ''' ground fault and 7 an MV converter. Types 8 and 9 ignore MyLoad and read the module-level
    ''' NPC and PSC state. Some cases also raise a popup. The row is then appended, the grid bound
    ''' again and scrolled, and the row logged through WriteDataOperations. A MyLoadType outside 1
    ''' to 9 adds a row holding only the date.
    ''' </summary>
    Public Sub AddAlarmLineToDataGrid(ByVal MyDate As String, ByVal MySec As Integer, ByVal MyMicrosec As Integer, _
            ByVal MyLoad As Object, ByVal MyLoadType As Integer)

        Dim AlarmColDate As DataColumn = New DataColumn("Date")
        Dim AlarmColLoad As DataColumn = New DataColumn("Load")
        Dim AlarmColType As DataColumn = New DataColumn("Type")
        Dim AlarmColOldStatus As DataColumn = New DataColumn("Old Status")
        Dim AlarmColNewStatus As DataColumn = New DataColumn("New Status")
        Dim AlarmColOldCurrentLimit As DataColumn = New DataColumn("Old Current Limit")
        Dim AlarmColNewCurrentLimit As DataColumn = New DataColumn("New Current Limit")
        Dim AlarmColDescription As DataColumn = New DataColumn("Description")

        AlarmColDate.DataType = System.Type.GetType("System.String")

        Dim tmpDes As String
        Dim tmpStr As String

        ' Cells that are never assigned stay DBNull, and the grid shows its null text for them.
        ' This happens when a state value matches no Select Case branch, e.g. a LoadState400 of 2.
        Dim RowData As DataRow = TableAlarmData.NewRow()


        RowData("Date") = MyDate

        ' Types 1 and 2 share one layout. ChangeType 0 is a startup entry with no previous state
        ' or limit; any other value records the old and new state and limit.
        If MyLoadType = 1 Then
            RowData("Load") = MyLoad.Load400Name
            If MyLoad.ChangeType400 = 0 Then
                'PMACS Problem Or Startup
                RowData("Old Status") = "     N/A"
                ' States map as -1 ISOLATED, 0 OFF and 1 ON.
                Select Case MyLoad.LoadState400
                    Case -1
                        RowData("New Status") = "  ISOLATED"
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                ' An error text of "" or "n/a" counts as no error, so the entry reads as a plain
                ' startup; any other text becomes the description.
                If (MyLoad.Load400Error = "") Or (MyLoad.Load400Error = "n/a") Then
                    RowData("Description") = "        PMACS Startup"
                Else

                    RowData("Description") = "   " + MyLoad.Load400Error
                End If
                RowData("Type") = "     Startup"
                RowData("Old Current Limit") = "    N/A"
                ' CStr turns the late-bound limit into text, e.g. 2.5 becomes "    2.5 A" in a
                ' culture that uses a decimal point.
                RowData("New Current Limit") = "    " & CStr(MyLoad.Load400CurrentLimit) & " A"


            Else

                ' The same -1, 0, 1 mapping applies to both the old and the new state.
                Select Case MyLoad.Load400OldState
                    Case -1
                        RowData("Old Status") = "  ISOLATED"
                    Case 0
                        RowData("Old Status") = "     OFF"
                    Case 1
                        RowData("Old Status") = "     ON"
                End Select

                Select Case MyLoad.LoadState400
                    Case -1
                        RowData("New Status") = "  ISOLATED"
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                ' With no error, ChangeType 1 or 2 means an operator change. Any other value is a
                ' breaker event, read as a trip only when the breaker went from True to False;
                ' otherwise it is shown as cleared.
                If (MyLoad.Load400Error = "" Or MyLoad.Load400Error = "n/a") Then

                    If MyLoad.ChangeType400 = 1 Or MyLoad.ChangeType400 = 2 Then


                        RowData("Description") = "        Operator Action"
                    Else

                        If (MyLoad.Load400OldBreaker = True And MyLoad.Load400B = False) Then

                            RowData("Description") = "Circuit Breaker Tripped"
                            ' A trip also raises a popup built from the date, the error text and
                            ' the load name.
                            tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                            tmpStr = tmpStr + "There is a " + MyLoad.Load400Error + " on " + MyLoad.Load400Name + vbCrLf

                            tmpStr = tmpStr & "The Hardware Circuit Breaker is Tripped!" & vbCrLf

                            ShowMessage(tmpStr)

                        Else

                            RowData("Description") = "Circuit Breaker Cleared"

                        End If
                    End If

                Else

                    RowData("Description") = "   " + MyLoad.Load400Error

                    ' With an error, operator changes raise a popup that states the current limit.
                    ' Other changes raise one only when the breaker now reads False.
                    If MyLoad.ChangeType400 = 1 Or MyLoad.ChangeType400 = 2 Then

                        tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                        tmpStr = tmpStr + "There is a " + MyLoad.Load400Error + " on " + MyLoad.Load400Name + vbCrLf

                        tmpStr = tmpStr & "The current limit is: " & CStr(MyLoad.Load400CurrentLimit) & " A" & vbCrLf

                        ShowMessage(tmpStr)

                    Else

                        If MyLoad.Load400B = False Then

                            tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                            tmpStr = tmpStr + "There is a " + MyLoad.Load400Error + " on " + MyLoad.Load400Name + vbCrLf

                            tmpStr = tmpStr & "The Hardware Circuit Breaker is Tripped!" & vbCrLf

                            WriteAndAlert.ShowMessage(tmpStr)

                        End If

                    End If

                End If

                ' Type follows ChangeType: 1 is Set Limit, 2 is Change State and anything else is
                ' Circuit Breaker, for entries with and without an error alike.
                If MyLoad.ChangeType400 = 1 Then

                    RowData("Type") = "    Set Limit"

                ElseIf MyLoad.ChangeType400 = 2 Then

                    RowData("Type") = "   Change State"

                Else
                    'Alarm is for circuit breaker
                    RowData("Type") = " Circuit Breaker"
                End If

                ' The old and new limits come from separate fields, so a Set Limit entry shows,
                ' e.g., "    2 A" next to "    3 A".
                RowData("Old Current Limit") = "    " & CStr(MyLoad.Load400OldCurrentLimit) & " A"

                RowData("New Current Limit") = "    " & CStr(MyLoad.Load400CurrentLimit) & " A"

            End If

        ElseIf MyLoadType = 2 Then
            ' Type 2 repeats the type 1 logic field for field with the Load48 names; changing one
            ' branch without the other makes the two buses behave differently.
            RowData("Load") = MyLoad.Load48Name

            If MyLoad.ChangeType48 = 0 Then
                'PMACS Problem Or Startup

                RowData("Old Status") = "     N/A"

                Select Case MyLoad.LoadState48
                    Case -1
                        RowData("New Status") = "  ISOLATED"
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                If (MyLoad.Load48Error = "" Or MyLoad.Load48Error = "n/a") Then

                    RowData("Description") = "        PMACS Startup"

                Else

                    RowData("Description") = "   " + MyLoad.Load48Error

                End If

                RowData("Type") = "     Startup"
                RowData("Old Current Limit") = "    N/A"
                RowData("New Current Limit") = "    " & CStr(MyLoad.Load48CurrentLimit) & " A"

            Else

                ' States map as -1 ISOLATED, 0 OFF and 1 ON, as for type 1.
                Select Case MyLoad.Load48OldState
                    Case -1
                        RowData("Old Status") = "  ISOLATED"
                    Case 0
                        RowData("Old Status") = "     OFF"
                    Case 1
                        RowData("Old Status") = "     ON"
                End Select

                Select Case MyLoad.LoadState48
                    Case -1
                        RowData("New Status") = "  ISOLATED"
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                ' The error test and the breaker trip and clear logic match type 1.
                If MyLoad.Load48Error = "" Or MyLoad.Load48Error = "n/a" Then

                    If MyLoad.ChangeType48 = 1 Or MyLoad.ChangeType48 = 2 Then

                        RowData("Description") = "        Operator Action"

                    Else

                        If (MyLoad.Load48OldBreaker = True And MyLoad.Load48B = False) Then

                            RowData("Description") = "Circuit Breaker Tripped"
                            tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                            tmpStr = tmpStr + "There is a " + MyLoad.Load48Error + " on " + MyLoad.Load48Name + vbCrLf

                            tmpStr = tmpStr & "The Hardware Circuit Breaker is Tripped!" & vbCrLf

                            ShowMessage(tmpStr)

                        Else

                            RowData("Description") = "Circuit Breaker Cleared"

                        End If
                    End If

                Else

                    ' A real error text is shown with three leading spaces, as in the other
                    ' branches.
                    RowData("Description") = "   " + MyLoad.Load48Error

                    If MyLoad.ChangeType48 = 1 Or MyLoad.ChangeType48 = 2 Then

                        tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                        tmpStr = tmpStr + "There is a " + MyLoad.Load48Error + " on " + MyLoad.Load48Name + vbCrLf

                        tmpStr = tmpStr & "The current limit is: " & CStr(MyLoad.Load48CurrentLimit) & " A" & vbCrLf

                        ShowMessage(tmpStr)

                    Else

                        If MyLoad.Load48B = False Then

                            tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                            tmpStr = tmpStr + "There is a " + MyLoad.Load48Error + " on " + MyLoad.Load48Name + vbCrLf

                            tmpStr = tmpStr & "The Hardware Circuit Breaker is Tripped!" & vbCrLf

                            WriteAndAlert.ShowMessage(tmpStr)

                        End If

                    End If

                End If

                If MyLoad.ChangeType48 = 1 Then

                    RowData("Type") = "    Set Limit"

                ElseIf MyLoad.ChangeType48 = 2 Then

                    RowData("Type") = "   Change State"

                Else
                    'Alarm is for circuit breaker
                    RowData("Type") = " Circuit Breaker"
                End If

                RowData("Old Current Limit") = "    " & CStr(MyLoad.Load48OldCurrentLimit) & " A"
                RowData("New Current Limit") = "    " & CStr(MyLoad.Load48CurrentLimit) & " A"

            End If

        ElseIf MyLoadType = 3 Or MyLoadType = 4 Or MyLoadType = 5 Then
            'Problem with a load

            RowData("Load") = MyLoad.LoadName
            ' Types 3 to 5 have only OFF and ON, no ISOLATED state and no breaker handling. Any
            ' error text raises a popup with the current limit, whatever the change type.
            If MyLoad.ChangeType = 0 Then

                RowData("Old Status") = "     N/A"

                Select Case MyLoad.LoadState
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select
                RowData("Description") = "        PMACS Startup"
                RowData("Type") = "     Startup"
                RowData("Old Current Limit") = "    N/A"
                RowData("New Current Limit") = "    " & CStr(MyLoad.LoadCurrentLimit) & " A"

            Else

                Select Case MyLoad.LoadOldState
                    Case 0
                        RowData("Old Status") = "     OFF"
                    Case 1
                        RowData("Old Status") = "     ON"
                End Select

                Select Case MyLoad.LoadState
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                ' With no error, every non-startup change is treated as an operator action.
                If (MyLoad.LoadError = "" Or MyLoad.LoadError = "n/a") Then

                    RowData("Description") = "        Operator Action"

                Else
                    RowData("Description") = "   " + MyLoad.LoadError
                    tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
                    tmpStr = tmpStr + "There is a " + MyLoad.LoadError + " on " + MyLoad.LoadName + vbCrLf

                    tmpStr = tmpStr & "The current limit is: " & CStr(MyLoad.LoadCurrentLimit) & " A" & vbCrLf

                    ShowMessage(tmpStr)

                End If

                ' Any ChangeType other than 0 and 1 is shown as Change State.
                If MyLoad.ChangeType = 1 Then

                    RowData("Type") = "    Set Limit"

                Else
                    'Must be changetype = 2

                    RowData("Type") = "   Change State"

                End If

                RowData("Old Current Limit") = "    " & CStr(MyLoad.LoadOldCurrentLimit) & " A"

                RowData("New Current Limit") = "    " & CStr(MyLoad.LoadCurrentLimit) & " A"
            End If

        ElseIf MyLoadType = 6 Then

            ' Ground faults fill only the bus, the fault current in microamps and fixed N/A
            ' fields; a row is added on every call.
            RowData("Load") = MyLoad.FaultedBus

            RowData("Old Status") = "     N/A"

            RowData("New Status") = "     N/A"

            ' FaultCurrent is joined into the text as it is, with no rounding or padding.
            RowData("Description") = "Ground fault current: " & MyLoad.FaultCurrent & " uA"

            tmpStr = "On " & MyDate & " (UTC)" & vbCrLf
            tmpStr = tmpStr + "There is a ground fault on the " + MyLoad.FaultedBus + " bus" + vbCrLf

            tmpStr = tmpStr & "The ground fault current is: " & MyLoad.FaultCurrent & " uA" & vbCrLf
            ' A popup appears only while the matching FirstEventFlag global for that bus name is
            ' True. Showing it sets the flag False, so later faults on that bus are logged
            ' silently while it stays False. A bus name other than these five never raises a
            ' popup.
            If ((MyLoad.FaultedBus = "375V") And (FirstEventFlagGF400 = True)) Then
                WriteAndAlert.ShowMessage(tmpStr)
                FirstEventFlagGF400 = False
            ElseIf ((MyLoad.FaultedBus = "48V") And (FirstEventFlagGF48 = True)) Then
                WriteAndAlert.ShowMessage(tmpStr)
                FirstEventFlagGF48 = False
            ElseIf ((MyLoad.FaultedBus = "48 Com") And (FirstEventFlagGF48Com = True)) Then
                WriteAndAlert.ShowMessage(tmpStr)
                FirstEventFlagGF48Com = False
            ElseIf ((MyLoad.FaultedBus = "375 Com") And (FirstEventFlagGF400Com = True)) Then
                WriteAndAlert.ShowMessage(tmpStr)
                FirstEventFlagGF400Com = False
            ElseIf ((MyLoad.FaultedBus = "Unknown") And (FirstEventFlagGFUnknown = True)) Then
                WriteAndAlert.ShowMessage(tmpStr)
                FirstEventFlagGFUnknown = False
            End If

            RowData("Type") = "   Ground Fault"
            RowData("Old Current Limit") = "    N/A"

            RowData("New Current Limit") = "    N/A"

            ' MySec and MyMicrosec are passed ByVal, so zeroing them changes only the values
            ' handed to WriteDataOperations for this row, not the caller's variables.
            MySec = 0
            MyMicrosec = 0

        ElseIf MyLoadType = 7 Then
            'Problem with MV Converters
            RowData("Load") = "MV Converter " + MyLoad.ConverterName

            ' Converter entries carry no current limits. ChangeType 0 is startup, 1 a converter
            ' on/off change, 2 a switch S2 change and 3 an input-path change.
            If MyLoad.ConverterChangeType = 0 Then
                'PMACS Problem Or Startup
                RowData("Old Status") = "     N/A"

                Select Case MyLoad.ConverterStatus
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                RowData("Description") = "        PMACS Startup"
                RowData("Type") = "     Startup"
                RowData("Old Current Limit") = "    N/A"
                RowData("New Current Limit") = "    N/A"


            Else

                ' Status maps as 0 OFF and 1 ON for both old and new values.
                Select Case MyLoad.ConverterOldStatus
                    Case 0
                        RowData("Old Status") = "     OFF"
                    Case 1
                        RowData("Old Status") = "     ON"
                End Select

                Select Case MyLoad.ConverterStatus
                    Case 0
                        RowData("New Status") = "     OFF"
                    Case 1
                        RowData("New Status") = "     ON"
                End Select

                ' Only ChangeType 1 describes the converter itself; types 2 and 3 overwrite the
                ' status cells with switch or path states.
                If MyLoad.ConverterChangeType = 1 Then

                    RowData("Type") = "   Change Status"

                    Select Case MyLoad.ConverterStatus
                        Case 0
                            RowData("Description") = "   MV Converter " + MyLoad.ConverterName + " is OFF."
                        Case 1
                            RowData("Description") = "   MV Converter " + MyLoad.ConverterName + " is ON."
                    End Select

                ElseIf MyLoad.ConverterChangeType = 2 Then

                    'Load is s2 on the MV convertor changes
                    RowData("Load") = "MV Converter S2"

                    'Alarm is for state change of switch s2
                    RowData("Type") = "S2 Status Change"

                    ' For ChangeType 2 the Load cell has already been replaced with MV Converter
                    ' S2. The status columns now show switch positions, 0 Close and 1 Open,
                    ' replacing the on/off values set above.
                    Select Case MyLoad.ConverterOldS2
                        Case 0
                            RowData("Old Status") = "     Close"
                        Case 1
                            RowData("Old Status") = "     Open"
                    End Select


                    Select Case MyLoad.ConverterS2Open
                        Case 0
                            RowData("New Status") = "     Close"
                            RowData("Description") = "MV Converter S2 is Closed."
                        Case 1
                            RowData("New Status") = "     Open"
                            RowData("Description") = "MV Converter S2 is Opened."
                    End Select

                ElseIf MyLoad.ConverterChangeType = 3 Then
                    'Load is the input path to the MV converter

                    RowData("Type") = "   Input Path"

                    ' ConverterOK reads 1 for no fault and 0 for faulted.
                    Select Case MyLoad.ConverterOldOK
                        Case 0
                            RowData("Old Status") = "  Faulted"
                        Case 1
                            RowData("Old Status") = "  No fault"
                    End Select


                    Select Case MyLoad.ConverterOK
                        Case 0
                            RowData("New Status") = "  Faulted"
                            RowData("Description") = "     Input Path is Faulted."
                        Case 1
                            RowData("New Status") = "  No Fault"
                            RowData("Description") = "      Input Path is OK."
                    End Select

                End If

                RowData("Old Current Limit") = "    N/A"

                RowData("New Current Limit") = "    N/A"

            End If

        ElseIf MyLoadType = 8 Then

            'Problem with Node Processing Controller
            RowData("Load") = "Node Controller"

            ' Types 8 and 9 read module-level globals instead of MyLoad. NPCChangeType picks the
            ' kind of entry, globalNPCStatus False means communication is lost, and NPCState and
            ' NPCOldState hold 0 for off and 1 for on.
            If NPCChangeType = 0 Then
                'PMACS Problem Or Startup
                RowData("Type") = "     Startup"

                If globalNPCStatus = False Then
                    RowData("Old Status") = "     N/A"
                    RowData("New Status") = "  Unknown"
                    RowData("Old Current Limit") = "    N/A"
                    RowData("New Current Limit") = "    N/A"
                    RowData("Description") = "   Lost Comm. with NPC"
                Else

                    ' Any NPCState other than 0 is shown as ON.
                    If NPCState = 0 Then
                        RowData("Old Status") = "     N/A"
                        RowData("New Status") = "     OFF"
                        RowData("Old Current Limit") = "    N/A"
                        RowData("New Current Limit") = "    N/A"
                        RowData("Description") = "        PMACS Startup"
                    Else 'nPCState = 1
                        RowData("Old Status") = "     N/A"
                        RowData("New Status") = "      ON"
                        RowData("Old Current Limit") = "    N/A"
                        RowData("New Current Limit") = "    N/A"
                        RowData("Description") = "        PMACS Startup"
                    End If

                End If

            ElseIf NPCChangeType = 1 Then
                'Changetype = 1 indicates a change in status of the controller
                RowData("Type") = "   Status Change"

                ' A status change while communication is still up (globalNPCStatus True) sets only
                ' Type and leaves the other cells null.
                If globalNPCStatus = False Then
                    If NPCOldState = 0 Then
                        RowData("Old Status") = "     OFF"
                    Else
                        RowData("Old Status") = "     ON"
                    End If
                    RowData("New Status") = "  Unknown"
                    RowData("Old Current Limit") = "    N/A"
                    RowData("New Current Limit") = "    N/A"
                    RowData("Description") = "   Lost Comm. with NPC"
                End If

            ElseIf NPCChangeType = 2 Then

                RowData("Type") = "   Change State"

                ' Only the 0 to 1 and 1 to 0 transitions are named; equal states, or any other
                ' pair, give N/A and Unknown.
                If NPCOldState = 0 And NPCState = 1 Then
                    RowData("Old Status") = "     OFF"
                    RowData("New Status") = "     ON"
                    RowData("Description") = "         NPC Online"
                ElseIf NPCOldState = 1 And NPCState = 0 Then
                    RowData("Old Status") = "     ON"
                    RowData("New Status") = "     OFF"
                    RowData("Description") = "         NPC Offline"
                Else
                    RowData("Old Status") = "     N/A"
                    RowData("New Status") = "     N/A"
                    RowData("Description") = "            Unknown"
                End If
                RowData("Old Current Limit") = "    N/A"
                RowData("New Current Limit") = "    N/A"

            End If

            ' The times handed to WriteDataOperations are zeroed for controller entries, as for
            ' ground faults.
            MySec = 0
            MyMicrosec = 0

        ElseIf MyLoadType = 9 Then

            'Problem with Power Controller
            RowData("Load") = "Power Controller"

            ' Same structure as type 8, driven by the PSC globals.
            If PSCChangeType = 0 Then
                'PMACS Problem Or Startup
                RowData("Type") = "     Startup"

                If globalPSCStatus = False Then
                    RowData("Old Status") = "     N/A"
                    RowData("New Status") = "  Unknown"
                    RowData("Old Current Limit") = "    N/A"
                    RowData("New Current Limit") = "    N/A"
                    RowData("Description") = "   Lost Comm. with PSC"
                Else
                    If PSCState = 0 Then
                        RowData("Old Status") = "     N/A"
                        RowData("New Status") = "     OFF"
                        RowData("Old Current Limit") = "    N/A"
                        RowData("New Current Limit") = "    N/A"
                        RowData("Description") = "        PMACS Startup"
                    Else  'PSCState = 1
                        RowData("Old Status") = "     N/A"
                        RowData("New Status") = "      ON"
                        RowData("Old Current Limit") = "    N/A"
                        RowData("New Current Limit") = "    N/A"
                        RowData("Description") = "        PMACS Startup"
                    End If
                End If

            ElseIf PSCChangeType = 1 Then
                'Changetype = 1 indicates a change in status of the controller
                RowData("Type") = "   Status Change"
                ' As for the NPC, a status change with communication up fills only Type.
                If globalPSCStatus = False Then
                    If PSCOldState = 0 Then
                        RowData("Old Status") = "     OFF"
                    Else
                        RowData("Old Status") = "     ON"
                    End If
                    RowData("New Status") = "  Unknown"
                    RowData("Old Current Limit") = "    N/A"
                    RowData("New Current Limit") = "    N/A"
                    RowData("Description") = "   Lost Comm. with PSC"
                End If


            ElseIf PSCChangeType = 2 Then

                RowData("Type") = "   Change State"

                ' Only the 0 to 1 and 1 to 0 transitions are named; anything else gives Unknown.
                If PSCOldState = 0 And PSCState = 1 Then
                    RowData("Old Status") = "     OFF"
                    RowData("New Status") = "     ON"
                    RowData("Description") = "         PSC Online"
                ElseIf PSCOldState = 1 And PSCState = 0 Then
                    RowData("Old Status") = "     ON"
                    RowData("New Status") = "     OFF"
                    RowData("Description") = "         PSC Offline"
                Else
                    RowData("Old Status") = "     N/A"
                    RowData("New Status") = "     N/A"
                    RowData("Description") = "            Unknown"
                End If

                RowData("Old Current Limit") = "    N/A"

                RowData("New Current Limit") = "    N/A"

            End If
            MySec = 0
            MyMicrosec = 0
        End If

        ' The row joins the table only after a branch has filled it, so the grid never shows a
        ' half-built alarm.
        TableAlarmData.Rows.Add(RowData)

        If DatasetForAlarmData.DataSetName Is "NewDataSet" Then
            DatasetForAlarmDataDum = New DataSet
        End If
        ' The rebind and scroll follow the other Add routines, using the alarm form's own
        ' auto-bottom box.
        PMACSalarm.DefInstance.AlarmGrid.SetDataBinding(DatasetForAlarmData, "AlarmDataTableToBind")
        If PMACSalarm.DefInstance.CheckBoxAutoBottom.Checked = True Then
            PMACSalarm.DefInstance.AlarmGrid.marsDataGridCurrentRow = 999999
        End If

        ' The log call receives the row after it is on screen. It gets zeros for types 6, 8 and 9
        ' and the passed-in seconds and microseconds otherwise.
        WriteDataOperations(RowData, MySec, MyMicrosec)

    End Sub

End Module

Namespace marsDataGrid

    ''' <summary>
    ''' DataGrid that exposes its vertical scroll position as marsDataGridCurrentRow and lets code
    ''' move the view. The Add routines set that property to reach new rows, and the scroll override
    ''' recovers when the table has shrunk beneath the remembered position.
    ''' </summary>
    Public Class marsScrollDataGrid
        Inherits DataGrid

        ''' <summary>
        ''' Scroll value from the last vertical scroll that passed through GridVScrolled; it starts
        ''' at 0 and is checked against the row count before each scroll.
        ''' </summary>
        Private CurrentRow As Integer

        ''' <summary>
        ''' Every vertical scroll passes here. CurrentRow keeps the row at the head of the view;
        ''' when the table shrank under it (a cleared table), the grid is bound afresh, which puts
        ''' the view back at its top row, before it scrolls.
        ''' </summary>
        Protected Overrides Sub GridVScrolled(ByVal sender As Object, ByVal se As ScrollEventArgs)
            ' Example: CurrentRow is 30 and the table has been cleared to 0 rows. Since 30 >= 0
            ' and 30 > 0, the grid is unbound and bound again to the same source and member before
            ' the scroll goes ahead. With CurrentRow at 0 nothing is rebound, even for an empty
            ' table.
            If ListManager IsNot Nothing AndAlso CurrentRow >= ListManager.Count AndAlso CurrentRow > 0 Then
                Dim source As Object = DataSource
                Dim member As String = DataMember
                ' DataSource and DataMember are saved above because SetDataBinding(Nothing, "")
                ' clears them.
                SetDataBinding(Nothing, "")
                SetDataBinding(source, member)
            End If
            ' The new value is stored before the base handler runs, so the next scroll compares
            ' against it.
            CurrentRow = se.NewValue
            MyBase.GridVScrolled(sender, se)
        End Sub

        Public Property marsDataGridCurrentRow() As Integer
            Get
                ' Returns the scroll bar's current value, not the stored CurrentRow.
                Return VertScrollBar.Value
            End Get
            Set(ByVal Value As Integer)
                ' Setting the row hands the value to the grid's own vertical-scroll handler as a
                ' large-increment scroll event, as if the user had paged to that position. Callers
                ' pass 999999 to ask for a position past the end of the rows, which brings the
                ' newest rows into view.
                ' A bound grid holds the value to the last row that can head the view, and to the top
                ' while every row fits and the scroll bar is hidden: it has no row
                ' beyond that to scroll to.
                If ListManager IsNot Nothing Then Value = Math.Max(0, Math.Min(Value, If(VertScrollBar.Visible, ListManager.Count - VisibleRowCount, 0)))
                ' With 50 rows, 20 visible and the bar shown, 999999 becomes Min(999999, 30) = 30
                ' and then Max(0, 30) = 30. With 15 rows and the bar hidden it becomes 0. Without
                ' a ListManager the value passes through unchanged.
                GridVScrolled(Me, New ScrollEventArgs(ScrollEventType.LargeIncrement, Value))
            End Set
        End Property

    End Class

End Namespace
