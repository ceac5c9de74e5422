Imports Xunit

''' <summary>
''' Joins the Program collection, so these tests run one at a time and share its database and forms.
''' </summary>
<Collection("Program")>
Public Class GatherTests
    ''' <summary>
    ''' A fresh error table for each test, so only its own rejected lines are counted; the tests
    ''' read the rejected text from column 1.
    ''' </summary>
    Private Shared Sub NewErrors()
        MainMenu.errsTable = New DataTable
        MainMenu.errsTable.Columns.Add("Line #", GetType(String))
        MainMenu.errsTable.Columns.Add("Date and Time", GetType(String))
    End Sub

    <Fact>
    Public Sub GatherParsesAFileIntoAlarmDateFacs()
        Run(Sub()
                ClearWork()
                NewErrors()
                ' A header and four lines joined by line feeds only; 13/45/2023 is no valid date
                ' whichever of its first two numbers is the month, so it is the line expected
                ' among the errors.
                Dim path = WriteFile("gather.csv", "Date,Time,Unit" & vbLf & "1/2/2023,09:25,North" & vbLf & "1/3/2023,08:52,South" & vbLf & "13/45/2023,10:00,North" & vbLf & "1/4/2023,12:37,North" & vbLf)
                MainMenu.FileInfo = New FileInfo With {.FullFileName = path, .Delimiter = "Comma", .Header = "Yes", .DatePosition = "1", .TimePosition = "2", .FacilityPosition = "3", .CountPosition = "none"}
                Dim menu = Forms.MainMenu
                menu.GetRowCount(path, ",")
                menu.ProcessFile()
                ' True keeps each row's spatial unit; the last test shows False storing the
                ' no-unit flag instead.
                menu.updateAlrmDateFacs(True, MainMenu.parseTable)
                Dim stored = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter().GetData().OrderBy(Function(r) r.alrmDate).ToList()
                Assert.Equal({#1/2/2023 9:25:00 AM#, #1/3/2023 8:52:00 AM#, #1/4/2023 12:37:00 PM#}, stored.Select(Function(r) r.alrmDate))
                Assert.Equal({"North", "South", "North"}, stored.Select(Function(r) r.alrmFac))
                ' Single also proves the bad line was listed exactly once, its date and time
                ' joined by one space.
                Assert.Equal("13/45/2023 10:00", MainMenu.errsTable.Rows.Cast(Of DataRow).Single()(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub MalformedLinesAreListedOnceAndTheGoodLinesGathered()
        Run(Sub()
                ClearWork()
                NewErrors()
                ' Longer than 40 characters, so its error shows only the first 40 followed by "...
                ' ", while the shorter malformed line shows whole.
                Dim longLine = "6/3/2024,""10:00""x,South of the river and the old mill"
                Dim path = WriteFile("malformed.csv", "Date,Time,Unit" & vbLf & "6/1/2024,08:00,North" & vbLf & "6/2/2024,""09:00""x,South" & vbLf & longLine & vbLf & "6/4/2024,11:00,South" & vbLf)
                MainMenu.FileInfo = New FileInfo With {.FullFileName = path, .Delimiter = "Comma", .Header = "Yes", .DatePosition = "1", .TimePosition = "2", .FacilityPosition = "3", .CountPosition = "none"}
                Dim menu = Forms.MainMenu
                menu.GetRowCount(path, ",")
                ' DisplayParseLines reads the same file before ProcessFile, and the exact two-row
                ' match below shows the bad lines are still listed only once.
                menu.DisplayParseLines(path, ",", "Yes")
                menu.ProcessFile()
                menu.updateAlrmDateFacs(True, MainMenu.parseTable)
                Dim stored = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter().GetData().OrderBy(Function(r) r.alrmDate).ToList()
                Assert.Equal({#6/1/2024 8:00:00 AM#, #6/4/2024 11:00:00 AM#}, stored.Select(Function(r) r.alrmDate))
                Assert.Equal({"3 Malformed line:6/2/2024,""09:00""x,South... ", "4 Malformed line:" & longLine.Substring(0, 40) & "... "}, MainMenu.errsTable.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub CountColumnRepeatsEachLineAndSingleLineReadsOneLine()
        Run(Sub()
                NewErrors()
                Dim menu = Forms.MainMenu
                ' With the count in column 2, the line counting 3 is expected three times in
                ' parseTable, and the yyyyMMdd text 20080125 is read as 25 January 2008.
                Dim path = WriteFile("counts.csv", "Date,Count" & vbLf & "20080125,3" & vbLf & "20080126,1" & vbLf)
                MainMenu.FileInfo = New FileInfo With {.FullFileName = path, .Delimiter = "Comma", .Header = "Yes", .DatePosition = "1", .TimePosition = "none", .FacilityPosition = "none", .CountPosition = "2"}
                menu.GetRowCount(path, ",")
                menu.ProcessFile()
                Assert.Equal({#1/25/2008#, #1/25/2008#, #1/25/2008#, #1/26/2008#}, MainMenu.parseTable.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("Date"))))
                ' Single Line: the three tab-separated dates on one line are expected as three
                ' rows.
                path = WriteFile("single.txt", "1/2/2023" & vbTab & "1/5/2023" & vbTab & "1/9/2023" & vbLf)
                MainMenu.FileInfo = New FileInfo With {.FullFileName = path, .Delimiter = "Single Line", .Header = "No", .DatePosition = "1", .TimePosition = "none", .FacilityPosition = "none", .CountPosition = "none"}
                menu.GetRowCount(path, "vbTab")
                menu.ProcessFile()
                Assert.Equal({#1/2/2023#, #1/5/2023#, #1/9/2023#}, MainMenu.parseTable.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("Date"))))
            End Sub)
    End Sub

    <Fact>
    Public Sub DelimiterComesFromTheExtensionOrTheChoice()
        Run(Sub()
                Dim menu = Forms.MainMenu
                MainMenu.FileInfo = New FileInfo
                ' drop2delimVal takes an extension or a menu choice, returns the delimiter text
                ' and also sets FileInfo.Delimiter; Single Line returns vbTab but records Single.
                Assert.Equal(",", menu.drop2delimVal(".csv"))
                Assert.Equal("Comma", MainMenu.FileInfo.Delimiter)
                Assert.Equal("vbTab", menu.drop2delimVal("Tab"))
                Assert.Equal("vbTab", MainMenu.FileInfo.Delimiter)
                Assert.Equal("vbTab", menu.drop2delimVal("Single Line"))
                Assert.Equal("Single", MainMenu.FileInfo.Delimiter)
                ' An empty choice gives vbTab here but an empty string after the .xlsx call, so
                ' the result depends on the Delimiter left by earlier calls and these asserts must
                ' keep their order.
                Assert.Equal("vbTab", menu.dropSel2Delim(""))
                Assert.Equal(",", menu.drop2delimVal(".xlsx"))
                Assert.Equal("Excel", MainMenu.FileInfo.Delimiter)
                Assert.Equal("", menu.dropSel2Delim(""))
                Assert.Equal("", menu.drop2delimVal(Nothing))
                ' The upper-case .TAB is still recognised, and Tab is selected in InputFileForm's
                ' delimiter drop-down.
                Assert.Equal("vbTab", menu.SetDelimValues(".TAB"))
                Assert.Equal("Tab", Forms.InputFileForm.DelimterDropDown.SelectedItem)
                Assert.Equal(",", menu.SetDelimValues(".txt"))
                Assert.Equal("Comma", MainMenu.FileInfo.Delimiter)
            End Sub)
    End Sub

    <Fact>
    Public Sub RowCountCountsLinesWithOrWithoutAFinalLineFeed()
        Run(Sub()
                Dim menu = Forms.MainMenu
                MainMenu.FileInfo = New FileInfo With {.Delimiter = "Comma"}
                ' Two lines count as 2 whether or not the last ends in a line feed; the column
                ' count, 3, comes from the comma-separated fields.
                Assert.Equal(2, menu.GetRowCount(WriteFile("rows1.csv", "a,b,c" & vbLf & "d,e,f"), ","))
                Assert.Equal(3, MainMenu.FileInfo.ColumnCount)
                Assert.Equal(2, menu.GetRowCount(WriteFile("rows2.csv", "a,b,c" & vbLf & "d,e,f" & vbLf), ","))
            End Sub)
    End Sub

    <Fact>
    Public Sub ColumnsSetToTheSamePositionStopProcessing()
        Run(Sub()
                ClearWork()
                Dim form = Forms.InputFileForm
                For Each box In {form.DateColDropDown, form.TimeColDropDown, form.FacilityColDropDown, form.CountColDropDown}
                    box.Items.Clear()
                    box.Items.AddRange({"none", 1, 2, 3})
                    box.SelectedItem = "none"
                Next
                form.DateColDropDown.SelectedItem = 1
                form.FacilityColDropDown.SelectedItem = 2
                form.CountColDropDown.SelectedItem = 2
                ' Facility and Count share position 2; the box's text is read from Messages, which
                ' the Ui timer fills as it answers the box, and the double space in the expected
                ' text is matched exactly.
                form.ProcessButton_Click(Nothing, EventArgs.Empty)
                Assert.Equal("Spatial Unit  and Count Column positions must be unique.", Messages.Last())
                form.CountColDropDown.SelectedItem = 1
                form.ProcessButton_Click(Nothing, EventArgs.Empty)
                Assert.Equal("Date and Count Column positions must be unique.", Messages.Last())
                Assert.False(InputFileForm.isProcessed)
            End Sub)
    End Sub

    <Fact>
    Public Sub DatesAreReadWithTheirTimesOrAloneAndBadOnesListed()
        Run(Sub()
                NewErrors()
                Dim menu = Forms.MainMenu
                Dim table As New DataTable
                table.Columns.Add("Date", GetType(String))
                table.Columns.Add("Time", GetType(String))
                ' 20080125 with 13:30 becomes 25 January 2008 1:30 PM, the Time column merged into
                ' Date and then removed.
                table.Rows.Add("20080125", "13:30")
                table.Rows.Add("not a date", "10:00")
                table.Rows.Add("1/6/2023", DBNull.Value)
                table.Rows.Add(DBNull.Value, "11:00")
                table.Rows.Add("", "12:00")
                ' Expected: the unparsable date is listed as "not a date 10:00"; a null time
                ' leaves the date at midnight; a null date stays DBNull and is not listed; an
                ' empty date is listed as " 12:00", so there are two errors in all.
                MainMenu.FileInfo = New FileInfo With {.TimePosition = "2", .CountPosition = "none"}
                menu.FormatDateTimeFields(table)
                Assert.False(table.Columns.Contains("Time"))
                Assert.Equal(#1/25/2008 1:30:00 PM#, CDate(table.Rows(0)("Date")))
                Assert.Equal("not a date 10:00", MainMenu.errsTable.Rows(0)(1))
                Assert.Equal(#1/6/2023#, CDate(table.Rows(2)("Date")))
                Assert.True(IsDBNull(table.Rows(3)("Date")))
                Assert.Equal(" 12:00", MainMenu.errsTable.Rows(1)(1))
                Assert.Equal(2, MainMenu.errsTable.Rows.Count)
                table = New DataTable
                table.Columns.Add("Date", GetType(String))
                table.Rows.Add("3/4/2023")
                ' With TimePosition none there is no Time column and the date text alone is
                ' parsed.
                MainMenu.FileInfo = New FileInfo With {.TimePosition = "none", .CountPosition = "none"}
                menu.FormatDateTimeFields(table)
                Assert.Equal(#3/4/2023#, CDate(table.Rows(0)("Date")))
            End Sub)
    End Sub

    <Fact>
    Public Sub RowsWithoutADateOrASpatialUnitAreNotStored()
        Run(Sub()
                ClearWork()
                Dim table As New DataTable
                table.Columns.Add("Date", GetType(String))
                table.Columns.Add("Spatial Unit", GetType(String))
                table.Rows.Add("3/4/2023", "North")
                table.Rows.Add("not a date", "North")
                table.Rows.Add("3/5/2023", DBNull.Value)
                ' Only the first row has both a parsable date and a spatial unit, so it alone is
                ' stored.
                Forms.MainMenu.updateAlrmDateFacs(True, table)
                Dim stored = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter().GetData()
                Assert.Equal({Tuple.Create(#3/4/2023#, "North")}, stored.Select(Function(r) Tuple.Create(r.alrmDate, r.alrmFac)))
                ' With False the unit is not used: both rows with parsable dates, the null-unit
                ' one included, are stored with AnlyUtil.noFacStrFlag, and the North row from the
                ' first call is gone.
                Forms.MainMenu.updateAlrmDateFacs(False, table)
                stored = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter().GetData()
                Assert.Equal({AnlyUtil.noFacStrFlag, AnlyUtil.noFacStrFlag}, stored.Select(Function(r) r.alrmFac))
            End Sub)
    End Sub
End Class
