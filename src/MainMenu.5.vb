' Turns an input file into a DataTable with a Date column plus Time, Spatial Unit and Count
' columns, chosen by which of FileInfo's position settings are set, and hands the table to
' parseTable and to InputFileForm's grid. FileInfo.Delimiter selects one of four readers: a comma
' parser from ParseFile, a tab TextFieldParser, a one-line tab split, or a late-bound Excel
' workbook. The delimited and Excel branches build the columns first, then map each data row's
' fields by 1-based position and repeat a row as many times as its Count when Count is mapped,
' updating prgProcess as they go. Malformed delimited lines are logged in errsTable, which is
' cleared first. Too many malformed lines or too many rows end the import with an
' ApplicationException, and parseTable and the grid then keep their previous contents.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Partial Public Class MainMenu
    Inherits WorkTemplate

    'As a file is parsed, check each line to see if it meets the criteria.
    'For lines that do not meet the criteria, add them to the Errors table.
    Public Sub DisplayProcessedLines(ByVal aFileName, ByVal delimVal)
        Dim LineNumber As Integer = 0
        Dim lineCount As Integer = 0
        Dim i As Integer = 0
        ' Read only by the Excel branch, which sets it to "no" when a row has an empty cell so
        ' that the row is dropped.
        Dim LineCheck As String = "yes"
        ' Holds the Count field as a String. "LastCount -= 1" relies on VB's implicit conversion
        ' from string to number and back, so "3" becomes "2" and then "1". A Count that is not
        ' numeric makes the subtraction throw InvalidCastException, which is reported as
        ' "Incorrect column type".
        Dim LastCount As String = Nothing
        ' RowCount bounds the work in three ways: delimited lines read after this many passes are
        ' dropped, the Excel branch reads exactly this many sheet rows, and it is the divisor for
        ' the progress percentage in both.
        Dim totalNumberOfLines As Integer = FileInfo.RowCount
        Dim numRecords As Integer = 0
        ' Caps the rows in standardDataTable, not the lines read, so rows repeated for a Count add
        ' to the total. The checks fire once the table passes the cap, that is, at 40,001 rows.
        Dim maxRecords As Integer = 40000
        Dim numMalformedLineErrors As Integer = 0
        ' Every malformed line is logged before the test, so the 201st one is added to errsTable
        ' and then ends the import.
        Dim maxMalformedLineErrors As Integer = 200
        ' Collects the header row's values joined by commas, for example "Date,Time,Site". While
        ' it is still Nothing, the comparison with "" is true, so the first value gets no leading
        ' comma.
        Dim headerString As String = Nothing

        'Create the data table that will be used to keep track of the records.
        Dim standardDataTable As New DataTable
        ' Only the Single branch opens this reader.
        Dim reader As StreamReader
        Dim lineValueStr, rowString As String
        ' Each preview listed the malformed lines it read; processing lists every one once.
        errsTable.Rows.Clear()

        ' Delimiter is matched by substring in this order, so a value containing both "Comma" and
        ' "Tab" takes the comma branch. A value that matches none leaves the table with no columns
        ' and no rows, and that empty table is what gets published at the end.
        If FileInfo.Delimiter.Contains("Comma") Then
            ' The parser comes from ParseFile with aFileName and delimVal, whereas the tab branch
            ' below opens FileInfo.FullFileName itself.
            Dim standardReader As TextFieldParser = ParseFile(aFileName, delimVal, True)
            ' A position counts as set unless it is "0" or "none". The cascade tries the
            ' combinations from most columns to fewest, and every path adds Date first without
            ' testing DatePosition. The row cascade further down uses the same tests in the same
            ' order, so each row carries exactly as many values as the table has columns; change
            ' the two together, because Rows.Add rejects an array longer than the column list.
            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                standardDataTable.Columns.Add("Date", GetType(String))
                standardDataTable.Columns.Add("Time", GetType(String))
                standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                standardDataTable.Columns.Add("Count", GetType(String))
            Else
                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                    standardDataTable.Columns.Add("Date", GetType(String))
                    standardDataTable.Columns.Add("Time", GetType(String))
                    standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                Else
                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                        standardDataTable.Columns.Add("Date", GetType(String))
                        standardDataTable.Columns.Add("Time", GetType(String))
                        standardDataTable.Columns.Add("Count", GetType(String))
                    Else
                        If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                            standardDataTable.Columns.Add("Date", GetType(String))
                            standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                            standardDataTable.Columns.Add("Count", GetType(String))
                        Else
                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                standardDataTable.Columns.Add("Date", GetType(String))
                                standardDataTable.Columns.Add("Time", GetType(String))
                            Else
                                If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                    standardDataTable.Columns.Add("Date", GetType(String))
                                    standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                                Else
                                    If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                        standardDataTable.Columns.Add("Date", GetType(String))
                                        standardDataTable.Columns.Add("Count", GetType(String))
                                    Else
                                        ' With none of Time, Spatial Unit or Count set, the table
                                        ' holds Date alone.
                                        standardDataTable.Columns.Add("Date", GetType(String))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' One pass per record the parser returns. numRecords counts every pass, including the
            ' header and malformed lines, because its increment comes after the Try.
            Do Until standardReader.EndOfData = True
                Dim currentRow As String()
                Try
                    ' ReadFields throws MalformedLineException for a line it can't split. The
                    ' first Catch below handles it, so the loop goes on with the next read.
                    currentRow = standardReader.ReadFields
                    Dim currentField As String
                    ' counter is the 1-based index of the field and is compared as text with the
                    ' position settings, so a DatePosition of "3" picks the third field.
                    Dim counter As Integer = 1
                    Dim DateCol As String = Nothing
                    Dim TimeCol As String = Nothing
                    Dim FacilityCol As String = Nothing
                    Dim StatisticCol As String = Nothing
                    ' Records read once numRecords reaches RowCount are skipped but still counted.
                    ' With RowCount 100 and a header, pass 0 is the header, passes 1 to 99 become
                    ' data, and everything after that is read and ignored.
                    If numRecords < totalNumberOfLines Then
                        For Each currentField In currentRow
                            ' With Header "Yes", the first pass only builds headerString and adds
                            ' no row.
                            If (numRecords = 0) And (FileInfo.Header = "Yes") Then
                                If Not headerString = "" Then
                                    headerString = headerString & "," & currentField
                                Else
                                    headerString = headerString & currentField
                                End If
                            Else
                                ' The Else chain gives each field to at most one role, checked as
                                ' Date, Time, Spatial Unit, then Count. If two settings hold the
                                ' same number, the earlier role takes the field and the later one
                                ' stays Nothing. A setting of "0" or "none" never matches, because
                                ' counter starts at 1.
                                If String.Equals(counter.ToString, FileInfo.DatePosition) Then
                                    DateCol = currentField
                                Else
                                    If String.Equals(counter.ToString, FileInfo.TimePosition) Then
                                        TimeCol = currentField
                                    Else
                                        If String.Equals(counter.ToString, FileInfo.FacilityPosition) Then
                                            FacilityCol = currentField
                                        Else
                                            If String.Equals(counter.ToString, FileInfo.CountPosition) Then
                                                StatisticCol = currentField
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                            counter += 1
                        Next


                        ' The empty Then skips the header pass; every other pass within RowCount
                        ' adds at least one row.
                        If (numRecords = 0) And (FileInfo.Header = "Yes") Then
                        Else
                            ' When Count is mapped, one row is added and then repeated until
                            ' LastCount reaches zero. For Count "3": add one row, LastCount
                            ' becomes "2"; the loop adds rows at "2" and "1" and stops at "0",
                            ' giving three identical rows. A Count of "0" or a negative Count
                            ' still yields one row.
                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                LastCount = StatisticCol
                                standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol, StatisticCol)
                                LastCount -= 1

                                ' Testing "<= maxRecords" lets the loop add the row that takes the
                                ' table to 40,001, which the check below turns into an error. For
                                ' example, with 39,999 rows and Count "5", the table grows to
                                ' 40,000, then to 40,001, and the loop stops.
                                Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                    standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol, StatisticCol)
                                    LastCount -= 1
                                Loop
                            Else
                                ' Without Count, a record becomes exactly one row.
                                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                    standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol)
                                Else
                                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                        LastCount = StatisticCol
                                        standardDataTable.Rows.Add(DateCol, TimeCol, StatisticCol)
                                        LastCount -= 1

                                        Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                            standardDataTable.Rows.Add(DateCol, TimeCol, StatisticCol)
                                            LastCount -= 1
                                        Loop
                                    Else
                                        If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                            LastCount = StatisticCol
                                            standardDataTable.Rows.Add(DateCol, FacilityCol, StatisticCol)
                                            LastCount -= 1

                                            Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                standardDataTable.Rows.Add(DateCol, FacilityCol, StatisticCol)
                                                LastCount -= 1
                                            Loop
                                        Else
                                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                                standardDataTable.Rows.Add(DateCol, TimeCol)
                                            Else
                                                If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                                    standardDataTable.Rows.Add(DateCol, FacilityCol)
                                                Else
                                                    If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                                        LastCount = StatisticCol
                                                        standardDataTable.Rows.Add(DateCol, StatisticCol)
                                                        LastCount -= 1

                                                        Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                            standardDataTable.Rows.Add(DateCol, StatisticCol)
                                                            LastCount -= 1
                                                        Loop
                                                    Else
                                                        ' No optional column is mapped, so each record gives
                                                        ' a single Date-only row.
                                                        standardDataTable.Rows.Add(DateCol)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                            ' This throw is inside the Try, so the general Catch below wraps it
                            ' again and the caller sees "Error in file parsing: Too many
                            ' records...".
                            If standardDataTable.Rows.Count > maxRecords Then
                                Throw New ApplicationException("Too many records. Maximum supported number is " & maxRecords & ".")
                            End If

                        End If
                    End If
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    ' Add a row to the errors table for each malformed line error.
                    errsTable.Rows.Add(standardReader.ErrorLineNumber, "Malformed line:" & Strings.Left(standardReader.ErrorLine, 40) & "... ")

                    ' Malformed lines don't stop the loop; they are only logged and counted here.
                    numMalformedLineErrors += 1

                    ' If it gets to this point, too many malformed line errors exist.
                    If numMalformedLineErrors > maxMalformedLineErrors Then
                        ' This is thrown from inside a Catch block, so the sibling Catch clauses
                        ' below do not wrap it and it leaves with its own message, once the
                        ' reader is closed.
                        standardReader.Close()
                        Throw New ApplicationException("Too many malformed line errors. Maximum supported number is " & maxMalformedLineErrors & ".")
                    End If

                Catch ex As InvalidCastException
                    ' Reached, for example, when a Count that is not numeric fails in the
                    ' LastCount subtraction. This branch has no Using, so the parser is closed by
                    ' hand before rethrowing.
                    standardReader.Close()
                    standardReader.Dispose()
                    Throw New ApplicationException("Incorrect column type: " & ex.Message)

                Catch ex As Exception
                    ' Any other failure, including the too-many-records error above, is rethrown
                    ' with its message prefixed.
                    standardReader.Close()
                    standardReader.Dispose()
                    Throw New ApplicationException("Error in file parsing: " & ex.Message)
                End Try
                ' Indicate to the progress bar how many lines have been read through.
                numRecords += 1
                ' 100 times an Integer, divided with "/", gives a Double that is rounded when
                ' stored in Value. For example, 1 record of 3 gives 33.3, stored as 33.
                InputFileForm.prgProcess.Value = 100 * numRecords / (totalNumberOfLines)

                LineNumber += 1
                ' Cleared so that no Count carries into the next record's pass.
                LastCount = Nothing
            Loop
            ' Reached only after the last line is read; every error path has already closed the
            ' parser in its Catch.
            standardReader.Close()
            standardReader.Dispose()
            standardReader = Nothing
        ElseIf FileInfo.Delimiter.Contains("Tab") Then
            ' Reads FileInfo.FullFileName with tab as the only delimiter, not aFileName or
            ' delimVal. The Using disposes the parser on every exit, which is why the Catch blocks
            ' in this branch don't close it.
            Using standardReader As New TextFieldParser(FileInfo.FullFileName)
                standardReader.Delimiters = New String() {vbTab}
                ' Same column cascade as the comma branch. The row cascade below must stay in step
                ' with it.
                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                    standardDataTable.Columns.Add("Date", GetType(String))
                    standardDataTable.Columns.Add("Time", GetType(String))
                    standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                    standardDataTable.Columns.Add("Count", GetType(String))
                Else
                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                        standardDataTable.Columns.Add("Date", GetType(String))
                        standardDataTable.Columns.Add("Time", GetType(String))
                        standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                    Else
                        If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                            standardDataTable.Columns.Add("Date", GetType(String))
                            standardDataTable.Columns.Add("Time", GetType(String))
                            standardDataTable.Columns.Add("Count", GetType(String))
                        Else
                            If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                standardDataTable.Columns.Add("Date", GetType(String))
                                standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                                standardDataTable.Columns.Add("Count", GetType(String))
                            Else
                                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                    standardDataTable.Columns.Add("Date", GetType(String))
                                    standardDataTable.Columns.Add("Time", GetType(String))
                                Else
                                    If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                        standardDataTable.Columns.Add("Date", GetType(String))
                                        standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                                    Else
                                        If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                            standardDataTable.Columns.Add("Date", GetType(String))
                                            standardDataTable.Columns.Add("Count", GetType(String))
                                        Else
                                            standardDataTable.Columns.Add("Date", GetType(String))
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                ' Same per-record flow as the comma branch: map the fields by position, skip the
                ' header pass, add rows, then count the pass for progress.
                Do Until standardReader.EndOfData = True
                    Dim currentRow As String()
                    Try
                        'Read in the next line.
                        currentRow = standardReader.ReadFields
                        Dim currentField As String = Nothing
                        Dim counter As Integer = 1
                        Dim DateCol As String = Nothing
                        Dim TimeCol As String = Nothing
                        Dim FacilityCol As String = Nothing
                        Dim Count As String = Nothing
                        ' Same RowCount limit and header handling as the comma branch.
                        If numRecords < totalNumberOfLines Then
                            For Each currentField In currentRow
                                If (numRecords = 0) And (FileInfo.Header = "Yes") Then
                                    If Not headerString = "" Then
                                        headerString = headerString & "," & currentField
                                    Else
                                        headerString = headerString & currentField
                                    End If
                                Else
                                    If String.Equals(counter.ToString, FileInfo.DatePosition) Then
                                        DateCol = currentField.ToString
                                    Else
                                        If String.Equals(counter.ToString, FileInfo.TimePosition) Then
                                            TimeCol = currentField.ToString
                                        Else
                                            If String.Equals(counter.ToString, FileInfo.FacilityPosition) Then
                                                FacilityCol = currentField.ToString
                                            Else
                                                If String.Equals(counter.ToString, FileInfo.CountPosition) Then
                                                    ' The local String Count holds the Count field.
                                                    ' standardDataTable.Rows.Count below is qualified,
                                                    ' so it still means the number of rows in the table.
                                                    Count = currentField.ToString
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                                counter += 1
                            Next

                            If (numRecords = 0) And (FileInfo.Header = "Yes") Then
                            Else
                                ' Same repetition rule as above: Count "2" yields two identical
                                ' rows, and "0" yields one.
                                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                    LastCount = Count
                                    standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol, Count)
                                    LastCount -= 1

                                    Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                        standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol, Count)
                                        LastCount -= 1
                                    Loop
                                Else
                                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                        standardDataTable.Rows.Add(DateCol, TimeCol, FacilityCol)
                                    Else
                                        If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                            LastCount = Count
                                            standardDataTable.Rows.Add(DateCol, TimeCol, Count)
                                            LastCount -= 1

                                            Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                standardDataTable.Rows.Add(DateCol, TimeCol, Count)
                                                LastCount -= 1
                                            Loop
                                        Else
                                            If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                                LastCount = Count
                                                standardDataTable.Rows.Add(DateCol, FacilityCol, Count)
                                                LastCount -= 1

                                                Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                    standardDataTable.Rows.Add(DateCol, FacilityCol, Count)
                                                    LastCount -= 1
                                                Loop
                                            Else
                                                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                                    standardDataTable.Rows.Add(DateCol, TimeCol)
                                                Else
                                                    If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                                        standardDataTable.Rows.Add(DateCol, FacilityCol)
                                                    Else
                                                        If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                                            LastCount = Count
                                                            standardDataTable.Rows.Add(DateCol, Count)
                                                            LastCount -= 1

                                                            Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                                standardDataTable.Rows.Add(DateCol, Count)
                                                                LastCount -= 1
                                                            Loop
                                                        Else
                                                            standardDataTable.Rows.Add(DateCol)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                                ' Thrown inside the Try, so the general Catch below wraps it as
                                ' "Error in file parsing: Too many records...".
                                If standardDataTable.Rows.Count > maxRecords Then
                                    Throw New ApplicationException("Too many records. Maximum supported number is " & maxRecords & ".")
                                End If

                            End If
                        End If
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' Add a row to the errors table for each malformed line error.
                        errsTable.Rows.Add(standardReader.ErrorLineNumber, "Malformed line:" & Strings.Left(standardReader.ErrorLine, 40) & "... ")

                        numMalformedLineErrors += 1

                        ' If it gets to this point, too many malformed line errors exist.
                        If numMalformedLineErrors > maxMalformedLineErrors Then
                            ' Thrown without closing the parser; End Using disposes it as the
                            ' exception leaves the block.
                            Throw New ApplicationException("Too many malformed line errors. Maximum supported number is " & maxMalformedLineErrors & ".")
                        End If

                    Catch ex As InvalidCastException
                        ' A Count that is not numeric ends up here, through the LastCount
                        ' subtraction.
                        Throw New ApplicationException("Incorrect column type: " & ex.Message)

                    Catch ex As Exception
                        Throw New ApplicationException("Error in file parsing: " & ex.Message)
                    End Try
                    ' Indicate to the progress bar how many lines have been read through.
                    numRecords += 1
                    ' Same percentage as the comma branch, over RowCount.
                    InputFileForm.prgProcess.Value = 100 * numRecords / (totalNumberOfLines)

                    LineNumber += 1

                Loop
                ' Closes the parser on the normal path; the Using still disposes it afterward.
                standardReader.Close()
            End Using
        ElseIf FileInfo.Delimiter.Contains("Single") Then
            ' Single branch: one Date column whatever the position settings, with no header
            ' handling and no Count repetition.
            reader = New StreamReader(FileInfo.FullFileName)
            ' Only the first line of the file is read. Each tab-separated value on it becomes one
            ' row holding only a Date. An empty file has no line and gives one empty value.
            rowString = reader.ReadLine
            Dim lineValues As String() = Split(rowString, vbTab)
            standardDataTable.Columns.Add("Date", GetType(String))
            ' In this branch progress divides by the number of values on the line, not by
            ' RowCount.
            lineCount = lineValues.Count

            For Each lineValueStr In lineValues
                standardDataTable.Rows.Add(lineValueStr.ToString)
                numRecords += 1
                ' With 3 values the bar steps to 33, 67 and 100.
                InputFileForm.prgProcess.Value = 100 * numRecords / (lineCount)
                ' The check runs after the add, so the 40,001st value is added before the import
                ' stops, with the file closed.
                If numRecords > maxRecords Then
                    reader.Close()
                    Throw New ApplicationException("Too many records. Maximum supported number is " & maxRecords & ".")
                End If
            Next

            reader.Close()
            reader.Dispose()
            reader = Nothing

        ElseIf FileInfo.Delimiter.Contains("Excel") Then
            ' Excel is started through late-bound COM, so Excel must be installed, and every
            ' member call on these Object variables is resolved at run time.
            Dim excelApp As Object = CreateObject("Excel.Application")
            Dim objBook As Object
            Dim objSheet As Object

            ' Opens aFileName and reads only the first worksheet (index 1).
            objBook = excelApp.Workbooks.Open(aFileName)
            objSheet = objBook.Worksheets(1)

            ' Same column cascade as the delimited branches; the row cascade further down mirrors
            ' it.
            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                standardDataTable.Columns.Add("Date", GetType(String))
                standardDataTable.Columns.Add("Time", GetType(String))
                standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                standardDataTable.Columns.Add("Count", GetType(String))
            Else
                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                    standardDataTable.Columns.Add("Date", GetType(String))
                    standardDataTable.Columns.Add("Time", GetType(String))
                    standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                Else
                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                        standardDataTable.Columns.Add("Date", GetType(String))
                        standardDataTable.Columns.Add("Time", GetType(String))
                        standardDataTable.Columns.Add("Count", GetType(String))
                    Else
                        If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                            standardDataTable.Columns.Add("Date", GetType(String))
                            standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                            standardDataTable.Columns.Add("Count", GetType(String))
                        Else
                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                standardDataTable.Columns.Add("Date", GetType(String))
                                standardDataTable.Columns.Add("Time", GetType(String))
                            Else
                                If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                    standardDataTable.Columns.Add("Date", GetType(String))
                                    standardDataTable.Columns.Add("Spatial Unit", GetType(String))
                                Else
                                    If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                        standardDataTable.Columns.Add("Date", GetType(String))
                                        standardDataTable.Columns.Add("Count", GetType(String))
                                    Else
                                        standardDataTable.Columns.Add("Date", GetType(String))
                                    End If
                                End If

                            End If
                        End If
                    End If
                End If
            End If

            ' These are reset for each row, so a cell that is empty in a kept row leaves its field
            ' empty, not holding the previous row's value.
            Dim DateCol1 As String = Nothing
            Dim FacilityCol1 As String = Nothing
            Dim TimeCol1 As String = Nothing
            Dim CountCol1 As String = Nothing
            ' Cells takes (row, column). The loops run to FileInfo.RowCount rows and
            ' FileInfo.ColumnCount columns.
            Dim rowCounter As Integer = 1
            Dim colCounter As Integer = 1

            ' The Finally below closes the workbook and quits Excel whether this loop finishes or
            ' throws.
            Try
                ' When Header is "Yes", sheet row 1 is the header, so RowCount includes it.
                For rowCounter = 1 To totalNumberOfLines
                    DateCol1 = Nothing
                    FacilityCol1 = Nothing
                    TimeCol1 = Nothing
                    CountCol1 = Nothing
                    ' Reset for each row, so one row with an empty cell does not cause the next
                    ' row to be dropped.
                    LineCheck = "yes"
                    ' Every column up to ColumnCount is read, mapped or not, so an empty cell in
                    ' an unmapped column still drops the row.
                    For colCounter = 1 To FileInfo.ColumnCount
                        If (rowCounter = 1) And (FileInfo.Header = "Yes") Then
                            If Not headerString = "" Then
                                ' CStr turns each header cell into text; an empty cell gives ""
                                ' and adds only its comma.
                                headerString = headerString & "," & CStr(objSheet.Cells(rowCounter, colCounter).Value)
                            Else
                                headerString = headerString & CStr(objSheet.Cells(rowCounter, colCounter).Value)
                            End If
                        Else
                            ' An empty cell in any column sets LineCheck to "no", so the row is
                            ' skipped.
                            If objSheet.Cells(rowCounter, colCounter).Value Is Nothing Then
                                LineCheck = "no"
                            Else
                                If String.Equals(colCounter.ToString, FileInfo.DatePosition) Then
                                    ' The cell value is stored in the String by implicit
                                    ' conversion.
                                    DateCol1 = objSheet.Cells(rowCounter, colCounter).Value
                                Else
                                    If String.Equals(colCounter.ToString, FileInfo.TimePosition) Then
                                        ' Excel holds a time as a fraction of a day, so 0.75
                                        ' becomes "18:00:00" and 1.5 becomes "1.12:00:00" through
                                        ' TimeSpan.FromDays. A value that can't convert to a
                                        ' Double, such as text, throws, and the Catch keeps the
                                        ' cell's own text.
                                        TimeCol1 = objSheet.Cells(rowCounter, colCounter).Value.ToString
                                        Try
                                            Dim time2 As TimeSpan = TimeSpan.FromDays(objSheet.Cells(rowCounter, colCounter).Value)
                                            TimeCol1 = time2.ToString


                                        Catch ex As Exception
                                            TimeCol1 = objSheet.Cells(rowCounter, colCounter).Value.ToString
                                        End Try
                                    Else
                                        If String.Equals(colCounter.ToString, FileInfo.FacilityPosition) Then
                                            FacilityCol1 = objSheet.Cells(rowCounter, colCounter).Value
                                        Else
                                            If String.Equals(colCounter.ToString, FileInfo.CountPosition) Then
                                                CountCol1 = objSheet.Cells(rowCounter, colCounter).Value
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next

                    ' The header row adds nothing. A row with any empty cell is dropped silently,
                    ' with no entry in errsTable.
                    If (rowCounter = 1) And (FileInfo.Header = "Yes") Then
                    Else
                        If Not LineCheck = "no" Then
                            ' Same repetition rule as the delimited branches: the row is added
                            ' once and then repeated until LastCount reaches zero.
                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                LastCount = CountCol1
                                standardDataTable.Rows.Add(DateCol1, TimeCol1, FacilityCol1, CountCol1)
                                LastCount -= 1

                                ' As in the other branches, this can take the table to 40,001
                                ' rows, and the check below then throws.
                                Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                    standardDataTable.Rows.Add(DateCol1, TimeCol1, FacilityCol1, CountCol1)
                                    LastCount -= 1
                                Loop
                            Else
                                If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                    standardDataTable.Rows.Add(DateCol1, TimeCol1, FacilityCol1)
                                Else
                                    If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                        LastCount = CountCol1
                                        standardDataTable.Rows.Add(DateCol1, TimeCol1, CountCol1)
                                        LastCount -= 1

                                        Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                            standardDataTable.Rows.Add(DateCol1, TimeCol1, CountCol1)
                                            LastCount -= 1
                                        Loop
                                    Else
                                        If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" And Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                            LastCount = CountCol1
                                            standardDataTable.Rows.Add(DateCol1, FacilityCol1, CountCol1)
                                            LastCount -= 1

                                            Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                standardDataTable.Rows.Add(DateCol1, FacilityCol1, CountCol1)
                                                LastCount -= 1
                                            Loop
                                        Else
                                            If Not FileInfo.TimePosition = "0" And Not FileInfo.TimePosition = "none" Then
                                                standardDataTable.Rows.Add(DateCol1, TimeCol1)
                                            Else
                                                If Not FileInfo.FacilityPosition = "0" And Not FileInfo.FacilityPosition = "none" Then
                                                    standardDataTable.Rows.Add(DateCol1, FacilityCol1)
                                                Else
                                                    If Not FileInfo.CountPosition = "0" And Not FileInfo.CountPosition = "none" Then
                                                        LastCount = CountCol1
                                                        standardDataTable.Rows.Add(DateCol1, CountCol1)
                                                        LastCount -= 1

                                                        Do While LastCount > 0 AndAlso standardDataTable.Rows.Count <= maxRecords
                                                            standardDataTable.Rows.Add(DateCol1, CountCol1)
                                                            LastCount -= 1
                                                        Loop
                                                    Else
                                                        standardDataTable.Rows.Add(DateCol1)
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If


                            ' Inside the Try, so the general Catch below wraps it as "Error in
                            ' file parsing: ...".
                            If standardDataTable.Rows.Count > maxRecords Then
                                Throw New ApplicationException("Too many records. Maximum supported number is " & maxRecords & ".")
                            End If

                        End If
                    End If


                    ' Indicate to the progress bar how many lines have been read through.
                    numRecords += 1
                    ' numRecords counts every sheet row, including the header and dropped rows, so
                    ' the bar reaches 100 at the last row.
                    InputFileForm.prgProcess.Value = 100 * numRecords / (totalNumberOfLines)
                Next

            Catch ex As InvalidCastException
                ' A CountCol1 that is not numeric fails in the LastCount subtraction and is
                ' reported here.
                Throw New ApplicationException("Incorrect column type: " & ex.Message)

            Catch ex As Exception
                Throw New ApplicationException("Error in file parsing: " & ex.Message)
            Finally
                ' Close(False) closes the workbook without saving. ReleaseComObject drops the
                ' runtime's reference to the COM object right away instead of waiting for garbage
                ' collection.
                If (Not objBook Is Nothing) Then
                    objBook.Close(False)
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objBook)
                    objBook = Nothing
                End If
                ' Quits the Excel instance created above and releases it in the same way.
                If (Not excelApp Is Nothing) Then
                    excelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                    excelApp = Nothing
                End If
            End Try

        End If

        ' The grid gets a copy from DataTable.Copy, so edits made in the grid do not reach
        ' parseTable, which keeps this instance. An exception anywhere above skips both
        ' assignments, so the grid and parseTable keep their previous contents.
        InputFileForm.dataImportDisplay.DataSource = standardDataTable.Copy
        parseTable = standardDataTable

    End Sub

End Class
