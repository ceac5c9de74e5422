''' <summary>
''' A form for tuning the alarm thresholds of one spatial unit, the one named in lblOutFacName,
''' through four linked inputs: a threshold box, and percentile, standard-deviation and recurrence
''' boxes that each have a trackbar. Every recalculation goes through localCalcValues, which passes
''' the unit and all four boxes to AnlyUtil.calcValues and then refreshes the alarm-day grid and
''' count; the caller then syncs the other two trackbars and re-enables the boxes. Typing in a box
''' only disables the other boxes, and the calculation waits for the Update button. Dragging a
''' trackbar only copies its value, and the calculation runs on MouseUp. Every handler shares the
''' SuspendEvents flag, so the TextChanged and Scroll events raised during one update cannot start
''' another. Help text for the boxes and trackbars is looked up under the name of their label.
''' </summary>
Public Class ThreshFac
    Public ScanWind As String = "1"
    ''' <summary>
    ''' Kept in step with ScanWind by setHeader: 0 when ScanWind is empty, otherwise its integer
    ''' value.
    ''' </summary>
    Public ScanWindInt As Int32 = 0
    Public ResetType As String = "Reset"
    ''' <summary>
    ''' Re-entrancy guard shared by every TextChanged, Scroll and MouseUp handler and by
    ''' updateForCtl. A handler sets it before changing boxes or trackbars and clears it at its L0
    ''' label, including after an error. Any event raised in between returns at once, so one user
    ''' action produces only one calculation.
    ''' </summary>
    Private SuspendEvents As Boolean = False

    ''' <summary>
    ''' Maps a control name to the label whose help description it shares, so "trkStdDev" and
    ''' "txtBStdDev" both give "lblStdDev". setDesc passes names that are not keys, such as the
    ''' form's own name, through unchanged.
    ''' </summary>
    Private nxtCtlDict As New Dictionary(Of String, String) From {
        {"lblAlarms", "lblAlarms"},
        {"lblCurrentFac", "lblCurrentFac"},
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
        {"txtBThresh", "lblThresh"}}

    Public Sub setHeader(ByVal myScan As String, ByVal myResetType As String)
        ScanWind = myScan
        ResetType = myResetType
        ' CInt throws on text that is not numeric. For example, setHeader("7", "Reset") gives
        ' ScanWindInt 7 and the accessible name "Scan Statistic, 7 Days, Reset".
        If ScanWind = "" Then ScanWindInt = 0 Else ScanWindInt = CInt(ScanWind)
        ' The ampersand makes Alt+C the access key. AccessibleName below gives screen readers the
        ' same text without it, plus the days and the reset type.
        tplHeader.Text = "S&can Statistic, "
        tplHeader.AccessibleName = "Scan Statistic, " + ScanWind + " Days, " + ResetType
        ScanDynDetails.Text = ScanWind + " Days, " + ResetType

    End Sub

    Private Sub ThreshFac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.UserChoicesTableAdapter.Fill(Me.AlarmThreshDataSet2.UserChoices)
        Me.RtpDateFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.rtpDateFacs)
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
        Me.RptDatesTableAdapter.Fill(Me.AlarmThreshDataSet2.rptDates)
        Me.RptCountTableAdapter.Fill(Me.AlarmThreshDataSet2.rptCount)
        Me.ThreshFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.threshFacs)
        '   Can't put the call to scan/reset data in here, 
        '   since that puts the call before the form is completely loaded
        '   and then the threshFacs table gets wiped when the threshold calculation
        '   engine gets around to processing this module again.
        updateForCtl(txtBPerc)
        ' Makes the position box of the binding navigator match the background of WorkTemplate.
        BindingNavigatorPositionItem.BackColor = My.Forms.WorkTemplate.BackColor
        uxHelpControllName.Visible = False
    End Sub


    Private Sub trkStdDev_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStdDev.Scroll

    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ' Validate pushes the focused control's value into the binding. EndEdit then commits the
        ' current threshFacs row. Without both steps, UpdateAll would not see a pending edit and
        ' would not save it.
        Me.Validate()
        Me.ThreshFacsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AlarmThreshDataSet2)

    End Sub
    Private Sub setInitTrk()

        'Set perc, stddev and recurrence from the stored thresholds of the current spatial unit
        Dim myTable As New AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
        ' Reads fresh rows from the database with its own adapter, not the copy that the form
        ' filled. Rows.Find looks up by the table's primary key, using the unit name.
        Dim myData As AlarmThreshDataSet2.threshFacsDataTable = myTable.GetData()
        Dim threshFacsRow As AlarmThreshDataSet2.threshFacsRow = myData.Rows.Find(lblOutFacName.Text)


        ' If the unit has no stored thresholds, the boxes keep their current values and no
        ' recalculation runs.
        If threshFacsRow Is Nothing Then
            Exit Sub
        End If
        Try
            ' Each assignment raises the box's TextChanged. The handler disables the other boxes,
            ' so after the three lines only txtBRecurrence is enabled. updateForCtl below
            ' re-enables all of them. A typed-row property throws when its column holds DBNull,
            ' which the Catch reports.
            txtBPerc.Text = threshFacsRow.perc
            txtBStdDev.Text = threshFacsRow.stdDev
            txtBRecurrence.Text = threshFacsRow.minRecurr

        Catch ex As Exception
            AnlyUtil.MyMsgBox("Problem: " + ex.Message)
        End Try
        ' Runs even after a caught error, recalculating from whatever the percentile box now
        ' holds.
        updateForCtl(txtBPerc)
    End Sub

    Private Sub visRefreshAlarms()
        '
        '   Select the alarm days of the current spatial unit into the dates grid
        '   in the lower left corner of the form
        '
        Dim myTable As New AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter
        Dim myData As AlarmThreshDataSet2.rtpDateFacsDataTable = myTable.GetData()
        ' Filters the table in memory. ToList gives the grid a concrete list to bind to.
        Dim winQuery = From row In myData Where row.fac = lblOutFacName.Text Select row
        DataGridView2.DataSource = winQuery.ToList()
        '
        '   Display the count of the alarms of the current spatial unit
        Dim aSelStr As String = "select count(*) as cnt from rtpDateFacs where fac='" + lblOutFacName.Text.Replace("'", "''") + "'"
        Dim myNum As Int32 = AnlyUtil.getScalar(aSelStr, "cnt")
        txtBAlarmNum.Text = myNum

    End Sub
    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden, so this refresh runs
    ''' in both cases.
    ''' </summary>
    Private Sub setFormDesc() Handles Me.VisibleChanged
        'set description in lower left corner
        Try
            Call visRefreshAlarms()

            ' The form's name is not a key in nxtCtlDict, so the form's own description is shown.
            setDesc(Me.Name)
            AlrmStats.setTrackMinMaxen(trkStdDev, trkRecurrence, "ThreshFac", lblOutFacName.Text.ToString)
        Catch ex As Exception
            AnlyUtil.MyMsgBox("System problem handling form display in ThreshCommFac: " + ex.Message.ToString)
        End Try
        ' Runs even if the block above failed.
        AnlyUtil.showSampleInfo(Me.lblFixedSample, Me.lblSampleLeaf, MainAlarm.gatherForm.chkSamples.Checked)
        MainAlarm.allChkCheckEnable()

    End Sub

    Public Sub setDesc(ByVal ctlName As String)
        ' Maps a box or trackbar to its label, so all three controls of one setting show the same
        ' description.
        If nxtCtlDict.ContainsKey(ctlName) Then ctlName = nxtCtlDict.Item(ctlName)
        AnlyUtil.setDescImplementation(GuiDescsBindingSource, Me.uxHelpControllName, ctlName)
    End Sub
    Private Sub lblClickHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblThresh.Click, lblStdDev.Click, lblAlarms.Click, lblPercentile.Click, lblCurrentFac.Click, lblRecurrence.Click
        setDesc(sender.Name)
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        BrowseFac.ShowDialog()
    End Sub

    Private Sub lblOutFacName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOutFacName.TextChanged
        ' The trackbar ranges for the new unit are set first. setInitTrk then pushes the stored
        ' values into trackbars that already have this unit's range.
        AlrmStats.setTrackMinMaxen(trkStdDev, trkRecurrence, "ThreshFac", lblOutFacName.Text.ToString)
        setInitTrk()

        ' setInitTrk exits early when the unit has no stored row. This call still refreshes the
        ' alarm grid in that case.
        Call visRefreshAlarms()
    End Sub
    Private Sub localCalcValues(ByVal currbox As TextBox)
        Dim myBoxen As New List(Of TextBox)
        myBoxen.Add(txtBThresh)
        myBoxen.Add(txtBPerc)
        myBoxen.Add(txtBStdDev)
        myBoxen.Add(txtBRecurrence)

        ' Passes the box the user changed, so calcValues knows which value to derive the others
        ' from. visRefreshAlarms then shows the alarm days that result.
        AnlyUtil.calcValues(lblOutFacName.Text, currbox, myBoxen)
        visRefreshAlarms()

    End Sub


    Private Sub handleThresh(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBThresh.TextChanged
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True

        ' Called with False, this enables all three setting boxes. It also clears the last
        ' highlight location, since the alarm days are about to change.
        enOrDisableBoxen(txtBThresh, False)

        Dim aFac As String = lblOutFacName.Text
        Dim threshMaxstr As String
        Dim threshMax As Object

        Dim myTable As New AlarmThresh.AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        Dim myData As AlarmThreshDataSet2.calcThreshFacsDataTable = myTable.GetData()
        ' Reads the calculated thresholds and gets this unit's largest threshold.
        ' handleTxtBoxBoundaries checks the typed threshold against it.
        threshMax = AlrmStats.getMaxThresh(aFac, myData)
        threshMaxstr = AnlyUtil.handleTxtBoxBoundaries(threshMax, txtBThresh)
        ' "NaN" means the typed value was not accepted, so no calculation runs.
        If threshMaxstr = "NaN" Then
            SuspendEvents = False
            Exit Sub
        Else
            localCalcValues(txtBThresh)

            ' Each box is passed as both source and target, with scale 1, or AnlyUtil.StdDevScale
            ' for the standard deviation, so its trackbar follows the newly calculated value.
            AnlyUtil.syncText(txtBPerc, txtBPerc, trkPerc, 1)
            AnlyUtil.syncText(txtBStdDev, txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
            AnlyUtil.syncText(txtBRecurrence, txtBRecurrence, trkRecurrence, 1)

        End If
L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        ' Resume L0 clears SuspendEvents, so one error does not leave every handler blocked.
        Resume L0
    End Sub
    Private Sub enOrDisableBoxen(ByVal skipMe As Control, ByVal doDisable As Boolean)
        '   Disable all boxen except for the "active one"
        Dim myBoxen As New List(Of TextBox)
        myBoxen.Add(txtBPerc)
        myBoxen.Add(txtBStdDev)
        myBoxen.Add(txtBRecurrence)

        ' The clear runs on every call, whether the boxes are being enabled or disabled.
        MainAlarm.clearReptLoc()      'Since threshold values (and therefore alarm days) are changing, clear the location of the last highlight
        MainAlarm.allChkCheckEnable()


        If doDisable = True Then
            For Each thisBox In myBoxen
                ' Boxes are compared by Name. If skipMe is not one of the three boxes, such as
                ' txtBThresh, all three are disabled when doDisable is True.
                If thisBox.Name = skipMe.Name Then
                    thisBox.Enabled = True
                Else
                    thisBox.Enabled = False
                End If
            Next
        ElseIf doDisable = False Then
            For Each thisBox In myBoxen
                thisBox.Enabled = True
            Next
        Else
            AnlyUtil.MyMsgBox("Unexpected kind of visual effect.")
        End If

    End Sub
    Private Sub trkRecurrence_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkRecurrence.MouseUp
        'update recurrence value
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True

        ' A mouse release always calculates, which completes a drag that handleRec only copied
        ' into the box.
        handleRecChange(True)

L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0

    End Sub
    Private Sub handleRecChange(ByVal doCalc As Boolean)
        'trkRecurrence.MouseUp event
        'trkRecurrence.Scroll event

        If doCalc = False Then
            ' During a drag the Browse button stays disabled. The unit then cannot change before
            ' MouseUp calculates for the current one.
            btnBrowse.Enabled = False
            Exit Sub
        End If

        localCalcValues(txtBRecurrence)

        AnlyUtil.syncText(txtBStdDev, txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
        AnlyUtil.syncText(txtBPerc, txtBPerc, trkPerc, 1)

        btnBrowse.Enabled = True
        ' Re-enables all three boxes, so isTracking is true again and the Update button does
        ' nothing until the next edit.
        enOrDisableBoxen(txtBRecurrence, False)

    End Sub
    ''' <summary>
    ''' The sender's type decides the path. Typing leaves only this box enabled, which is what
    ''' changedTxtBox and isTracking rely on. Dragging only copies the trackbar value into the box;
    ''' the calculation waits for MouseUp. A move by keyboard, on the focused
    ''' trackbar with no mouse button down, calculates at once.
    ''' </summary>
    Private Sub handleRec(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBRecurrence.TextChanged, trkRecurrence.Scroll
        'txtBRecurrence.TextChanged handler
        'trkRecurrence.Scroll handler

        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True

        ' Any sender whose type name does not contain "TextBox" is taken to be trkRecurrence.
        If sender.GetType.ToString.Contains("TextBox") Then
            enOrDisableBoxen(txtBRecurrence, True)
            btnBrowse.Enabled = False
        Else
            ' The trackbar is the sender here, so its value is copied into txtBRecurrence before
            ' any calculation.
            AnlyUtil.syncText(sender, txtBRecurrence, trkRecurrence, 1)

            handleRecChange(AnlyUtil.movedByKey(sender))
        End If


L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0
    End Sub
    Private Sub trkPerc_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkPerc.MouseUp
        'update percentile value
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True

        ' A mouse release always calculates from the percentile, completing the drag that
        ' handlePerc only copied.
        handlePercChange(True)

L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0

    End Sub

    Private Sub handlePercChange(ByVal doCalc As Boolean)
        'trkPerc.MouseUp event
        'trkPerc.Scroll event

        If doCalc = False Then
            ' The Browse button stays disabled until the drag ends and MouseUp calculates.
            btnBrowse.Enabled = False
            Exit Sub
        End If
        localCalcValues(txtBPerc)


        AnlyUtil.syncText(txtBStdDev, txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
        AnlyUtil.syncText(txtBRecurrence, txtBRecurrence, trkRecurrence, 1)

        btnBrowse.Enabled = True
        ' Re-enables all three boxes, which ends the state in which only txtBPerc could be edited.
        enOrDisableBoxen(txtBPerc, False)
    End Sub

    Private Sub handlePerc(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBPerc.TextChanged, trkPerc.Scroll
        'txtBPerc.TextChanged handler
        'trkPerc.Scroll handler

        On Error GoTo L1

        If SuspendEvents Then Exit Sub
        SuspendEvents = True
        ' The sender's type name decides the path: the text box, or trkPerc.
        If sender.GetType.ToString.Contains("TextBox") Then
            enOrDisableBoxen(txtBPerc, True)
            btnBrowse.Enabled = False
        Else
            ' Copies the trackbar value into txtBPerc at scale 1. handlePercChange then calculates
            ' only if the move came from a key.
            AnlyUtil.syncText(sender, txtBPerc, trkPerc, 1)

            handlePercChange(AnlyUtil.movedByKey(sender))
        End If
L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0
    End Sub


    Private Sub trkStdDev_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkStdDev.MouseUp
        'update standard deviation value
        On Error GoTo L1

        If SuspendEvents Then Exit Sub
        SuspendEvents = True
        ' A mouse release always calculates from the standard deviation.
        handleStdDevChange(True)

L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0

    End Sub

    Private Sub handleStdDevChange(ByVal doCalc As Boolean)
        'trkStdDev.MouseUp event
        'trkStdDev.Scroll event

        If doCalc = False Then
            ' The Browse button stays disabled until the drag ends and MouseUp calculates.
            btnBrowse.Enabled = False
            Exit Sub
        End If
        localCalcValues(txtBStdDev)

        AnlyUtil.syncText(txtBPerc, txtBPerc, trkPerc, 1)
        AnlyUtil.syncText(txtBRecurrence, txtBRecurrence, trkRecurrence, 1)

        btnBrowse.Enabled = True
        ' Re-enables all three boxes, so isTracking is true again.
        enOrDisableBoxen(txtBStdDev, False)
    End Sub

    Private Sub handleStdDev(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBStdDev.TextChanged, trkStdDev.Scroll
        'txtBStdDev.TextChanged handler
        'trkStdDev.Scroll handler
        On Error GoTo L1

        If SuspendEvents Then Exit Sub
        SuspendEvents = True

        If sender.GetType.ToString.Contains("TextBox") Then
            ' Leaves only txtBStdDev enabled. changedTxtBox will return this box when Update is
            ' clicked.
            enOrDisableBoxen(txtBStdDev, True)
            btnBrowse.Enabled = False
        Else

            ' Uses AnlyUtil.StdDevScale rather than 1, unlike the percentile and recurrence
            ' trackbars.
            AnlyUtil.syncText(sender, txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
            handleStdDevChange(AnlyUtil.movedByKey(sender))
        End If
L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0
    End Sub


    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' Same commit order as the Move Next handler: Validate, then EndEdit, then UpdateAll.
        Me.Validate()
        ThreshFacsBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.AlarmThreshDataSet2)

    End Sub

    Private Sub uxDBGStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxDBGStats.Click
        DBGDetails.Show()
    End Sub

    Private Sub txtInfoBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Passes the typed character to AnlyUtil.toggleCtl along with the debug statistics button.
        AnlyUtil.toggleCtl(uxDBGStats, e.KeyChar)
    End Sub

    Private Function changedTxtBox()
        '   Return the text box that is still enabled
        Dim myTxtBoxen As New List(Of TextBox)
        ' A new Control with an empty name, returned when no box is enabled. Its name matches none
        ' of the branches in updateForCtl, which then falls back to the percentile.
        Dim aCtl As New Control
        myTxtBoxen.Add(txtBPerc)
        myTxtBoxen.Add(txtBStdDev)
        myTxtBoxen.Add(txtBRecurrence)

        ' If more than one box is enabled, the last enabled box in list order is returned.
        For Each txtBox As TextBox In myTxtBoxen
            If txtBox.Enabled Then
                aCtl = txtBox
            End If
        Next
        changedTxtBox = aCtl
    End Function
    Private Function isTracking()
        ' All three boxes are enabled only when no edit is pending, because typing disables the
        ' other two boxes.
        isTracking = txtBPerc.Enabled And txtBStdDev.Enabled And txtBRecurrence.Enabled
    End Function

    Private Sub uxUpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxUpdateButton.Click
        ' With no pending edit there is nothing to recalculate, so the click is ignored.
        If isTracking() Then
            Exit Sub
        End If

        Dim ctl As Control = changedTxtBox()
        Call updateForCtl(ctl)

    End Sub
    Private Sub updateForCtl(ByVal ctl As Control)
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        ' While the flag is set, TextChanged events raised by syncText and by the calculation
        ' return at once in their handlers.
        SuspendEvents = True

        Dim ctlName As String = ctl.Name
        ' Matching is on part of the name, so txtBPerc and trkPerc both give "Perc". txtBStdDev
        ' contains "StdD" and txtBRecurrence contains "Recu".
        If ctlName.Contains("Perc") Then
            AnlyUtil.syncText(txtBPerc, txtBPerc, trkPerc, 1)
            handlePercChange(True)
        ElseIf ctlName.Contains("StdD") Then
            AnlyUtil.syncText(txtBStdDev, txtBStdDev, trkStdDev, AnlyUtil.StdDevScale)
            handleStdDevChange(True)
        ElseIf ctlName.Contains("Recu") Then
            AnlyUtil.syncText(txtBRecurrence, txtBRecurrence, trkRecurrence, 1)
            handleRecChange(True)
        Else
            ' Any other control, including the unnamed one from changedTxtBox, recalculates from
            ' the percentile.
            AnlyUtil.syncText(txtBPerc, txtBPerc, trkPerc, 1)
            handlePercChange(True)
        End If

L0:
        SuspendEvents = False
        Exit Sub
L1:
        AnlyUtil.MyMsgBox("Error updating trackbars.")
        Resume L0
    End Sub

    Private Sub Ctl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) _
Handles lblThresh.HelpRequested, lblStdDev.HelpRequested, lblRecurrence.HelpRequested, _
lblPercentile.HelpRequested, lblCurrentFac.HelpRequested, lblAlarms.HelpRequested, _
txtBPerc.HelpRequested, _
txtBRecurrence.HelpRequested, txtBStdDev.HelpRequested, txtBThresh.HelpRequested, _
trkPerc.HelpRequested, trkRecurrence.HelpRequested, trkStdDev.HelpRequested
        ' F1 on a box or trackbar shows its label's description through nxtCtlDict.
        setDesc(sender.Name)
    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        lblAlarms.AccessibleDescription = AnlyUtil.getHelpStr("lblAlarms")
        ' Boxes and trackbars below use their label's help key, the same mapping that nxtCtlDict
        ' applies for the description panel.
        lblCurrentFac.AccessibleDescription = AnlyUtil.getHelpStr("lblCurrentFac")
        lblPercentile.AccessibleDescription = AnlyUtil.getHelpStr("lblPercentile")
        lblRecurrence.AccessibleDescription = AnlyUtil.getHelpStr("lblRecurrence")
        lblStdDev.AccessibleDescription = AnlyUtil.getHelpStr("lblStdDev")
        lblThresh.AccessibleDescription = AnlyUtil.getHelpStr("lblThresh")
        trkPerc.AccessibleDescription = AnlyUtil.getHelpStr("lblPercentile")
        trkRecurrence.AccessibleDescription = AnlyUtil.getHelpStr("lblRecurrence")
        trkStdDev.AccessibleDescription = AnlyUtil.getHelpStr("lblStdDev")
        txtBPerc.AccessibleDescription = AnlyUtil.getHelpStr("lblPercentile")
        txtBRecurrence.AccessibleDescription = AnlyUtil.getHelpStr("lblRecurrence")
        txtBStdDev.AccessibleDescription = AnlyUtil.getHelpStr("lblStdDev")
        txtBThresh.AccessibleDescription = AnlyUtil.getHelpStr("lblThresh")
    End Sub
End Class
