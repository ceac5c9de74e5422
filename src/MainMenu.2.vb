Imports System.Data.SqlServerCe
Imports System.IO.Path
Partial Public Class MainMenu
    Inherits WorkTemplate

    ''' <summary>
    ''' Replaced with a new instance at the start of each file selection so no details from an
    ''' earlier file carry over. handleFileOK then fills it, and later code reads its FullFileName,
    ''' Extension, FacilityPosition and UserFullFileName.
    ''' </summary>
    Public Shared FileInfo As New FileInfo
    ''' <summary>
    ''' Error grid source. It is rebuilt on each selection with the same two columns as
    ''' parseDisplayTable, and is bound to dataErrs only after parsing succeeds.
    ''' </summary>
    Public Shared errsTable As New DataTable
    ''' <summary>
    ''' Cached copy of the alrmDateFacs table. It is reloaded at the end of a successful selection,
    ''' after updateAlrmDateFacs has rewritten the database table.
    ''' </summary>
    Public Shared DateFacs As New AlarmThreshDataSet2.alrmDateFacsDataTable

    Public Shared ReadOnly SlowRecNum As Integer = 25000

    Private Sub File_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpFileButton.Click
        ' Used only as a schema template. It supplies the "Line #" and "Date and Time" columns
        ' that errsTable clones.
        Dim parseDisplayTable As New DataTable
        Dim dateFacsAdapter As AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter
        FileInfo = New FileInfo()

        MainAlarm.anlyTypeForm.chkCommonThresh.Checked = False
        parseDisplayTable.Columns.Add("Line #", GetType(String))
        parseDisplayTable.Columns.Add("Date and Time", GetType(String))
        ' Clear old info:
        If Not parseTable Is Nothing Then
            parseTable.Clear()
        End If
        parseDisplay.DataSource = Nothing
        dataErrs.DataSource = Nothing
        If Not errsTable Is Nothing Then
            ' Clone copies the columns but no rows. If errsTable is Nothing, it stays Nothing
            ' here.
            errsTable = parseDisplayTable.Clone()
            errsTable.Rows.Clear()
        End If
        OpenFileDialog1.Title = "Please Select a File"

        Dim fileLoc = getDefaultsDir()


        If chkSamples.Checked = True Then
            OpenFileDialog1.InitialDirectory = fileLoc & "\SampleData\"
        Else
            OpenFileDialog1.InitialDirectory = fileLoc
        End If
        OpenFileDialog1.FileName = ""
        ' The trailing wildcards let a pattern such as *.xls* match both .xls and .xlsx files.
        OpenFileDialog1.Filter = "Excel, or Text Files (*.csv,*.xls(x), *.txt, *.tab)|*.csv*;*.xls*;*.txt;*.tab*"
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            Try
                handleFileOK() 'Sets FileInfo in macros
                'Check if file can be parsed via macro canOpen:
                canOpen(FileInfo.FullFileName, FileInfo.Extension)
                ' Get a data table from file nested in FileInfo and handle miscellany: 
                DispInputForm(FileInfo.FullFileName, FileInfo.Extension)
            Catch ex As Exception
                ' Any exception from handleFileOK, canOpen or DispInputForm ends the click here.
                ' The progress bar is reset, and no grids or tables are rebound.
                MyMsgBox("Returning to main screen because there were problems reading or parsing the file.")
                MainAlarm.gatherForm.prgProcess.Value = 0
                Return
            End Try
            MainAlarm.gatherForm.prgProcess.Value = 0
            parseDisplay.DataSource = parseTable

            ' fac stays 0 unless FacilityPosition is numeric. For example, "3" gives 3, so the
            ' spatial-unit checkbox is ticked and the common-threshold option is enabled. A
            ' non-numeric or zero position disables that option.
            Dim fac = 0
            If IsNumeric(FileInfo.FacilityPosition) Then
                fac = FileInfo.FacilityPosition
            End If
            If fac > 0 Then
                chkTstFacility.Checked = True
                MainAlarm.anlyTypeForm.chkCommonThresh.Checked = False
                MainAlarm.anlyTypeForm.chkCommonThresh.Enabled = True
            Else
                chkTstFacility.Checked = False
                MainAlarm.anlyTypeForm.chkCommonThresh.Enabled = False
            End If


            ' A Nothing parseTable after parsing means no usable data. If an extension was set but
            ' the input form was not processed, the six work tables are cleared so results from an
            ' older file do not remain. If Extension is Nothing, the method returns silently.
            If parseTable Is Nothing Then
                If FileInfo.Extension Is Nothing Then
                Else
                    If Not InputFileForm.isProcessed Then
                        Dim tableList As List(Of String) = New List(Of String) From {"calcThreshFacs", _
                         "rtpDateFacs", "scratchAlarms", "scratchThreshFreq", "threshFacs", "alrmDateFacs"}
                        For Each table As String In tableList
                            clearTable(table)
                        Next
                        MyMsgBox("Input file not processed. You may choose another input file.")
                    Else
                        MyMsgBox("Could not Parse " & FileInfo.UserFullFileName & ". Returning to main screen.")
                    End If
                End If
                Return
            End If

            ' Rebuilds alrmDateFacs from the parsed rows. The spatial unit is used only when a
            ' facility position was found.
            updateAlrmDateFacs(fac > 0, parseTable)
            dataErrs.DataSource = errsTable
            ' When the input form was not processed, both grids are unbound even though parsing
            ' returned a table.
            If Not InputFileForm.isProcessed Then
                dataErrs.DataSource = Nothing
                parseDisplay.DataSource = Nothing
            End If
            ' An empty alrmDateFacs after processing means every row was rejected by
            ' updateAlrmDateFacs, either for an unparseable date or a missing spatial unit.
            If Not MainAlarm.hasContent("alrmDateFacs") And InputFileForm.isProcessed Then
                MyMsgBox("Input file processed but with no usable dates. " & vbCrLf & _
                    "Choose another input file or use different columns.")
            ElseIf InputFileForm.isProcessed Then

                MyMsgBox("Input file processed. You may proceed to 'Set Analysis Type' " & vbCrLf & _
                            "or choose another input file.")
            Else
                Dim tableList As List(Of String) = New List(Of String) From {"calcThreshFacs", _
                 "rtpDateFacs", "scratchAlarms", "scratchThreshFreq", "threshFacs", "alrmDateFacs"}
                For Each table As String In tableList
                    clearTable(table)
                Next
                MyMsgBox("Input file not processed. You may choose another input file.")

            End If

            'Clear old work
            MainAlarm.anlyTypeForm.cmbReset.SelectedIndex = -1
            MainAlarm.anlyTypeForm.cmbScan.SelectedIndex = -1
            MainAlarm.clearReptLoc()
            MainAlarm.allChkCheckEnable()

            dateFacsAdapter = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter()
            DateFacs = dateFacsAdapter.GetData()

        End If

    End Sub

    ''' <summary>
    ''' Called when a file is selected in File_Click(_sender, _e): populates the data processing Alarms table 
    ''' in the local Data Source /alrmDateFacs from the input parseTable
    ''' </summary>
    ''' <param name="hasFac">True when the input has a spatial unit column.</param>
    ''' <param name="parseTable">The parsed input rows.</param>
    Public Sub updateAlrmDateFacs(hasFac As Boolean, parseTable As DataTable)
        'Clear out updateAlrmDateFacs to recalc:
        clearTable("alrmDateFacs")

        Dim connection As SqlCeConnection = getOpenConn() 'May or may not be a local connection depending on macro
        ' A single parameterized insert is built once and reused. Only its two parameter values
        ' change for each row.
        Dim command = CType(getDateStringParamCmd("insert into alrmDateFacs (alrmDate,alrmFac) values (@alrmDate,@alrmFac)", connection, "@alrmDate", "@alrmFac"), SqlCeCommand)
        'note that this goes to the current open connection which may or may not be the local DB
        If parseTable Is Nothing Then
            ' clearTable has already run at this point, so alrmDateFacs is left empty.
            MyMsgBox("Could not parse " & FileInfo.UserFullFileName & ". Returning to main screen.")
        Else
            ' A row is inserted only if its date parses and, when hasFac is true, its "Spatial
            ' Unit" is not null. For example, three rows where one has a bad date and one has a
            ' null unit produce one insert.
            For Each row As DataRow In parseTable.Rows
                Dim dt As DateTime
                Dim validDate = True
                Try
                    ' Any exception, including from a null or unreadable "Date" cell, marks the
                    ' row invalid instead of stopping the loop.
                    dt = Date.Parse(row("Date"))
                Catch ex As Exception
                    validDate = False
                End Try
                ' Without a spatial unit column, every row is stored under noFacStrFlag.
                Dim fac As String = noFacStrFlag
                If hasFac Then 'Equivalent to referencing FileInfo.FacilityPosition
                    If Not IsDBNull(row("Spatial Unit")) Then
                        fac = row("Spatial Unit")
                    Else
                        validDate = False
                    End If
                End If
                If validDate Then
                    command.Parameters("@alrmDate").Value = dt
                    command.Parameters("@alrmFac").Value = fac
                    command.ExecuteNonQuery()
                End If
            Next
        End If

    End Sub


End Class
