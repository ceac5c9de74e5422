Imports System.Data.SqlServerCe
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Data
Imports AlarmThresh.AlarmThreshDataSet2TableAdapters
''' <summary>
''' Shared helpers that turn sorted alarm dates into per-threshold statistics in scratchThreshFreq,
''' and read calcThreshFacs to set slider ranges.
''' </summary>
Public Class AlrmStats

    Shared Sub fillAll(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal currFacNum As Integer)
        ' this sub does what fillstats does plus calculates the minRecurr which is a different subroutine
        ' because it takes a much longer time to calculate due to the way it is done.
        ' ideally fillstats would be appended to what minRecurr does.
        ' the point is to do all the calcs shared between two fillStats and getminRecur subs
        ' once and not to do the calc again within getminRecur.  thus getminrecur now needs a daysSpan 
        ' parameter.
        Dim scrtchtableadptr As scratchThreshFreqTableAdapter = New scratchThreshFreqTableAdapter
        Dim tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable = scrtchtableadptr.GetData
        tblscrtchfreq.Clear()
        ' The saved table is emptied as well as the in-memory one, because fillPercs, xbar and
        ' getStdDev query the database copy.
        AnlyUtil.clearTable("scratchThreshFreq")
        fillThreshAlarmNumMinRecurr(mydates, w, algo, tblscrtchfreq, currFacNum)
        ' These rows must be saved before fillPercs and fillstdDevs, which read numAlarms through
        ' SQL. The second Update saves the perc and stdev values they set.
        scrtchtableadptr.Update(tblscrtchfreq)
        fillPercs(tblscrtchfreq)
        fillstdDevs(tblscrtchfreq)
        scrtchtableadptr.Update(tblscrtchfreq)
    End Sub

    Shared Sub fillThreshAlarmNumMinRecurr(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable, ByVal currFacNum As Integer)
        Dim facs = From x In MainMenu.DateFacs Select x.alrmFac
        Dim alrms As List(Of Date)
        tblscrtchfreq.Clear()
        Dim totThresh As Integer = mydates.Count
        Dim totalFacs As Integer = facs.Distinct.Count
        Dim eachFacTotalCalc As Double = 0.1 'actually meant to be .001, but used a small number to make sure it doesn't exceed 100%.
        Dim numalarms, minrecur

        For thresh As Integer = 1 To mydates.Count 'the thresh = count of the day in the mydates list
            alrms = getAlrms(mydates, w, algo, thresh)
            numalarms = getAlarmNum(alrms)
            ' Rows stop at the first thresh with no alarms, so this path stores thresh 1 upward
            ' with no zero-count rows.
            If numalarms = 0 Then Exit For
            minrecur = getMinRecurr(alrms, daysSpan(mydates))
            Dim freq As AlarmThreshDataSet2.scratchThreshFreqRow = DirectCast(tblscrtchfreq.NewRow, AlarmThreshDataSet2.scratchThreshFreqRow)
            freq.thresh = thresh
            freq.numAlarms = numalarms
            freq.minRecurr = minrecur
            tblscrtchfreq.Rows.Add(freq)
            ' Example: fac 2 of 4, thresh 5 of 10 gives 25 + (500 - 0.1)/40 = 37.4975. At the last
            ' thresh of the last fac it gives 99.9975.
            MainAlarm.anlyTypeForm.prgProcess.Value = ((100 * (currFacNum - 1)) / totalFacs) + ((100 * thresh - eachFacTotalCalc) / (totThresh * totalFacs))
        Next
    End Sub

    Shared Sub tstfillStats(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        fillMinRecurr(mydates, w, algo, tblscrtchfreq)
        fillPercs(tblscrtchfreq)
        fillstdDevs(tblscrtchfreq)
    End Sub

    ''' <summary>
    ''' fillStats and tstfillStats only update rows already in the table and do not save them.
    ''' fillPercs and fillstdDevs still read numAlarms from the database.
    ''' </summary>
    Shared Sub fillStats(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        fillMinRecurrNumAlarms(mydates, w, algo, tblscrtchfreq)

        fillPercs(tblscrtchfreq)
        fillstdDevs(tblscrtchfreq)
    End Sub

    Shared Sub fillNumAlarms(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        Dim alrms As List(Of Date)
        Dim numalarms As Integer
        For Each freq As AlarmThreshDataSet2.scratchThreshFreqRow In tblscrtchfreq
            alrms = getAlrms(mydates, w, algo, freq.thresh)
            numalarms = getAlarmNum(alrms)
            freq.numAlarms = numalarms
        Next
    End Sub

    Shared Sub fillMinRecurr(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        Dim alrms As List(Of Date)
        Dim minrecur As Integer
        For Each freq As AlarmThreshDataSet2.scratchThreshFreqRow In tblscrtchfreq
            alrms = getAlrms(mydates, w, algo, freq.thresh)
            minrecur = getMinRecurr(alrms, daysSpan(mydates))
            freq.minRecurr = minrecur
        Next
    End Sub

    Shared Sub fillMinRecurrNumAlarms(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        Dim alrms As List(Of Date)
        Dim minrecur, numalarms As Integer
        For Each freq As AlarmThreshDataSet2.scratchThreshFreqRow In tblscrtchfreq
            alrms = getAlrms(mydates, w, algo, freq.thresh)
            minrecur = getMinRecurr(alrms, daysSpan(mydates))
            numalarms = getAlarmNum(alrms)
            freq.minRecurr = minrecur
            freq.numAlarms = numalarms
        Next
    End Sub

    Shared Sub fillPercs(ByVal tblscrtchfreq As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        Dim conn As SqlCeConnection = AnlyUtil.getOpenConn()
        Dim sql As String = "SELECT thresh, numAlarms from scratchThreshFreq order by thresh asc"
        Dim rdr As SqlCeDataReader = AnlyUtil.getDBReader(sql, conn)
        Dim totAlarmNum As Decimal = AnlyUtil.getScalar("select sum(numAlarms) as totAlarm from scratchThreshFreq", "totAlarm")
        Dim numAlarms As Integer = 0
        Dim pc As Double
        While rdr.Read
            numAlarms += rdr.Item("numAlarms")
            pc = (numAlarms / totAlarmNum) * 100
            ' Find needs thresh as the table's primary key. Rows come in thresh order, so perc is
            ' cumulative. Example: counts 6,3,1 give 60, 90, 100. The division is Decimal, so a
            ' zero total with rows present throws.
            Dim freq As AlarmThreshDataSet2.scratchThreshFreqRow = tblscrtchfreq.Rows.Find(rdr.Item("thresh"))
            freq.perc = pc
        End While
        rdr.Close()
        conn.Close()
    End Sub

    ''' <summary>
    ''' This is the alarm-weighted mean of thresh. Example: thresh 1,2,3 with counts 6,3,1 give
    ''' 15/10 = 1.5. With no alarms it returns 0.
    ''' </summary>
    Shared Function xbar()
        Dim numerator = AnlyUtil.getScalar("select sum(numAlarms*thresh) as fx from scratchThreshFreq", "fx")
        Dim fsum As Double = AnlyUtil.getScalar("select sum(numAlarms) as f from scratchThreshFreq", "f")
        Return If(fsum = 0, 0, numerator / fsum)

    End Function

    Shared Function getStdDev()
        Dim avg As Double = xbar()
        ' Invariant culture keeps '.' as the decimal separator in the SQL text on any locale. This
        ' is the population deviation. Example: the same counts give ssx = 4.5, and sqrt(4.5/10) ≈
        ' 0.671.
        Dim ssx As Double = AnlyUtil.getScalar("select sum(numAlarms*(thresh-" & avg.ToString(CultureInfo.InvariantCulture) & ")*(thresh-" & avg.ToString(CultureInfo.InvariantCulture) & ")) as ssx from scratchThreshFreq", "ssx")
        Dim fsum As Double = AnlyUtil.getScalar("select sum(numAlarms) as f from scratchThreshFreq", "f")
        If fsum = 0 Then
            Return 0
        Else
            Return Math.Sqrt(ssx / fsum)
        End If

    End Function

    Shared Sub fillstdDevs(ByVal freqTable As AlarmThreshDataSet2.scratchThreshFreqDataTable)
        Dim zscore As Double

        Dim stDev As Double = getStdDev()
        Dim avg As Double = xbar()
        zscore = -1
        For Each freq As AlarmThreshDataSet2.scratchThreshFreqRow In freqTable
            Try
                ' Dividing a Double by a zero stDev gives infinity or NaN rather than an
                ' exception; the Catch sets 0 only when the store itself throws. Example: thresh
                ' 3, mean 1.5 and deviation 0.671 give 2.24.
                zscore = (freq.thresh - avg) / (stDev)
                freq.stdev = zscore
            Catch ex As Exception
                freq.stdev = 0
            End Try
        Next
    End Sub

    Shared Function mymax(ByVal date1 As Date, ByVal date2 As Date)
        mymax = date1
        If date2 > date1 Then mymax = date2
    End Function

    Shared Function dedupMidNight(ByVal alrmdates As List(Of Date))
        ' this is a special dedup of alarm dates to delete non-unique alarms where all but
        ' the first alarm within a day is omitted.  It presuppsoses that the list is already
        ' sorted by date since the first alarm on the date is of interest. The timestamp is also of interest
        ' which means that the .Date property cannot be used because that causes truncation of timestamp.
        Dim unqalrms As New List(Of Date)
        Dim dups As New Dictionary(Of Date, Boolean)
        For Each adate As Date In alrmdates
            'adate is of type Date with a time component.  
            'temp is the Date part without the time component.  
            Dim temp As Date = adate.Date
            ' The key is the calendar day, but the full timestamp of that day's first event is
            ' what is kept.
            If Not (dups.ContainsKey(temp)) Then unqalrms.Add(adate)
            dups(temp) = True
        Next
        Return unqalrms
    End Function

    Shared Function getAlrms(ByVal mydates As List(Of Date), ByVal w As Integer, ByVal algo As String, ByVal thresh As Integer)
        Dim startx As Integer
        Dim finalAlrmList As New List(Of Date)
        Dim alrmDate, winEndDate As Date
        Dim alrmnum, lastAlarmNum, levelAlarmed As Integer
        Dim CurrAlarmDate As Date = #1/1/1901 1:00:00 AM#  'initialize this a very old date so it doesn't exist in any alarm list
        ' mydates must be ascending and non-empty; indexing an empty list throws.
        Dim winFirstDate As Date = mydates(0)
        Dim winStartDate As Date = winFirstDate
        winEndDate = mydates(mydates.Count - 1)
        alrmnum = 0
        lastAlarmNum = 0
        levelAlarmed = 0
        For curIdx As Integer = 0 To mydates.Count - 1
            Dim winCount, smfound As Integer
            alrmDate = mydates(curIdx)
            winCount = 0
            smfound = 0

            If alrmDate < winFirstDate Then
                GoTo countDone
            ElseIf alrmDate > winEndDate Then
                Exit For
            End If

            ' An event exactly w days earlier is not counted because of the added second. Example:
            ' w = 7 and an event at 10 Jan 08:00 give a window starting 3 Jan 08:00:01. In Reset
            ' mode CurrAlarmDate is the last alarm, so nothing up to and including it is counted
            ' again.
            winStartDate = mymax(alrmDate.AddDays(-w), CurrAlarmDate)
            winStartDate = winStartDate.AddSeconds(1) 'add one second to get the thresh/threshrange window to start the next day
            alrmnum = 0
            ' This scans from the last index known to be before the window. With ascending dates,
            ' the first event inside the window ends the scan, and curIdx - x + 1 is the count of
            ' events from there through the current one. If the first event reached is later than
            ' alrmDate, or the current event is before the first date, the count stays 0.
            For x = startx To curIdx
                If mydates(x) < winFirstDate Then
                    Continue For
                ElseIf mydates(x) < winStartDate Then
                    startx = x
                ElseIf mydates(x) <= alrmDate Then
                    alrmnum += 1
                    If smfound > 0 Then
                        Continue For
                    Else
                        winCount = curIdx - x + 1
                        GoTo countDone
                    End If
                Else
                    GoTo countDone
                End If
            Next
countDone:
            alrmnum = winCount

            ' Continuous raises one alarm each time the count reaches or passes thresh from below.
            ' It does not alarm again until the count falls below thresh. Example: thresh = 3 and
            ' counts 1,2,3,4,3,2,3 alarm on the third and seventh events only.
            If algo = "Continuous" Then

                If alrmnum < thresh Then
                    levelAlarmed = 0
                End If
                'if alrmnum = thresh and ((last count for that window is not equal to count (levelAlarmed = 0) or the last number of alarms did not reach thresh (lastAlarmNum < thresh) ) then start the alarm
                If alrmnum = thresh And (levelAlarmed <> 1 Or lastAlarmNum < thresh) Then
                    levelAlarmed = 1 'dont put any more alarms for this level
                    finalAlrmList.Add(alrmDate)
                End If
                If alrmnum > thresh Then
                    levelAlarmed = 1 'dont put any more alarms for this level
                    If lastAlarmNum < thresh Then
                        finalAlrmList.Add(alrmDate)
                    End If
                End If
            ElseIf algo = "Reset" Then

                ' Reset alarms whenever the count reaches thresh, then restarts the window after
                ' that alarm. The next alarm therefore needs thresh new events within w days.
                If alrmnum >= thresh Then
                    finalAlrmList.Add(alrmDate)
                    CurrAlarmDate = alrmDate
                    startx = curIdx + 1 'count should start at the current point in startindex
                End If
            End If
            lastAlarmNum = alrmnum
        Next
        ' Unless CountPosition is "none", only the first alarm of each calendar day is kept.
        If MainMenu.FileInfo.CountPosition <> "none" Then
            getAlrms = dedupMidNight(finalAlrmList)
        Else
            getAlrms = finalAlrmList
        End If
    End Function

    Shared Function getAlarmNum(ByVal mydates As List(Of Date))
        Return mydates.Count
    End Function

    Shared Function daysSpan(ByVal mydates As List(Of Date))
        Dim days As Integer = 0
        Dim firstdate, lastdate As Date
        firstdate = mydates.Select(Function(x) x).Min
        lastdate = mydates.Select(Function(x) x).Max
        ' This is whole days between the earliest and latest date. An empty list makes Min throw.
        days = DateDiff(DateInterval.Day, firstdate, lastdate)
        Return days
    End Function

    Shared Function getMinRecurr(ByVal alrmdates As List(Of Date), ByVal daysSpan As Integer)
        Dim numAlarms As Integer = alrmdates.Count
        Dim days As Integer = daysSpan

        ' The +1 keeps the divisor above zero, so no alarms gives the whole span. Example: 30 days
        ' and 4 alarms give 6. The result is a Double; stored as Integer, 10 days and 3 alarms
        ' give 2.5, which rounds to even as 2.
        Return days / (numAlarms + 1)
    End Function

    Shared Sub setTrackMinMaxen(ByVal trkstDev As TrackBar, ByVal trkminRecurr As TrackBar, ByVal threshType As String, ByVal pfac As String)
        Dim tblthreshfacs As calcThreshFacsTableAdapter = New calcThreshFacsTableAdapter
        Dim threshfac As AlarmThreshDataSet2.calcThreshFacsDataTable = tblthreshfacs.GetData
        ' This shape must match the one built in getminMaxen, getminMaxenByFac and
        ' getminMaxenFacGrp: same names, order and types (Decimal, Decimal, Integer, Integer).
        ' Those functions return Object, and the assignment casts it back, so it fails if stdDev1
        ' is not Decimal or minRecurr is not Integer.
        Dim minmax = New With {.maxstDev = 0D, .minstDev = 0D, .maxminRecurr = 0, .minminRecurr = 0}
        Dim nullminmax = New With {.maxstDev = 0D, .minstDev = 0D, .maxminRecurr = 0, .minminRecurr = 0}

        If threshType = "Thresh" Then
            minmax = getminMaxen(threshfac)
        ElseIf threshType = "ThreshFac" Then
            minmax = getminMaxenByFac(pfac, threshfac)
        ElseIf threshType = "ThreshCommFac" Then
            minmax = getminMaxenFacGrp(threshfac)
        End If
        ' Nothing comes back for an empty table or fac, or after an error, and then the zero
        ' ranges apply. An unmatched threshType also keeps zeros.
        If minmax Is Nothing Then minmax = nullminmax
        trkstDev.Minimum = Math.Floor(minmax.minstDev * AnlyUtil.StdDevScale)
        ' The +1 keeps the floored maximum above the real value. Example: with a scale of 10, 2.37
        ' gives a maximum of 24.
        trkstDev.Maximum = Math.Floor(minmax.maxstDev * AnlyUtil.StdDevScale) + 1
        trkminRecurr.Minimum = minmax.minminRecurr
        trkminRecurr.Maximum = minmax.maxminRecurr
    End Sub
    Shared Function getminMaxen(ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        'WARNING: If you change the anonymous type, you need to change it everywhere it is shared
        Try
            ' The names are swapped: minstd holds the Max and feeds maxstDev. The result fields
            ' are right.
            Dim minstd = tb.Select(Function(x) x.stdDev1).Max
            Dim minrec = tb.Select(Function(x) x.minRecurr).Max
            Dim maxstd = tb.Select(Function(x) x.stdDev1).Min
            Dim maxrec = tb.Select(Function(x) x.minRecurr).Min
            'WARNING: If you change the anonymous type, you need to change it everywhere it is shared
            Dim myminMaxen = New With {.maxstDev = minstd, .minstDev = maxstd, .maxminRecurr = minrec, .minminRecurr = maxrec}
            Return myminMaxen

        Catch ex As Exception
            ' An empty sequence returns Nothing quietly. Other errors are shown first and then
            ' Nothing is returned.
            If ex.Message.ToString.Contains("Sequence contains no elements") Then
                Return Nothing
            Else
                AnlyUtil.MyMsgBox(ex.Message)
            End If
        End Try

        Return Nothing
    End Function

    Shared Function getminMaxenByFac(ByVal pfac As String, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Try
            Dim minstd = tb.Where(Function(e) e.fac = pfac).Select(Function(x) x.stdDev1).Max
            Dim minrec = tb.Where(Function(e) e.fac = pfac).Select(Function(x) x.minRecurr).Max
            Dim maxstd = tb.Where(Function(e) e.fac = pfac).Select(Function(x) x.stdDev1).Min
            Dim maxrec = tb.Where(Function(e) e.fac = pfac).Select(Function(x) x.minRecurr).Min
            'WARNING: If you change the anonymous type, you need to change it everywhere it is shared
            Dim myminMaxen = New With {.maxstDev = minstd, .minstDev = maxstd, .maxminRecurr = minrec, .minminRecurr = maxrec}

            Return myminMaxen
        Catch ex As Exception
            If ex.Message.ToString.Contains("Sequence contains no elements") Then
                Return Nothing
            Else
                AnlyUtil.MyMsgBox(ex.Message)
            End If
        End Try

        Return Nothing
    End Function

    Shared Function getminMaxenFacGrp(ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Try

            ' The largest per-fac maximum and smallest per-fac minimum equal those over all rows.
            Dim minstd = (From x In tb Group By x.fac Into Group).Select(Function(z) z.Group.Select(Function(zz) zz.stdDev1).Max).Max
            Dim minrec = (From x In tb Group By x.fac Into Group).Select(Function(z) z.Group.Select(Function(zz) zz.minRecurr).Max).Max
            Dim maxstd = (From x In tb Group By x.fac Into Group).Select(Function(z) z.Group.Select(Function(zz) zz.stdDev1).Min).Min
            Dim maxrec = (From x In tb Group By x.fac Into Group).Select(Function(z) z.Group.Select(Function(zz) zz.minRecurr).Min).Min
            'WARNING: If you change the anonymous type, you need to change it everywhere it is shared
            Dim myminMaxen = New With {.maxstDev = minstd, .minstDev = maxstd, .maxminRecurr = minrec, .minminRecurr = maxrec}

            Return myminMaxen

        Catch ex As Exception
            If ex.Message.ToString.Contains("Sequence contains no elements") Then
                Return Nothing
            Else
                AnlyUtil.MyMsgBox(ex.Message)
            End If

        End Try

        Return Nothing
    End Function

    Shared Function getMaxThresh(ByVal pfac As String, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim maxThresh = (From mythreshfac In tb Where (mythreshfac.fac = pfac) Select (mythreshfac.thresh))
        ' This returns 0 when pfac has no rows.
        Dim deflt As Integer = maxThresh.DefaultIfEmpty(0).Max
        Return deflt
    End Function

    Shared Function getminMatchPerc(ByVal pfac As String, ByVal pmaxThreshDefault As Integer, ByVal pPerc As Double, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim myrow As AlarmThreshDataSet2.calcThreshFacsRow
        Dim myThresh = (From mythreshfac In tb Where (mythreshfac.perc1 >= pPerc And mythreshfac.fac = pfac) Select (mythreshfac.thresh))
        ' This picks the smallest thresh whose cumulative perc1 reaches pPerc, and
        ' pmaxThreshDefault when none does.
        Dim smallestThresh As Integer = myThresh.DefaultIfEmpty(pmaxThreshDefault).Min

        myrow = getRowbyThresh(pfac, smallestThresh, tb)
        'WARNING!! REVISIT, if hits maxThresh again will match and reset the perc1 with and inputed perc which
        'may extend the range of alarms under the thresh, thus giving a bigger % under thresh.
        If pPerc <= CDbl(myrow.perc1) Then
            myrow.perc = CInt(pPerc)
            myrow.perc1 = CDec(pPerc)
        End If
        Return myrow
    End Function

    Shared Function getminMatchstdDev(ByVal pfac As String, ByVal pmaxThreshDefault As Integer, ByVal pstdDev As Double, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim myrow As AlarmThreshDataSet2.calcThreshFacsRow
        Dim myThresh = (From mythreshfac In tb Where (mythreshfac.stdDev1 >= pstdDev And mythreshfac.fac = pfac) Select (mythreshfac.thresh))
        Dim smallestThresh As Integer = myThresh.DefaultIfEmpty(pmaxThreshDefault).Min

        myrow = getRowbyThresh(pfac, smallestThresh, tb)
        'WARNING!! REVISIT, if hits maxThresh again will match and reset the perc1 with and inputed perc which
        'may extend the range of alarms under the thresh, thus giving a bigger % under thresh.
        If pstdDev <= CDbl(myrow.stdDev1) Then
            myrow.stdDev = CInt(pstdDev)
            myrow.stdDev1 = CDec(pstdDev)
        End If
        Return myrow
    End Function

    Shared Function getminMatchminRecurr(ByVal pfac As String, ByVal pmaxThreshDefault As Integer, ByVal pminRecurr As Integer, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim myrow As AlarmThreshDataSet2.calcThreshFacsRow

        Dim recs = (From mythreshfac In tb Where (mythreshfac.fac = pfac) Select (mythreshfac.minRecurr))
        ' maxrec and the thresh lookup below cover pfac's rows only. recs.Max throws when pfac has
        ' no rows.
        Dim maxrec As Integer = recs.Max
        Dim myRecurrences = (From mythreshfac In tb Where (mythreshfac.minRecurr >= pminRecurr And mythreshfac.fac = pfac) Select (mythreshfac.minRecurr))
        Dim min As Integer = myRecurrences.DefaultIfEmpty(maxrec).Min
        Dim smallestRecurr As Integer = (From mythreshfac In tb Where (mythreshfac.minRecurr = min And mythreshfac.fac = pfac) Select (mythreshfac.thresh)).Min

        myrow = getRowbyThresh(pfac, smallestRecurr, tb)
        'WARNING!! REVISIT, if hits maxThresh again will match and reset the perc1 with and inputed perc which
        'may extend the range of alarms under the thresh, thus giving a bigger % under thresh.
        If Not pminRecurr > myrow.minRecurr Then
            myrow.minRecurr = pminRecurr
        End If
        Return myrow
    End Function

    Shared Function getminMatchThresh(ByVal pfac As String, ByVal pmaxThreshDefault As Integer, ByVal pThresh As Integer, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim myrow As AlarmThreshDataSet2.calcThreshFacsRow

        Dim myThreshes = (From mythreshfac In tb Where (mythreshfac.thresh >= pThresh And mythreshfac.fac = pfac) Select (mythreshfac.thresh))
        Dim smallestThresh As Integer = myThreshes.DefaultIfEmpty(pmaxThreshDefault).Min

        ' thresh is overwritten on the returned row, which is tb's own row when one matched.
        myrow = getRowbyThresh(pfac, smallestThresh, tb)
        'WARNING!! REVISIT, if hits maxThresh again will match and reset the perc1 with and inputed perc which
        'may extend the range of alarms under the thresh, thus giving a bigger % under thresh.

        myrow.thresh = pThresh
        Return myrow
    End Function

    Shared Function getRowbyThresh(ByVal pfac As String, ByVal pThresh As Integer, ByVal tb As AlarmThreshDataSet2.calcThreshFacsDataTable)
        Dim mythreshfac As AlarmThreshDataSet2.calcThreshFacsRow
        ' Single quotes are doubled so fac names with apostrophes stay inside the filter literal.
        Dim counter As Integer = tb.Select("thresh=" & pThresh & " and fac='" & Replace(pfac, "'", "''") & "'").Count
        mythreshfac = DirectCast(tb.NewRow, AlarmThreshDataSet2.calcThreshFacsRow)
        ' With no match, the result is a detached zeroed row that is never added to tb.
        If counter = 0 Then
            mythreshfac.perc = 0
            mythreshfac.perc1 = 0
            mythreshfac.thresh = 0
            mythreshfac.stdDev = 0
            mythreshfac.stdDev1 = 0
            mythreshfac.minRecurr = 0
            mythreshfac.fac = pfac
        Else

            mythreshfac = tb.Select("thresh=" & pThresh & " and fac='" & Replace(pfac, "'", "''") & "'").First
        End If
        Return mythreshfac
    End Function


End Class
