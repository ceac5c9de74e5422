Imports System.Data.SqlServerCe
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The tests share one database and the program's forms, so they run one at a time in this
''' collection. At its end the forms are disposed: Mono would finalize their tool strips after
''' their fonts and images when the runner ends, and that throws.
''' </summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramForms)
End Class

Public Class ProgramForms
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                Dim owners As New List(Of Object) From {Forms}
                owners.AddRange(Application.OpenForms.Cast(Of Object)())
                Dim i As Integer = 0
                While i < owners.Count
                    Dim owner = owners(i)
                    i += 1
                    For Each field In owner.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                        Dim form = TryCast(field.GetValue(owner), Form)
                        If form IsNot Nothing AndAlso Not owners.Contains(form) Then owners.Add(form)
                    Next
                End While
                For Each form In owners.OfType(Of Form)()
                    form.Dispose()
                Next
            End Sub)
    End Sub
End Class

''' <summary>
''' Runs test code on one thread with a message loop, where the program's default forms live, and
''' answers the modal windows a job opens (message boxes, the folder dialog) with the button the
''' test names, keeping their texts in Messages.
''' </summary>
Friend Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public Answer As String = "OK"
    Private host As Control
    Private WithEvents ticker As System.Windows.Forms.Timer

    Public ReadOnly Property Forms As AlarmThresh.My.MyProject.MyForms
        Get
            Return AlarmThresh.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             host = New Control
                                             host.CreateControl()
                                             ticker = New System.Windows.Forms.Timer With {.Interval = 100}
                                             ticker.Start()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.IsBackground = True
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not dialog.Modal Then Continue For
            Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(dialog)))
            Dim button = FindButton(dialog, Answer)
            If button Is Nothing Then button = FindButton(dialog, "OK")
            If button IsNot Nothing Then button.PerformClick() Else dialog.Close()
        Next
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = caption Then Return CType(child, Button)
            Dim found = FindButton(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs SQL on the program's database through its own connection.
    ''' </summary>
    Public Function Sql(ByVal text As String, ParamArray values() As Object) As Integer
        Dim conn As SqlCeConnection = AnlyUtil.getOpenConn()
        Try
            Dim cmd As New SqlCeCommand(text, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
    End Function

    Public Sub ClearWork()
        Call New MngThresh().clearTables()
        AnlyUtil.clearTable("alrmDateFacs")
        Messages.Clear()
        Answer = "OK"
    End Sub

    ''' <summary>
    ''' Stores events as Gather Data does and reloads MainMenu.DateFacs from them.
    ''' </summary>
    Public Sub StoreEvents(ByVal events As IEnumerable(Of Tuple(Of Date, String)))
        AnlyUtil.clearTable("alrmDateFacs")
        For Each ev In events
            Sql("INSERT INTO alrmDateFacs (alrmDate, alrmFac) VALUES (@p0, @p1)", ev.Item1, ev.Item2)
        Next
        MainMenu.DateFacs = New AlarmThreshDataSet2TableAdapters.alrmDateFacsTableAdapter().GetData()
        If Forms.MainAlarm.Visible Then Forms.MainAlarm.allChkCheckEnable()
    End Sub

    ''' <summary>
    ''' The alarm dates the program stored for the report of one spatial unit.
    ''' </summary>
    Public Function Dates(ByVal fac As String) As List(Of Date)
        Return New AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter().GetData().Where(Function(r) r.fac = fac).Select(Function(r) r.alrmDate).OrderBy(Function(d) d).ToList()
    End Function

    ''' <summary>
    ''' The main window as the program shows it; its load empties the alarm tables, so tests call
    ''' this before they store events.
    ''' </summary>
    Public Function ShownMain() As MainAlarm
        If Not Forms.MainAlarm.Visible Then Forms.MainAlarm.Show()
        Return Forms.MainAlarm
    End Function

    ''' <summary>
    ''' Clicks a step of the main window, as a user does, through its handler.
    ''' </summary>
    Public Sub ClickStep(ByVal main As MainAlarm, ByVal handler As String)
        GetType(MainAlarm).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {main, EventArgs.Empty})
    End Sub

    Public Function WriteFile(ByVal name As String, ByVal text As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), name)
        IO.File.WriteAllText(path, text)
        Return path
    End Function
End Module
