Imports Xunit

<Collection("Program")>
Public Class ReportTests
    Private Shared Function Computed() As MainAlarm
        Dim main = ShownMain()
        StoreUnits(main)
        main.thrshMng = New MngThresh(1, "Reset", "units.csv", 3)
        main.thrshMng.clearTables()
        main.thrshMng.fillCalcs()
        main.thrshMng.calcPerc95FillAlarms(main.gatherForm.prgProcess)
        ' The report step is opened only after the tables are cleared, the calculations filled and
        ' the 95th-percentile alarms computed, so the report form has alarms for units A and B to
        ' write.
        ClickStep(main, "chkRept_Click")
        Return main
    End Function

    <Fact>
    Public Sub ReportWritesOneFilePerUnitIntoTheChosenFolderAndCancelWritesNone()
        Run(Sub()
                Dim main = Computed()
                ' The Reports folder under the defaults directory is emptied first, so the file
                ' counts below reflect only this test's output.
                Dim folder = IO.Path.Combine(CStr(AnlyUtil.getDefaultsDir()), "Reports")
                For Each file In IO.Directory.GetFiles(folder)
                    IO.File.Delete(file)
                Next
                ' With the prompt answered Cancel, no file is written and the status box stays
                ' empty.
                Answer = "Cancel"
                main.reportForm.Button1.PerformClick()
                Assert.Empty(IO.Directory.GetFiles(folder))
                Assert.Equal("", main.reportForm.txtFileStatus.Text)
                Answer = "OK"
                main.reportForm.Button1.PerformClick()
                ' Two units give two files.
                Assert.Equal("2 Files successfully created.", main.reportForm.txtFileStatus.Text)
                Assert.Contains("Output file(s) have been saved.", Messages)
                Assert.Equal(2, IO.Directory.GetFiles(folder).Length)
                ' The file name carries the unit in brackets, then the algorithm, scan window,
                ' date, time and unit columns, and "n" for no count column, matching the header
                ' lines. The header is key,value pairs, then a marker line, then unit B's single
                ' alarm date.
                Dim lines = IO.File.ReadAllLines(IO.Path.Combine(folder, "TAT Results-Spatial Unit [B].Reset-1-1-2-3-n.csv"))
                Assert.Equal({"File,units.csv", "Algorithm,Reset", "Scan Window,1", "Date Column,1", "Time Column,2",
                              "Spatial Unit Column,3", "Count Column,none", "Percentile,95", "Standard Deviation,2",
                              "Average Recurrence Interval (days),4", "Threshold,2",
                              "## Alarm dates follow sorted first to last", F2.ToString()}, lines)
                Assert.True(main.chkRept.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub OneUnitGivesOneFileWithoutItsName()
        Run(Sub()
                Dim main = Computed()
                ' With unit A removed, only one unit remains, and the "-Spatial Unit [...]" part
                ' is dropped from the file name.
                Sql("DELETE FROM threshFacs WHERE fac = 'A'")
                Dim folder = IO.Path.Combine(CStr(AnlyUtil.getDefaultsDir()), "Reports")
                main.reportForm.Button1.PerformClick()
                Assert.True(IO.File.Exists(IO.Path.Combine(folder, "TAT Results.Reset-1-1-2-3-n.csv")))
            End Sub)
    End Sub

    <Fact>
    Public Sub UnitNamesAreEncodedForFileNames()
        Run(Sub()
                Dim report = Forms.Report
                ' Letters and spaces pass unchanged, while slash, colon, backslash and tab become
                ' uppercase percent-hex escapes.
                Assert.Equal("North Clinic", report.URLEncodeStr("North Clinic"))
                Assert.Equal("a%2Fb%3Ac%5C", report.URLEncodeStr("a/b:c\"))
                Assert.Equal("%09", report.URLEncodeStr(vbTab))
            End Sub)
    End Sub

    <Fact>
    Public Sub StartAgainEmptiesTheWorkAndReturnsToGatherData()
        Run(Sub()
                Dim main = Computed()
                main.Reset.PerformClick()
                Assert.Same(main.gatherForm, main.currForm)
                ' All five work tables must be empty, and only the first step may stay enabled.
                For Each table In {"alrmDateFacs", "calcThreshFacs", "rtpDateFacs", "scratchThreshFreq", "threshFacs"}
                    Assert.False(main.hasContent(table), table)
                Next
                Assert.True(main.chkGather.Enabled)
                Assert.False(main.chkAnlyType.Enabled)
                Assert.False(main.chkThresh.Enabled)
                Assert.False(main.chkRept.Enabled)
                Assert.Equal(-1, main.anlyTypeForm.cmbScan.SelectedIndex)
            End Sub)
    End Sub
End Class
