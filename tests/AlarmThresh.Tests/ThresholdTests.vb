Imports System.Windows.Forms
Imports Xunit

<Collection("Program")>
Public Class ThresholdTests
    <Fact>
    Public Sub ThresholdsForOneSeriesTakeThe95thPercentileThenATypedOne()
        Run(Sub()
                Dim main = ShownMain()
                ClearWork()
                ' A single series tagged with the no-facility flag, with no facility or count
                ' column, leads to the one-series threshold form.
                StoreEvents(Tagged(Series, AnlyUtil.noFacStrFlag))
                MainMenu.FileInfo = New FileInfo With {.FullFileName = "series.csv", .FacilityPosition = "none", .CountPosition = "none"}
                main.gatherForm.chkTstFacility.Checked = False
                main.anlyTypeForm.cmbScan.SelectedItem = "1"
                main.anlyTypeForm.cmbReset.SelectedItem = "Reset"
                Assert.True(main.chkThresh.Enabled)
                ClickStep(main, "chkThresh_Click")
                Dim form = main.threshForm
                Assert.Same(form, main.currForm)
                Assert.Empty(Messages)
                ' At the default 95th percentile the threshold is 3 with alarm E5, while 80 lowers
                ' it to 2 and moves the alarm to E4.
                Assert.Equal("3", form.txtBThresh.Text)
                Assert.Equal({E5}, Dates(AnlyUtil.noFacStrFlag))
                form.txtBPerc.Text = "80"
                form.uxUpdateButton.PerformClick()
                Assert.Equal("2", form.txtBThresh.Text)
                Assert.Equal({E4}, Dates(AnlyUtil.noFacStrFlag))
                Assert.Equal("1", form.txtBAlarmNum.Text)
                form.txtBPerc.Text = "eighty"
                form.uxUpdateButton.PerformClick()
                Assert.Contains("Invalid format: must be a number.", Messages)
                ' A trackbar moved by keyboard recalculates, and the grid keeps to the shown unit.
                Sql("INSERT INTO rtpDateFacs (alrmDate, fac) VALUES (@p0, 'Other')", E1)
                form.trkPerc.Focus()
                form.trkPerc.Value = 95
                ' Setting Value does not raise Scroll by itself, so OnScroll is invoked through
                ' reflection to act like a keyboard move.
                GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.trkPerc, {EventArgs.Empty})
                Assert.Equal("3", form.txtBThresh.Text)
                Assert.Equal({E5}, form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
            End Sub)
    End Sub

    <Fact>
    Public Sub ThresholdsPerUnitStepThroughTheUnitsAndBrowseShowsTheChosenUnit()
        Run(Sub()
                Dim main = ShownMain()
                StoreUnits(main)
                ClickStep(main, "chkThresh_Click")
                Dim form = main.threshFacForm
                Assert.Same(form, main.currForm)
                Assert.Equal("A", form.lblOutFacName.Text)
                Assert.Equal("3", form.txtBThresh.Text)
                ' Moving the binding source to the next unit updates the name and threshold: A has
                ' 3, B has 2 with alarm F2.
                form.ThreshFacsBindingSource.MoveNext()
                Assert.Equal("B", form.lblOutFacName.Text)
                Assert.Equal("2", form.txtBThresh.Text)
                Assert.Equal({F2}, Dates("B"))
                Using browse As New BrowseFac
                    browse.Show()
                    Assert.Equal({"A", "B"}, browse.ThreshFacsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                    Assert.Equal({E5}, browse.RtpDateFacsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                    ' Position 1 selects unit B, whose alarm list and count follow the selection.
                    browse.ThreshFacsBindingSource.Position = 1
                    Assert.Equal({F2}, browse.RtpDateFacsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
                    Assert.Equal("1", browse.uxAlarmCount.Text)
                End Using
                ' Cancel at the slow-processing prompt keeps the thresholds there were.
                Dim many As New AlarmThreshDataSet2.alrmDateFacsDataTable
                ' 0 To SlowRecNum adds SlowRecNum + 1 rows, one more than SlowRecNum, which is
                ' enough to reach the slow-processing prompt.
                For i As Integer = 0 To MainMenu.SlowRecNum
                    many.AddalrmDateFacsRow(E1.AddMinutes(i), "A")
                Next
                MainMenu.DateFacs = many
                ' Changing the scan window makes the step recompute, so the Cancel answer has
                ' something to abandon.
                main.anlyTypeForm.cmbScan.SelectedItem = "2"
                Answer = "Cancel"
                ClickStep(main, "chkThresh_Click")
                Assert.Contains("Returning to Set Analysis Type", Messages)
                Assert.Equal({F2}, Dates("B"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OneThresholdAcrossUnitsRecomputesEveryUnit()
        Run(Sub()
                Dim main = ShownMain()
                StoreUnits(main)
                main.anlyTypeForm.chkCommonThresh.Checked = True
                ClickStep(main, "chkThresh_Click")
                main.anlyTypeForm.chkCommonThresh.Checked = False
                Dim form = main.threshCommFacForm
                Assert.Same(form, main.currForm)
                ' The standard-deviation choice keeps Browse disabled until Update has run.
                form.uxStdDevChoice.PerformClick()
                Assert.False(form.uxBrowseButton.Enabled)
                form.txtBStdDev.Text = "0.5"
                ' A 0.5 standard-deviation setting gives threshold 2 for both units, and both
                ' stored rows record thresh 2 and stdDev 0.5.
                form.uxUpdateButton.PerformClick()
                Assert.Equal({E4}, Dates("A"))
                Assert.Equal({F2}, Dates("B"))
                Dim stored = New AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter().GetData()
                Assert.Equal({2, 2}, stored.Select(Function(r) r.thresh))
                Assert.Equal({0.5D, 0.5D}, stored.Select(Function(r) r.stdDev))
                Assert.True(form.uxBrowseButton.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetAndContinuousAndTheScanWindowGiveTheirOwnAlarms()
        ' getAlrms takes the series, scan window, algorithm and threshold. A wider window (3)
        ' gives more alarms at threshold 2. Reset at threshold 1 returns every event, Continuous
        ' at 1 returns only the first, and threshold 4 gives none.
        MainMenu.FileInfo = New FileInfo With {.CountPosition = "none"}
        Assert.Equal({E4}, AlrmStats.getAlrms(Series, 1, "Reset", 2))
        Assert.Equal({E2, E4, E6}, AlrmStats.getAlrms(Series, 3, "Reset", 2))
        Assert.Equal(Series, AlrmStats.getAlrms(Series, 1, "Reset", 1))
        Assert.Equal({E1}, AlrmStats.getAlrms(Series, 1, "Continuous", 1))
        Assert.Equal({E4}, AlrmStats.getAlrms(Series, 1, "Continuous", 2))
        Assert.Empty(AlrmStats.getAlrms(Series, 1, "Reset", 4))
        ' Naming a count column changes which events reach the threshold.
        MainMenu.FileInfo = New FileInfo With {.CountPosition = "2"}
        Assert.Equal({E1, E2, E3, E6}, AlrmStats.getAlrms(Series, 1, "Reset", 1))
    End Sub

    <Fact>
    Public Sub FillAllStoresCumulativePercentilesAndStandardScores()
        Run(Sub()
                ClearWork()
                StoreEvents(Tagged(Series, "A"))
                MainMenu.FileInfo = New FileInfo With {.CountPosition = "none"}
                AlrmStats.fillAll(Series, 1, "Reset", 1)
                Dim rows = New AlarmThreshDataSet2TableAdapters.scratchThreshFreqTableAdapter().GetData().OrderBy(Function(r) r.thresh).ToList()
                ' Percentiles are cumulative over 8 alarms: 6/8 = 75, 7/8 = 87.5, 8/8 = 100.
                Assert.Equal({6, 1, 1}, rows.Select(Function(r) r.numAlarms))
                Assert.Equal({75D, 87.5D, 100D}, rows.Select(Function(r) Math.Round(r.perc, 6)))
                ' mean 11/8 = 1.375, population deviation sqrt(3.875/8)
                Dim sd = Math.Sqrt(3.875 / 8)
                ' Each stdev is the standard score of its threshold against the mean.
                Assert.Equal({(1 - 1.375) / sd, (2 - 1.375) / sd, (3 - 1.375) / sd}.Select(Function(z) Math.Round(z, 6)), rows.Select(Function(r) Math.Round(CDbl(r.stdev), 6)))
                ' 7 days over 6 alarms, then over 1 alarm each (3.5 rounds to even 4)
                Assert.Equal({1, 4, 4}, rows.Select(Function(r) r.minRecurr))
            End Sub)
    End Sub

    ''' <summary>
    ''' Each tuple holds unit, threshold, percentile, standard score and recurrence. The integer
    ''' columns get CInt values, so 1.5 becomes 2, while 0.5 and -0.5 become 0. The decimal copies
    ''' keep the exact values.
    ''' </summary>
    Private Shared Function Calc() As AlarmThreshDataSet2.calcThreshFacsDataTable
        Dim tb As New AlarmThreshDataSet2.calcThreshFacsDataTable
        For Each r In {Tuple.Create("A", 1, 50D, -1D, 2), Tuple.Create("A", 2, 80D, 0.5D, 5), Tuple.Create("A", 3, 100D, 1.5D, 9),
                       Tuple.Create("B", 1, 70D, -0.5D, 9), Tuple.Create("B", 4, 100D, 2D, 20)}
            tb.AddcalcThreshFacsRow(r.Item1, r.Item2, CInt(r.Item3), CInt(r.Item4), r.Item5, r.Item3, r.Item4)
        Next
        Return tb
    End Function

    <Fact>
    Public Sub MatchesPickTheSmallestThresholdOfTheUnitThatReachesTheValue()
        Dim tb = Calc()
        ' getMaxThresh gives the unit's largest threshold, and 0 for a unit with no rows.
        Assert.Equal(3, AlrmStats.getMaxThresh("A", tb))
        Assert.Equal(0, AlrmStats.getMaxThresh("C", tb))
        ' For a percentile of 60, threshold 2 is the smallest whose 80 reaches it. The returned
        ' row's perc1 reports the requested 60, not the stored 80.
        Dim row = AlrmStats.getminMatchPerc("A", 3, 60, tb)
        Assert.Equal(2, row.thresh)
        Assert.Equal(60D, row.perc1)
        ' No row reaches 100.5 or a recurrence of 15, so the unit's largest threshold, 3, is
        ' returned.
        Assert.Equal(3, AlrmStats.getminMatchPerc("A", 3, 100.5, tb).thresh)
        Assert.Equal(3, AlrmStats.getminMatchstdDev("A", 3, 1, tb).thresh)
        ' A recurrence of 4 is first reached at threshold 2, whose stored 5 is reported back as 4.
        row = AlrmStats.getminMatchminRecurr("A", 3, 4, tb)
        Assert.Equal({"A", "2"}, {row.fac, CStr(row.thresh)})
        Assert.Equal(4, row.minRecurr)
        Assert.Equal(3, AlrmStats.getminMatchminRecurr("A", 3, 15, tb).thresh)
        ' B has no threshold 2. The returned row carries thresh 2 with the recurrence 20 of B's
        ' next row, threshold 4.
        row = AlrmStats.getminMatchThresh("B", 4, 2, tb)
        Assert.Equal({"2", "20"}, {CStr(row.thresh), CStr(row.minRecurr)})
        ' getRowbyThresh gives perc 0 when the unit has no row for that threshold.
        Assert.Equal(0, AlrmStats.getRowbyThresh("B", 3, Calc()).perc)
    End Sub

    <Fact>
    Public Sub SettingsAreCloseEnoughOnlyWhenAllMatchAndAlarmsExist()
        Run(Sub()
                ClearWork()
                Dim manager As New MngThresh(3, "Reset", "f.csv", 2)
                ' Matching settings alone are not enough: closeEnough stays false until
                ' rtpDateFacs holds an alarm.
                Assert.False(manager.closeEnough(3, "Reset", "f.csv", 2))
                Sql("INSERT INTO rtpDateFacs (alrmDate, fac) VALUES (@p0, 'A')", E1)
                Assert.True(manager.closeEnough(3, "Reset", "f.csv", 2))
                ' A difference in any one setting (scan, algorithm, file or the last argument)
                ' makes it false.
                Assert.False(manager.closeEnough(2, "Reset", "f.csv", 2))
                Assert.False(manager.closeEnough(3, "Continuous", "f.csv", 2))
                Assert.False(manager.closeEnough(3, "Reset", "g.csv", 2))
                Assert.False(manager.closeEnough(3, "Reset", "f.csv", 0))
            End Sub)
    End Sub
End Class
