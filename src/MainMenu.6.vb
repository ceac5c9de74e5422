Imports System.IO
Partial Public Class MainMenu
    Inherits AlarmThresh.WorkTemplate

    Public Sub FormatDateTimeFields(ByRef dTable As DataTable)
        Dim tStamp As String
        Dim datePart As String = Nothing
        Dim timePart As String = Nothing
        tStamp = Nothing
        Dim dateOnly As DateTime = Nothing
        Dim errCount As Integer = 0
        Dim totNumRows As Integer = dTable.Rows.Count
        Dim rowNum As Integer = 0
        Dim maxNumErrs As Integer = 200
        InputFileForm.prgProcess.Value = 0
        ' A time position of "0" or "none" means there is no time column, so the else branch
        ' parses the date alone.
        If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then

            ' A row with no date is skipped, as below; a row with no time is read by its date alone.
            For Each dr As DataRow In dTable.Rows
                'First: see if there are no data for date
                If Not IsDBNull(dr("date")) Then
                    datePart = dr("date")
                    'Here we account for dates listed as (e.g.) 20080125 instead of 1/25/08.
                    'This non-standard format is used for certain types of analysis, so
                    'we account for it.
                    If datePart.Length = 8 Then
                        If IsNumeric(datePart) Then
                            ' An eight-digit yyyymmdd value becomes yyyy-mm-dd, so 20080125
                            ' becomes "2008-01-25", which DateTime.Parse reads as January 25 in
                            ' every culture.
                            datePart = datePart.Substring(0, 4) & "-" & _
                             datePart.Substring(4, 2) & "-" & _
                                 datePart.Substring(6, 2)
                        End If
                    End If
                    timePart = dr("time").ToString
                    tStamp = datePart & " " & timePart
                    ' rowNum counts only rows that have a date, so the number logged in
                    ' errsTable is that count, not the row's index in dTable.
                    rowNum += 1
                    'This following attempts to parse the determined data and time of the sampling.
                    Try
                        ' A time with an empty date would be read as today's; it is a bad stamp.
                        If datePart.Trim = "" Then Throw New FormatException()
                        dateOnly = DateTime.Parse(tStamp)
                        ' The combined date and time goes back into the date column, which is what
                        ' lets the Time column be dropped after the loop.
                        dr("date") = dateOnly
                    Catch ex As FormatException
                        'Given the possibility of many errors, we limit
                        'the numer of error messages to 200.
                        errsTable.Rows.Add(rowNum, tStamp)
                        errCount += 1
                        ' The row is logged before the check, so the exception comes on the 201st
                        ' bad stamp with 201 rows already in errsTable. Rows converted before it
                        ' keep their new value, and the Time column is not removed.
                        If errCount > maxNumErrs Then
                            Throw New ApplicationException("Too many date format errors. Maximum supported number is " & _
                                                           maxNumErrs & ".")
                        End If
                    Catch ex As System.Exception
                        Throw New ApplicationException("Unexpected error while processing " & tStamp & " ." & ex.Message)
                    End Try
                End If
                ' The quotient is a Double and is rounded when stored in the Integer Value; 1 of 3
                ' rows gives 33.33, stored as 33. An empty table never enters the loop, so no
                ' division by zero occurs.
                InputFileForm.prgProcess.Value = (100 * rowNum / totNumRows)
            Next dr
            'Note that the "Time" column is no longer necessary, so: remove it
            dTable.Columns.Remove("Time")
            ' Time is removed once, after every row above has read its "time" value. Count is
            ' removed only when a count column was chosen.
            If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                dTable.Columns.Remove("Count")
            End If
        Else
            For Each dr As DataRow In dTable.Rows
                If Not IsDBNull(dr("date")) Then
                    datePart = dr("date")
                    If datePart.Length = 8 Then
                        If IsNumeric(datePart) Then
                            datePart = datePart.Substring(0, 4) & "-" & _
                             datePart.Substring(4, 2) & "-" & _
                                 datePart.Substring(6, 2)
                        End If
                    End If
                    rowNum += 1
                    Try
                        dateOnly = DateTime.Parse(datePart)
                        dr("date") = dateOnly
                    Catch ex As FormatException
                        'Given the possibility of many errors, we limit
                        'the numer of error messages to 200.
                        errsTable.Rows.Add(rowNum, datePart)
                        errCount += 1
                        If errCount > maxNumErrs Then
                            Throw New ApplicationException("Too many date format errors. Maximum supported number is " & _
                                                           maxNumErrs & ".")
                        End If
                    Catch ex As System.Exception
                        Throw New ApplicationException("Unexpected error while processing " & datePart & " ." & ex.Message)
                    End Try
                End If
                InputFileForm.prgProcess.Value = (100 * rowNum / totNumRows)
            Next dr
            If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                dTable.Columns.Remove("Count")
            End If
        End If
    End Sub
    Public Function GetRowCount(ByVal aFileName, ByVal delim)
        Dim charBuff(32768) As Char
        Dim aLine As String
        Dim fields() As String
        Dim aReader As New StreamReader(aFileName.ToString)
        Dim field As String
        Dim numFields As Integer = 0
        Dim aTextLine As String = ""
        Dim objExcel As Object
        Dim objWorkbook As Object
        Dim objWorksheet As Object
        Dim colCount, rowCount As Integer
        Dim iCount As Integer = 0
        Dim charsRead As Integer

        'If an Excel file, work on that right now.

        If FileInfo.Delimiter = "Excel" Then
            ' DoEvents lets the form repaint while Excel starts and opens the workbook, which can
            ' be slow.
            Application.DoEvents()
            objExcel = CreateObject("Excel.Application")
            Try
                Application.DoEvents()
                objWorkbook = objExcel.Workbooks.Open(aFileName)
                Application.DoEvents()
                objWorksheet = objWorkbook.Worksheets(1)
                rowCount = objWorksheet.UsedRange.Rows.Count
                colCount = objWorksheet.UsedRange.Columns.Count

                FileInfo.ColumnCount = objWorksheet.UsedRange.Columns.Count
            Finally
                ' The sheet and the workbook, closed without saving, are released before Excel is
                ' quit, also after a failure, so no COM reference keeps the Excel process alive.
                If (Not (objWorksheet Is Nothing)) Then
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objWorksheet)
                    objWorksheet = Nothing
                End If
                If (Not (objWorkbook Is Nothing)) Then
                    objWorkbook.Close(False)
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objWorkbook)
                    objWorkbook = Nothing
                End If
                Application.DoEvents()
                If (Not (objExcel Is Nothing)) Then
                    objExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objExcel)
                    objExcel = Nothing
                End If
            End Try

        Else
            ' Here the tab delimiter arrives as the text "vbTab", not a tab character, so it is
            ' mapped to vbTab before splitting.
            If delim = "vbTab" Or delim = "," Then
                aLine = aReader.ReadLine
                If delim = "vbTab" Then
                    fields = Split(aLine, vbTab)
                Else
                    fields = Split(aLine, delim.ToString)

                End If

                For Each field In fields
                    numFields += 1
                Next field
                aReader.Close()
                colCount = numFields
            ElseIf FileInfo.Delimiter = "Single Line" Then
                aTextLine = aReader.ReadLine
                fields = aTextLine.Split(vbTab)
                For Each field In fields
                    numFields += 1
                Next
                aReader.Close()
                ' Single Line data is transposed: one column, and each tab-separated field on the
                ' first line is a record.
                colCount = 1
                rowCount = numFields
            End If
            Dim readFile As StreamReader
            readFile = System.IO.File.OpenText(aFileName)
            ' Line feeds are counted in 32768-character chunks instead of whole lines, so the file
            ' is never held in memory at once.
            charsRead = readFile.Read(charBuff, 0, charBuff.Length)
            Do While charsRead > 0
                For iCount = 0 To charsRead - 1
                    If charBuff(iCount) = vbLf Then
                        rowCount += 1
                    End If
                Next iCount
                charsRead = readFile.Read(charBuff, 0, charBuff.Length)
            Loop
            readFile.Close()
            readFile = Nothing
            ' After the loop iCount equals the length of the last chunk read, so this checks its
            ' final character. A last line with no trailing line feed still counts as a row: "a"
            ' LF "b" has one line feed and gives 2, and "a" LF "b" LF also gives 2. An empty file
            ' gives 0.
            If iCount > 0 AndAlso charBuff(iCount - 1) <> vbLf Then
                rowCount += 1
            End If
            If rowCount Mod 10 = 0 Then
                Application.DoEvents()
            End If
        End If
        ' The first line is read only for text files; the reader is closed for every kind.
        aReader.Close()
        FileInfo.RowCount = rowCount
        FileInfo.ColumnCount = colCount
        GetRowCount = rowCount
    End Function
    Public Function ParseFile(ByVal aFileName As String, _
    ByVal aDelimeter As String, ByVal usesQuotes As Boolean)
        ' The caller owns the returned parser and must close it to release the file. aDelimeter is
        ' used as given, so it must be the real tab character, not the "vbTab" token.
        Dim parser As New FileIO.TextFieldParser(aFileName)
        With parser
            .Delimiters = New String() {aDelimeter}
        End With
        parser.HasFieldsEnclosedInQuotes = usesQuotes
        Return parser
    End Function
    Function dropSel2Delim(ByVal selString As String)
        ' selString is not read; the result depends on FileInfo.Delimiter alone. Both "Tab" and
        ' "vbTab", as stored by the two setters, match the Tab test, and an unmatched value such
        ' as "Excel" returns "".
        Dim delimVal As String = ""
        If FileInfo.Delimiter.Contains("Tab") Then
            delimVal = "vbTab"
        ElseIf FileInfo.Delimiter.Contains("Comma") Then
            delimVal = ","
        ElseIf FileInfo.Delimiter.Contains("Single") Then
            'This is necessary to normalize for single line formatted input file. 
            'Since single line for analysis is basically transposed tab delimited data.
            delimVal = "vbTab"
        End If

        Return delimVal

    End Function
    Function drop2delimVal(ByVal fileExt As String)
        'This function inspects the file extension associated with the data file, and stores
        'this value in the FileInfo class as an Excel file when appropriate. Then, the proper 
        'delimeter is determined by whether or not we have a structured file (Excel, CSV or tab)
        'or a not structured but non-standard file (Single Line format).
        Dim delVal As String = ""
        If fileExt Is Nothing Then
            Return delVal
        End If
        ' These tests are case-sensitive, so ".CSV" does not match "csv".
        If fileExt.Contains("csv") Then
            delVal = ","
            FileInfo.Delimiter = "Comma"
        ElseIf fileExt.Contains("xls") Or fileExt.Contains("xlsx") Or fileExt.Contains("Excel") Then
            ' Excel files also get "," as their delimiter value.
            FileInfo.Delimiter = "Excel"
            delVal = ","
        Else
            If fileExt Is Nothing Then
                delVal = "zzyynoReasonableMatchyyzz"
                Return delVal
            End If
            If fileExt.Contains("Tab") Then
                delVal = "vbTab"
                FileInfo.Delimiter = "vbTab"
            ElseIf fileExt.Contains("Comma") Then
                delVal = ","
                FileInfo.Delimiter = "Comma"
            ElseIf fileExt.Contains("Single") Then
                FileInfo.Delimiter = "Single"
                delVal = "vbTab"
            End If

        End If

        Return delVal
    End Function

    Public Function SetDelimValues(ByVal fileExt As String)
        'This function uses the file extension to determine the proper delimter to use
        'when processing the current input file, and records it in the FileInfo class
        'and on the input file preview form.
        Dim delVal As String = ""
        ' Lowercasing lets ".CSV" and ".XLSX" match. Any extension that is not csv or xls and does
        ' not contain "tab" falls back to Comma.
        fileExt = fileExt.ToLower
        If fileExt Is Nothing Then
            Return ""
        End If
        If fileExt.Contains("csv") Then
            delVal = ","
            InputFileForm.DelimterDropDown.SelectedItem = "Comma"
            FileInfo.Delimiter = "Comma"
        ElseIf fileExt.Contains("xls") Or fileExt.Contains("xlsx") Then
            InputFileForm.DelimterDropDown.SelectedItem = "Excel"
            FileInfo.Delimiter = "Excel"
            delVal = ","
        Else
            If fileExt.Contains("tab") Then
                InputFileForm.DelimterDropDown.SelectedItem = "Tab"
                FileInfo.Delimiter = "Tab"
                delVal = "vbTab"
            Else
                delVal = ","
                InputFileForm.DelimterDropDown.SelectedItem = "Comma"
                FileInfo.Delimiter = "Comma"
                Return delVal
            End If
        End If
        Return delVal
    End Function
    Sub SetFieldColumnValues(ByVal rowCnt, ByVal columnCnt)
        'We do these thing if we have a one-row (per record) 
        If rowCnt = 1 Then
            ' A one-row file is a single record, so there is no header and only column 1 holds
            ' dates.
            InputFileForm.HdrDropDown.SelectedItem = "No"
            ' Column 1 is already the date choice, as reset_from_dropdown set it in the list's own
            ' item type; the string "1" would select nothing among Integers.
            InputFileForm.TimeColDropDown.SelectedItem = "none"
            InputFileForm.FacilityColDropDown.SelectedItem = "none"
            FileInfo.Header = "No"
            FileInfo.DatePosition = 1.ToString
        Else
            'Determine by the file info whether we have a header
            'and mark the input file accordingly.
            If FileInfo.Delimiter <> "Single Line" Then
                InputFileForm.HdrDropDown.SelectedItem = "Yes"
            Else
                'If not the logic infers no header.
                InputFileForm.HdrDropDown.SelectedItem = "No"
            End If
            ' The column choices stay as reset_from_dropdown set them (date 1, the others none):
            ' its items are Integers, which the strings "1" to "3" would not select.
        End If
    End Sub
    Private Sub DispInputForm(ByVal aFileName As String, ByVal fileExt As String)
        Dim temp As String
        Dim index As Integer
        If aFileName Is Nothing Then Exit Sub
        temp = SetDelimValues(fileExt)
        ' Disposing the default instance makes the next use of InputFileForm build a fresh form,
        ' so the column drop-downs start empty and the items added below are not doubled up.
        InputFileForm.Dispose()
        'Specific to our preview form -- it can be refactored later.
        InputFileForm.txtFname.Text = FileInfo.FileName
        InputFileForm.DelimterDropDown.SelectedItem = FileInfo.Delimiter

        ' With ColumnCount forced to 1, the loop below offers only column 1.
        FileInfo.ColumnCount = 1
        ' Top DropDowns are to be set
        'on our input file preview form.

        InputFileForm.TimeColDropDown.ResetText()
        InputFileForm.FacilityColDropDown.ResetText()
        InputFileForm.dataImportDisplay.Refresh()
        If FileInfo.Delimiter = "Single Line" Then
            InputFileForm.DateColDropDown.Items.Add(1.ToString)
            InputFileForm.DateColDropDown.SelectedItem = 1.ToString
            InputFileForm.TimeColDropDown.SelectedItem = "none"
            InputFileForm.FacilityColDropDown.SelectedItem = "none"
            InputFileForm.CountColDropDown.SelectedItem = "none"
        Else
            For index = 1 To FileInfo.ColumnCount
                ' Items here are Integers, while the Single Line branch adds the String "1".
                ' SelectedItem matches by value and type, so 1 and "1" do not select each other.
                InputFileForm.DateColDropDown.Items.Add(index)
                InputFileForm.TimeColDropDown.Items.Add(index)
                InputFileForm.FacilityColDropDown.Items.Add(index)
                InputFileForm.CountColDropDown.Items.Add(index)
            Next index
            InputFileForm.DateColDropDown.SelectedItem = 1
            InputFileForm.TimeColDropDown.SelectedItem = "none"
            InputFileForm.FacilityColDropDown.SelectedItem = "none"
            InputFileForm.CountColDropDown.SelectedItem = "none"
        End If

        InputFileForm.DelimterDropDown.SelectedItem = FileInfo.Delimiter
        InputFileForm.ShowDialog()
    End Sub

    Private Sub handleFileOK()
        Dim localStreamVar As System.IO.Stream
        ' The stream is opened only to check that the file can be read, and it is closed at once
        ' in Finally. It stays Nothing when OpenFile throws.
        Try
            'This logic fixed a bug in the file selection 
            'process that occurs if one selects a "lnk" file 
            'that refers to a non-existent file.   The previous
            'version would crash with a second invocation of the
            'file selector later in the same session.
            localStreamVar = OpenFileDialog1.OpenFile()
        Catch ex As System.IO.IOException
            AnlyUtil.MyMsgBox("There was a problem opening your file: " + ex.Message.ToString)
            ' The caller returns to the main screen instead of taking the file as its input.
            Throw
        Catch ex As System.Exception
            AnlyUtil.MyMsgBox("There was a problem with the File Picker:" + ex.Message)
            Throw
        Finally
            If Not (localStreamVar Is Nothing) Then
                localStreamVar.Close()
                localStreamVar.Dispose()
            End If
        End Try

        Dim fqfn As String = OpenFileDialog1.FileName.ToString
        Dim fn As String = fqfn
        Dim filePath As String = ""
        Dim dirPath As String = System.IO.Path.GetDirectoryName(fqfn)
        Dim fileExt As String = System.IO.Path.GetExtension(fqfn)
        Dim fileName As String = System.IO.Path.GetFileName(fqfn)
        Dim lnkTarget As String
        Dim lnkFile As String
        FileInfo.UserFullFileName = fqfn
        If fileExt.ToLower.Contains("lnk") Then
            lnkFile = fqfn
            ' Dropping the last four characters strips ".lnk", so "data.xlsx.lnk" yields extension
            ' ".xlsx". This relies on the shortcut name keeping the target's extension.
            lnkTarget = lnkFile.Remove(lnkFile.Length - 4)
            fileExt = System.IO.Path.GetExtension(lnkTarget)
            If fileExt.ToLower <> ".xls" And fileExt.ToLower <> ".xlsx" Then
                AnlyUtil.MyMsgBox("Only Excel .lnk files handled at present. File name is " & fqfn & ".")
                OpenFileDialog1.Dispose()
                Return
            End If
        End If

        If fqfn Is Nothing Then
            OpenFileDialog1.Dispose()
            Exit Sub
        End If

        OpenFileDialog1.Dispose()


        FileInfo.DirectoryPath = dirPath
        FileInfo.Extension = fileExt
        FileInfo.FullFileName = fqfn
        FileInfo.FileName = fileName

        ImportFileDirectory.Text = dirPath
        InputFileExtension.Text = fileExt
        ImportFile.Text = fqfn
        ImportFileName.Text = fileName

        AnlyUtil.showSampleInfo(lblFixedSample, lblSampleLeaf, chkSamples.Checked)
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Public Sub ProcessFile()
        Dim objReader As StreamReader
        Dim fieldCount As Integer = 0
        objReader = New StreamReader(FileInfo.FullFileName)
        Dim TextLine As String
        Dim lineFields() As String
        If Not objReader Is Nothing Then
            TextLine = objReader.ReadLine() 'Read the first line of data (may contain hdrs).
            lineFields = Split(TextLine, vbTab)
            'set the count of delimiters= number of columns
            fieldCount = lineFields.Count
            objReader.Close()
            objReader.Dispose()
            TextLine = Nothing
        End If

        'We do the work of putting the import data in memory (after we verify and possibly clean it up.)
        Try
            ' Any failure here is rethrown as ApplicationException, so the date conversion below
            ' never runs on a failed load.
            DisplayProcessedLines(FileInfo.FullFileName, dropSel2Delim(FileInfo.Delimiter.ToString))
        Catch ex As ApplicationException
            Throw New ApplicationException(ex.Message)
        Catch ex As System.Exception
            Throw New ApplicationException("Problem processing file:" + ex.Message)
        End Try

        'Based on User choices (on import File preview form) we process the input data
        FormatDateTimeFields(parseTable)

        MainAlarm.clearReptLoc()
        MainAlarm.allChkCheckEnable()

    End Sub

    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
        Me.UserChoicesTableAdapter.Fill(Me.AlarmThreshDataSet2.UserChoices)
        AnlyUtil.showSampleInfo(lblFixedSample, lblSampleLeaf, chkSamples.Checked)
        uxHelpControllName.Visible = False
    End Sub

    Private Sub chkSamples_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkSamples.CheckedChanged
        AnlyUtil.showSampleInfo(lblFixedSample, lblSampleLeaf, chkSamples.Checked)
    End Sub

    Private Sub setFormDesc() Handles Me.VisibleChanged
        setDesc(Me.Name)
        MainAlarm.gatherForm.prgProcess.Value = 0
        MainAlarm.allChkCheckEnable()
    End Sub

    Public Sub setDesc(ByVal ctlName As String)
        ' Controls listed in nxtCtlDict show the description of the mapped name; others show their
        ' own.
        If nxtCtlDict.ContainsKey(ctlName) Then
            ctlName = nxtCtlDict(ctlName)
        End If
        AnlyUtil.setDescImplementation(GuiDescsBindingSource, uxHelpControllName, ctlName)
    End Sub

    Private Sub lblClickHandler(ByVal sender As Object, ByVal e As EventArgs) Handles ImportFile.Click, ImpFileLabel.Click, FileContentsLabel.Click, chkSamples.Click, lblErrs.Click
        setDesc(sender.Name)
    End Sub

    'Saving the history in the User Choices database table. Autsave The Data.
    Private Sub SrcLeafTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SrcLeafTextBox.TextChanged
        ' EndEdit pushes the pending edit into the dataset before Update writes it. This runs on
        ' every text change.
        UserChoicesBindingSource1.EndEdit()
        UserChoicesTableAdapter.Update(Me.AlarmThreshDataSet2)
    End Sub
    Function dataAlgoChanged()
        Dim anyChange As Boolean
        Dim resCrit As String
        Dim faclyString As String
        Dim address As String
        Dim facility, scanSel As Integer

        If Not MainAlarm.anlyTypeForm.cmbScan.SelectedItem Is Nothing Then
            ' No scan selection counts as 0. An empty or "none" facility position also counts as 0
            ' below.
            scanSel = CInt(MainAlarm.anlyTypeForm.cmbScan.SelectedItem.ToString)
        Else : scanSel = 0
        End If
        If Not MainAlarm.anlyTypeForm.cmbReset.SelectedItem Is Nothing Then
            resCrit = MainAlarm.anlyTypeForm.cmbReset.SelectedItem.ToString
        Else : resCrit = ""
        End If

        address = FileInfo.FullFileName
        faclyString = FileInfo.FacilityPosition
        facility = 0
        If faclyString <> "" And faclyString <> "none" Then
            facility = CInt(faclyString)
        End If
        ' True when the current choices are not close enough to the stored ones.
        anyChange = Not MainAlarm.thrshMng.closeEnough(scanSel, resCrit, address, facility)
        Return anyChange

    End Function

    'Single Handler for help requests on labels or text boxes living in the MainMenu workflow form.
    Private Sub Ctl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles ImportFile.HelpRequested, ImpFileLabel.HelpRequested, FileContentsLabel.HelpRequested, parseDisplay.HelpRequested, chkSamples.HelpRequested, lblErrs.HelpRequested, dataErrs.HelpRequested
        setDesc(sender.Name)
    End Sub

End Class
