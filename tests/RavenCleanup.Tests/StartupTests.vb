''' <summary>
''' The startup scan is checked against junk laid out in four locations, covering both the count
''' labels and the ListBox of entries it lists.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub StartupScanShowsEachJunkLocationOnceWithItsCounts()
        Using app As New RunningApp()
            ' The temp folder gives its files, the other locations their folders; missing ones are skipped.
            RunningApp.Make(app.Temp, 1, "a.tmp", "b.tmp", "sub/")
            RunningApp.Make(RunningApp.Download, 1, "update/", "loose.cab")
            RunningApp.Make(RunningApp.SteamTemp, 1, "x/", "y/", "z/")
            RunningApp.Make(app.TrashFiles, 1, "old.txt", "folder/")
            app.Start()

            Dim form2 = app.Form2
            ' The expected counts are built as follows. Label7 is 3: two temp files plus
            ' Download's update folder, without the temp sub folder or the loose .cab file. Label6
            ' counts the 2 trash entries and Label5 the 3 Steam folders, and Label11 adds these up
            ' to 8.
            Assert.Equal({"3", "2", "3", "8"}, app.OnUi(Function() {form2.Label7.Text, form2.Label6.Text, form2.Label5.Text, form2.Label11.Text}))
            Dim entries = app.Entries()
            Assert.Equal(6, entries.Length)
            Assert.Equal(entries.Length, entries.Distinct().Count())
            Assert.Contains(Path.Combine(app.Temp, "a.tmp"), entries)
            Assert.Contains(Path.Combine(RunningApp.Download, "update"), entries)
            Assert.Contains(Path.Combine(RunningApp.SteamTemp, "z"), entries)
        End Using
    End Sub
End Class
