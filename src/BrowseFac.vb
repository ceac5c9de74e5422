Public Class BrowseFac

    Private Sub ThreshFacsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ThreshFacsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AlarmThreshDataSet2)

    End Sub

    Private Sub BrowseFac_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.uxAlarmCount.Focus()
    End Sub

    Private Sub BrowseFac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GuiDescsTableAdapter.Fill(AlarmThreshDataSet2.guiDescs)
        ' Each Fill clears its table first. The dates grid is bound through the threshFacs
        ' relation, so it shows only the rows for the selected unit.
        Me.RtpDateFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.rtpDateFacs)
        Me.ThreshFacsTableAdapter.Fill(Me.AlarmThreshDataSet2.threshFacs)
        ' Mono drops a relation name set while the parent binding source is initializing, so it
        ' is set again here, when threshFacs has its rows, and the dates grid is bound again to
        ' match its columns to the dates.
        Me.RtpDateFacsBindingSource.DataMember = "fk_fac_rptDatesFaq"
        Me.RtpDateFacsDataGridView.DataSource = Nothing
        Me.RtpDateFacsDataGridView.DataSource = Me.RtpDateFacsBindingSource
        'set all of the descriptions in the on-screen text box once the form loads
        Call setFormDesc()

        Me.BackColor = WorkTemplate.BackColor
        ' The borderless info box takes the form's colour so it reads as plain text.
        Me.txtInfoBox.BackColor = Me.BackColor
        Me.uxHelpControllName.Visible = False


    End Sub

    ''' <summary>
    ''' Also runs on every visibility change, which puts the form-level description back.
    ''' </summary>
    Private Sub setFormDesc() Handles Me.VisibleChanged
        setDesc(Me.Name)
    End Sub

    Public Sub setDesc(ByVal ctlName As String)
        'check to see if the control getting set is really supposed to be a different control.
        'some controls collapse into others in terms of display.
        If nxtCtlDict.ContainsKey(ctlName) Then
            ' Grids and the count box share their label's description. Names missing from the
            ' dictionary, such as the form's own name, pass through unchanged.
            ctlName = nxtCtlDict.Item(ctlName)
        End If

        'if we get here, the control should be displayed!
        AnlyUtil.setDescImplementation(GuiDescsBindingSource, uxHelpControllName, ctlName)

    End Sub

    
    Private Sub lblClickHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxSpatialThreshLabel.Click, lblAlarms.Click
        setDesc(sender.Name)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtInfoBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Call AnlyUtil.ToggleHelpNameDisplay(uxHelpControllName, e.KeyChar)
    End Sub

    Private Sub uxHelpControllName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxHelpControllName.Click

        Call AnlyUtil.HideHelpNameDisplay(uxHelpControllName)

    End Sub

    ''' <summary>
    ''' The count covers only the dates of the unit selected in the threshold grid, since this
    ''' grid's source follows that row through the relation. Adding rows is disabled, so RowCount
    ''' has no blank new-row entry to subtract.
    ''' </summary>
    Private Sub RtpDateFacsDataGridView_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles RtpDateFacsDataGridView.DataBindingComplete
        'set the taly value everytime the detection date data grid view is updated
        uxAlarmCount.Text = CStr(RtpDateFacsDataGridView.RowCount)
    End Sub

    ''' <summary>
    ''' Mono raises DataBindingComplete only when the grid is bound, not when another unit is
    ''' chosen, so the count also follows the dates' list.
    ''' </summary>
    Private Sub RtpDateFacsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles RtpDateFacsBindingSource.ListChanged
        uxAlarmCount.Text = CStr(RtpDateFacsBindingSource.Count)
    End Sub

    Private Sub Ctl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles uxAlarmCount.HelpRequested, ThreshFacsDataGridView.HelpRequested, RtpDateFacsDataGridView.HelpRequested, lblAlarms.HelpRequested, uxSpatialThreshLabel.HelpRequested
        setDesc(sender.Name)
    End Sub

    'populate the dictionary to correlate between nxt ctrl and the help control that should be displayed
    Private nxtCtlDict As Dictionary(Of String, String) = New Dictionary(Of String, String) From {
        {"RtpDateFacsDataGridView", "lblAlarms"},
        {"ThreshFacsDataGridView", "uxSpatialThreshLabel"},
        {"lblAlarms", "lblAlarms"},
        {"uxAlarmCount", "lblAlarms"},
        {"uxSpatialThreshLabel", "uxSpatialThreshLabel"}}
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'OK,in this form I will use the help text set in the designer file for the standard tool tips.
        'For the info section, we want to reuse these standard help strings, but also want to provide a useful description
        'I need to hook up all of the item here 
        Me.RtpDateFacsDataGridView.AccessibleDescription = AnlyUtil.getHelpStr("lblAlarms")
        ' Each control reuses the help string of the label it maps to in nxtCtlDict.
        Me.ThreshFacsDataGridView.AccessibleDescription = AnlyUtil.getHelpStr("uxSpatialThreshLabel")
        Me.lblAlarms.AccessibleDescription = AnlyUtil.getHelpStr("lblAlarms")
        Me.uxAlarmCount.AccessibleDescription = AnlyUtil.getHelpStr("lblAlarms")
        Me.uxSpatialThreshLabel.AccessibleDescription = AnlyUtil.getHelpStr("uxSpatialThreshLabel")
    End Sub

    
End Class
