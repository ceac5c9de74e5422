' Builds a short preview of an import file and shows it in the input form's grid. The one method
' picks a reader from the text of FileInfo.Delimiter: comma or tab text lines, one tab-separated
' line, or the first worksheet of an Excel workbook opened through late-bound COM. Each reader
' fills a DataTable of string columns and advances the gather form's progress bar as rows arrive.
' The finished table is stored in MainMenu.parseTable, and a copy is bound to the grid.
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class MainMenu
    Inherits WorkTemplate

#Region "Functions"
#Region "Print"
#Region "Display Subset"
    ''' <summary>
    ''' aFileName and delimVal are untyped, so they arrive as Object; only the comma branch uses
    ''' delimVal, splitting on its first character.
    ''' </summary>
    Sub DisplaySubsetLines(ByVal aFileName, ByVal delimVal)
        Dim re As StreamReader
        Dim reader As StreamReader
        Dim rowCount As Integer = 0
        Dim colIndex As Integer
        Dim skip As Integer = 0
        Dim maxLines As Integer
        Dim parseTable As New DataTable()

        If InputFileForm.HdrDropDown.SelectedItem = "Yes" Then
            skip = 1
        End If
        ' A header row shrinks the preview rather than being skipped: with "Yes", five lines are
        ' read, and the first of them is the header; otherwise six lines are read.
        maxLines = 6 - skip
        MainAlarm.gatherForm.prgProcess.Value = 0

        ' The branches are tested in this order, and a delimiter text that matches none of them
        ' leaves parseTable with no columns.
        If FileInfo.Delimiter.Contains("Comma") Or FileInfo.Delimiter.Contains("Tab") Then
            Try
                re = File.OpenText(aFileName)
                Dim createColumn As String = Nothing
                Dim clms() As String = Nothing
                ' Columns are named "1", "2" and so on up to FileInfo.ColumnCount; a line with
                ' more fields than that throws, and the Catch shows a message while keeping the
                ' rows already added.
                For i As Integer = 1 To FileInfo.ColumnCount
                    createColumn = createColumn & (i).ToString
                    parseTable.Columns.Add(createColumn, GetType(System.String))
                    createColumn = Nothing
                Next
                Do While re.Peek <> -1 And rowCount < maxLines
                    'Check delimiter
                    If FileInfo.Delimiter.Contains("Comma") Then
                        Dim str As String = re.ReadLine
                        clms = str.Split(CChar(delimVal))
                    ElseIf FileInfo.Delimiter.Contains("Tab") Then
                        Dim str As String = re.ReadLine
                        clms = str.Split(CChar(vbTab))
                        ' The 256-field limit is checked only when FileInfo.RowCount is 1; Exit
                        ' Sub skips the grid binding and the parseTable assignment, but Finally
                        ' still closes the reader.
                        If FileInfo.RowCount = 1 And clms.Length > 256 Then
                            MyMsgBox("Cannot handle more than 256 items per line. It appears that you should specify 'Single Line' rather than 'Tab'.")
                            Exit Sub
                        End If
                    End If
                    rowCount = rowCount + 1
                    Dim r As DataRow = parseTable.NewRow()
                    For colIndex = 0 To clms.Length - 1
                        r(colIndex) = clms(colIndex).ToString
                    Next colIndex
                    ' Progress is measured against maxLines, so with a header, row 3 of 5 gives
                    ' 60.
                    MainAlarm.gatherForm.prgProcess.Value = CInt(100 * rowCount / maxLines)
                    parseTable.Rows.Add(r)
                Loop
            Catch ex As Exception
                MyMsgBox("Could not parse file.")
            Finally
                ' re is still Nothing when OpenText fails, so Close is only called on a reader
                ' that was opened.
                If IsNothing(re) Then
                Else
                    re.Close()
                    re.Dispose()
                End If
            End Try
        ElseIf FileInfo.Delimiter.Contains("Single") Then
            Try
                ' This branch reads FileInfo.FullFileName, not aFileName.
                reader = New StreamReader(FileInfo.FullFileName)
                Dim rawFirstLine As String = reader.ReadLine
                Dim firstLine() As String = rawFirstLine.Split(vbTab)
                Dim count As Integer = 0
                Dim word As String
                parseTable.Columns.Add("Date", GetType(System.String))

                ' Each tab-separated value becomes one row in the single "Date" column, and the
                ' loop stops once maxLines values are taken.
                For Each word In firstLine
                    If count < maxLines Then
                        parseTable.Rows.Add(word.ToString)
                        count = count + 1
                        ' Progress is relative to the whole line, so a line of 12 values stops at
                        ' 50 after 6 rows.
                        MainAlarm.gatherForm.prgProcess.Value = CInt(100 * count / firstLine.Count)
                    Else
                        Exit For
                    End If
                Next
            Catch ex As Exception
                MyMsgBox("Could not parse file.")
            Finally
                If IsNothing(reader) Then
                Else
                    reader.Close()
                    reader.Dispose()
                End If
            End Try
        ElseIf FileInfo.Delimiter.Contains("Excel") Then
            Dim excelApp As Object
            ' Errors in this branch are not caught inside this method.
            excelApp = CreateObject("Excel.Application")
            Dim excelBook As Object = excelApp.Workbooks.Open(aFileName)
            Dim excelSheet As Object
            excelSheet = excelBook.Worksheets(1)
            Dim headName As String = Nothing
            For i As Integer = 1 To FileInfo.ColumnCount
                headName = headName & (i).ToString
                parseTable.Columns.Add(headName, GetType(System.String))
                headName = Nothing
            Next
            ' A sheet with fewer rows than the preview limit is read only to FileInfo.RowCount;
            ' for example, RowCount 3 with maxLines 6 reads 3 rows.
            If FileInfo.RowCount < maxLines Then
                maxLines = FileInfo.RowCount
            End If
            Dim currRow As Integer = 1
            Dim currColumn As Integer = 1
            For currRow = 1 To maxLines
                Dim r As DataRow = parseTable.NewRow()
                For currColumn = 1 To FileInfo.ColumnCount
                    ' Empty cells return Nothing, which is stored as an empty string.
                    If excelSheet.Cells(currRow, currColumn).Value Is Nothing Then
                        r(currColumn - 1) = ""
                    Else
                        r(currColumn - 1) = excelSheet.Cells(currRow, currColumn).Value
                    End If
                    ' The row is added only after its last column is filled.
                    If currColumn = FileInfo.ColumnCount Then
                        parseTable.Rows.Add(r)
                        MainAlarm.gatherForm.prgProcess.Value = CInt(100 * currRow / maxLines)
                    End If
                Next
            Next currRow
            If Not excelBook Is Nothing Then
                ' The workbook closes without saving, and both COM references are released so the
                ' Excel process can exit.
                excelBook.Close(False)
                Marshal.ReleaseComObject(excelBook)
                excelBook = Nothing
            End If
            If Not excelApp Is Nothing Then
                excelApp.Quit()
                Marshal.ReleaseComObject(excelApp)
                excelApp = Nothing
            End If
        End If
        ' The grid gets a copy, so edits made in the grid leave the stored parseTable unchanged.
        InputFileForm.dataImportDisplay.DataSource = parseTable.Copy
        MainMenu.parseTable = parseTable
    End Sub
#End Region
#End Region
#End Region
End Class
