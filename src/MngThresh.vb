' Works out alarm thresholds for each fac value in the dateFacs rows and fills report alarms from
' them. canCreate checks parameters before an instance is built, and closeEnough compares new
' parameters with the stored ones. fillCalcs takes each distinct fac in ascending order and passes
' its sorted alarm dates to fillAll, then to scratch2calcThresh. Each calc…FillAlarms method reads
' calcThreshFacs and picks one row per fac by a target value. It appends that row's values to
' threshFacs and saves them in one Update. A second pass then picks the same row again and feeds
' its thresh to getAlrms and fillrptAlarms.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Public Class MngThresh
    ''' <summary>
    ''' Window size that fillCalcs and every getAlrms call pass on; canCreate rejects values below
    ''' 1.
    ''' </summary>
    Private w As Integer
    Private algo As String
    ''' <summary>
    ''' Used only by closeEnough.
    ''' </summary>
    Private fullfilename As String
    ''' <summary>
    ''' A negative value makes canCreate return False.
    ''' </summary>
    Private facIntPos As Integer
    ''' <summary>
    ''' Holds the same table object as MainMenu.DateFacs at construction time; facAlarms, fillCalcs
    ''' and the calc…FillAlarms methods all query it, so they need the parameterized constructor.
    ''' </summary>
    Private dateFacs As AlarmThreshDataSet2.alrmDateFacsDataTable

    ''' <summary>
    ''' Shared by all instances; clearTables clears these tables in the listed order.
    ''' </summary>
    Public Shared threshTables As List(Of String) = New List(Of String) From _
        {"calcThreshFacs", "rtpDateFacs", "scratchAlarms", _
         "scratchThreshFreq", "threshFacs"}

    'mechanism to create string header and column names
    Public Sub New(ByVal pw As Integer, ByVal palgo As String, _
                   ByVal pfullfilename As String, ByVal pfacIntpos As Integer)
        ' These four values are what closeEnough later compares against.
        w = pw
        algo = palgo
        fullfilename = pfullfilename
        facIntPos = pfacIntpos
        dateFacs = MainMenu.DateFacs
    End Sub

    ''' <summary>
    ''' dateFacs is not set here.
    ''' </summary>
    Public Sub New()
        ' w = 0 and facIntPos = -1 are values canCreate would reject.
        w = 0
        algo = "undefined"
        fullfilename = ""
        facIntPos = -1
    End Sub

    ''' <summary>
    ''' Returns False when pw is below 1, when palgo is Refresh or Continuous, or when pfacIntpos
    ''' is negative.
    ''' </summary>
    Public Function canCreate(ByVal pw As Integer, ByVal palgo As String, _
                              ByVal pfullfilename As String, _
                              ByVal pfacIntpos As Integer)
        ' pfullfilename is not checked. Each test can only lower ret, so any single failure gives
        ' False; for example pw = 5, palgo = "Continuous", pfacIntpos = 3 returns False.
        Dim ret As Boolean = True
        If pw < 1 Then ret = False
        'can we apply threshold to this data type?
        If palgo = "Refresh" Or palgo = "Continuous" Then ret = False
        'have we read the file yet?
        If pfacIntpos < 0 Then ret = False
        Return ret
    End Function

    Public Function closeEnough(ByVal pw As Integer, ByVal palgo As String, _
                                ByVal pfullfilename As String, _
                                ByVal pfacIntpos As Integer)
        ' Every stored value must equal its parameter and MainAlarm.hasContent("rtpDateFacs") must
        ' be true; identical parameters with an empty rtpDateFacs still give False.
        Dim ret As Boolean = True
        If w <> pw Then ret = False
        If Not algo = palgo Then ret = False
        If Not fullfilename = pfullfilename Then ret = False
        If Not facIntPos = pfacIntpos Then ret = False
        If Not MainAlarm.hasContent("rtpDateFacs") Then ret = False
        Return ret
    End Function

    Public Sub clearTables()
        For Each table As String In threshTables
            ' Delegates to clearTable once per name; with five names that is five calls.
            clearTable(table)
        Next table
    End Sub

    Public Function facAlarms(ByVal pfac As String)
        ' Duplicate dates for a fac are kept, and a fac absent from dateFacs gives an empty list.
        Dim alrmDates = From Row In dateFacs.Where(Function(r) r.alrmFac = pfac) _
            Order By Row.alrmDate _
            Select Row.alrmDate
        Dim lAlrmDates = alrmDates.ToList
        Return lAlrmDates
    End Function

    Public Sub fillCalcs()
        Dim prgUI = MainAlarm.gatherForm.prgProcess
        Dim prgType = MainAlarm.anlyTypeForm.prgProcess
        Dim prgThresh = MainAlarm.threshCommFacForm.prgProcess
        ' prgType is not reset here, so it keeps its old value until the first fac finishes.
        prgUI.Value = 0
        prgThresh.Value = 0
        Dim uniqFacs = From Row In dateFacs _
             Select Row.alrmFac _
             Distinct
        ' Sorting fixes the processing order and the curFac number that fillAll receives: the
        ' alphabetically first fac gets 1.
        Dim uniqSorted = From fac In uniqFacs _
            Order By fac
        Dim uniqList = uniqSorted.ToList
        Dim numFacs = uniqList.Count
        Dim curFac As Integer = 1
        For Each fac In uniqList
            Dim facAlrms = facAlarms(fac)
            fillAll(facAlrms, w, algo, curFac)
            scratch2calcThresh(fac)
            ' "/" is floating division and the result is converted to the Integer Value; with 3
            ' facs, the first gives 100*1/3 = 33.33, stored as 33.
            prgUI.Value = (100 * curFac / numFacs)
            prgType.Value = (100 * curFac / numFacs)
            prgThresh.Value = (100 * curFac / numFacs)
            curFac = curFac + 1
        Next fac
    End Sub

    Public Sub calcPerc95FillAlarms(ByVal prgUI As ProgressBar)
        ' Fixes the percentile target at 95.
        calcPercFillAlarms(95, prgUI)
    End Sub

    Public Sub updateThreshFac(ByVal pfac As String, ByVal calcInfo As AlarmThreshDataSet2.calcThreshFacsRow)
        Dim cnSql As System.Data.SqlServerCe.SqlCeConnection = getOpenConn()
        ' getStringParamCmd supplies @fac; the other four parameters are added by value below.
        ' Only rows whose fac equals pfac change, and zero matches leave the table as it was.
        Dim cmdUpd As SqlCeCommand = getStringParamCmd("update threshFacs " & _
                                                       "set perc=@perc, " & _
                                                       "stdDev=@stdDev, " & _
                                                       "minRecurr=@minRecurr, " & _
                                                       "thresh=@thresh" & _
                                                       " where fac=@fac", _
                                                       cnSql, "@fac")
        cmdUpd.Parameters("@fac").Value = pfac
        cmdUpd.Parameters.AddWithValue("@perc", calcInfo.perc1)
        cmdUpd.Parameters.AddWithValue("@stdDev", calcInfo.stdDev1)
        cmdUpd.Parameters.AddWithValue("@minRecurr", calcInfo.minRecurr)
        cmdUpd.Parameters.AddWithValue("@thresh", calcInfo.thresh)
        Try
            cmdUpd.ExecuteNonQuery()
        Finally
            cnSql.Close()
        End Try
    End Sub

    Public Sub calcPercFillAlarms(ByVal pPerc As Double, ByVal prgUI As ProgressBar)
        ' The bar runs from 0 to 100 twice, once for each pass.
        prgUI.Value = 0
        'calculate and place percentile threshold in facs table
        Dim tadCalc As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        Dim calcThreshFacs As AlarmThreshDataSet2.calcThreshFacsDataTable
        calcThreshFacs = tadCalc.GetData
        Dim tadThreshFacs As New AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
        Dim threshFacs As AlarmThreshDataSet2.threshFacsDataTable

        threshFacs = tadThreshFacs.GetData

        Dim uniqFacs = From Row In dateFacs _
                        Select Row.alrmFac _
                        Distinct
        Dim uniqSorted = From fac In uniqFacs _
            Order By fac
        Dim uniqList = uniqSorted.ToList
        ' uniqFacs is already distinct, so this count equals uniqList.Count.
        Dim numFacs = uniqFacs.Count
        Dim curFac As Integer = 1
        Dim calcInfo As AlarmThreshDataSet2.calcThreshFacsRow
        For Each fac In uniqList
            Dim curFacS = fac
            ' The highest threshold calculated for this fac is passed with pPerc to
            ' getminMatchPerc, which returns the calcThreshFacs row whose thresh and stats are
            ' copied below.
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)
            calcInfo = getminMatchPerc(curFacS, curThresh, pPerc, calcThreshFacs)

            Dim nrow As AlarmThreshDataSet2.threshFacsRow
            nrow = threshFacs.NewRow
            nrow.fac = calcInfo.fac
            nrow.thresh = calcInfo.thresh
            ' Convert.ToInt32 rounds half to even, so 94.5 becomes 94 and 95.5 becomes 96.
            nrow.perc = Convert.ToInt32(calcInfo.perc1)
            nrow.stdDev = calcInfo.stdDev1
            nrow.minRecurr = calcInfo.minRecurr
            ' Rows are only added in memory here; nothing reaches the database until the Update
            ' after the loop.
            threshFacs.AddthreshFacsRow(nrow)
            prgUI.Value = (100 * curFac / numFacs)
            curFac = curFac + 1
        Next fac
        prgUI.Value = 0
        curFac = 1
        ' GetData rows are Unchanged, so Update sends only the rows added above as inserts.
        tadThreshFacs.Update(threshFacs)

        'fill alarms in rpts table
        For Each fac In uniqList
            Dim curFacS = fac
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)

            Dim facAllAlrms = facAlarms(fac)
            ' Repeats the first pass's selection, so the thresh used for alarms is the one just
            ' saved for this fac.
            calcInfo = getminMatchPerc(curFacS, curThresh, pPerc, calcThreshFacs)
            Dim pthresh As Integer = calcInfo.thresh
            Dim fAlrms = getAlrms(facAllAlrms, w, algo, pthresh)
            ' getAlrms filters this fac's sorted dates with w, algo and the chosen thresh, and
            ' fillrptAlarms records what it returns under the fac.
            fillrptAlarms(curFacS, fAlrms)
            prgUI.Value = (100 * curFac / numFacs)
            curFac = curFac + 1
        Next fac

        tadCalc.Dispose()
    End Sub

    ''' <summary>
    ''' Follows calcPercFillAlarms step for step, but pRecu goes to getminMatchminRecurr and no
    ''' progress bar is updated.
    ''' </summary>
    Public Sub calcRecurrFillAlarms(ByVal pRecu As Double)
        Dim tadCalc As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        Dim calcThreshFacs As AlarmThreshDataSet2.calcThreshFacsDataTable
        calcThreshFacs = tadCalc.GetData
        Dim tadThreshFacs As New AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
        Dim threshFacs As AlarmThreshDataSet2.threshFacsDataTable

        threshFacs = tadThreshFacs.GetData

        Dim uniqFacs = From Row In dateFacs _
                       Select Row.alrmFac _
                       Distinct
        Dim uniqSorted = From fac In uniqFacs _
            Order By fac
        Dim uniqList = uniqSorted.ToList
        For Each fac In uniqList
            Dim curFacS = fac
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)

            Dim calcInfo As AlarmThreshDataSet2.calcThreshFacsRow = getminMatchminRecurr(curFacS, curThresh, pRecu, calcThreshFacs)

            Dim nrow As AlarmThreshDataSet2.threshFacsRow
            nrow = threshFacs.NewRow
            nrow.fac = calcInfo.fac
            nrow.thresh = calcInfo.thresh
            nrow.perc = Convert.ToInt32(calcInfo.perc1)
            nrow.stdDev = calcInfo.stdDev1
            nrow.minRecurr = calcInfo.minRecurr
            threshFacs.AddthreshFacsRow(nrow)
        Next
        ' Writes the new rows before the second loop starts filling report alarms.
        tadThreshFacs.Update(threshFacs)
        For Each fac In uniqList
            Dim curFacS = fac
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)

            Dim facAllAlrms = facAlarms(fac)
            Dim calcInfo As AlarmThreshDataSet2.calcThreshFacsRow = getminMatchminRecurr(curFacS, curThresh, pRecu, calcThreshFacs)
            Dim pthresh As Integer = calcInfo.thresh
            Dim fAlrms = getAlrms(facAllAlrms, w, algo, pthresh)
            fillrptAlarms(curFacS, fAlrms)
        Next fac
    End Sub


    ''' <summary>
    ''' Same two-pass flow as calcRecurrFillAlarms, with the row chosen by getminMatchstdDev for
    ''' pstdDev.
    ''' </summary>
    Public Sub calcStDevFillAlarms(ByVal pstdDev As Double)
        Dim tadCalc As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        Dim calcThreshFacs As AlarmThreshDataSet2.calcThreshFacsDataTable
        calcThreshFacs = tadCalc.GetData
        Dim tadThreshFacs As New AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
        Dim threshFacs As AlarmThreshDataSet2.threshFacsDataTable

        threshFacs = tadThreshFacs.GetData

        Dim uniqFacs = From Row In dateFacs _
                        Select Row.alrmFac _
                        Distinct
        Dim uniqSorted = From fac In uniqFacs _
            Order By fac
        Dim uniqList = uniqSorted.ToList
        For Each fac In uniqList
            Dim curFacS = fac
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)

            Dim calcInfo As AlarmThreshDataSet2.calcThreshFacsRow = getminMatchstdDev(curFacS, curThresh, pstdDev, calcThreshFacs)

            Dim nrow As AlarmThreshDataSet2.threshFacsRow
            nrow = threshFacs.NewRow
            nrow.fac = calcInfo.fac
            nrow.thresh = calcInfo.thresh
            nrow.perc = Convert.ToInt32(calcInfo.perc1)
            nrow.stdDev = calcInfo.stdDev1
            nrow.minRecurr = calcInfo.minRecurr
            threshFacs.AddthreshFacsRow(nrow)
        Next fac
        ' Saves all new threshFacs rows in one call before report alarms are filled.
        tadThreshFacs.Update(threshFacs)
        For Each fac In uniqList
            Dim curFacS = fac
            Dim curThresh As Integer = getMaxThresh(curFacS, calcThreshFacs)

            Dim facAllAlrms = facAlarms(fac)
            Dim calcInfo As AlarmThreshDataSet2.calcThreshFacsRow = getminMatchstdDev(curFacS, curThresh, pstdDev, calcThreshFacs)
            Dim pthresh As Integer = calcInfo.thresh
            Dim fAlrms = getAlrms(facAllAlrms, w, algo, pthresh)
            fillrptAlarms(curFacS, fAlrms)
        Next fac
    End Sub

    Public Sub fillRptAlarms_thresh(ByVal pfac As String, ByVal cthresh As Integer)
        ' Alarm dates come from MainAlarm.thrshMng's dateFacs, while w and algo come from this
        ' instance; cthresh is used as given, with no lookup in calcThreshFacs.
        Dim pfacs = MainAlarm.thrshMng.facAlarms(pfac)
        Dim fAlrms = getAlrms(pfacs, w, algo, cthresh)
        fillrptAlarms(pfac, fAlrms)
    End Sub

End Class
