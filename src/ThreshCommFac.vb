' Lets the user pick one of three ways to aggregate alarms (percentile, recurrence or standard
' deviation) and runs the matching calculation on MainAlarm.thrshMng. Each way has a radio button,
' a track bar and a text box, and choosing a radio button enables only its own bar and box.
' Dragging a bar copies its value into the text box without calculating. The calculation runs when
' the bar is released or when the update button is clicked. Each calculation first clears and
' refills thrshMng's tables, then validates the text box. The form-level SuspendEvents flag keeps
' the Scroll and TextChanged handlers from re-entering each other.
Option Explicit On 

Public Class ThreshCommFac
    'Common conditions
    Dim SuspendEvents As Boolean = False
    'Default 'Screen' control names to
    'existing screen names for the help descriptions
    Dim nxtCtlDict As Dictionary(Of String, String) = New Dictionary(Of String, String) From {
        {"trkPerc", "uxPercChoice"},
        {"trkRecurrence", "uxRecurrenceChoice"},
        {"trkStdDev", "uxStdDevChoice"},
        {"txtBPerc", "uxPercChoice"},
        {"txtBRecurrence", "uxRecurrenceChoice"},
        {"txtBStdDev", "uxStdDevChoice"},
        {"uxPercChoice", "uxPercChoice"},
        {"uxRecurrenceChoice", "uxRecurrenceChoice"},
        {"uxStdDevChoice", "uxStdDevChoice"}}
    '
    Private Sub ThreshCommFac_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
        Me.UserChoicesTableAdapter.Fill(Me.AlarmThreshDataSet2.UserChoices)
        ' Starts in percentile mode, with only the percentile bar and text box enabled and
        ' uxPercChoice checked. Setting trkPerc.Value in code raises no Scroll event, so syncText
        ' is called explicitly to copy 95 into the text box.
        Call EnableTrkTxtRd("Perc")
        'IOS default
        trkPerc.Value = 95
        '=========================================================
        Call syncText(trkPerc, txtBPerc, trkPerc, 1)
        uxHelpControllName.Visible = False
    End Sub
    ''' <summary>
    ''' An empty myScan gives scanNum 0, and any other text goes through CInt, which throws if it is
    ''' not numeric. The visible header holds only the fixed prefix with its access-key ampersand,
    ''' while AccessibleName and ScanDynDetails carry the full text. For example, "7" and "Weekly"
    ''' give "Scan Statistic, 7 Days, Weekly".
    ''' </summary>
    Public Sub setHeader(ByVal myScan As String, ByVal myResetType As String)
        Dim scanNum As Integer = 0
        If myScan = "" Then
            scanNum = 0
        Else
            scanNum = CInt(myScan)
        End If
        tplHeader.Text = "S&can Statistic, "
        tplHeader.AccessibleName = "Scan Statistic, " & myScan & " Days, " & myResetType
        ScanDynDetails.Text = myScan & " Days, " & myResetType
    End Sub
    ''' <summary>
    ''' Runs on every VisibleChanged, so both showing and hiding the form refresh the form
    ''' description, the std-dev and recurrence bar limits, the sample labels (from the gather
    ''' form's sample check box) and MainAlarm's check-box enabling. A failure is shown in a message
    ''' box instead of propagating.
    ''' </summary>
    Private Sub setFormDesc() Handles Me.VisibleChanged
        Try
            setDesc(Me.Name)
            setTrackMinMaxen(trkStdDev, trkRecurrence, "ThreshCommFac", "")
            showSampleInfo(lblFixedSample, lblSampleLeaf, MainAlarm.gatherForm.chkSamples.Checked)
            MainAlarm.allChkCheckEnable()
        Catch ex As Exception
            MyMsgBox("System problem handling form display in ThreshCommFac: " & ex.Message.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Translates a track bar or text box name to its radio button's name before the help lookup,
    ''' so "txtBStdDev" becomes "uxStdDevChoice". Names not in nxtCtlDict, such as the form's own
    ''' name, pass through unchanged.
    ''' </summary>
    Public Sub setDesc(ByVal ctlName As String)
        'Link corner screen 'controls' in some cases to existing Screen names for Titles
        '===============================================================================
        If nxtCtlDict.ContainsKey(ctlName) Then ctlName = nxtCtlDict(ctlName)
        setDescImplementation(GuiDescsBindingSource, uxHelpControllName, ctlName)
        '===============================================================================
    End Sub
    ''' <summary>
    ''' Radio button clicks also reach radiosClick, so one click both shows that choice's help and
    ''' switches the enabled controls.
    ''' </summary>
    Private Sub lblClickHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPercChoice.Click, _
        uxRecurrenceChoice.Click, uxStdDevChoice.Click
        setDesc(sender.Name)
    End Sub
    ''' <summary>
    ''' Hands calcValues the box being edited and all three value boxes, along with lblOutFacName's
    ''' text.
    ''' </summary>
    Private Sub localCalcValues(ByVal currbox As TextBox)
        Dim boxList As New List(Of TextBox)
        boxList.Add(txtBPerc)
        boxList.Add(txtBStdDev)
        boxList.Add(txtBRecurrence)
        Call calcValues(lblOutFacName.Text, currbox, boxList)
    End Sub
    ''' <summary>
    ''' With doCalc False this only resets the progress bar and disables browsing, which is what a
    ''' bar drag needs. With True it rebuilds the tables, reads the day count and aggregates alarms
    ''' by recurrence.
    ''' </summary>
    Private Sub handleRecurrenceChange(ByVal doCalc As Boolean)
        prgProcess.Value = 0
        uxBrowseButton.Enabled = False
        'Use recurrence to aggregate the the alarms
        If Not doCalc Then Exit Sub
        Try
            tblPreconditions()
            Dim upBound As Integer = 1000000000
            ' handleTxtBoxBoundaries returns "NaN" when the text box value is rejected. Any other
            ' result must convert with CInt, and a conversion or calculation failure lands in the
            ' Catch message.
            Dim myDays As String = handleTxtBoxBoundaries(upBound, txtBRecurrence)
            If myDays = "NaN" Then
                SuspendEvents = False
                Exit Sub
            End If
            MainAlarm.thrshMng.calcRecurrFillAlarms(CInt(myDays))
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        Catch ex As Exception
            MyMsgBox("Please use the trackbar or type bounded integers.")
            Exit Sub
        Finally
            ' Runs on every exit from the Try, including the NaN and Catch exits, so browsing is
            ' re-enabled even when no new aggregation was produced.
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        End Try
        prgProcess.Value = 0
        uxBrowseButton.Enabled = True
    End Sub
    Private Sub trkRecurrence_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkRecurrence.MouseUp
        Call handleRecurrenceChange(True)
    End Sub
    ''' <summary>
    ''' Both the bar's Scroll and the text box's TextChanged arrive here. If syncText changes
    ''' txtBRecurrence, the TextChanged it raises returns at the SuspendEvents guard instead of
    ''' looping. Typing only disables browsing. Scrolling syncs the text box without calculating,
    ''' because MouseUp calculates once the drag ends.
    ''' </summary>
    Private Sub handleRecurrence(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkRecurrence.Scroll, _
        txtBRecurrence.TextChanged
        'If recurrence events in progress already, ignore the events
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True
        'Suspend calc when text is changing; resume on textbox leave event
        'Only sync to trackbar during trackbar scroll event
        If sender.GetType.ToString.Contains("TextBox") Then
            uxBrowseButton.Enabled = False
        Else
            syncText(sender, txtBRecurrence, trkRecurrence, 1)
            Call handleRecurrenceChange(False)
        End If
L0:     SuspendEvents = False
        Exit Sub
' A runtime error shows a message and resumes at L0, so SuspendEvents is cleared on both the
' normal and the error path; otherwise later events would all be ignored.
L1:     MyMsgBox("Error updating trackbar.")
        Resume L0
    End Sub
    ''' <summary>
    ''' Calculating on release means the percentile aggregation runs once per drag rather than on
    ''' each Scroll step.
    ''' </summary>
    Private Sub trkPerc_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkPerc.MouseUp
        Call handlePercChange(True)
    End Sub
    ''' <summary>
    ''' Each calculation path calls this first, clearing thrshMng's tables and refilling its
    ''' calculations before aggregating.
    ''' </summary>
    Private Sub tblPreconditions()
        MainAlarm.thrshMng.clearTables()
        MainAlarm.thrshMng.fillCalcs()
    End Sub
    Private Sub handlePercChange(ByVal doCalc As Boolean)
        'Aggregate the alarms by alarm percentile
        prgProcess.Value = 0
        uxBrowseButton.Enabled = False
        If Not doCalc Then Exit Sub
        Try
            tblPreconditions()
            Dim upBound As Integer = 1000000000
            Dim myPerc As String = handleTxtBoxBoundaries(upBound, txtBPerc)
            If myPerc = "NaN" Then
                SuspendEvents = False
                Exit Sub
            End If
            ' Percentile is converted with CDec, so a fractional value such as 97.5 is kept. It is
            ' the only calculation that receives prgProcess to report progress.
            MainAlarm.thrshMng.calcPercFillAlarms(CDec(myPerc), prgProcess)
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        Catch ex As Exception
            MyMsgBox("Please use the trackbar or type bounded integers.")
            uxBrowseButton.Enabled = True
            Exit Sub
        Finally
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same guarded pattern as handleRecurrence, applied to the percentile bar and text
    ''' box with a scale of 1.
    ''' </summary>
    Private Sub handlePerc(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkPerc.Scroll, _
     txtBPerc.TextChanged
        'If sort events in progress already, ignore the events
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True
        'Update trackbar or trackbar and text
        'Suspend calc when text is changing; resume on textbox leave event
        'Only sync to trackbar during trackbar scroll event
        If sender.GetType.ToString.Contains("TextBox") Then
            uxBrowseButton.Enabled = False
        Else
            syncText(sender, txtBPerc, trkPerc, 1)
            Call handlePercChange(False)
        End If
L0:     SuspendEvents = False
        Exit Sub
L1:     MyMsgBox("Error updating trackbar.")
        Resume L0
    End Sub
    Private Sub handleStdDevChange(ByVal doCalc As Boolean)
        prgProcess.Value = 0
        uxBrowseButton.Enabled = False
        If Not doCalc Then Exit Sub
        Try
            tblPreconditions()
            Dim upBound As Integer = 1000000000
            'Use stdDev to aggregate the the alarms
            Dim myStdDev As String = handleTxtBoxBoundaries(upBound, txtBStdDev)
            If myStdDev = "NaN" Then
                SuspendEvents = False
                Exit Sub
            End If
            ' Standard deviation is also converted with CDec, and unlike the other two Catch
            ' blocks, this one appends the exception message.
            MainAlarm.thrshMng.calcStDevFillAlarms(CDec(myStdDev))
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        Catch ex As Exception
            MyMsgBox("Please use the trackbar or type bounded integers: " & ex.Message)
            Exit Sub
        Finally
            prgProcess.Value = 0
            uxBrowseButton.Enabled = True
        End Try
        prgProcess.Value = 0
        uxBrowseButton.Enabled = True
    End Sub
    Private Sub trkStdDev_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles trkStdDev.MouseUp
        Call handleStdDevChange(True)
    End Sub
    Private Sub handleStdDev(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkStdDev.Scroll, _
     txtBStdDev.TextChanged
        'If sort events in progress already, ignore the events
        On Error GoTo L1
        If SuspendEvents Then Exit Sub
        SuspendEvents = True
        'Suspend calc when text is changing; resume on textbox leave event
        'Only sync to trackbar during trackbar scroll event
        If sender.GetType.ToString.Contains("TextBox") Then
            uxBrowseButton.Enabled = False
        Else
            ' Only the standard deviation pair is synced with StdDevScale; percentile and
            ' recurrence use a scale of 1.
            syncText(sender, txtBStdDev, trkStdDev, StdDevScale)
            Call handleStdDevChange(False)
        End If
L0:     SuspendEvents = False
        Exit Sub
L1:     MyMsgBox("Error updating trackbar.")
        Resume L0

    End Sub
    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxBrowseButton.Click
        ' The browse button is disabled whenever a value or choice changes and re-enabled when a
        ' calculation attempt ends.
        BrowseFac.ShowDialog()
    End Sub
    Private Sub radiosClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxPercChoice.Click, _
    uxRecurrenceChoice.Click, uxStdDevChoice.Click
        'Recurrence, StdDev or Perc?
        Dim drillDown As String = ""
        If TypeOf sender Is RadioButton Then
            Dim sendBtn As RadioButton
            sendBtn = CType(sender, RadioButton)
            ' Mid is 1-based, so characters 3 to 6 of the radio name give the mode key:
            ' "uxPercChoice" gives "Perc", "uxStdDevChoice" gives "StdD" and "uxRecurrenceChoice"
            ' gives "Recu".
            drillDown = Mid(sendBtn.Name, 3, 4)
        End If
        Call EnableTrkTxtRd(drillDown)
        uxBrowseButton.Enabled = False
    End Sub
    ''' <summary>
    ''' Only controls whose names mention Perc, StdDev or Recurrence are touched, and their kind is
    ''' read from the type name. Text boxes and track bars get Enabled, while radio buttons get
    ''' Checked, so one call both enables a mode's inputs and selects its radio button.
    ''' </summary>
    Private Sub setEnable(ByVal ctl As Control, ByVal doEnable As Boolean)
        'Enable prime for aggregation
        If ctl.Name.Contains("Perc") Or ctl.Name.Contains("StdDev") Or _
            ctl.Name.Contains("Recurrence") Then
            If ctl.GetType.ToString.Contains("TextB") Then
                Dim txtB As TextBox
                txtB = CType(ctl, TextBox)
                txtB.Enabled = doEnable
            ElseIf ctl.GetType.ToString.Contains("TrackB") Then
                Dim trkB As TrackBar
                trkB = CType(ctl, TrackBar)
                trkB.Enabled = doEnable
            ElseIf ctl.GetType.ToString.Contains("RadioB") Then
                Dim rad As RadioButton
                rad = CType(ctl, RadioButton)
                rad.Checked = doEnable
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does a substring match over every form control: names containing the key are switched on and
    ''' all others off. For example, "Recu" enables trkRecurrence and txtBRecurrence, checks
    ''' uxRecurrenceChoice, and disables or unchecks the percentile and standard deviation controls.
    ''' An empty key matches every name.
    ''' </summary>
    Private Sub EnableTrkTxtRd(ByVal guiRowName As String)
        For Each aCtl As Object In Controls
            If aCtl.Name.ToString.Contains(guiRowName) Then
                setEnable(aCtl, True)
                Continue For
            End If
            setEnable(aCtl, False)
        Next
    End Sub
    Private Sub uxUpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxUpdateButton.Click
        'Go through the choics
        Dim btnList As New List(Of RadioButton)
        btnList.Add(uxPercChoice)
        btnList.Add(uxStdDevChoice)
        btnList.Add(uxRecurrenceChoice)
        Dim myID As String = ""
        For Each sendBtn In btnList
            If sendBtn.Checked Then
                myID = Mid(sendBtn.Name, 3, 4)
            End If
        Next
        ' Unlike the scroll handlers, this passes the text box itself as syncText's sender, then
        ' calculates with doCalc True. When no radio button is checked, myID stays empty and falls
        ' to the message branch.
        If myID.Contains("Perc") Then
            'Only calc when someone clicked-on a radio button
            Call syncText(txtBPerc, txtBPerc, trkPerc, 1)
            Call handlePercChange(True)
        ElseIf myID.Contains("StdD") Then
            'Only calc when someone clicked-on a radio button
            Call syncText(txtBStdDev, txtBStdDev, trkStdDev, StdDevScale)
            Call handleStdDevChange(True)
        ElseIf myID.Contains("Recu") Then
            'Only calc when someone clicked-on a radio button
            Call syncText(txtBRecurrence, txtBRecurrence, trkRecurrence, 1)
            Call handleRecurrenceChange(True)
        Else
            MyMsgBox("Unexpected choice. Id is " & myID)
        End If
    End Sub
    Private Sub uxDBGStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxDBGStats.Click
        'Show DBG details
        DBGDetails.Show()
    End Sub
    '
    Private Sub txtInfoBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Forwards each typed character, together with uxDBGStats, to toggleCtl.
        toggleCtl(uxDBGStats, e.KeyChar)
    End Sub
    Private Sub Ctl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles _
        trkStdDev.HelpRequested, trkRecurrence.HelpRequested, trkPerc.HelpRequested, _
        txtBRecurrence.HelpRequested, txtBStdDev.HelpRequested, txtBPerc.HelpRequested, _
        uxPercChoice.HelpRequested, uxRecurrenceChoice.HelpRequested, uxStdDevChoice.HelpRequested
        ' F1 on any of the nine controls shows help, and setDesc redirects bars and text boxes to
        ' their radio button's entry.
        Call setDesc(sender.Name)
    End Sub
    '
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        '====================
        '
        trkPerc.AccessibleDescription = getHelpStr("uxPercChoice")
        trkRecurrence.AccessibleDescription = getHelpStr("uxRecurrenceChoice")
        trkStdDev.AccessibleDescription = getHelpStr("uxStdDevChoice")
        txtBPerc.AccessibleDescription = getHelpStr("uxPercChoice")
        txtBRecurrence.AccessibleDescription = getHelpStr("uxRecurrenceChoice")
        txtBStdDev.AccessibleDescription = getHelpStr("uxStdDevChoice")
        uxPercChoice.AccessibleDescription = getHelpStr("uxPercChoice")
        uxRecurrenceChoice.AccessibleDescription = getHelpStr("uxRecurrenceChoice")
        uxStdDevChoice.AccessibleDescription = getHelpStr("uxStdDevChoice")
    End Sub
End Class
