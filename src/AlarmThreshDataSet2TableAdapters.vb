Imports System.Data.SqlServerCe

Namespace AlarmThreshDataSet2TableAdapters

    ''' <summary>
    ''' What every table adapter of AlarmThreshDataSet2 shares. Fill and GetData read the table's
    ''' columns from the table or view of the same name, unless the adapter gives its own SELECT.
    ''' Update inserts added rows, writes changed rows back by the primary key and deletes deleted
    ''' ones; identity columns are left to the database.
    ''' </summary>
    Public Class TableAdapterBase(Of TTable As {DataTable, New})
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' The query Fill runs, fixed when the adapter is built; calcThreshFacsTableAdapter passes
        ''' its own, and the other adapters here take the default built below.
        ''' </summary>
        Private ReadOnly selectSql As String

        ''' <summary>
        ''' When True, Fill empties the table first, so a refill reflects the database; when False,
        ''' the rows read are added to those already held.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Without an argument the SELECT comes from a new, empty TTable: each column name is
        ''' double-quoted and they are joined by commas, with the table name left bare, so a table T
        ''' with columns a and b gives SELECT "a", "b" FROM T.
        ''' </summary>
        Public Sub New(Optional ByVal selectSql As String = Nothing)
            If selectSql Is Nothing Then
                Dim table As New TTable
                selectSql = "SELECT " & String.Join(", ", From col As DataColumn In table.Columns Select """" & col.ColumnName & """") & " FROM " & table.TableName
            End If
            Me.selectSql = selectSql
        End Sub

        Public Function Fill(ByVal dataTable As TTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' Each call opens its own connection and closes it in Finally, even when the query
            ' throws, so nothing is held between calls.
            Dim conn As SqlCeConnection = AnlyUtil.getOpenConn()
            Try
                Return New SqlCeDataAdapter(New SqlCeCommand(selectSql, conn)).Fill(dataTable)
            Finally
                conn.Close()
            End Try
        End Function

        Public Function GetData() As TTable
            Dim dataTable As New TTable
            Fill(dataTable)
            Return dataTable
        End Function

        Public Function Update(ByVal dataSet As AlarmThreshDataSet2) As Integer
            Return Update(CType(dataSet.Tables(New TTable().TableName), TTable))
        End Function

        Public Function Update(ByVal dataTable As TTable) As Integer
            ' Identity (AutoIncrement) columns are left out of INSERT and SET; the order of the
            ' remaining columns numbers the parameters @p0, @p1 and so on, in both the SQL and the
            ' values added below.
            Dim cols = (From col As DataColumn In dataTable.Columns Where Not col.AutoIncrement).ToList
            Dim names = cols.Select(Function(col) """" & col.ColumnName & """").ToList
            ' Needs a primary key on the table; only its first column is matched in UPDATE and
            ' DELETE.
            Dim keyName As String = dataTable.PrimaryKey(0).ColumnName
            Dim byKey As String = " WHERE """ & keyName & """ = @key"
            Dim count As Integer = 0
            Dim conn As SqlCeConnection = AnlyUtil.getOpenConn()
            Try
                For Each row As DataRow In dataTable.Rows
                    Dim sql As String
                    If row.RowState = DataRowState.Added Then
                        ' For a table T with identity key id and columns a and b this gives INSERT
                        ' INTO T ("a", "b") VALUES (@p0, @p1).
                        sql = "INSERT INTO " & dataTable.TableName & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", cols.Select(Function(col, i) "@p" & i)) & ")"
                    ElseIf row.RowState = DataRowState.Modified Then
                        ' Every non-identity column is written, changed or not: UPDATE T SET "a" =
                        ' @p0, "b" = @p1 WHERE "id" = @key for the same table.
                        sql = "UPDATE " & dataTable.TableName & " SET " & String.Join(", ", names.Select(Function(name, i) name & " = @p" & i)) & byKey
                    ElseIf row.RowState = DataRowState.Deleted Then
                        sql = "DELETE FROM " & dataTable.TableName & byKey
                    Else
                        Continue For
                    End If
                    Dim cmd As New SqlCeCommand(sql, conn)
                    ' A deleted row's current values can't be read, so it gets only @key.
                    If row.RowState <> DataRowState.Deleted Then
                        For i As Integer = 0 To cols.Count - 1
                            cmd.Parameters.AddWithValue("@p" & i, row(cols(i)))
                        Next
                    End If
                    ' The key comes from the Original version, so a row whose key was edited still
                    ' finds its stored record, and a deleted row can be matched.
                    If row.RowState <> DataRowState.Added Then cmd.Parameters.AddWithValue("@key", row(keyName, DataRowVersion.Original))
                    ' count sums the rows each command reports as affected, not the rows of the
                    ' table.
                    count += cmd.ExecuteNonQuery()
                Next
                ' AcceptChanges runs only after every command succeeds, marking added and modified
                ' rows Unchanged and removing deleted ones; if a command throws, no row is
                ' accepted and rows already written keep their state.
                dataTable.AcceptChanges()
            Finally
                conn.Close()
            End Try
            Return count
        End Function
    End Class

    ''' <summary>
    ''' This adapter and the others below that have no constructor of their own read with the
    ''' default SELECT.
    ''' </summary>
    Public Class alrmDateFacsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.alrmDateFacsDataTable)
    End Class

    Public Class alrmDatesTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.alrmDatesDataTable)
    End Class

    ''' <summary>
    ''' perc and stdDev come back truncated to Integer, perc1 and stdDev1 as they are stored.
    ''' </summary>
    Public Class calcThreshFacsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.calcThreshFacsDataTable)

        Public Sub New()
            ' perc and perc1 read the same stored column, as do stdDev and stdDev1; a stored perc
            ' of 87.5 fills perc with 87 and perc1 with 87.5.
            MyBase.New("SELECT fac, thresh, CAST(perc AS INTEGER) AS perc, CAST(stdDev AS INTEGER) AS stdDev, minRecurr, perc AS perc1, stdDev AS stdDev1 FROM calcThreshFacs")
        End Sub
    End Class

    Public Class facDisambiguationTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.facDisambiguationDataTable)
    End Class

    Public Class guiDescsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.guiDescsDataTable)
    End Class

    Public Class rptCountTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.rptCountDataTable)
    End Class

    Public Class rptDatesTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.rptDatesDataTable)
    End Class

    Public Class rtpDateFacsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.rtpDateFacsDataTable)
    End Class

    Public Class scratchAlarmsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.scratchAlarmsDataTable)
    End Class

    Public Class scratchThreshFreqTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.scratchThreshFreqDataTable)
    End Class

    Public Class sourceHeadingsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.sourceHeadingsDataTable)
    End Class

    Public Class sourceTypeTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.sourceTypeDataTable)
    End Class

    Public Class threshFacsTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.threshFacsDataTable)
    End Class

    Public Class UserChoicesTableAdapter
        Inherits TableAdapterBase(Of AlarmThreshDataSet2.UserChoicesDataTable)
    End Class

    ''' <summary>
    ''' Saves a whole dataset through the adapters set on it.
    ''' </summary>
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        ''' <summary>
        ''' An adapter left Nothing is skipped by UpdateAll, so its table is not saved.
        ''' </summary>
        Public Property alrmDateFacsTableAdapter As alrmDateFacsTableAdapter
        Public Property alrmDatesTableAdapter As alrmDatesTableAdapter
        Public Property calcThreshFacsTableAdapter As calcThreshFacsTableAdapter
        Public Property facDisambiguationTableAdapter As facDisambiguationTableAdapter
        Public Property guiDescsTableAdapter As guiDescsTableAdapter
        Public Property rptDatesTableAdapter As rptDatesTableAdapter
        Public Property rtpDateFacsTableAdapter As rtpDateFacsTableAdapter
        Public Property scratchAlarmsTableAdapter As scratchAlarmsTableAdapter
        Public Property scratchThreshFreqTableAdapter As scratchThreshFreqTableAdapter
        Public Property sourceHeadingsTableAdapter As sourceHeadingsTableAdapter
        Public Property sourceTypeTableAdapter As sourceTypeTableAdapter
        Public Property threshFacsTableAdapter As threshFacsTableAdapter
        Public Property UserChoicesTableAdapter As UserChoicesTableAdapter

        Public Function UpdateAll(ByVal dataSet As AlarmThreshDataSet2) As Integer
            Dim count As Integer = 0
            ' Tables are saved in this array's order, each adapter doing all its own writes before
            ' the next; the adapters are typed Object, so Update is called late bound with the
            ' whole dataset.
            For Each adapter As Object In New Object() {alrmDateFacsTableAdapter, calcThreshFacsTableAdapter, facDisambiguationTableAdapter, guiDescsTableAdapter, rtpDateFacsTableAdapter, scratchAlarmsTableAdapter, scratchThreshFreqTableAdapter, sourceHeadingsTableAdapter, sourceTypeTableAdapter, threshFacsTableAdapter, UserChoicesTableAdapter}
                ' Each Update uses its own connection with no transaction across tables, so when
                ' one throws, the tables before it stay saved and the loop stops.
                If adapter IsNot Nothing Then count += adapter.Update(dataSet)
            Next
            Return count
        End Function
    End Class

End Namespace
