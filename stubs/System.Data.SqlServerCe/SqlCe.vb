' Stands in for SQL Server Compact (System.Data.SqlServerCe): the classes and members the program
' calls, handing the work on to SQLite through Mono.Data.Sqlite.
Imports System.Collections.ObjectModel
Imports System.IO
Imports Mono.Data.Sqlite

Public Class SqlCeConnection
    Public Property ConnectionString As String
    Friend Inner As SqliteConnection

    ''' <summary>
    ''' Opens the file that Data Source names. |DataDirectory| is the AppDomain's DataDirectory, or
    ''' the program's folder, and backslashes become this machine's separator.
    ''' </summary>
    Public Sub Open()
        Dim source As String = ""
        For Each part As String In ConnectionString.Split(";"c)
            Dim pair() As String = part.Split(New Char() {"="c}, 2)
            If pair.Length = 2 AndAlso pair(0).Trim().ToLower() = "data source" Then source = pair(1).Trim()
        Next
        Dim dataDir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        If String.IsNullOrEmpty(dataDir) Then dataDir = AppDomain.CurrentDomain.BaseDirectory
        source = source.Replace("|DataDirectory|", dataDir.TrimEnd("\"c, "/"c) & "\").Replace("\"c, Path.DirectorySeparatorChar)
        ' A missing file throws SqliteException here, whereas SQL Server Compact throws
        ' SqlCeException, so a Catch of SqlCeException does not see it.
        If Not File.Exists(source) Then Throw New SqliteException("The database file " & source & " does not exist.")
        Inner = New SqliteConnection("Data Source=" & source & ";Synchronous=Off;Journal Mode=Wal")
        Inner.Open()
    End Sub

    Public Sub Close()
        If Inner IsNot Nothing Then Inner.Close()
    End Sub
End Class

Public Class SqlCeParameter
    Public Property ParameterName As String
    Public Property Value As Object
End Class

''' <summary>
''' SQLite takes each value with its own type, so a Date set on a parameter declared NVarChar is
''' stored as a date all the same.
''' </summary>
Public Class SqlCeParameterCollection
    Inherits KeyedCollection(Of String, SqlCeParameter)

    Protected Overrides Function GetKeyForItem(ByVal item As SqlCeParameter) As String
        Return item.ParameterName
    End Function

    ''' <summary>
    ''' The type argument is ignored here, unlike SQL Server Compact, which gives the new parameter
    ''' that SqlDbType; the value's own type decides how SQLite stores it.
    ''' </summary>
    Public Overloads Function Add(ByVal parameterName As String, ByVal type As SqlDbType) As SqlCeParameter
        Dim p As New SqlCeParameter With {.ParameterName = parameterName}
        Add(p)
        Return p
    End Function

    Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
        Dim p As SqlCeParameter = Add(parameterName, SqlDbType.Variant)
        p.Value = value
        Return p
    End Function
End Class

Public Class SqlCeCommand
    Private ReadOnly CommandText As String
    Private ReadOnly Connection As SqlCeConnection
    Public ReadOnly Property Parameters As New SqlCeParameterCollection

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Me.CommandText = commandText
        Me.Connection = connection
    End Sub

    Friend Function ToSqlite() As SqliteCommand
        Dim cmd As New SqliteCommand(CommandText, Connection.Inner)
        For Each p As SqlCeParameter In Parameters
            cmd.Parameters.Add(New SqliteParameter(p.ParameterName, If(p.Value, DBNull.Value)))
        Next
        Return cmd
    End Function

    Public Function ExecuteNonQuery() As Integer
        Return ToSqlite().ExecuteNonQuery()
    End Function

    Public Function ExecuteReader() As SqlCeDataReader
        Return New SqlCeDataReader(ToSqlite().ExecuteReader())
    End Function
End Class

Public Class SqlCeDataReader
    Private ReadOnly inner As SqliteDataReader

    Friend Sub New(ByVal reader As SqliteDataReader)
        inner = reader
    End Sub

    Public Function Read() As Boolean
        Return inner.Read()
    End Function

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return inner(name)
        End Get
    End Property

    Public Sub Close()
        inner.Close()
    End Sub
End Class

Public Class SqlCeDataAdapter
    Private ReadOnly selectCommand As SqlCeCommand

    Public Sub New(ByVal selectCommand As SqlCeCommand)
        Me.selectCommand = selectCommand
    End Sub

    Public Function Fill(ByVal table As DataTable) As Integer
        Using adapter As New SqliteDataAdapter(selectCommand.ToSqlite())
            Return adapter.Fill(table)
        End Using
    End Function
End Class
