' Loads a data file into a DataTable of strings for display and later import. The reader is chosen
' from the text of FileInfo.Delimiter: a comma-separated parse, a tab-separated parse, a single
' line of tab-separated values, or the first worksheet of an Excel workbook. For the comma, tab
' and Excel readers, column roles come from FileInfo's 1-based DatePosition, TimePosition,
' FacilityPosition and CountPosition settings, where "0" or "none" marks a role as absent. The
' table always has Date, then adds Time, Spatial Unit and Count, in that order, only for the roles
' that are present. When FileInfo.Header is "Yes" the header row is kept out of the table, lines
' the text parsers reject as malformed are logged to errsTable, and other failures abort the load.
' The finished table is stored in parseTable, and a copy is bound to the preview grid or the
' import grid on InputFileForm.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Deployment.Application


Partial Public Class MainMenu
    Inherits WorkTemplate
    ''' <summary>
    ''' The parameters are untyped, so they arrive as Object. limitDisplay is compared with "Yes" to
    ''' choose preview or full mode, and delimVal is only passed on to ParseFile. aFileName is used
    ''' by the comma and Excel branches, while the tab and single-line branches open
    ''' FileInfo.FullFileName instead.
    ''' </summary>
    Sub DisplayParseLines(ByVal aFileName, ByVal delimVal, ByVal limitDisplay)
        Dim lineCount As Integer = 0
        Dim fields As String()
        Dim fileLine As String
        Dim rowIndex As Integer = 0
        Dim rowLimit As Integer
        ' Starts as Nothing, and in the header test below Nothing compares equal to "", so the
        ' first header field is taken without a leading comma.
        Dim headerField As String = Nothing
        Dim parser As FileIO.TextFieldParser
        ' Used only by the Excel branch, where it is reset to "yes" at the start of each row.
        Dim LineCheck As String = "yes"
        ' Every column is typed String, so values go in as read, with no date or number
        ' conversion. If no delimiter word matches, this table has no columns and is still bound
        ' and stored at the end.
        Dim temp_table As New DataTable

        ' rowLimit bounds how many source lines, header included, can reach the table; the full
        ' load takes it from FileInfo.RowCount.
        rowLimit = FileInfo.RowCount

        ' The header line still uses one of the five preview slots, so a file with a header shows
        ' at most four data rows in preview.
        If limitDisplay = "Yes" Then
            rowLimit = 5
        End If
        'analyze which columns should ultimately contain the date, time, facility, and count
        If FileInfo.Delimiter.Contains("Comma") Then
            ' "Comma" is tested before "Tab", "Single" and "Excel", so a delimiter text containing
            ' more than one of these words is read as comma-separated. ParseFile supplies the
            ' parser read below, and the column layout is fixed before any line is read.
            parser = ParseFile(aFileName, delimVal, True)
            ' This ladder picks the layout from which of Time, Facility and Count have a real
            ' position, testing combinations from all three down to none. The row ladder further
            ' down repeats the same tests in the same order, so the number and order of values
            ' given to Rows.Add match the columns made here; the two must be changed together.
            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                temp_table.Columns.Add("Date", GetType(String))
                temp_table.Columns.Add("Time", GetType(String))
                temp_table.Columns.Add("Spatial Unit", GetType(String))
                temp_table.Columns.Add("Count", GetType(String))
            Else
                If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                    temp_table.Columns.Add("Date", GetType(String))
                    temp_table.Columns.Add("Time", GetType(String))
                    temp_table.Columns.Add("Spatial Unit", GetType(String))
                Else
                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                        temp_table.Columns.Add("Date", GetType(String))
                        temp_table.Columns.Add("Time", GetType(String))
                        temp_table.Columns.Add("Count", GetType(String))
                    Else
                        If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                            temp_table.Columns.Add("Date", GetType(String))
                            temp_table.Columns.Add("Spatial Unit", GetType(String))
                            temp_table.Columns.Add("Count", GetType(String))
                        Else
                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                temp_table.Columns.Add("Date", GetType(String))
                                temp_table.Columns.Add("Time", GetType(String))
                            Else
                                If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                    temp_table.Columns.Add("Date", GetType(String))
                                    temp_table.Columns.Add("Spatial Unit", GetType(String))
                                Else
                                    If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                        temp_table.Columns.Add("Date", GetType(String))
                                        temp_table.Columns.Add("Count", GetType(String))
                                    Else
                                        ' DatePosition is never tested for "0" or "none", so the
                                        ' Date column is present in every layout, and with no
                                        ' other role it is the only one.
                                        temp_table.Columns.Add("Date", GetType(String))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Every line of the file is read, even past rowLimit; lines beyond the limit are
            ' parsed and dropped, so a malformed line anywhere in the file is still logged.
            While Not parser.EndOfData
                Try 'place values from columns into appropriate spots in the temp_table
                    ' ReadFields throws MalformedLineException before any field is handled, so a
                    ' bad line adds nothing to the table.
                    fields = parser.ReadFields()
                    ' Fields are numbered from 1 and compared as text with the position settings,
                    ' so a position of "3" picks the third field. A position larger than the
                    ' line's field count leaves that value Nothing.
                    Dim counter As Integer = 1
                    Dim dateCellVal As String = Nothing
                    Dim timeCellVal As String = Nothing
                    Dim facCellVal As String = Nothing
                    Dim countCellVal As String = Nothing
                    If rowIndex < rowLimit Then
                        For Each cellVal In fields
                            ' The header is only the first line read, rowIndex 0. Its fields are
                            ' joined with commas, so header fields Date, Time and Count become
                            ' "Date,Time,Count".
                            If (rowIndex = 0 And FileInfo.Header = "Yes") Then
                                If headerField <> "" Then
                                    headerField = headerField + "," + cellVal
                                Else
                                    headerField = headerField + cellVal
                                End If
                            Else
                                ' The ElseIf chain gives each field at most one role, tried in the
                                ' order date, time, facility, count. If two settings share a
                                ' number, for example DatePosition and CountPosition both "2", the
                                ' field goes to Date and countCellVal stays Nothing.
                                If String.Equals(counter.ToString, FileInfo.DatePosition) Then
                                    dateCellVal = cellVal
                                ElseIf String.Equals(counter.ToString, FileInfo.TimePosition) Then
                                    timeCellVal = cellVal
                                ElseIf String.Equals(counter.ToString, FileInfo.FacilityPosition) Then
                                    facCellVal = cellVal
                                ElseIf String.Equals(counter.ToString, FileInfo.CountPosition) Then
                                    countCellVal = cellVal
                                End If
                            End If
                            counter = counter + 1
                        Next

                        ' Only the header line is skipped here. Every other line within the limit
                        ' adds exactly one row, even when none of the positions matched a field.
                        If rowIndex = 0 And FileInfo.Header = "Yes" Then
                            ' do nothing
                        Else
                            ' Same tests, in the same order, as the column ladder above, so each
                            ' value lands under the heading of its role.
                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                temp_table.Rows.Add(dateCellVal, timeCellVal, facCellVal, countCellVal)
                            Else
                                If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                    temp_table.Rows.Add(dateCellVal, timeCellVal, facCellVal)
                                Else
                                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                        temp_table.Rows.Add(dateCellVal, timeCellVal, countCellVal)
                                    Else
                                        If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                            temp_table.Rows.Add(dateCellVal, facCellVal, countCellVal)
                                        Else
                                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                                temp_table.Rows.Add(dateCellVal, timeCellVal)
                                            Else
                                                If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                                    temp_table.Rows.Add(dateCellVal, facCellVal)
                                                Else
                                                    If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                        temp_table.Rows.Add(dateCellVal, countCellVal)
                                                    Else
                                                        temp_table.Rows.Add(dateCellVal)
                                                    End If
                                                End If

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As FileIO.MalformedLineException
                    ' The log entry holds the line number and at most the first 40 characters of
                    ' the bad line. The loop then goes on, and rowIndex still advances, so a bad
                    ' line uses up one row slot; if it is the first line, the next line is not
                    ' treated as the header.
                    errsTable.Rows.Add(parser.ErrorLineNumber, "Malformed line:" + Strings.Left(parser.ErrorLine, 40) + "... ")
                Catch ex As Exception
                    ' Any other failure stops the whole load and is rethrown with the original
                    ' message attached, once the parser has let go of the file.
                    parser.Close()
                    Throw New System.ApplicationException("Error in file parsing: " + ex.Message)
                End Try
                ' Both counters advance for every line, whether parsed or malformed; rowIndex
                ' drives the header test and the row limit.
                rowIndex = rowIndex + 1
                lineCount = lineCount + 1
            End While
            ' Reached only when the loop ends normally; the failing path closes the parser in its
            ' own Catch before rethrowing.
            parser.Close()
            parser = Nothing
        Else
            If FileInfo.Delimiter.Contains("Tab") Then
                ' The Using block disposes the parser on every exit, including the rethrow further
                ' down.
                Using tabParser As New FileIO.TextFieldParser(FileInfo.FullFileName)
                    ' Must be set before the first ReadFields call. Only tab characters separate
                    ' fields here, so commas stay inside values.
                    tabParser.Delimiters = New String() {vbTab}
                    ' Same layout ladder as the comma branch; the row ladder in this loop must
                    ' keep the same order of tests.
                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                        temp_table.Columns.Add("Date", GetType(String))
                        temp_table.Columns.Add("Time", GetType(String))
                        temp_table.Columns.Add("Spatial Unit", GetType(String))
                        temp_table.Columns.Add("Count", GetType(String))
                    Else
                        If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                            temp_table.Columns.Add("Date", GetType(String))
                            temp_table.Columns.Add("Time", GetType(String))
                            temp_table.Columns.Add("Spatial Unit", GetType(String))
                        Else
                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                temp_table.Columns.Add("Date", GetType(String))
                                temp_table.Columns.Add("Time", GetType(String))
                                temp_table.Columns.Add("Count", GetType(String))
                            Else
                                If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                    temp_table.Columns.Add("Date", GetType(String))
                                    temp_table.Columns.Add("Spatial Unit", GetType(String))
                                    temp_table.Columns.Add("Count", GetType(String))
                                Else
                                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                        temp_table.Columns.Add("Date", GetType(String))
                                        temp_table.Columns.Add("Time", GetType(String))
                                    Else
                                        If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                            temp_table.Columns.Add("Date", GetType(String))
                                            temp_table.Columns.Add("Spatial Unit", GetType(String))
                                        Else
                                            If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                temp_table.Columns.Add("Date", GetType(String))
                                                temp_table.Columns.Add("Count", GetType(String))
                                            Else
                                                temp_table.Columns.Add("Date", GetType(String))
                                            End If
                                        End If

                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' As in the comma branch, every line is read to the end, and only lines with
                    ' rowIndex below rowLimit are used.
                    While Not tabParser.EndOfData
                        Try
                            fields = tabParser.ReadFields()
                            Dim cellVal As String = Nothing
                            Dim cellIndex As Integer = 1
                            Dim dateVal As String = Nothing
                            Dim timeVal As String = Nothing
                            Dim facVal As String = Nothing
                            Dim countVal As String = Nothing
                            ' Lines at or past rowLimit are consumed without effect, apart from
                            ' malformed ones, which still reach errsTable through the Catch below.
                            If rowIndex < rowLimit Then
                                ' The role of each field is chosen by cellIndex.
                                For Each cellVal In fields
                                    If (rowIndex = 0 And FileInfo.Header = "Yes") Then
                                        If headerField <> "" Then
                                            headerField = headerField + "," + cellVal
                                        Else
                                            headerField = headerField + cellVal
                                        End If
                                    Else
                                        ' Same 1-based textual match and first-role-wins order as
                                        ' the comma branch. For example, with DatePosition "1" and
                                        ' CountPosition "4", a line with fields d, x, y and 7
                                        ' gives date d and count 7 and ignores x and y.
                                        If String.Equals(cellIndex.ToString, FileInfo.DatePosition) Then
                                            dateVal = cellVal.ToString
                                        ElseIf String.Equals(cellIndex.ToString, FileInfo.TimePosition) Then
                                            timeVal = cellVal.ToString
                                        ElseIf String.Equals(cellIndex.ToString, FileInfo.FacilityPosition) Then
                                            facVal = cellVal.ToString
                                        ElseIf String.Equals(cellIndex.ToString, FileInfo.CountPosition) Then
                                            countVal = cellVal.ToString
                                        End If
                                    End If
                                    cellIndex = cellIndex + 1
                                Next

                                ' As in the comma branch, only the header line is skipped, and
                                ' each other line within the limit adds one row even if no field
                                ' matched.
                                If rowIndex = 0 And FileInfo.Header = "Yes" Then
                                    'do nothing
                                Else
                                    ' Matches the column ladder above case for case. A mismatch
                                    ' would put values under the wrong headings, or make Rows.Add
                                    ' throw when given more values than there are columns.
                                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                        temp_table.Rows.Add(dateVal, timeVal, facVal, countVal)
                                    Else
                                        If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                            temp_table.Rows.Add(dateVal, timeVal, facVal)
                                        Else
                                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                temp_table.Rows.Add(dateVal, timeVal, countVal)
                                            Else
                                                If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                    temp_table.Rows.Add(dateVal, facVal, countVal)
                                                Else
                                                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                                        temp_table.Rows.Add(dateVal, timeVal)
                                                    Else
                                                        If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                                            temp_table.Rows.Add(dateVal, facVal)
                                                        Else
                                                            If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                                temp_table.Rows.Add(dateVal, countVal)
                                                            Else
                                                                temp_table.Rows.Add(dateVal)
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Catch ex As FileIO.MalformedLineException
                            errsTable.Rows.Add(tabParser.ErrorLineNumber, "Malformed line:" + Strings.Left(tabParser.ErrorLine, 40) + "... ")
                        Catch ex As Exception
                            ' No explicit Close is needed before this rethrow, since leaving the
                            ' Using block disposes tabParser; the new exception carries only the
                            ' original message text.
                            Throw New System.ApplicationException("Error in file parsing: " + ex.Message)
                        End Try
                        rowIndex = rowIndex + 1
                        lineCount = lineCount + 1
                    End While
                    ' Closes the parser on the normal path; the end of the Using block would also
                    ' dispose it.
                    tabParser.Close()
                End Using
            Else
                If FileInfo.Delimiter.Contains("Single") Then
                    ' Only the first line of FileInfo.FullFileName is read; later lines are never
                    ' looked at.
                    Using objreader As New System.IO.StreamReader(FileInfo.FullFileName)
                        fileLine = objreader.ReadLine
                        temp_table.Columns.Add("Date", GetType(String))
                        ' vbTab is a one-character string, so the split is on tab characters. An
                        ' empty file has no line and gives one empty value.
                        For Each ColumnHead In Split(fileLine, vbTab)
                            ' Each tab-separated value becomes its own row in the single Date
                            ' column, so a first line holding a, b and c separated by tabs gives
                            ' three rows. rowLimit and the header setting are not applied here, so
                            ' preview and full load show the same rows.
                            temp_table.Rows.Add(ColumnHead.ToString)
                        Next

                        objreader.Close()
                    End Using
                Else
                    If FileInfo.Delimiter.Contains("Excel") Then
                        Dim oExcel As Object
                        Dim oBook As Object 'really excel interop workbook
                        Dim oSheet As Object 'really excel interop sheet
                        Dim recCount As Integer
                        Dim dateVal As String
                        Dim timeVal As String
                        Dim facVal As String
                        Dim countVal As String

                        ' Excel is driven through COM by late binding, so calls on these Object
                        ' variables are resolved at run time. CreateObject sits outside the Try,
                        ' so if Excel cannot be started the exception leaves this method before
                        ' oBook or oExcel hold anything to release.
                        oExcel = CreateObject("Excel.Application")
                        Try
                            oBook = oExcel.Workbooks.Open(aFileName)
                            ' Only the first worksheet is read, chosen by position rather than by
                            ' name.
                            oSheet = oBook.Worksheets(1)

                            ' Same layout ladder as the text branches, built before any cell is
                            ' read.
                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                temp_table.Columns.Add("Date", GetType(String))
                                temp_table.Columns.Add("Time", GetType(String))
                                temp_table.Columns.Add("Spatial Unit", GetType(String))
                                temp_table.Columns.Add("Count", GetType(String))
                            Else
                                If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                    temp_table.Columns.Add("Date", GetType(String))
                                    temp_table.Columns.Add("Time", GetType(String))
                                    temp_table.Columns.Add("Spatial Unit", GetType(String))
                                Else
                                    If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                        temp_table.Columns.Add("Date", GetType(String))
                                        temp_table.Columns.Add("Time", GetType(String))
                                        temp_table.Columns.Add("Count", GetType(String))
                                    Else
                                        If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                            temp_table.Columns.Add("Date", GetType(String))
                                            temp_table.Columns.Add("Spatial Unit", GetType(String))
                                            temp_table.Columns.Add("Count", GetType(String))
                                        Else
                                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                                temp_table.Columns.Add("Date", GetType(String))
                                                temp_table.Columns.Add("Time", GetType(String))
                                            Else
                                                If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                                    temp_table.Columns.Add("Date", GetType(String))
                                                    temp_table.Columns.Add("Spatial Unit", GetType(String))
                                                Else
                                                    If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                        temp_table.Columns.Add("Date", GetType(String))
                                                        temp_table.Columns.Add("Count", GetType(String))
                                                    Else
                                                        temp_table.Columns.Add("Date", GetType(String))
                                                    End If
                                                End If

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            recCount = 1
                            Dim colCount As Integer = 1
                            ' Exactly sheet rows 1 to rowLimit are visited rather than reading to
                            ' the end of the data, so the full load takes as many rows as
                            ' FileInfo.RowCount gives, and rows after it are never looked at. In
                            ' preview, row 1 is the header when there is one and counts toward the
                            ' five.
                            For recCount = 1 To rowLimit
                                ' These are cleared for each row, so an empty cell leaves its field
                                ' empty and no value of the row above is carried into it.
                                dateVal = Nothing
                                timeVal = Nothing
                                facVal = Nothing
                                countVal = Nothing
                                LineCheck = "yes"
                                ' Only columns 1 to FileInfo.ColumnCount are visited. A position
                                ' setting beyond that count is never matched, and its value stays
                                ' Nothing.
                                For colCount = 1 To FileInfo.ColumnCount
                                    'if there are no characters in the dataset
                                    If (recCount = 1 And FileInfo.Header = "Yes") Then
                                        If headerField <> "" Then
                                            headerField = headerField + "," + CStr(oSheet.Cells(recCount, colCount).Value)
                                        Else
                                            headerField = headerField + CStr(oSheet.Cells(recCount, colCount).Value)
                                        End If
                                    Else
                                        ' An empty cell in any column of the row sets LineCheck to
                                        ' "no", so the row is left out.
                                        If oSheet.Cells(recCount, colCount).Value Is Nothing Then
                                            LineCheck = "no"
                                        Else
                                            If String.Equals(colCount.ToString, FileInfo.DatePosition) Then
                                                ' The cell value is converted to String on
                                                ' assignment; no date parsing is done here.
                                                dateVal = oSheet.Cells(recCount, colCount).Value
                                            ElseIf String.Equals(colCount.ToString, FileInfo.TimePosition) Then
                                                Try
                                                    ' Excel holds a time of day as a fraction of a day,
                                                    ' so a cell value of 0.75 becomes "18:00:00". A
                                                    ' value of 1 or more also carries whole days, so
                                                    ' 1.25 gives "1.06:00:00".
                                                    Dim timeValue As TimeSpan = TimeSpan.FromDays(oSheet.Cells(recCount, colCount).Value)
                                                    timeVal = timeValue.ToString
                                                Catch ex As Exception
                                                    ' If the value will not convert to a number of days,
                                                    ' such as a time entered as text, the cell's own
                                                    ' text is kept.
                                                    timeVal = oSheet.Cells(recCount, colCount).Value.ToString
                                                End Try
                                            ElseIf String.Equals(colCount.ToString, FileInfo.FacilityPosition) Then
                                                facVal = oSheet.Cells(recCount, colCount).Value
                                            ElseIf String.Equals(colCount.ToString, FileInfo.CountPosition) Then
                                                countVal = oSheet.Cells(recCount, colCount).Value
                                            End If
                                        End If
                                    End If
                                Next
                                ' Row 1 is skipped only when the header setting is "Yes";
                                ' otherwise it is handled as data.
                                If (recCount = 1 And FileInfo.Header = "Yes") Then
                                    ' do nothing
                                Else
                                    ' Rows with an empty cell are left out.
                                    If LineCheck <> "no" Then
                                        ' Same result ladder as the text branches, run only for
                                        ' rows whose visited cells all held a value.
                                        If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                            temp_table.Rows.Add(dateVal, timeVal, facVal, countVal)
                                        Else
                                            If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                                temp_table.Rows.Add(dateVal, timeVal, facVal)
                                            Else
                                                If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                    temp_table.Rows.Add(dateVal, timeVal, countVal)
                                                Else
                                                    If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" And FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                        temp_table.Rows.Add(dateVal, facVal, countVal)
                                                    Else
                                                        If FileInfo.TimePosition <> "0" And FileInfo.TimePosition <> "none" Then
                                                            temp_table.Rows.Add(dateVal, timeVal)
                                                        Else
                                                            If FileInfo.FacilityPosition <> "0" And FileInfo.FacilityPosition <> "none" Then
                                                                temp_table.Rows.Add(dateVal, facVal)
                                                            Else
                                                                If FileInfo.CountPosition <> "0" And FileInfo.CountPosition <> "none" Then
                                                                    temp_table.Rows.Add(dateVal, countVal)
                                                                Else
                                                                    temp_table.Rows.Add(dateVal)
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        Finally
                            ' The workbook is closed without saving before Excel quits, so no save
                            ' prompt can block the Quit call. Each object is released so the Excel
                            ' process is not held open by this reference, also after a failure.
                            If Not oBook Is Nothing Then
                                oBook.Close(False)
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(oBook)
                                oBook = Nothing
                            End If

                            If Not oExcel Is Nothing Then
                                oExcel.Quit()
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(oExcel)
                                oExcel = Nothing
                            End If
                        End Try

                    End If
                End If
            End If

        End If
        'refine the table
        If limitDisplay = "Yes" Then
            ' The grid gets its own copy, so changes made through the grid do not reach
            ' parseTable. The preview goes to dataSelDisp and the full load to dataImportDisplay.
            InputFileForm.dataSelDisp.DataSource = temp_table.Copy()
            ' parseTable keeps the instance built here in either mode and replaces whatever an
            ' earlier call left, so after a preview it holds only the preview rows.
            parseTable = temp_table
        Else
            InputFileForm.dataImportDisplay.DataSource = temp_table.Copy()
            parseTable = temp_table
        End If
    End Sub

End Class
