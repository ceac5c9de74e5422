''' <summary>
''' A form whose button handlers each run one alarm-statistics routine against the threshold tables,
''' mainly for manual checks. Handlers that change the scratchThreshFreq table all follow the same
''' order. A new table adapter loads the table with GetData, an AlrmStats routine edits that
''' in-memory table, and the adapter's Update then writes the changed rows back. The consistency
''' check loads calcThreshFacs once and passes that same table to every lookup, then reports through
''' message boxes. Handlers share no state, since each one builds its own adapter and table on every
''' click.
''' </summary>
Public Class tstAnlyUtil

    Private Sub tstAnlyUtil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnfillPercs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfillPercs.Click

    End Sub

    Private Sub btnxbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnxbar.Click
        Dim mu As Double = AlrmStats.xbar

    End Sub

    Private Sub btngetStdDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngetStdDev.Click
        Dim sig As Double = AlrmStats.getStdDev()
    End Sub

    Private Sub btnFillStdDevs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillStdDevs1.Click
        ' A fresh adapter per click means the table is reread from the database each time, so
        ' earlier clicks' saved edits are visible here.
        Dim scrThFrTbl As New AlarmThreshDataSet2TableAdapters.scratchThreshFreqTableAdapter
        Dim scrTbl As AlarmThreshDataSet2.scratchThreshFreqDataTable = scrThFrTbl.GetData()

        AlrmStats.fillstdDevs(scrTbl)
        ' Update must come after the fill, because without it the computed values would stay only
        ' in the in-memory table and be lost when the handler returns.
        scrThFrTbl.Update(scrTbl)

    End Sub

    Private Sub btnfillPercsTbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfillPercsTbl.Click
        Dim scrThFrTbl As New AlarmThreshDataSet2TableAdapters.scratchThreshFreqTableAdapter
        Dim scrTbl As AlarmThreshDataSet2.scratchThreshFreqDataTable = scrThFrTbl.GetData()

        AlrmStats.fillPercs(scrTbl)
        scrThFrTbl.Update(scrTbl)

    End Sub

    Private Sub btn3Updates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Updates.Click
        Dim scrThFrTbl As New AlarmThreshDataSet2TableAdapters.scratchThreshFreqTableAdapter
        Dim scrTbl As AlarmThreshDataSet2.scratchThreshFreqDataTable = scrThFrTbl.GetData()

        'test tstfillStats()
        Dim foo As List(Of Date) = {#1/1/2001#, #1/2/2001#, #1/2/2001 6:00:00 AM#, _
                #1/3/2001#, #1/5/2001#, #1/6/2001#}.ToList
        AlrmStats.tstfillStats(foo, 3, "Reset", scrTbl)
        ' The list holds six dates, two of them on 1/2/2001, so the routine sees a duplicate day
        ' alongside gaps such as 1/3 to 1/5.
        scrThFrTbl.Update(scrTbl)

    End Sub

    Private Sub btnFillAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillAll.Click

        'test fillAll
        Dim foo As List(Of Date) = {#1/1/2001#, #1/2/2001#, #1/2/2001 6:00:00 AM#, _
                #1/3/2001#, #1/5/2001#, #1/6/2001#}.ToList

        AlrmStats.fillAll(foo, 3, "Reset", 1)
        ' No Try surrounds fillAll, so an exception from it skips this message and propagates out
        ' of the click handler.
        MsgBox("Done filling everything")


    End Sub

    Private Sub btnLinqConsist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinqConsist.Click
        'Test consistency of calc with LINQ
        Dim calcThrshTblAdptr As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        Dim calcTbl As AlarmThreshDataSet2.calcThreshFacsDataTable = calcThrshTblAdptr.GetData()

        Dim mxthrsh As Integer
        Dim cxx As Integer
        Dim prec5match, prec30match, stddev2match, stddev11match, _
            minRecll0, minRecll1, minRecll3 As Object
        Dim mRec4 As AlarmThreshDataSet2.calcThreshFacsRow
        Dim mRec2 As AlarmThreshDataSet2.calcThreshFacsRow
        Dim mxth As Integer
        Try
            ' The maximum threshold for "foo" is found once and passed to every later lookup, so
            ' all of them are compared against the same value.
            mxthrsh = getMaxThresh("foo", calcTbl)
            mxth = getMaxThresh("foozyz", calcTbl)
            'VB implicit convert from Object to Double??? needed to change everythg in the method to double
            prec5match = getminMatchPerc("foo", mxthrsh, 10.12, calcTbl)
            prec30match = getminMatchPerc("foo", mxthrsh, 30, calcTbl)
            stddev2match = getminMatchstdDev("foo", mxthrsh, -2, calcTbl)
            stddev11match = getminMatchstdDev("foo", mxthrsh, 1.123, calcTbl)


            minRecll0 = getminMatchminRecurr("foo", mxthrsh, 0, calcTbl)
            minRecll1 = getminMatchminRecurr("foo", mxthrsh, 1, calcTbl)

            'dont want to set this as Object below (match4recurr) - calcThresh's minRecurr will get confused/not resolved.
            mRec2 = getminMatchminRecurr("foo", mxthrsh, 2, calcTbl)
            minRecll3 = getminMatchminRecurr("foo", mxthrsh, 3, calcTbl)

            'dont want to set this as Object below (match4recurr) - calcThresh's minRecurr will get confused/not resolved.
            mRec4 = getminMatchminRecurr("foo", mxthrsh, 4, calcTbl)


            ' If mRec4 is Nothing, reading thresh throws, the Catch shows the error, and cxx keeps
            ' its default of 0.
            cxx = mRec4.thresh()

        Catch ex As Exception
            ' Any exception in the Try lands here, and the lookups after the failing one are not
            ' run.
            MsgBox("Problem in calcThresh check: " + ex.Message)
        End Try
        ' This runs whether or not the Try finished, so cxx, and mRec2's thresh when it was not
        ' reached, read 0 when the check stopped early.
        Dim dd As String = "Done calcThresh check: minRecurr5 thresh is " + CStr(cxx) + " minrecurr3=" + CStr(If(mRec2 Is Nothing, 0, mRec2.thresh))
        MsgBox(dd)
    End Sub

    Private Sub btnAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlarms.Click
        ' Nothing is loaded or saved in this handler, which passes only the string argument.
        scratch2rtpDateFacs("tra")
    End Sub

    Private Sub btnInsCalcThreshFacs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsCalcThreshFacs.Click

        ' Like the alarms button, this handler passes only the same string and does no table work
        ' of its own.
        scratch2calcThresh("tra")
    End Sub
End Class
