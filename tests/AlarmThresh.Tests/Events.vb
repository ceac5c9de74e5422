''' <summary>
''' Event series whose alarms were worked out by hand for a one-day scan window.
''' Series: thresholds 1, 2 and 3 give 6, 1 and 1 alarms with Reset (75, 87.5 and 100 percent).
''' Second: thresholds 1 and 2 give 4 and 1 alarms (80 and 100 percent).
''' </summary>
Public Module Events
    Public ReadOnly E1 As Date = #1/1/2023 8:00:00 AM#
    Public ReadOnly E2 As Date = #1/3/2023 8:00:00 AM#
    Public ReadOnly E3 As Date = #1/5/2023 8:00:00 AM#
    Public ReadOnly E4 As Date = #1/5/2023 9:00:00 AM#
    Public ReadOnly E5 As Date = #1/5/2023 10:00:00 AM#
    Public ReadOnly E6 As Date = #1/8/2023 8:00:00 AM#
    Public ReadOnly Series As New List(Of Date) From {E1, E2, E3, E4, E5, E6}

    Public ReadOnly F2 As Date = #2/1/2023 9:00:00 AM#
    Public ReadOnly Second As New List(Of Date) From {#2/1/2023 8:00:00 AM#, F2, #2/2/2023 8:00:00 AM#, #2/10/2023 8:00:00 AM#}

    Public Function Tagged(ByVal dates As List(Of Date), ByVal fac As String) As IEnumerable(Of Tuple(Of Date, String))
        Return dates.Select(Function(d) Tuple.Create(d, fac))
    End Function

    ''' <summary>
    ''' Stores both series as two spatial units, A and B, and sets the analysis to one day, Reset.
    ''' </summary>
    Public Sub StoreUnits(ByVal main As MainAlarm)
        ClearWork()
        StoreEvents(Tagged(Series, "A").Concat(Tagged(Second, "B")))
        MainMenu.FileInfo = New FileInfo With {.FullFileName = "units.csv", .DatePosition = "1", .TimePosition = "2", .FacilityPosition = "3", .CountPosition = "none"}
        main.gatherForm.chkTstFacility.Checked = True
        main.anlyTypeForm.cmbScan.SelectedItem = "1"
        main.anlyTypeForm.cmbReset.SelectedItem = "Reset"
    End Sub
End Module
