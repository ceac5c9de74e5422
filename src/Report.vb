' A form that writes alarm-threshold reports. For each spatial unit stored in a local SQL Server
' Compact database, it writes one CSV file into a folder the user picks. The file holds that
' unit's threshold parameters and its alarm dates. The file name is built from the current
' analysis choices, and, when there is more than one row, from the URL-encoded unit name. The
' form's help text and accessible descriptions come from guiDescs, with each text box pointing to
' its label's entry through nxtCtlDict.
Imports System.IO
Imports System.Data.SqlServerCe

' PARAMETER REPORTING
' produces a file

Public Class Report

    ''' <summary>
    ''' Maps a control name to the name whose help text is shown. Text boxes map to their labels and
    ''' labels map to themselves. Names not in the map pass through unchanged.
    ''' </summary>
    Private nxtCtlDict As Dictionary(Of String, String)

    Private Sub Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the dataset behind GuiDescsBindingSource, which setDescImplementation reads later.
        Me.UserChoicesTableAdapter.Fill(Me.AlarmThreshDataSet2.UserChoices)
        Me.GuiDescsTableAdapter.Fill(Me.AlarmThreshDataSet2.guiDescs)
        uxHelpControllName.Visible = False
    End Sub

    Private Sub setFormDesc() Handles Me.VisibleChanged

        setDesc(Me.Name)
        showSampleInfo(lblFixedSample, lblSampleLeaf, MainAlarm.gatherForm.chkSamples.Checked)
        MainAlarm.allChkCheckEnable()
    End Sub

    Public Sub setDesc(ByVal ctlName As String)

        ' fetch this desc
        If nxtCtlDict.ContainsKey(ctlName) Then
            ' For example, "txtFileStatus" becomes "lblNameFileStatus", so both controls show the
            ' same help.
            ctlName = nxtCtlDict.Item(ctlName)
        End If

        setDescImplementation(GuiDescsBindingSource, uxHelpControllName, ctlName)

    End Sub

    Private Sub lblClickHandler(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNameFileStatus.Click, lblNameFileLocation.Click
        setDesc(sender.Name)
    End Sub

    ''' <summary>
    ''' Shortens the exact value "none" to "n" to keep file names short. Any other value is returned
    ''' unchanged.
    ''' </summary>
    Private Function abbrNone(ByVal str As String)
        'n
        If str = "none" Then
            Return "n"
        Else
            Return str
        End If
    End Function


    Private Function choiceSpec()

        Dim rtnStr As String = ""
        Dim fi As FileInfo
        fi = MainMenu.FileInfo
        ' Joins the algorithm, the scan window and the four column positions with dashes. For
        ' example, choices A and 7 with positions 1, none, 2 and 3 give "A-7-1-n-2-3".
        rtnStr = MainAlarm.anlyTypeForm.cmbReset.SelectedItem & "-" & _
        MainAlarm.anlyTypeForm.cmbScan.SelectedItem & "-" & _
        abbrNone(fi.DatePosition) & "-" & _
        abbrNone(fi.TimePosition) & "-" & _
        abbrNone(fi.FacilityPosition) & "-" & _
        abbrNone(fi.CountPosition)


        Return rtnStr

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim folderPath As String
        Dim fac As String
        Dim cntStr As String
        Dim spec As String

        ' this process should reset the data, not use the data in context, but reload it from the saved pms
        ' this avoids confusion caused by testing

        Dim cn As New SqlCeConnection
        cn.ConnectionString = "Data Source = |DataDirectory|\Resources\AlarmThresh.sdf"
        ' Opens one connection that every reader and command in this method shares. It is closed
        ' on the cancel, failure and success paths.
        cn.Open()

        ' fetch facility
        Dim cmdThreshFac As String
        cmdThreshFac = "select distinct(fac) from threshFacs"
        Dim RdThreshFac As SqlCeDataReader
        ' This reader stays open across the whole loop and drives one file per distinct fac value.
        RdThreshFac = getDBReader(cmdThreshFac, cn)

        ' fetch facility parameters
        Dim cmdFac As String
        cmdFac = "select perc, stdDev, minRecurr, thresh from threshFacs where fac = @fac"
        Dim cmdFacParams As SqlCeCommand

        Dim cmdAlrmDates As String
        cmdAlrmDates = "select alrmDate from rtpDateFacs where fac = @fac order by alrmDate asc"
        Dim cmdAlrmDate As SqlCeCommand
        Dim RdAlrmDate As SqlCeDataReader

        Dim cmdTFCount As String
        ' Counts the rows of threshFacs that have a fac value. The result picks the file-name form
        ' and is shown in the status text.
        cmdTFCount = "select count(*) as cnt from threshFacs where(1 = 1)" & _
        "and fac in (select distinct fac from threshFacs)"
        Dim cmdTFC As SqlCeCommand
        Dim RdTFC As SqlCeDataReader

        txtFileStatus.Text = ""
        txtFileLocation.Text = ""
        Dim fileBaseName As String = ""

        FolderBrowserDialog1.Description = "Please Select an Output Folder"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Personal

        ' using defaults dir
        FolderBrowserDialog1.SelectedPath = getDefaultsDir() & "\Reports\"
        ' On Cancel the method ends before the Try, so the Finally block does not run. The open
        ' reader and the connection are closed here instead.
        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If (result = System.Windows.Forms.DialogResult.OK) Then
            handleFolderOK()
        Else
            RdThreshFac.Close()
            cn.Close()
            MainAlarm.allChkCheckEnable()
            Exit Sub
        End If

        folderPath = FolderBrowserDialog1.SelectedPath.ToString
        Dim reportOutput As String = ""

        ' fetch facility counts
        RdTFC = getDBReader(cmdTFCount, cn)
        RdTFC.Read()
        ' Both parameterised commands are built once and reused for every unit, with only the @fac
        ' value reset inside the loop.
        cmdFacParams = getStringParamCmd(cmdFac, cn, "@fac")
        cmdAlrmDate = getStringParamCmd(cmdAlrmDates, cn, "@fac")
        cntStr = CStr(RdTFC.Item("cnt"))

        spec = choiceSpec()
        Dim fi As FileInfo
        Dim urlFac As String
        Dim sw As StreamWriter = Nothing
        Dim RdFacParams As SqlCeDataReader = Nothing

        Try

            fi = MainMenu.FileInfo


            Do While RdThreshFac.Read
                fac = CStr(RdThreshFac.Item("fac"))
                urlFac = URLEncodeStr(fac)
                Dim fullStr As String = Nothing

                ' With one row, the file name omits the unit. Otherwise the encoded unit name in
                ' brackets keeps each unit's file name apart.
                If CInt(cntStr) = 1 Then
                    fullStr = folderPath & "\TAT Results." & spec & ".csv"
                Else
                    fullStr = folderPath & "\TAT Results-Spatial Unit [" & urlFac & "]." & spec & ".csv"
                End If

                ' create the file
                ' CreateText replaces any file already there with the same name.
                sw = File.CreateText(fullStr)

                ' write out the threshold parameter info
                cmdFacParams.Parameters.Item("@fac").Value = fac
                RdFacParams = cmdFacParams.ExecuteReader
                ' Only the first parameter row for the unit is read and written.
                RdFacParams.Read()
                sw.WriteLine("File," & fi.FullFileName)
                sw.WriteLine("Algorithm," & MainAlarm.anlyTypeForm.cmbReset.SelectedItem)
                sw.WriteLine("Scan Window," & MainAlarm.anlyTypeForm.cmbScan.SelectedItem)
                sw.WriteLine("Date Column," & fi.DatePosition)
                sw.WriteLine("Time Column," & fi.TimePosition)
                sw.WriteLine("Spatial Unit Column," & fi.FacilityPosition)
                sw.WriteLine("Count Column," & fi.CountPosition)
                sw.WriteLine("Percentile," & RdFacParams.Item("perc"))
                sw.WriteLine("Standard Deviation," & RdFacParams.Item("stdDev"))
                sw.WriteLine("Average Recurrence Interval (days)," & RdFacParams.Item("minRecurr"))
                sw.WriteLine("Threshold," & RdFacParams.Item("thresh"))

                ' label the file output area
                sw.WriteLine("## Alarm dates follow sorted first to last")

                ' get the alarm dates, ascending sort, and list them
                cmdAlrmDate.Parameters.Item("@fac").Value = fac
                ' Runs only after the parameter reader for the same unit has been opened. Both
                ' readers are closed together at the end of each pass.
                RdAlrmDate = cmdAlrmDate.ExecuteReader()

                Do While RdAlrmDate.Read()
                    ' write each date out
                    sw.WriteLine(RdAlrmDate.Item("alrmDate"))
                    ' go to next date

                Loop
                sw.Close()
                RdAlrmDate.Close()
                RdFacParams.Close()

                ' advance to next facility
            Loop

            RdTFC.Close()
            RdThreshFac.Close()

            cn.Close()

            ' The count shown comes from the row count query, not from the files the loop actually
            ' wrote.
            txtFileStatus.Text = cntStr & " Files successfully created."
            txtFileLocation.Text = folderPath

        Catch ex As Exception
            ' handle save fail
            MyMsgBox("There was a problem saving the output file: " & ex.Message.ToString())
            ' The Exit Sub below still runs the Finally block, but it skips the success message
            ' after End Try.
            txtFileStatus.Text = "There was a problem saving the output file: " & ex.Message.ToString
            txtFileLocation.Text = folderPath
            MainAlarm.allChkCheckEnable()
            Exit Sub

        Finally
            ' These were also closed on the success path, so Close may run twice here. After a
            ' failure they close the unit's file and readers.
            If sw IsNot Nothing Then sw.Close()
            If RdFacParams IsNot Nothing Then RdFacParams.Close()
            If RdAlrmDate IsNot Nothing Then RdAlrmDate.Close()
            RdTFC.Close()
            RdThreshFac.Close()
            cn.Close()
            MainAlarm.allChkCheckEnable()

        End Try
        MyMsgBox("Output file(s) have been saved.")
        MainAlarm.allChkCheckEnable()

    End Sub

    Private Sub handleFolderOK()
    End Sub
    ''' <summary>
    ''' Keeps letters, digits, space and the listed punctuation as they are. Any other character
    ''' becomes "%" followed by its Asc code in hex. For example, "A/B" gives "A%2FB", and a
    ''' character below 16, such as a tab, gives "%09". An empty input returns Nothing.
    ''' </summary>
    Public Function URLEncodeStr(ByVal strVal As String) As String
        ' change-- we want entire string
        ' char range: 32-47; 58-64; 91-126; 
        ' convert space to + sign
        ' not needed: 38 = &; 59 = ;; 61 = =
        ' do not encode: 39 = ' to 46 = .; 64 = @
        ' allow: DPC (32-37 = : - !! "" # $ % & ')
        'Encode each character
        Dim strRslt As String = Nothing
        Dim lngPos As Integer 'String Length counter
        Dim strChar As String 'Placeholder for each character in the string
        If Len(strVal) > 0 Then
            ' Mid$ and InStr are 1-based, so the loop runs from 1 to the length.
            For lngPos = 1 To Len(strVal)
                strChar = Mid$(strVal, lngPos, 1)
                If InStr(1, "1234567890ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz!#$%&'(),-.;=@^_{}~ ", strChar) = 0 Then
                    strChar = Hex$(Asc(strChar))
                    If strChar = "20" Then
                        strChar = "+"
                    Else
                        ' A single hex digit is padded with a zero, so each escape has at least
                        ' two digits.
                        If Len(strChar) = 1 Then
                            strChar = "%0" & strChar
                        Else
                            strChar = "%" & strChar
                        End If
                    End If
                End If

                strRslt = strRslt & strChar
            Next
        End If
        URLEncodeStr = strRslt
        Exit Function


    End Function

    ''' <summary>
    ''' Answers F1 on the labels and text boxes with the same description lookup used by a label
    ''' click.
    ''' </summary>
    Private Sub Ctl_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles lblNameFileLocation.HelpRequested, _
lblNameFileStatus.HelpRequested, txtFileLocation.HelpRequested, txtFileStatus.HelpRequested
        setDesc(sender.Name)
    End Sub

    Public Sub New()

        ' The map is filled before InitializeComponent, so it is ready before any handler that
        ' calls setDesc.
        nxtCtlDict = New Dictionary(Of String, String) From _
   {{"lblNameFileLocation", "lblNameFileLocation"}, {"lblNameFileStatus", "lblNameFileStatus"}, {"txtFileLocation", "lblNameFileLocation"}, {"txtFileStatus", "lblNameFileStatus"}}

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        lblNameFileLocation.AccessibleDescription = getHelpStr(lblNameFileLocation.Name)
        lblNameFileStatus.AccessibleDescription = getHelpStr(lblNameFileStatus.Name)
        ' Each text box takes its label's help string, matching their entries in nxtCtlDict.
        txtFileLocation.AccessibleDescription = getHelpStr(lblNameFileLocation.Name)
        txtFileStatus.AccessibleDescription = getHelpStr(lblNameFileStatus.Name)

    End Sub
End Class
