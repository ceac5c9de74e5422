' Shared helpers for a SQL Server Compact database of alarm thresholds, with WinForms glue for the
' threshold text boxes and trackbars, default folder setup, file probing and color schemes. Most
' database helpers open their own connection through getOpenConn and close it when they finish.
' The command and reader builders instead take an open connection from the caller and leave
' closing to the caller. Alarm dates go from a list into scratchAlarms through fillscratchAlarms,
' then into rtpDateFacs tagged with a facility by scratch2rtpDateFacs, after clearFaq has removed
' that facility's old rows; scratch2calcThresh copies scratchThreshFreq into calcThreshFacs the
' same way. syncText keeps text boxes and trackbars in step through a scale factor, and calcValues
' fills the other KPI boxes from the calcThreshFacs row matching an edited value.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO

Public Class AnlyUtil
    ''' <summary>
    ''' Trackbars hold only integers, so a decimal is stored multiplied by this factor: 1.3 is kept
    ''' as 13, and 13 is shown back as 1.3.
    ''' </summary>
    Public Shared StdDevScale As Integer = 10 'number to multiply decimals to enter in the trackbar
    Public Shared noFacStrFlag As String = "zzyynoFacyyzz"

    ''' <summary>
    ''' Deletes every row of the named table. tblName goes into the SQL text as it is, because a
    ''' table name cannot be bound as a parameter, so it must be an exact table name. Errors are
    ''' shown in a message box and are not rethrown, so the caller carries on.
    ''' </summary>
    Shared Sub clearTable(ByVal tblName As String)
        Dim conn As SqlCeConnection

        Try
            conn = getOpenConn()


            Dim sqlStr0 As String = "DELETE from " & tblName
            Dim delcmd As New SqlCeCommand(sqlStr0, conn)
            delcmd.ExecuteNonQuery()

        Catch ex As Exception
            MyMsgBox(ex.Message)
        Finally
            ' conn is still Nothing here when getOpenConn itself threw.
            If Not conn Is Nothing Then conn.Close()


        End Try

    End Sub
    ''' <summary>
    ''' Runs the query on the caller's connection and returns the reader positioned before the first
    ''' row. The caller must keep conn open until it has closed the reader, and then close both.
    ''' </summary>
    Public Shared Function getDBReader(ByVal sqlStr As String, ByVal conn As SqlCeConnection)
        Dim cmd As New SqlCeCommand(sqlStr, conn)
        Dim dbReader As SqlCeDataReader = cmd.ExecuteReader()

        Return dbReader
    End Function
    ''' <summary>
    ''' Returns column pName of the first row as a string, and "" for DBNull. If the query returns
    ''' no row, reading the column throws, and the catch shows the message and returns "". The
    ''' reader and connection are closed in every case.
    ''' </summary>
    Public Shared Function getStrScalar(ByVal sqlstr As String, ByVal pName As String)
        Dim conn As SqlCeConnection = getOpenConn()
        Dim theScalar As String = ""
        Dim dataReader As SqlCeDataReader = getDBReader(sqlstr, conn)
        Try


            'query retrieved only 1 row . . .
            dataReader.Read()

            If IsDBNull(dataReader(pName)) Then
                theScalar = ""
            Else
                theScalar = dataReader(pName)
            End If
            Return theScalar

        Catch ex As Exception
            MyMsgBox("Error In getScalar: msg: " & ex.Message)
            Return theScalar
        Finally
            'always, clean up after yourself
            dataReader.Close()
            conn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Looks up the description stored for a control's label in guiDescs. Single quotes are doubled
    ''' so that a name such as O'Neil stays a literal, and desc is quoted because it is an SQL
    ''' keyword. The result is "" when no row exists or the value is null.
    ''' </summary>
    Public Shared Function getHelpStr(ByVal ctlName As String)
        Dim theScalar As String = ""
        Dim sql As String
        Dim colName As String
        sql = "Select ""desc"" as lblName from guiDescs where label='" & Replace(ctlName, "'", "''") & "'"
        colName = "lblName"
        theScalar = AnlyUtil.getStrScalar(sql, colName)
        Return theScalar

    End Function

    ''' <summary>
    ''' Numeric counterpart of getStrScalar. A DBNull column returns 0, and the Finally block still
    ''' closes the reader and connection after that early Return. On any error a message is shown
    ''' and theScalar keeps its default of 0.
    ''' </summary>
    Public Shared Function getScalar(ByVal sqlstr As String, ByVal pName As String)
        Dim theScalar As Double
        Dim conn As SqlCeConnection = getOpenConn()

        Dim dataReader As SqlCeDataReader = getDBReader(sqlstr, conn)
        Try


            'query retrieved only 1 row . . .
            dataReader.Read()

            If IsDBNull(dataReader(pName)) Then

                Return 0

            End If

            ' Implicit conversion of the column value to Double; a value that cannot convert
            ' throws into the catch, so the result is 0.
            theScalar = dataReader(pName)
        Catch ex As Exception
            MyMsgBox("In getScalar:" & ex.Message)
        Finally
            'always, clean up after yourself
            dataReader.Close()
            conn.Close()
        End Try
        Return theScalar
    End Function
    ''' <summary>
    ''' Each call returns a new, already-open connection that the caller owns and must close.
    ''' |DataDirectory| is replaced at open time with the application's data directory.
    ''' </summary>
    Public Shared Function getOpenConn()

        Dim conn As New SqlCeConnection 'need a new one because we want to close it
        conn.ConnectionString = "Data Source = |DataDirectory|\Resources\AlarmThresh.sdf"
        conn.Open()
        Return conn

    End Function
    ''' <summary>
    ''' Builds a command with one NVarChar parameter named pName that has no value yet. The caller
    ''' sets Parameters(pName).Value before executing it, as scratch2rtpDateFacs and clearFaq do.
    ''' </summary>
    Public Shared Function getStringParamCmd(ByVal sqlStr As String, ByVal conn As SqlCeConnection, ByVal pName As String)
        Dim inscmd As New SqlCeCommand(sqlStr, conn)

        inscmd.Parameters.Add(pName, SqlDbType.NVarChar)
        Return inscmd
  
    End Function
    ''' <summary>
    ''' Same as getStringParamCmd, but the single parameter is typed Int.
    ''' </summary>
    Public Shared Function getIntParamCmd(ByVal sqlStr As String, ByVal conn As SqlCeConnection, ByVal pName As String)
        Dim inscmd As New SqlCeCommand(sqlStr, conn)

        inscmd.Parameters.Add(pName, SqlDbType.Int)
        Return inscmd

    End Function
    ''' <summary>
    ''' Builds a command with two empty parameters, a DateTime named pDate and an NVarChar named
    ''' pString, for the caller to fill before executing.
    ''' </summary>
    Public Shared Function getDateStringParamCmd(ByVal sqlStr As String, ByVal conn As SqlCeConnection, ByVal pDate As String, ByVal pString As String)
        Dim inscmd As New SqlCeCommand(sqlStr, conn)

        inscmd.Parameters.Add(pDate, SqlDbType.DateTime)
        inscmd.Parameters.Add(pString, SqlDbType.NVarChar)
        Return inscmd

    End Function
    ''' <summary>
    ''' Binds pVal to the NVarChar parameter, executes, and returns the open reader. The caller
    ''' closes the reader and then conn.
    ''' </summary>
    Public Shared Function getStringParamDBReader(ByVal sqlStr As String, ByVal conn As SqlCeConnection, ByVal pName As String, ByVal pVal As String)
        Dim cmd As New SqlCeCommand(sqlStr, conn)

        cmd.Parameters.Add(pName, SqlDbType.NVarChar)
        cmd.Parameters(pName).Value = pVal

        Dim dbReader As SqlCeDataReader = cmd.ExecuteReader()

        Return dbReader
    End Function
    ''' <summary>
    ''' Integer counterpart of getStringParamDBReader, with the same ownership rule for the reader
    ''' and connection.
    ''' </summary>
    Public Shared Function getIntParamDBReader(ByVal sqlStr As String, ByVal conn As SqlCeConnection, ByVal pName As String, ByVal pVal As Integer)
        Dim cmd As New SqlCeCommand(sqlStr, conn)

        cmd.Parameters.Add(pName, SqlDbType.Int)
        cmd.Parameters(pName).Value = pVal

        Dim dbReader As SqlCeDataReader = cmd.ExecuteReader()

        Return dbReader
    End Function

    ''' <summary>
    ''' Replaces the contents of scratchAlarms with the given dates, one insert per date through a
    ''' single reused command. clearTable uses its own connection and finishes before the inserts
    ''' start. An empty list leaves the table empty, and duplicate dates become separate rows.
    ''' </summary>
    Public Shared Sub fillscratchAlarms(ByVal facAlrmDates As List(Of DateTime))
        Dim conn As SqlCeConnection = getOpenConn()
        clearTable("scratchAlarms")
        Dim inscmd As New SqlCeCommand("insert into scratchAlarms (alrmDate) values (@dt) ", conn)
        ' A date parameter passes each date as a date, not as text in the machine's culture.
        inscmd.Parameters.Add("@dt", SqlDbType.DateTime)

        Try
            For Each alrmDate As DateTime In facAlrmDates
                inscmd.Parameters("@dt").Value = alrmDate

                inscmd.ExecuteNonQuery()
            Next
        Finally
            ' The connection closes even when an insert fails. The exception still reaches the
            ' caller, and rows inserted before the failure stay in the table.
            conn.Close()
        End Try


    End Sub
    Public Shared Sub fillrptAlarms(ByVal myfac As String, ByVal facAlrmDates As List(Of DateTime))
        ' Order matters: scratchAlarms must hold the new dates before they are copied under the
        ' facility.
        fillscratchAlarms(facAlrmDates)
        scratch2rtpDateFacs(myfac)
    End Sub

    ''' <summary>
    ''' Replaces one facility's rows in rtpDateFacs with every date in scratchAlarms, leaving other
    ''' facilities untouched. With fac "A" and three scratch dates, the old "A" rows are deleted and
    ''' three rows (date, "A") are inserted.
    ''' </summary>
    Public Shared Sub scratch2rtpDateFacs(ByVal fac As String)
        clearFaq(fac, "rtpDateFacs")

        Dim conn As SqlCeConnection = getOpenConn()
        Dim inscmd As SqlCeCommand = _
            getStringParamCmd _
            ("insert into rtpDateFacs (alrmDate,fac) " & _
            "select alrmDate,@fac as fac from scratchAlarms", conn, "@fac")

        inscmd.Parameters("@fac").Value = fac
        inscmd.ExecuteNonQuery()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Same replace-by-facility pattern, copying scratchThreshFreq into calcThreshFacs and renaming
    ''' its stdev column to stdDev.
    ''' </summary>
    Public Shared Sub scratch2calcThresh(ByVal fac As String)
        clearFaq(fac, "calcThreshFacs")

        Dim conn As SqlCeConnection = getOpenConn()
        Dim inscmd As SqlCeCommand = _
            getStringParamCmd("insert into calcThreshFacs (thresh,fac,perc,stdDev,minRecurr) " & _
            "select thresh,@fac as fac,perc,stdev as stdDev,minRecurr from scratchThreshFreq", conn, "@fac")

        inscmd.Parameters("@fac").Value = fac
        inscmd.ExecuteNonQuery()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Deletes the rows of tblName whose fac matches. Only the facility value is a bound parameter;
    ''' the table name is concatenated.
    ''' </summary>
    Public Shared Sub clearFaq(ByVal fac As String, ByVal tblName As String)
        Dim conn As SqlCeConnection = getOpenConn()

        Dim inscmd As SqlCeCommand = _
            getStringParamCmd _
            ("delete from " & tblName & " where fac=@fac", conn, "@fac")

        inscmd.Parameters("@fac").Value = fac
        inscmd.ExecuteNonQuery()
        conn.Close()

    End Sub

    ''' <summary>
    ''' True when a trackbar's Scroll comes from a key: no mouse button is down and the trackbar has
    ''' the focus. Mono also raises Scroll when code sets a trackbar, which is never focused then.
    ''' </summary>
    Public Shared Function movedByKey(ByVal trk As Control) As Boolean
        Return Control.MouseButtons = MouseButtons.None AndAlso trk.Focused
    End Function

    ''' <summary>
    ''' Two-way sync, with the direction chosen by the sender's type name. Text to trackbar
    ''' multiplies by the scale: "2.5" with scale 10 gives 25. Trackbar to text divides: 25 gives
    ''' "2.5". Convert.ToInt32 rounds half to even, so "2.45" becomes 24.5 and then 24, while "2.55"
    ''' becomes 25.5 and then 26.
    ''' </summary>
    Public Shared Sub syncText(ByVal sender As Object, ByVal txtbox As TextBox, ByVal trk As TrackBar, ByVal stdevScale As Decimal)
        Dim senderClass As String = sender.GetType().ToString

        ' The full type name, such as System.Windows.Forms.TextBox, is matched by substring, so
        ' any type whose name contains TextBox takes this branch.
        If senderClass.Contains("TextBox") Then
            Dim currValue As String = txtbox.Text

            'convert alarm'' to 0
            If isZeroString(currValue) Then
                ' Partial entries such as "-" or "." typed on the way to a number move the
                ' trackbar to 0 instead of raising a format message.
                currValue = "0"
            End If

            If IsNumeric(currValue) Then
                Dim trkVal As Decimal = CDec(currValue) * stdevScale
                Try

                    ' A value outside Minimum..Maximum throws, and the catch below uses that to
                    ' clamp.
                    trk.Value = Convert.ToInt32(trkVal)
                    txtbox.SelectionStart = txtbox.Text.Length

                Catch ex As Exception
                    If trkVal = trk.Maximum Then
                        'do nothing!
                    ElseIf trkVal > trk.Maximum Then
                        ' With Maximum 50 and scale 10, typing "7" gives 70. The message reports a
                        ' maximum of 5, the trackbar goes to 50 and the box is rewritten as "5".
                        MyMsgBox("Exceeded  the maximum allowed value - maximum is " & (trk.Maximum / stdevScale))
                        trk.Value = trk.Maximum
                        txtbox.Text = (trk.Maximum / stdevScale).ToString
                        txtbox.SelectAll()
                    ElseIf trkVal < trk.Maximum Then
                        MyMsgBox("Less than the min allowed value - minimum is " & (trk.Minimum / stdevScale))
                        trk.Value = trk.Minimum
                        txtbox.Text = (trk.Minimum / stdevScale).ToString

                    Else
          
                        MyMsgBox("Unexpected error: " & ex.Message)
                    End If
                End Try
            Else
                MyMsgBox("Invalid format: must be a number.")
            End If
        Else
            If senderClass.Contains("TrackBar") Then

                If trk.Value < trk.Minimum Then
                    MsgBox(trk.Value)
                    Exit Sub
                End If
                ' Dividing by the Decimal scale keeps the fraction: 13 becomes "1.3".
                txtbox.Text = (trk.Value / stdevScale).ToString

            Else
                MyMsgBox("Unexpected control type, name is: " & senderClass)

            End If
        End If


    End Sub
    ''' <summary>
    ''' True for Nothing, blank text, and the partial entries "-", ".", "-.", "0." and "-0." after
    ''' trimming; callers treat these as 0. Any other text, including "0" itself, returns False.
    ''' </summary>
    Public Shared Function isZeroString(ByVal currText As String)
        If currText Is Nothing Then Return True

        Dim currStr As String = Trim(currText)

        Return currStr = "" Or currStr = "-" Or currStr = "-." Or currStr = "." Or currStr = "0." Or currStr = "-0."
    End Function

    ''' <summary>
    ''' Handles an edit in one KPI box. The box's role is taken from its name (txtBPerc, txtBStd,
    ''' txtBRec or txtBThresh), and AlrmStats picks the calcThreshFacs row for pfac that matches the
    ''' typed value. That row is saved as the facility's threshold, the report alarms are refreshed
    ''' for its thresh, and its fields are written into the other boxes.
    ''' </summary>
    Public Shared Sub calcValues(ByVal pfac As String, ByVal currbox As TextBox, ByVal txtboxes As List(Of TextBox))
        Dim currBoxName As String = currbox.Name
        Dim alterTable As New AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
        ' Loads the whole calcThreshFacs table, for all facilities, on every call.
        Dim altetData As AlarmThreshDataSet2.calcThreshFacsDataTable = alterTable.GetData()

        Dim myrow As AlarmThreshDataSet2.calcThreshFacsRow

        Dim maxThresh = AlrmStats.getMaxThresh(pfac, altetData)

        Dim currVal As String = currbox.Text.ToString

        If isZeroString(currVal) Then currVal = "0"

        If Not IsNumeric(currVal) Then
            MyMsgBox("Not a Number. Reset the value.")
            currbox.SelectAll()

        Else

            If currBoxName.Contains("txtBPerc") Then
                myrow = AlrmStats.getminMatchPerc(pfac, maxThresh, CDec(currVal), altetData)
            Else
                If currBoxName.Contains("txtBStd") Then
                    myrow = AlrmStats.getminMatchstdDev(pfac, maxThresh, CDec(currVal), altetData)
                Else
                    If currBoxName.Contains("txtBRec") Then
                        ' CInt rounds half to even, so recurrence and threshold entries become
                        ' whole numbers: "2.5" gives 2 and "3.5" gives 4.
                        myrow = AlrmStats.getminMatchminRecurr(pfac, maxThresh, CInt(currVal), altetData)

                    Else
                        If currBoxName.Contains("txtBThresh") Then
                            myrow = AlrmStats.getminMatchThresh(pfac, maxThresh, CInt(currVal), altetData)
                        End If
                    End If
                End If
            End If
           
            ' The threshold is updated before the report alarms are rebuilt from the same row's
            ' thresh.
            MainAlarm.thrshMng.updateThreshFac(pfac, myrow)
            MainAlarm.thrshMng.fillRptAlarms_thresh(pfac, myrow.thresh)

            'updates KPIs in thsholds panel. dont need to touch it for thresh field since we make the change there.
            For Each box As TextBox In txtboxes
                Dim boxName As String = box.Name

                ' The edited box is skipped so the user's own text is not overwritten while
                ' typing. Negative percentages are shown as 0.
                If boxName.Contains("txtBPerc") And Not currbox.Name.Contains("txtBPerc") Then
                    Dim SafePerc As Decimal = myrow.perc1
                    If SafePerc < 0 Then SafePerc = 0
                    box.Text = SafePerc

                Else
                    If boxName.Contains("txtBStd") And Not currbox.Name.Contains("txtBStd") Then
                        ' The std-dev box is left alone when the edited value is zero and the
                        ' row's stdDev1 lies within 0.05 of zero, for example 0.03 or -0.04.
                        If System.Math.Abs(myrow.stdDev1) < 0.05 And currVal = "0" Then
                            'do nothing
                        Else
                            box.Text = myrow.stdDev1
                            box.SelectionStart = box.Text.Length
                        End If

                    Else
                        If boxName.Contains("txtBRec") And Not currbox.Name.Contains("txtBRec") Then
                            box.Text = myrow.minRecurr

                        Else
                            If boxName.Contains("txtBThresh") And Not currbox.Name.Contains("txtBThresh") Then
                                box.Text = myrow.thresh
                            End If
                        End If

                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The file-name label text is set from MainMenu.FileInfo whether or not the labels are shown.
    ''' </summary>
    Public Shared Sub showSampleInfo(ByVal lblFixSample As Label, ByVal lbldispLeaf As Label, ByVal showSample As Boolean)
        lblFixSample.Visible = showSample
        lbldispLeaf.Text = MainMenu.FileInfo.FileName
        lbldispLeaf.Visible = showSample
    End Sub
    ''' <summary>
    ''' Returns &lt;Documents&gt;\&lt;ProductName&gt;, or &lt;startup folder&gt;\&lt;ProductName&gt;
    ''' when the Documents path comes back empty.
    ''' </summary>
    Public Shared Function getDefaultsDir()

        Dim defaultDir As String = ""
        Dim dir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        defaultDir = dir
        If dir = "" Then defaultDir = Application.StartupPath

        Return defaultDir & "\" & Application.ProductName

    End Function
    ''' <summary>
    ''' Copies SampleData, Data and Reports from the install folder into the defaults folder, each
    ''' into a subfolder of the same name. Only SampleData is emptied first, so extra user files in
    ''' Data and Reports survive, while files with the same names are overwritten.
    ''' </summary>
    Public Shared Sub SetDefaultsDirs()
        Dim SampleInputDir As New DirectoryInfo(Application.StartupPath & "\SampleData")
        Dim InputDir As New DirectoryInfo(Application.StartupPath & "\Data")
        Dim SampleOutputDir As New DirectoryInfo(Application.StartupPath & "\Reports")
        Dim DestBaseDir As New DirectoryInfo(getDefaultsDir())
        overWriteDir(SampleInputDir, DestBaseDir, True)
        overWriteDir(InputDir, DestBaseDir, False)
        overWriteDir(SampleOutputDir, DestBaseDir, False)

    End Sub
    ''' <summary>
    ''' Clearing happens before copying, so a sample folder ends up with exactly the source files.
    ''' </summary>
    Public Shared Sub overWriteDir(ByVal directoryToCopy As DirectoryInfo, ByVal DestDir As DirectoryInfo, ByVal isSample As Boolean)
        If isSample Then
            'if this is the sample data directory, we want to clear the sample dir and start with a fresh set
            clearDirectory(New DirectoryInfo(DestDir.FullName & "\" & directoryToCopy.Name))
        End If
        CopyDirectory(directoryToCopy, DestDir.FullName)
    End Sub
    ''' <summary>
    ''' Deletes only the top-level files and leaves subfolders in place. The first failed delete
    ''' stops the loop and shows a single message.
    ''' </summary>
    Public Shared Sub clearDirectory(ByVal DirectoryToClear As DirectoryInfo)
        If Directory.Exists(DirectoryToClear.FullName) Then

            Dim FilesToClear() As System.IO.FileInfo = DirectoryToClear.GetFiles

            Try
                For Each theFile As System.IO.FileInfo In FilesToClear

                    theFile.Delete()
                Next
            Catch ex As Exception
                MyMsgBox("Could not clear " & DirectoryToClear.FullName & ".")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Creates DestinationPath\&lt;folder name&gt; and copies the top-level files into it,
    ''' overwriting any existing ones. Subfolders are not copied, and the target folder is created
    ''' even when the source folder does not exist.
    ''' </summary>
    Public Shared Sub CopyDirectory(ByVal DirectoryToCopy As DirectoryInfo, ByVal DestinationPath As String)
        Dim DestPath As String = DestinationPath & "\" & DirectoryToCopy.Name & "\"
        If Not Directory.Exists(DestPath) Then
            Directory.CreateDirectory(DestPath)
        End If

        If Directory.Exists(DirectoryToCopy.FullName) Then

            ' Placeholder so the catch message can name a file even if GetFiles fails before the
            ' first file is reached.
            Dim currFile As New System.IO.FileInfo("\default")
            Try

                For Each theFile As System.IO.FileInfo In DirectoryToCopy.GetFiles

                    currFile = theFile
                    File.Copy(theFile.FullName, DestPath & "\" & theFile.Name, True)

                Next
            Catch ex As Exception
                MyMsgBox("Could not copy " & currFile.Name & " to target directory.")
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Every message in the tool goes through here, so all boxes share one title and an OK button.
    ''' </summary>
    Public Shared Sub MyMsgBox(ByVal p1 As String)
        MsgBox(p1, MsgBoxStyle.OkOnly, "Threshold Analysis Tool")
    End Sub

    ''' <summary>
    ''' Only the "=" key flips visibility; every other key is ignored.
    ''' </summary>
    Public Shared Sub toggleCtl(ByVal ctl As Control, ByVal mykeyChar As Char)
        If CStr(mykeyChar) = "=" Then
            ctl.Visible = Not ctl.Visible
        End If
    End Sub
    Public Shared Sub ToggleHelpNameDisplay(ByVal ctl As Label, ByVal mykeyChar As Char)
       
    End Sub
    ''' <summary>
    ''' The name is copied to the clipboard only while ctl is visible, so showing the help-name
    ''' display also turns the copying on.
    ''' </summary>
    Public Shared Sub CopyLabelName(ByVal ctl As Control, ByVal currCtlName As String)

        If ctl.Visible Then
            My.Computer.Clipboard.SetText(currCtlName)
        End If

    End Sub
    Public Shared Sub HideHelpNameDisplay(ByVal ctl As Label)
        MyMsgBox("Hiding.. Click in the Description and type '=' to toggle visibility.")
        ctl.Visible = False
    End Sub
    ''' <summary>
    ''' Filters the bound guiDescs rows to this label, with quotes doubled as in getHelpStr, then
    ''' shows the name and copies it to the clipboard if the display is visible.
    ''' </summary>
    Public Shared Sub setDescImplementation(ByVal myBS As BindingSource, ByVal helpNameCtl As Control, ByVal ctlName As String)
        myBS.Filter = "label='" & Replace(ctlName, "'", "''") & "'"
        helpNameCtl.Text = ctlName
        CopyLabelName(helpNameCtl, ctlName)
    End Sub
    ''' <summary>
    ''' Only the upper bound is enforced, so negative numbers pass through unchanged. Blank or
    ''' partial input such as "." returns "0".
    ''' </summary>
    Public Shared Function handleTxtBoxBoundaries(ByVal maxVal As Decimal, ByVal txtBox As TextBox)
        Dim currText As String = txtBox.Text.ToString

        If isZeroString(currText) Then
            currText = "0"

        End If

        If Not IsNumeric(currText) Then
            MyMsgBox("Threshold is not a number. Reset its value.")
            txtBox.SelectAll()
            Return "NaN"

        End If

        Dim thresh As Decimal = CDec(currText)

        If thresh > maxVal Then
            MyMsgBox("Exceeded  the maximum allowed value - maximum is " & maxVal)
            ' maxVal is converted implicitly to text, so the box shows it in the current culture's
            ' format.
            txtBox.Text = maxVal
            txtBox.SelectAll()
            currText = txtBox.Text
        End If
        ' Returns the box's value, clamped to maxVal: with maxVal 50 and "70" typed, the box shows
        ' 50 and "50" is returned. Returns "NaN" when the text is not a number.
        Return currText
    End Function
    ''' <summary>
    ''' Checks that a file can be opened, by reading its first line for text-like extensions or by
    ''' opening it in Excel through COM for xls. A failure is rethrown as ApplicationException
    ''' carrying the original message; success returns nothing. Extensions are matched by substring,
    ''' so ".xlsx" counts as "xls".
    ''' </summary>
    Public Shared Sub canOpen(ByVal filename As String, ByVal filext As String)

        Dim theExcel As Object
        Dim openBook As Object

        If filext.ToLower.Contains("txt") Or filext.ToLower.Contains("tab") Or filext.ToLower.Contains("csv") Then
            Using MyReader As New System.IO.StreamReader(filename)
                Try
                    Dim firstLine As String = MyReader.ReadLine
                Catch ex As Exception
                    Throw New ApplicationException(ex.Message)
                Finally
                    If MyReader IsNot Nothing Then
                        MyReader.Close()
                    End If
                End Try
            End Using

        Else
            If filext.ToLower.Contains("xls") Then
                ' Late-bound COM that needs Excel installed; a failure here happens before the Try
                ' and reaches the caller unwrapped.
                theExcel = CreateObject("Excel.Application")
                Try
                    openBook = theExcel.Workbooks.Open(filename)
                Catch ex As Exception
                    Throw New ApplicationException(ex.Message)
                Finally
                    If Not openBook Is Nothing Then
                        ' The workbook closes without saving, and both COM objects are released
                        ' after Quit so the Excel process can exit.
                        openBook.Close(False)
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(openBook)
                        openBook = Nothing
                    End If
                    If Not theExcel Is Nothing Then
                        theExcel.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(theExcel)
                    End If
                End Try
            Else
                Throw New ApplicationException("Unrecognized extension. Valid extensions are .txt, .tab, .csv and .xls(x)")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Applies the form color to six forms and their info boxes and the other color to the
    ''' navigation panel and header, then records both in MainAlarm. currhiBackColor receives the
    ''' form color.
    ''' </summary>
    Public Shared Sub setBackColors(ByVal showFrmColor As System.Drawing.Color, ByVal navHdrColor As System.Drawing.Color)

        MainAlarm.gatherForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.gatherForm.BackColor = showFrmColor

        MainAlarm.anlyTypeForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.anlyTypeForm.BackColor = showFrmColor

        MainAlarm.threshForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.threshForm.BackColor = showFrmColor

        MainAlarm.threshFacForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.threshFacForm.BackColor = showFrmColor

        MainAlarm.threshCommFacForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.threshCommFacForm.BackColor = showFrmColor

        MainAlarm.reportForm.txtInfoBox.BackColor = showFrmColor
        MainAlarm.reportForm.BackColor = showFrmColor


        MainAlarm.NavPanel.BackColor = navHdrColor
        MainAlarm.HeaderText.BackColor = navHdrColor


        MainAlarm.currshowFormColor = showFrmColor
        MainAlarm.currnavHdrColor = navHdrColor
        MainAlarm.currhiBackColor = showFrmColor

    End Sub


    Public Shared Sub SetColorScheme()
        ' In high contrast mode, hiBackColor is used for both the forms and the navigation and
        ' header areas.
        If SystemInformation.HighContrast Then
            setBackColors(MainAlarm.hiBackColor, MainAlarm.hiBackColor)

        Else
            setBackColors(MainAlarm.showFormColor, MainAlarm.navHdrColor)

        End If
    End Sub
End Class
''' <summary>
''' A class in the project's own namespace named FileInfo takes precedence over the imported
''' System.IO.FileInfo, which is why the helpers above qualify System.IO.FileInfo in full.
''' </summary>
Public Class FileInfo

    'Variables of class FileInfo
    Public FileName As String = Nothing
    Public DirectoryPath As String = Nothing
    Public Extension As String = Nothing
    Public FullFileName As String = Nothing
    Public Delimiter As String = Nothing
    Public Header As String = Nothing
    ''' <summary>
    ''' Column positions are kept as text, each starting at "0".
    ''' </summary>
    Public DatePosition As String = "0"
    Public TimePosition As String = "0"
    Public FacilityPosition As String = "0"
    Public CountPosition As String = "0"
    Public RowCount As Integer = 0
    Public ColumnCount As Integer = 0
    Public UserFullFileName As String = Nothing

End Class 'End FileInfo
