Public Class InputFileForm
    Public gatherForm As Form
    Public Shared FileInfo As FileInfo
    ''' <summary>
    ''' Holds the previous Count column selection so the slow-processing warning appears only when
    ''' Count changes from "none" to a real column.
    ''' </summary>
    Dim lastCount As String = "none"
    ''' <summary>
    ''' Shared outcome flag for the last Process attempt. Load resets it to False, and only a
    ''' ProcessFile call that does not throw sets it to True.
    ''' </summary>
    Public Shared isProcessed As Boolean = False
    ''' <summary>
    ''' Maps each control name to the label name whose help description is shown for it, so a
    ''' drop-down or grid shows the same help text as its label. Names already in label form map to
    ''' themselves, and names not listed pass through setDesc unchanged.
    ''' </summary>
    Private nxtCtlDict As New Dictionary(Of String, String) From {
        {"CountColDropDown", "CountColLabel"},
        {"CountColLabel", "CountColLabel"},
        {"DateColDropDown", "DateColLabel"},
        {"DateColLabel", "DateColLabel"},
        {"DelimiterLabel", "DelimiterLabel"},
        {"DelimterDropDown", "DelimiterLabel"},
        {"FacilityColDropDown", "FacilityColLabel"},
        {"FacilityColLabel", "FacilityColLabel"},
        {"FileNameLabel", "FileNameLabel"},
        {"HdrDropDown", "HdrLabel"},
        {"HdrLabel", "HdrLabel"},
        {"ImportPopUpLabel", "ImportPopUpLabel"},
        {"TimeColDropDown", "TimeColLabel"},
        {"TimeColLabel", "TimeColLabel"},
        {"dataImportDisplay", "lblImportDisplay"},
        {"dataSelDisp", "lblSelDisp"},
        {"lblImportDisplay", "lblImportDisplay"},
        {"lblSelDisp", "lblSelDisp"}}

    ''' <summary>
    ''' The wait cursor covers the help-table fill and the initial file parse, and the Finally block
    ''' restores it even if either step throws.
    ''' </summary>
    Private Sub InputFileForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        isProcessed = False
        uxHelpControllName.Visible = False
        Me.BackColor = MainAlarm.currhiBackColor
        txtInfoBox.BackColor = MainAlarm.currhiBackColor

        Try
            ' Loads the guiDescs table behind GuiDescsBindingSource, which setDesc uses to look up
            ' help text, so it must be filled before any help is shown.
            Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
            ' Passes True so the column lists are rebuilt even though the delimiter already
            ' matches MainMenu.FileInfo.Delimiter.
            reset_from_dropdown(True)

        Catch ex As Exception
            AnlyUtil.MyMsgBox(ex.Message)

        Finally
            Me.Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Returns 0 when the argument is "none". Otherwise it returns the parsed current selection of
    ''' the Date column drop-down, so "3" selected there gives 3.
    ''' </summary>
    Public Function dropInt(ByVal dropSel As String)
        Dim dropVal As Integer

        If Not dropSel = "none" Then
            dropVal = Integer.Parse(DateColDropDown.SelectedItem)
        Else
            dropVal = 0
        End If

        Return dropVal

    End Function

    Public Sub ProcessButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcessButton.Click
        ' Copies the drop-down choices into the shared MainMenu.FileInfo only after the column
        ' positions pass the uniqueness checks, because ProcessFile reads its settings from there.
        If ValidateColumns() Then
            MainMenu.FileInfo.Delimiter = DelimterDropDown.SelectedItem
            MainMenu.FileInfo.Header = HdrDropDown.SelectedItem

            MainMenu.FileInfo.DatePosition = DateColDropDown.SelectedItem
            MainMenu.FileInfo.TimePosition = TimeColDropDown.SelectedItem
            MainMenu.FileInfo.FacilityPosition = FacilityColDropDown.SelectedItem
            MainMenu.FileInfo.CountPosition = CountColDropDown.SelectedItem
            ' An ApplicationException shows its own message, and any other exception shows a
            ' generic parse message. Either way isProcessed stays False.
            Try
                MainMenu.ProcessFile()
                isProcessed = True
            Catch aex As ApplicationException
                AnlyUtil.MyMsgBox(aex.Message)
                isProcessed = False
            Catch ex As Exception
                AnlyUtil.MyMsgBox("Problem parsing file.")
                isProcessed = False
            End Try

            ' The form closes whether or not processing succeeded, and then the rtpDateFacs table
            ' is cleared and the main form's checkboxes are re-enabled.
            Me.Close()
            AnlyUtil.clearTable("rtpDateFacs")
            MainAlarm.allChkCheckEnable()
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the lower preview grid from the current choices. The Date position goes through
    ''' dropInt, and the grid is rebound to MainMenu.parseTable even when DisplayParseLines fails,
    ''' so it may show an older table.
    ''' </summary>
    Public Sub update_selDisp()
        If ValidateColumns() Then

            MainMenu.FileInfo.DatePosition = dropInt(DateColDropDown.SelectedItem.ToString)
            MainMenu.FileInfo.TimePosition = TimeColDropDown.SelectedItem.ToString
            MainMenu.FileInfo.FacilityPosition = FacilityColDropDown.SelectedItem
            MainMenu.FileInfo.CountPosition = CountColDropDown.SelectedItem
            MainMenu.FileInfo.Header = HdrDropDown.SelectedItem
            Try
                MainMenu.DisplayParseLines(MainMenu.FileInfo.FullFileName, _
                MainMenu.dropSel2Delim(MainMenu.FileInfo.Delimiter.ToString), "Yes")
            Catch aex As ApplicationException
                AnlyUtil.MyMsgBox(aex.Message)
            Catch ex As Exception
                AnlyUtil.MyMsgBox("Problem displaying lines from the file.")
            End Try
            dataSelDisp.DataSource = MainMenu.parseTable

        End If

    End Sub
  
  
    ''' <summary>
    ''' Also handles header-choice changes, so toggling the header setting re-parses the preview
    ''' right away without pressing Update.
    ''' </summary>
    Private Sub UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateButton.Click, HdrDropDown.SelectedIndexChanged
        update_selDisp()
    End Sub

    ''' <summary>
    ''' Checks the column pairs in a fixed order and reports only the first clash. The Date
    ''' drop-down has no "none" entry, so its three checks never need the "none" exemption.
    ''' </summary>
    Private Function ValidateColumns()

        If DateColDropDown.SelectedItem.ToString = TimeColDropDown.SelectedItem.ToString Then
            AnlyUtil.MyMsgBox("Date and Time Column positions must be unique.")
            Return False

        ElseIf DateColDropDown.SelectedItem.ToString = FacilityColDropDown.SelectedItem.ToString Then
            AnlyUtil.MyMsgBox("Date and Spatial Unit Column positions must be unique.")
            Return False

        ElseIf DateColDropDown.SelectedItem.ToString = CountColDropDown.SelectedItem.ToString Then
            AnlyUtil.MyMsgBox("Date and Count Column positions must be unique.")
            Return False

        ElseIf TimeColDropDown.SelectedItem.ToString = FacilityColDropDown.SelectedItem.ToString And _
        Not TimeColDropDown.SelectedItem.ToString = "none" Then
            AnlyUtil.MyMsgBox("Time and  Spatial Unit  Column positions must be unique.")
            Return False

        ElseIf TimeColDropDown.SelectedItem.ToString = CountColDropDown.SelectedItem.ToString And _
        Not TimeColDropDown.SelectedItem.ToString = "none" Then
            AnlyUtil.MyMsgBox("Time and Count Column positions must be unique.")
            Return False

        ElseIf FacilityColDropDown.SelectedItem.ToString = CountColDropDown.SelectedItem.ToString And _
         Not FacilityColDropDown.SelectedItem.ToString = "none" Then
            AnlyUtil.MyMsgBox("Spatial Unit  and Count Column positions must be unique.")
            Return False

        Else
            Return True
        End If

    End Function

