' Provides a facility threshold form where percentile, standard deviation, recurrence and
' threshold values are shown as text boxes, and each of the first three is paired with a trackbar.
' Typing in one of the three paired boxes locks the other two until Update is clicked. Dragging a
' trackbar only copies its value into its box, and the recalculation waits for MouseUp. A keyboard
' move of a trackbar recalculates at once. Each recalculation goes through localCalcValues, which
' hands the changed box to AnlyUtil.calcValues and then pushes the other boxes back into their
' trackbars. The SuspendEvents flag stops the text and trackbar writes made during a recalculation
' from re-entering the handlers.
Imports System.Deployment.Application
Imports System.Windows.Forms

Public Class Thresh
    Inherits WorkTemplate
    ''' <summary>
    ''' Scan window length in days, kept as text. setHeader is the writer shown here, and it also
    ''' refreshes ScanWindInt.
    ''' </summary>
    Public ScanWind As String = "1"
    Public ScanWindInt As Integer = 0
    ''' <summary>
    ''' Reset type, which setHeader appends to the header's accessible name and to the details
    ''' label.
    ''' </summary>
    Public ResetType As String = "Reset"

    ''' <summary>
    ''' Re-entrancy guard. Each handler returns at once while it is set, sets it itself, and clears
    ''' it on every exit. syncText writes to boxes and trackbars that raise TextChanged and Scroll,
    ''' so without this flag one update would fire the other handlers in a cascade.
    ''' </summary>
    Private SuspendEvents As Boolean = False
    'place in class
    Private nxtCtlDict As New Dictionary(Of String, String) From {
        {"lblAlarms", "lblAlarms"},
        {"lblPercentile", "lblPercentile"},
        {"lblRecurrence", "lblRecurrence"},
        {"lblStdDev", "lblStdDev"},
        {"lblThresh", "lblThresh"},
        {"trkPerc", "lblPercentile"},
        {"trkRecurrence", "lblRecurrence"},
        {"trkStdDev", "lblStdDev"},
        {"txtBPerc", "lblPercentile"},
        {"txtBRecurrence", "lblRecurrence"},
        {"txtBStdDev", "lblStdDev"},
        {"txtBThresh", "lblThresh"}
    }


    ''' <summary>
    ''' For example, setHeader("7", "Reset") gives ScanWindInt = 7, an accessible name of "Scan
    ''' Statistic, 7 Days, Reset" and details text of "7 Days, Reset". An empty scan gives 0, and
    ''' any other non-numeric text makes CInt throw.
    ''' </summary>
    Public Sub setHeader(ByVal myScan As String, ByVal myResetType As String)
        ScanWind = myScan
        ResetType = myResetType
        If ScanWind = "" Then
            ScanWindInt = 0
        Else
            ScanWindInt = CInt(ScanWind)
        End If
        ' The ampersand marks the access key in the visible caption, while the accessible name
        ' carries the plain caption plus the window and reset details.
        Me.tplHeader.Text = "S&can Statistic, "
        Me.tplHeader.AccessibleName = "Scan Statistic, " + ScanWind + " Days, " + ResetType
        Me.ScanDynDetails.Text = ScanWind + " Days, " + ResetType
    End Sub

    ''' <summary>
    ''' Fills all seven dataset tables before any calculation reads them.
    ''' </summary>
    Private Sub Thresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserChoicesTableAdapter.Fill(Me.AlarmThreshDataSet2.UserChoices)
        Me.RtpDateFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.rtpDateFacs)
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
        Me.ThreshFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.threshFacs)
        Me.RptCountTableAdapter.Fill(Me.AlarmThreshDataSet2.rptCount)
        Me.AlrmDatesTableAdapter.Fill(Me.AlarmThreshDataSet2.alrmDates)
        Me.RptDatesTableAdapter.Fill(Me.AlarmThreshDataSet2.rptDates)
        Me.uxHelpControllName.Visible = False
        ' Setting the box text first fires handlePerc, which locks the other two boxes.
        ' updateForCtl then recalculates, and handlePercChange unlocks them again.
        txtBPerc.Text = trkPerc.Value
        updateForCtl(txtBPerc)
    End Sub

    ''' <summary>
    ''' Forces the percentile to 95 and recalculates the dependent values through the same path as
    ''' an Update on the percentile box.
    ''' </summary>
    Public Sub set95()
        Me.txtBPerc.Text = "95"
        updateForCtl(txtBPerc)
    End Sub

    Private Sub lblThresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblThresh.Click

    End Sub


    ''' <summary>
    ''' Recalculates every value from the one box the user changed. AnlyUtil.calcValues receives the
    ''' facility, the driving box and all four value boxes, then the alarm count is queried
    ''' separately.
    ''' </summary>
    Private Sub localCalcValues(ByVal currbox As TextBox)
        Dim Acnt As Integer
        Dim varCalc As String
        Dim myFac As String

        Dim calcText As New List(Of TextBox)
        calcText.Add(Me.txtBThresh)
        calcText.Add(Me.txtBPerc)
        calcText.Add(Me.txtBStdDev)
        calcText.Add(Me.txtBRecurrence)

        myFac = lblOutFacName.Text

        AnlyUtil.calcValues(myFac, currbox, calcText)

        'Alarm count
        varCalc = "select count(*) as cnt from rtpDateFacs where fac='" + Replace(Me.lblOutFacName.Text, "'", "''") + "'"
        ' Single quotes in the facility name are doubled for the SQL literal, so O'Hare becomes
        ' 'O''Hare'. The scalar count is converted with CInt and written to the alarm box as text.
        Acnt = CInt(AnlyUtil.getScalar(varCalc, "cnt"))
        Me.txtBAlarmNum.Text = Acnt
        'Display table

        ' The table is fetched afresh into the dataset, so the grid still reads through
        ' RtpDateFacsBindingSource and its fac filter.
        Me.RtpDateFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.rtpDateFacs)
    End Sub


    ''' <summary>
    ''' Handles a typed threshold. The facility's maximum threshold is read from a freshly loaded
    ''' calcThreshFacs table on every text change and is used as the upper bound for the box.
    ''' </summary>
    Private Sub handleThresh(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBThresh.TextChanged
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True

        'EnsurefromThresholdTrackbar
        Dim varValue As String
        Dim varFac As String = lblOutFacName.Text
        Dim ctacAdapt As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter 'should be threshFacsTa
        Dim ctacData As AlarmThreshDataSet2.calcThreshFacsDataTable = ctacAdapt.GetData
        Dim maxThresh As Object = AlrmStats.getMaxThresh(varFac, ctacData)

        'gets number and enforces boundaries
        varValue = AnlyUtil.handleTxtBoxBoundaries(maxThresh, Me.txtBThresh)
        ' This early exit skips finishUp, so it must clear the flag itself, or every later handler
        ' would return without doing anything.
        If (varValue = "NaN") Then
            SuspendEvents = False
            Return
        End If
        localCalcValues(Me.txtBThresh)

        ' The threshold has no trackbar, so after the recalculation all three paired boxes are
        ' copied into their trackbars. The standard-deviation pair uses AnlyUtil.StdDevScale as
        ' its factor, while the other pairs use one.
        AnlyUtil.syncText(Me.txtBPerc, Me.txtBPerc, trkPerc, Decimal.One)
        AnlyUtil.syncText(Me.txtBStdDev, Me.txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
        AnlyUtil.syncText(Me.txtBRecurrence, Me.txtBRecurrence, trkRecurrence, Decimal.One)

finishUp:
        SuspendEvents = False
        Return
' Any runtime error in the handler shows a message and resumes at finishUp, so the guard flag is
' still released.
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Runs on every visibility change, both show and hide. It refreshes the alarm-date table,
    ''' shows the form's own description and resets the trackbar ranges.
    ''' </summary>
    Private Sub setFormDesc() Handles Me.VisibleChanged
        Try
            Me.RtpDateFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.rtpDateFacs)

            setDesc(Me.Name)
            'Scan Form
            Call AlrmStats.setTrackMinMaxen(trkStdDev, trkRecurrence, "Thresh", "")
        Catch ex As Exception
            AnlyUtil.MyMsgBox("System problem handling form display in Threshold Form: " _
                              + ex.Message.ToString)
        End Try
        ' These two calls sit outside the Try, so they run even when the refresh above fails and
        ' its error has been reported.
        AnlyUtil.showSampleInfo(lblFixedSample, lblSampleLeaf, MainAlarm.gatherForm.chkSamples.Checked)
        MainAlarm.allChkCheckEnable()
    End Sub

    ''' <summary>
    ''' Maps a trackbar or text box to its label, so the help panel shows the label's text. For
    ''' example, trkStdDev shows the description for lblStdDev. Names absent from nxtCtlDict, such
    ''' as the form's own name, pass through unchanged.
    ''' </summary>
    Public Sub setDesc(ByVal ctlName As String)
        'May return a reference to this control IOW
        If nxtCtlDict.ContainsKey(ctlName) Then
            ctlName = nxtCtlDict(ctlName)
        End If
        AnlyUtil.setDescImplementation(Me.GuiDescsBindingSource, uxHelpControllName, ctlName)
    End Sub

    Private Sub lblClickHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                 Handles lblAlarms.Click, lblPercentile.Click, lblThresh.Click, _
                                lblStdDev.Click, lblRecurrence.Click
        ' sender is typed as Object, so .Name is resolved late at run time.
        setDesc(sender.Name)
    End Sub

    ''' <summary>
    ''' Narrows the bound alarm-date grid to the shown facility, doubling quotes as in
    ''' localCalcValues. The alarm box then shows the filtered row count until a recalculation
    ''' overwrites it with the SQL count.
    ''' </summary>
    Private Sub lblOutFacName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOutFacName.TextChanged
        'This depends on the setdetails function not updating this textbox EXCEPT when it changes
        Me.RtpDateFacsBindingSource.Filter = "fac='" + Replace(lblOutFacName.Text, "'", "''") + "'"
        Me.txtBAlarmNum.Text = RtpDateFacsBindingSource.Count.ToString
    End Sub

    Private Sub txtInfoBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Passes the pressed key and the debug-statistics control to AnlyUtil.toggleCtl.
        AnlyUtil.toggleCtl(Me.uxDBGStats, e.KeyChar)
    End Sub

    Private Sub txtBThresh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBThresh.TextChanged

    End Sub

    Private Sub uxDBGStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxDBGStats.Click
        ' Opens the DBGDetails form through its default instance.
        DBGDetails.Show()
    End Sub

    ''' <summary>
    ''' Finishes a mouse drag on the percentile trackbar. handlePerc only copied the values during
    ''' the drag, so the recalculation happens here, once, when the button is released.
    ''' </summary>
    Private Sub trkPerc_MouseUp(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkPerc.MouseUp
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        handlePercChange(True)
finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub
    ''' <summary>
    ''' doCalc is False for a mouse-drag scroll and True otherwise. After the recalculation the two
    ''' other boxes are pushed into their trackbars and all three boxes are re-enabled.
    ''' </summary>
    Private Sub handlePercChange(ByVal doCalc As Boolean)
        If doCalc = False Then Return

        localCalcValues(Me.txtBPerc)
        AnlyUtil.syncText(Me.txtBStdDev, Me.txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
        AnlyUtil.syncText(Me.txtBRecurrence, Me.txtBRecurrence, trkRecurrence, Decimal.One)

        enOrDisableBoxen(Me.txtBPerc, False)
    End Sub

    ''' <summary>
    ''' Typing in the box only locks the other two boxes and waits for Update. Dragging only copies
    ''' the trackbar value into the box, and the recalculation runs on MouseUp. A move by keyboard,
    ''' on the focused trackbar with no mouse button down, recalculates at once.
    ''' </summary>
    Private Sub handlePerc(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBPerc.TextChanged, trkPerc.Scroll
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        ' The sender is told apart by its type name: a TextBox sender means typing, and anything
        ' else comes from the trackbar's Scroll event.
        If (sender.GetType.ToString.Contains("TextBox")) Then
            enOrDisableBoxen(Me.txtBPerc, True)
        Else
            ' The trackbar is the source here, so its position is copied into txtBPerc before
            ' deciding whether to recalculate.
            AnlyUtil.syncText(sender, Me.txtBPerc, trkPerc, Decimal.One)
            handlePercChange(AnlyUtil.movedByKey(sender))
        End If

finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Mouse-release counterpart for the standard-deviation trackbar, following the same steps as
    ''' trkPerc_MouseUp.
    ''' </summary>
    Private Sub trkStdDev_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkStdDev.MouseUp
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        handleStdDevChange(True)
finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Same steps as handlePercChange, driven by the standard-deviation box.
    ''' </summary>
    Private Sub handleStdDevChange(ByVal doCalc As Boolean)
        If doCalc = False Then Return
        localCalcValues(Me.txtBStdDev)

        AnlyUtil.syncText(Me.txtBPerc, Me.txtBPerc, trkPerc, Decimal.One)
        AnlyUtil.syncText(Me.txtBRecurrence, Me.txtBRecurrence, trkRecurrence, Decimal.One)
        enOrDisableBoxen(Me.txtBStdDev, False)
    End Sub
    ''' <summary>
    ''' Typing locks the other boxes, and a scroll copies the scaled trackbar value into the box.
    ''' The branch order is reversed from handlePerc, but the behavior is the same.
    ''' </summary>
    Private Sub handleStdDev(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBStdDev.TextChanged, trkStdDev.Scroll
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        If Not (sender.GetType.ToString.Contains("TextBox")) Then
            AnlyUtil.syncText(sender, Me.txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
            handleStdDevChange(AnlyUtil.movedByKey(sender))
        Else
            enOrDisableBoxen(Me.txtBStdDev, True)
        End If
finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Mouse-release counterpart for the recurrence trackbar.
    ''' </summary>
    Private Sub trkRecurrence_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkRecurrence.MouseUp
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        handleRecChange(True)
finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Same steps as handlePercChange, driven by the recurrence box.
    ''' </summary>
    Private Sub handleRecChange(ByVal doCalc As Boolean)
        If doCalc = False Then Return

        localCalcValues(Me.txtBRecurrence)

        AnlyUtil.syncText(Me.txtBStdDev, Me.txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
        AnlyUtil.syncText(Me.txtBPerc, Me.txtBPerc, trkPerc, Decimal.One)

        enOrDisableBoxen(Me.txtBRecurrence, False)
    End Sub

    ''' <summary>
    ''' Recurrence version of handlePerc, with a scale factor of one.
    ''' </summary>
    Private Sub handleRec(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBRecurrence.TextChanged, trkRecurrence.Scroll
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True
        If Not (sender.GetType.ToString.Contains("TextBox")) Then
            AnlyUtil.syncText(sender, Me.txtBRecurrence, trkRecurrence, Decimal.One)
            handleRecChange(AnlyUtil.movedByKey(sender))
        Else
            enOrDisableBoxen(Me.txtBRecurrence, True)
        End If
finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Returns the last enabled box in the order percentile, standard deviation, recurrence. While
    ''' an edit is pending, only the typed box is enabled, so that box is returned. If none is
    ''' enabled, a bare new Control is returned, and updateForCtl handles it with its percentile
    ''' default.
    ''' </summary>
    Private Function changedTxtBox()
        Dim retTxtBox As New Control
        'Precedence
        Dim listControls As New List(Of TextBox)
        listControls.Add(Me.txtBPerc)
        listControls.Add(Me.txtBStdDev)
        listControls.Add(Me.txtBRecurrence)

        For Each varCtl As TextBox In listControls
            If (varCtl.Enabled = True) Then
                retTxtBox = varCtl
            End If
        Next
        Return retTxtBox
    End Function
    ''' <summary>
    ''' True only when all three boxes are enabled, which means no typed edit is waiting for Update.
    ''' </summary>
    Private Function isTracking()
        Return Me.txtBPerc.Enabled And Me.txtBStdDev.Enabled And Me.txtBRecurrence.Enabled
    End Function

    ''' <summary>
    ''' Does nothing unless a typed edit has locked the other boxes. Otherwise it recalculates from
    ''' the one box left enabled.
    ''' </summary>
    Private Sub uxUpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxUpdateButton.Click
        If isTracking() Then
            Return
        End If
        'Not exactly sure if we're going to end up with text or a numerical value
        Dim varCtl As Control = changedTxtBox()

        updateForCtl(varCtl)
    End Sub

    ''' <summary>
    ''' Picks the pair by a substring of the control name: "Perc", "StdD" or "Recu". Any other name
    ''' falls back to percentile. The box text is pushed into its trackbar first, so the trackbar
    ''' and the recalculation agree.
    ''' </summary>
    Private Sub updateForCtl(ByVal ctl As Control)
        On Error GoTo errhandler
        If (SuspendEvents = True) Then Return
        SuspendEvents = True

        Dim varCntrlName As String = ctl.Name

        If (varCntrlName.Contains("Perc")) Then
            AnlyUtil.syncText(Me.txtBPerc, Me.txtBPerc, trkPerc, Decimal.One)
            handlePercChange(True)
        ElseIf (varCntrlName.Contains("StdD")) Then
            AnlyUtil.syncText(Me.txtBStdDev, Me.txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
            handleStdDevChange(True)
        ElseIf (varCntrlName.Contains("Recu")) Then
            AnlyUtil.syncText(Me.txtBRecurrence, Me.txtBRecurrence, trkRecurrence, Decimal.One)
            handleRecChange(True)
        Else
            AnlyUtil.syncText(Me.txtBPerc, Me.txtBPerc, trkPerc, Decimal.One)
            handlePercChange(True)
        End If

finishUp:
        SuspendEvents = False
        Return
errhandler:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume finishUp
    End Sub

    ''' <summary>
    ''' Every call clears MainAlarm's report location and refreshes its checkbox enabling. With
    ''' doDisable True, only the box whose Name matches skipMe stays enabled. With False, all three
    ''' are enabled and skipMe is ignored.
    ''' </summary>
    Private Sub enOrDisableBoxen(ByVal skipMe As Control, ByVal doDisable As Boolean)
        Dim listPerc As New List(Of TextBox)
        listPerc.Add(Me.txtBPerc)
        listPerc.Add(Me.txtBStdDev)
        listPerc.Add(Me.txtBRecurrence)
        MainAlarm.clearReptLoc()
        MainAlarm.allChkCheckEnable()
        If doDisable = True Then
            For Each sbCtl As TextBox In listPerc
                If sbCtl.Name = skipMe.Name Then
                    sbCtl.Enabled = True
                Else
                    sbCtl.Enabled = False
                End If
            Next
        Else
            If (doDisable = False) Then
                For Each sbCtl As TextBox In listPerc
                    sbCtl.Enabled = True
                Next
            Else
                AnlyUtil.MyMsgBox("Unexpected kind of visual effect.")
            End If
        End If
    End Sub

    Private Sub Ctl_HelpRequested(ByVal sender As System.Object, _
                                  ByVal hlpevent As System.Windows.Forms.HelpEventArgs) _
                                  Handles txtBPerc.HelpRequested, _
                                  txtBRecurrence.HelpRequested, txtBStdDev.HelpRequested, _
                                  txtBThresh.HelpRequested, trkPerc.HelpRequested, _
                                  trkRecurrence.HelpRequested, trkStdDev.HelpRequested, _
                                  lblAlarms.HelpRequested, _
                                  lblPercentile.HelpRequested, _
                                  lblRecurrence.HelpRequested, _
                                  lblStdDev.HelpRequested, _
                                  lblThresh.HelpRequested
        setDesc(sender.Name)
    End Sub

    ''' <summary>
    ''' The accessible descriptions are set after InitializeComponent, because the controls exist
    ''' only then. Trackbars and boxes reuse their label's help string, matching the nxtCtlDict
    ''' mapping.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
        lblAlarms.AccessibleDescription = AnlyUtil.getHelpStr(lblAlarms.Name)
        lblPercentile.AccessibleDescription = AnlyUtil.getHelpStr(lblPercentile.Name)
        lblRecurrence.AccessibleDescription = AnlyUtil.getHelpStr(lblRecurrence.Name)
        lblStdDev.AccessibleDescription = AnlyUtil.getHelpStr(lblStdDev.Name)
        lblThresh.AccessibleDescription = AnlyUtil.getHelpStr(lblThresh.Name)

        trkPerc.AccessibleDescription = AnlyUtil.getHelpStr(lblPercentile.Name)
        trkRecurrence.AccessibleDescription = AnlyUtil.getHelpStr(lblRecurrence.Name)
        trkStdDev.AccessibleDescription = AnlyUtil.getHelpStr(lblStdDev.Name)

        txtBPerc.AccessibleDescription = AnlyUtil.getHelpStr(lblPercentile.Name)
        txtBRecurrence.AccessibleDescription = AnlyUtil.getHelpStr(lblRecurrence.Name)
        txtBStdDev.AccessibleDescription = AnlyUtil.getHelpStr(lblStdDev.Name)
        txtBThresh.AccessibleDescription = AnlyUtil.getHelpStr(lblThresh.Name)

    End Sub

    Private Sub ScanDynDetails_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanDynDetails.TextChanged

    End Sub
End Class
