Imports Xunit
Public Class Smoke
    <Fact>
    Public Sub Runs()
        Assert.Equal(0, AlarmThresh.AlrmStats.getMinRecurr(New List(Of Date), 0))
    End Sub
End Class