#Region "help"

    ''' <summary>
    ''' Runs whenever visibility changes, which shows the form-level description under the form's
    ''' own name.
    ''' </summary>
    Private Sub setFormDesc() Handles Me.VisibleChanged
        setDesc(Me.Name)
    End Sub
    ''' <summary>
    ''' Translates the control name through nxtCtlDict before the lookup, so clicking a drop-down
    ''' shows its label's description.
    ''' </summary>
    Public Sub setDesc(ByVal ctlName As String)
        If nxtCtlDict.ContainsKey(ctlName) Then
            ctlName = nxtCtlDict(ctlName)
        End If
        AnlyUtil.setDescImplementation(Me.GuiDescsBindingSource, Me.uxHelpControllName, ctlName)
    End Sub

    Private Sub lblClickHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles FileNameLabel.Click, DelimiterLabel.Click, HdrLabel.Click, _
    CountColLabel.Click, DateColLabel.Click, TimeColLabel.Click, _
    FacilityColLabel.Click, lblImportDisplay.Click, lblSelDisp.Click

        ' sender is late-bound here, so this relies on every handled control exposing a Name
        ' property.
        setDesc(sender.Name)
    End Sub

#End Region


    ''' <summary>
    ''' Rebuilds the column drop-downs and both previews for the selected delimiter. When inLoad is
    ''' False and the delimiter equals the one already stored in FileInfo, it returns early and
    ''' keeps the user's column choices.
    ''' </summary>
    Public Sub reset_from_dropdown(ByVal inLoad As Boolean)
        If MainMenu.FileInfo Is Nothing Or Me.DelimterDropDown Is Nothing Then Exit Sub

        If MainMenu.FileInfo.Delimiter = DelimterDropDown.SelectedItem And Not inLoad Then Exit Sub

        ' The drop-down text is converted to the actual delimiter value before the row count and
        ' subset display, which both read the file with it.
        Dim strDelim As String = MainMenu.drop2delimVal(DelimterDropDown.SelectedItem)
        Dim strFilename As String = MainMenu.FileInfo.FullFileName

        Dim rowCt As Integer = MainMenu.GetRowCount(strFilename, strDelim)

        DateColDropDown.Items.Clear()
        TimeColDropDown.Items.Clear()
        FacilityColDropDown.Items.Clear()
        CountColDropDown.Items.Clear()

        ' Only Time, Facility and Count get "none", which leaves Date always required to name a
        ' real column.
        TimeColDropDown.Items.Add("none")
        FacilityColDropDown.Items.Add("none")
        CountColDropDown.Items.Add("none")
        dataImportDisplay.Refresh()

        ' For "Single Line" there is one column, so Date is fixed to "1" and every other field is
        ' "none".
        If DelimterDropDown.SelectedItem = "Single Line" Then
            DateColDropDown.Items.Add(1.ToString)
            DateColDropDown.SelectedItem = (1).ToString
            TimeColDropDown.SelectedItem = "none"
            FacilityColDropDown.SelectedItem = "none"
            CountColDropDown.SelectedItem = "none"
        Else
            ' Positions are 1-based. With ColumnCount = 4, Date lists 1–4, and Time, Facility and
            ' Count list "none" followed by 1–4. The items are Integers, which is why the default
            ' Date selection is the Integer 1 rather than the string "1".
            For i As Integer = 1 To MainMenu.FileInfo.ColumnCount
                DateColDropDown.Items.Add(i)
                TimeColDropDown.Items.Add(i)
                FacilityColDropDown.Items.Add(i)
                CountColDropDown.Items.Add(i)
            Next

            DateColDropDown.SelectedItem = 1
            TimeColDropDown.SelectedItem = "none"
            FacilityColDropDown.SelectedItem = "none"
            CountColDropDown.SelectedItem = "none"

        End If
        Dim cols As Integer = MainMenu.FileInfo.ColumnCount
        ' Passes the row count and the column count to MainMenu before the subset display is
        ' produced.
        MainMenu.SetFieldColumnValues(rowCt, cols)
        Try
            MainMenu.DisplaySubsetLines(strFilename, strDelim)
        Catch aex As ApplicationException
            AnlyUtil.MyMsgBox(aex.Message)
        Catch ex As Exception
            AnlyUtil.MyMsgBox("Problem displaying lines from the file.")
        End Try
        ' Ends by refreshing the selection preview so it matches the freshly reset defaults.
        update_selDisp()
    End Sub

    Private Sub DelimterDropDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelimterDropDown.SelectedIndexChanged
        Try
            ' Passes False, so the rebuild runs only when the new delimiter differs from the one
            ' stored in FileInfo.
            reset_from_dropdown(False)
        Catch aex As ApplicationException
            AnlyUtil.MyMsgBox(aex.Message)
        Catch ex As Exception
            AnlyUtil.MyMsgBox("Problem parsing file assuming specified format.")
        End Try
    End Sub

    Private Sub InputFileForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form is activated, focus returns to the delimiter drop-down.
        Me.DelimterDropDown.Select()
    End Sub

    Private Sub CountColDropDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountColDropDown.SelectedIndexChanged
        Dim thisCount As String = CountColDropDown.SelectedItem
        ' Warns only on a transition. Choosing "none" then 3 warns, 3 then 4 does not, and 4 then
        ' "none" then 2 warns again.
        If thisCount <> "none" And lastCount = "none" Then
            AnlyUtil.MyMsgBox("Files using event counts may be processed slowly.")
        End If
        lastCount = thisCount
    End Sub

    Private Sub txtInfoBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Lets a key press show or hide the help-name label that Load hides.
        AnlyUtil.ToggleHelpNameDisplay(uxHelpControllName, e.KeyChar)
    End Sub

    Private Sub uxHelpControllName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxHelpControllName.Click
        AnlyUtil.HideHelpNameDisplay(uxHelpControllName)
    End Sub

    Private Sub Ctl_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) _
    Handles DelimiterLabel.HelpRequested, HdrLabel.HelpRequested, DelimterDropDown.HelpRequested, _
    HdrDropDown.HelpRequested, TimeColLabel.HelpRequested, DateColDropDown.HelpRequested, _
    DateColLabel.HelpRequested, TimeColDropDown.HelpRequested, FacilityColLabel.HelpRequested, _
    FacilityColDropDown.HelpRequested, dataImportDisplay.HelpRequested, lblImportDisplay.HelpRequested, _
    CountColLabel.HelpRequested, CountColDropDown.HelpRequested, lblSelDisp.HelpRequested, _
    dataSelDisp.HelpRequested, FileNameLabel.HelpRequested
        ' Pressing F1 on any listed control shows the same description as clicking its label,
        ' through the nxtCtlDict mapping in setDesc.
        setDesc(sender.Name)
    End Sub


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Each control's accessible description comes from the same help key that nxtCtlDict maps
        ' it to, so screen readers get the text that the help panel shows.
        CountColDropDown.AccessibleDescription = AnlyUtil.getHelpStr("CountColLabel")
        CountColLabel.AccessibleDescription = AnlyUtil.getHelpStr("CountColLabel")
        DateColDropDown.AccessibleDescription = AnlyUtil.getHelpStr("DateColLabel")
        DateColLabel.AccessibleDescription = AnlyUtil.getHelpStr("DateColLabel")
        DelimiterLabel.AccessibleDescription = AnlyUtil.getHelpStr("DelimiterLabel")
        DelimterDropDown.AccessibleDescription = AnlyUtil.getHelpStr("DelimiterLabel")
        FacilityColDropDown.AccessibleDescription = AnlyUtil.getHelpStr("FacilityColLabel")
        FacilityColLabel.AccessibleDescription = AnlyUtil.getHelpStr("FacilityColLabel")
        FileNameLabel.AccessibleDescription = AnlyUtil.getHelpStr("FileNameLabel")
        HdrDropDown.AccessibleDescription = AnlyUtil.getHelpStr("HdrLabel")
        HdrLabel.AccessibleDescription = AnlyUtil.getHelpStr("HdrLabel")
        TimeColDropDown.AccessibleDescription = AnlyUtil.getHelpStr("TimeColLabel")
        TimeColLabel.AccessibleDescription = AnlyUtil.getHelpStr("TimeColLabel")
        dataImportDisplay.AccessibleDescription = AnlyUtil.getHelpStr("lblImportDisplay")
        dataSelDisp.AccessibleDescription = AnlyUtil.getHelpStr("lblSelDisp")
        lblImportDisplay.AccessibleDescription = AnlyUtil.getHelpStr("lblImportDisplay")
        lblSelDisp.AccessibleDescription = AnlyUtil.getHelpStr("lblSelDisp")

    End Sub

End Class
