Imports Xunit

<Collection("Program")>
Public Class StartTests
    <Fact>
    Public Sub StartEmptiesAlarmTablesAndCopiesFoldersIntoDocuments()
        Run(Sub()
                ClearWork()
                ' The rows are inserted before the main window exists, so any empty table
                ' afterwards comes from showing it.
                Sql("INSERT INTO alrmDateFacs (alrmDate, alrmFac) VALUES (@p0, 'A')", E1)
                Sql("INSERT INTO rtpDateFacs (alrmDate, fac) VALUES (@p0, 'A')", E1)
                Using main As New MainAlarm
                    main.Show()
                    Assert.False(main.hasContent("alrmDateFacs"))
                    Assert.False(main.hasContent("rtpDateFacs"))
                    Assert.Same(main.gatherForm, main.currForm)
                    Assert.StartsWith("v. ", main.lblVersion.Text)
                End Using
                ' After startup the defaults directory lies under My Documents and holds the
                ' sample file plus the Data and Reports folders.
                Dim docs = CStr(AnlyUtil.getDefaultsDir())
                Assert.StartsWith(My.Computer.FileSystem.SpecialDirectories.MyDocuments, docs)
                Assert.True(IO.File.Exists(IO.Path.Combine(docs, "SampleData", "SampleAlarms.csv")))
                Assert.True(IO.Directory.Exists(IO.Path.Combine(docs, "Data")))
                Assert.True(IO.Directory.Exists(IO.Path.Combine(docs, "Reports")))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpTextComesFromGuiDescs()
        Run(Sub()
                ' The expected text is read straight from the guiDescs row labelled lblThresh.
                Dim row = New AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter().GetData().Single(Function(r) r.label = "lblThresh")
                Assert.Equal(row.Desc, AnlyUtil.getHelpStr("lblThresh"))
                ' An unknown label, even one holding an apostrophe, yields an empty string rather
                ' than an error.
                Assert.Equal("", AnlyUtil.getHelpStr("no'such"))
                Using form As New ThreshFac
                    Assert.Equal(row.Desc, form.txtBThresh.AccessibleDescription)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ALabelOrTheShownStepShowsItsDescription()
        Run(Sub()
                Dim main = ShownMain()
                Dim menu = main.gatherForm
                ' The key passed to setDesc differs from the help label it shows: "dataErrs" shows
                ' the text for "lblErrs".
                menu.setDesc("dataErrs")
                Assert.Equal(AnlyUtil.getHelpStr("lblErrs"), menu.txtInfoBox.Text)
                menu.Hide()
                ' Showing the form again replaces that text with the "MainMenu" description.
                menu.Show()
                Assert.Equal(AnlyUtil.getHelpStr("MainMenu"), menu.txtInfoBox.Text)
            End Sub)
    End Sub
End Class
