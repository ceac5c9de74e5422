' Main window of a stepwise analysis tool: a panel shows one step form at a time (gathering input,
' analysis type, thresholds, report), chosen through four checkboxes that also mark progress.
' allChkCheckEnable works out each checkbox's checked and enabled state from working database
' tables and step-form selections, so every navigation and reset ends by calling it.
' chkThresh_Click reruns the threshold calculation through MngThresh only when closeEnough reports
' that the settings differ from the last run, then rebuilds the matching threshold form. The step
' forms, thrshMng and the tables alrmDateFacs and rtpDateFacs are the state shared between
' handlers.
Imports System.Deployment.Application
Public Class MainAlarm

    ''' <summary>
    ''' Step forms are created once with the main window and reused across navigation, so their
    ''' inputs persist; the three threshold forms are replaced in chkThresh_Click.
    ''' </summary>
    Public inputForm As New InputFileForm
    Public gatherForm As New MainMenu
    Public anlyTypeForm As New AnlyType
    Public threshForm As New Thresh
    Public threshFacForm As New ThreshFac
    Public threshCommFacForm As New ThreshCommFac
    Public reportForm As New Report
    ''' <summary>
    ''' Holds the settings of the last threshold run; chkThresh_Click asks it whether new settings
    ''' are close enough to reuse its results.
    ''' </summary>
    Public thrshMng As New MngThresh
    Public currForm As Form
    Public showFormColor As Color = Color.AliceBlue
    Public currshowFormColor As Color
    Public navHdrColor As Color = Color.CadetBlue
    Public currnavHdrColor As Color
    Public hiBackColor As Color = SystemColors.Window
    Public currhiBackColor As Color
    ''' <summary>
    ''' Filled on load; showWorkForm builds its own local array rather than reading this field.
    ''' </summary>
    Public arrChks As Object()

    ''' <summary>
    ''' SystemEvents.UserPreferenceChanged is a static event, so this handler is attached on load
    ''' and detached on dispose.
    ''' </summary>
    Protected Sub UserPreferenceChanged(ByVal sender As Object, ByVal e As Microsoft.Win32.UserPreferenceChangedEventArgs)

        AnlyUtil.SetColorScheme()

    End Sub

    Private Sub MainAlarm_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed

        ' Detaching drops the static event's reference to this window, so no call reaches a
        ' disposed form.
        RemoveHandler Microsoft.Win32.SystemEvents.UserPreferenceChanged, AddressOf UserPreferenceChanged
        ' The step forms go with the main window: Mono finalizes forms left undisposed when the
        ' program ends, and a form's tool strip then throws.
        For Each stepForm As Form In {inputForm, gatherForm, anlyTypeForm, threshForm, threshFacForm, threshCommFacForm, reportForm}
            stepForm.Dispose()
        Next

    End Sub

    Private Sub MainAlarm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load shows the gather step first and empties the two date tables, so each session starts
        ' with nothing gathered; the final allChkCheckEnable then leaves only the gather checkbox
        ' enabled.
        AnlyUtil.SetDefaultsDirs()
        arrChks = {chkGather, chkThresh, chkAnlyType, chkRept}
        AddHandler Microsoft.Win32.SystemEvents.UserPreferenceChanged, AddressOf UserPreferenceChanged
        AnlyUtil.SetColorScheme()
        showWorkForm(gatherForm, chkGather)
        AnlyUtil.clearTable("alrmDateFacs")
        AnlyUtil.clearTable("rtpDateFacs")
        allChkCheckEnable()
        showVersion()

    End Sub

    ''' <summary>
    ''' Shows or hides a threshold form's sample labels according to the gather form's samples
    ''' checkbox, then refreshes the checkboxes.
    ''' </summary>
    Private Sub setVis(ByVal myform As WorkTemplate, ByVal visType As Boolean)

        myform.lblSampleLeaf.Visible = visType
        myform.lblFixedSample.Visible = visType
        allChkCheckEnable()

    End Sub

    Public Sub showVersion()

        Dim strAppVersion As String = ""

        ' A network-deployed install reports its deployment version; otherwise the assembly's
        ' product version is used.
        If ApplicationDeployment.IsNetworkDeployed Then
            strAppVersion = ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
        Else
            strAppVersion = Application.ProductVersion
        End If
        lblVersion.Text = "v. " & strAppVersion

    End Sub

    ''' <summary>
    ''' Clears the gather form and the six working tables, deselects the analysis choices and
    ''' returns to the gather step; with rtpDateFacs now empty, clearOutFile always blanks the
    ''' report location.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click

        gatherForm.lblSampleLeaf.Text = ""
        gatherForm.ImportFile.Text = ""
        gatherForm.parseDisplay.DataSource = Nothing
        gatherForm.dataErrs.DataSource = Nothing
        gatherForm.chkSamples.Checked = False
        showWorkForm(gatherForm, chkGather)
        Dim arrTables As New List(Of String)
        arrTables.Add("calcThreshFacs")
        arrTables.Add("rtpDateFacs")
        arrTables.Add("scratchAlarms")
        arrTables.Add("scratchThreshFreq")
        arrTables.Add("threshFacs")
        arrTables.Add("alrmDateFacs")
        For Each mytable As String In arrTables
            AnlyUtil.clearTable(mytable)
        Next
        ' SelectedIndex -1 leaves SelectedItem as Nothing, which compares equal to "" in
        ' allChkCheckEnable, so the analysis-type checkbox becomes unchecked.
        anlyTypeForm.cmbReset.SelectedIndex = -1
        anlyTypeForm.cmbScan.SelectedIndex = -1
        anlyTypeForm.chkCommonThresh.Checked = False
        clearOutFile()
        allChkCheckEnable()

    End Sub

    Private Sub clearOutFile()

        ' Or evaluates both sides, so the row count query runs even when dataAlgoChanged is true.
        If MainMenu.dataAlgoChanged() Or Not hasContent("rtpDateFacs") Then

            reportForm.txtFileLocation.Text = ""
            reportForm.txtFileStatus.Text = ""
        End If

    End Sub

    Private Sub showWorkForm(ByVal myform As Form, ByVal clickSource As CheckBox)
        ' A form must stop being top-level before it can be added to a panel as a child control.
        myform.TopLevel = False
        ' The panel holds at most one step form; the previous one is only removed, not disposed,
        ' so it keeps its state for the next visit.
        If WorkPanel.Controls.Count > 0 Then WorkPanel.Controls.RemoveAt(0)
        Dim arrChks() As CheckBox = {chkGather, chkThresh, chkAnlyType, chkRept}
        WorkPanel.Controls.Add(myform)
        For Each ctrl As CheckBox In arrChks
            ctrl.BackColor = Color.FromName("Transparent")
        Next
        currForm = myform
        myform.Show()
        clickSource.BackColor = Color.YellowGreen

    End Sub

    ''' <summary>
    ''' Counts the rows of the named table; the name is concatenated into the query, and a count of
    ''' 0 gives False.
    ''' </summary>
    Public Function hasContent(ByVal tblName As String)

        Dim bolHasContent As Boolean = False
        Dim cnt As Integer = CInt(AnlyUtil.getScalar("Select count(*) as cnt from " & tblName, "cnt"))

        If cnt > 0 Then bolHasContent = True

        Return bolHasContent

    End Function

    Public Sub clearReptLoc()

        reportForm.txtFileLocation.Text = ""
        reportForm.txtFileStatus.Text = ""

    End Sub

    Public Sub allChkCheckEnable()

        chkGather.Checked = hasContent("alrmDateFacs")
        chkGather.Enabled = True
        ' Unchecked while either combo has no selection; for example scan "7" chosen and reset
        ' unselected gives Nothing = "" as True, so the checkbox is unchecked.
        chkAnlyType.Checked = Not (anlyTypeForm.cmbReset.SelectedItem = "" Or anlyTypeForm.cmbScan.SelectedItem = "")
        chkAnlyType.Enabled = chkGather.Checked
        chkThresh.Checked = hasContent("rtpDateFacs")
        ' Thresholds need gathered data and both analysis choices; the report needs threshold
        ' results in rtpDateFacs.
        chkThresh.Enabled = hasContent("alrmDateFacs") And chkAnlyType.Checked
        chkRept.Checked = reportForm.txtFileLocation.Text.ToString.Length > 0
        chkRept.Enabled = hasContent("rtpDateFacs")

    End Sub

    ''' <summary>
    ''' Handling Enter as well as Click makes tabbing onto the checkbox navigate too.
    ''' </summary>
    Private Sub chkAnlyType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAnlyType.Enter, chkAnlyType.Click
        showWorkForm(anlyTypeForm, chkAnlyType)
        clearOutFile()
        allChkCheckEnable()
    End Sub

    Private Sub chkThresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThresh.Enter, chkThresh.Click

        Dim scanWindow As Integer
        Dim fullFileName As String
        Dim facPosition As String
        Dim resetKey As String
        If anlyTypeForm.cmbReset.SelectedItem = "" Or anlyTypeForm.cmbScan.SelectedItem = "" Then

            AnlyUtil.MyMsgBox("You need to specify both 'Scan Window' and 'Reset Type' for further analysis.")

        Else

            ' Stops when no gathered dates are in alrmDateFacs.
            If AnlyUtil.getScalar("select count(*) as cnt from alrmDateFacs", "cnt") = 0 Then
                AnlyUtil.MyMsgBox("The System has nothing to analyze.")
                allChkCheckEnable()
            Else
                If anlyTypeForm.cmbScan.SelectedItem Is Nothing Then
                    scanWindow = 0
                Else
                    scanWindow = CInt(anlyTypeForm.cmbScan.SelectedItem.ToString)
                End If
                If anlyTypeForm.cmbReset.SelectedItem Is Nothing Then
                    resetKey = ""
                Else
                    resetKey = anlyTypeForm.cmbReset.SelectedItem.ToString
                End If
                fullFileName = MainMenu.FileInfo.FullFileName
                facPosition = MainMenu.FileInfo.FacilityPosition
                Dim facIntPos As Integer = 0
                ' A facility position of "" or "none" maps to 0; any other value must parse as an
                ' integer or CInt throws.
                If facPosition <> "" And facPosition <> "none" Then
                    facIntPos = CInt(facPosition)
                End If
                ' When the new settings are close enough to the last run, or either setting is
                ' empty, the existing tables are reused and only the form is rebuilt.
                Dim closeEnough As Boolean = thrshMng.closeEnough(scanWindow, resetKey, fullFileName, facIntPos)
                If Not closeEnough And scanWindow <> 0 And resetKey <> "" Then
                    Me.Cursor = Cursors.WaitCursor
                    If MainMenu.DateFacs.Count > MainMenu.SlowRecNum Then
                        Dim msg As String = "Number of dates, " & CStr(MainMenu.DateFacs.Count) & "," & vbCrLf & "is greater than the number where processing slows, " & MainMenu.SlowRecNum & vbCrLf & "Do you want to continue?"
                        ' Cancel is the default button, so pressing Enter on the warning does not
                        ' start the slow run.
                        Dim decision = MessageBox.Show(msg, "Threshold Alarm Tool", MessageBoxButtons.OKCancel, MessageBoxIcon.None, MessageBoxDefaultButton.Button2)
                        If decision = DialogResult.Cancel Then
                            AnlyUtil.MyMsgBox("Returning to Set Analysis Type")
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If
                    End If
                    ' The manager and tables change only once the user goes on, so Cancel keeps
                    ' the results there were. Tables are cleared before the new fill so old and
                    ' new results never mix.
                    thrshMng = New MngThresh(scanWindow, resetKey, fullFileName, facIntPos)
                    thrshMng.clearTables()
                    thrshMng.fillCalcs()
                    ' Progress is reported on the gather form's progress bar.
                    thrshMng.calcPerc95FillAlarms(gatherForm.prgProcess)
                    Me.Cursor = Cursors.Default
                End If
                ' The threshold form is disposed and recreated on each visit so it opens with a
                ' fresh header for the current scan window and reset type; the common-threshold
                ' option takes precedence over the facility option, and the per-event form is the
                ' fallback.
                If anlyTypeForm.chkCommonThresh.Checked Then
                    threshCommFacForm.Dispose()
                    threshCommFacForm = New ThreshCommFac
                    threshCommFacForm.setHeader(anlyTypeForm.cmbScan.SelectedItem, anlyTypeForm.cmbReset.SelectedItem)
                    setVis(threshCommFacForm, gatherForm.chkSamples.Checked)
                    showWorkForm(threshCommFacForm, chkThresh)

                ElseIf gatherForm.chkTstFacility.Checked Then 'test facility
                    threshFacForm.Dispose()
                    threshFacForm = New ThreshFac
                    threshFacForm.setHeader(anlyTypeForm.cmbScan.SelectedItem, anlyTypeForm.cmbReset.SelectedItem)
                    setVis(threshFacForm, gatherForm.chkSamples.Checked)
                    showWorkForm(threshFacForm, chkThresh)

                Else 'test event
                    threshForm.Dispose()
                    threshForm = New Thresh
                    threshForm.setHeader(anlyTypeForm.cmbScan.SelectedItem, anlyTypeForm.cmbReset.SelectedItem)
                    ' Only the per-event form gets its track bar ranges set here.
                    AlrmStats.setTrackMinMaxen(threshForm.trkStdDev, threshForm.trkRecurrence, "Thresh", "")
                    setVis(threshForm, gatherForm.chkSamples.Checked)
                    showWorkForm(threshForm, chkThresh)

                End If
                clearOutFile()
                allChkCheckEnable()

            End If

        End If

    End Sub

    Private Sub chkRept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRept.Enter, chkRept.Click
        showWorkForm(reportForm, chkRept)
        clearOutFile()
        allChkCheckEnable()
    End Sub

    Private Sub chkGather_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGather.Enter, chkGather.Click
        showWorkForm(gatherForm, chkGather)
        clearOutFile()
        allChkCheckEnable()
    End Sub

    Private Sub btnEditDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditDesc.Click
        tstAnlyUtil.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Passes the window color for both arguments; Button2 restores the default scheme.
        AnlyUtil.setBackColors(hiBackColor, hiBackColor)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AnlyUtil.setBackColors(showFormColor, navHdrColor)
    End Sub

End Class
