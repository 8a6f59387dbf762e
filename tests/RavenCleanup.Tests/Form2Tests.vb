''' <summary>
''' Each test lays out files in fresh junk locations, starts the program through RunningApp and
''' waits for Form2. It then changes tabs or clicks buttons on the UI thread through OnUi, and
''' checks what is left on disk, the count labels and the ListBox of found entries.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub CleanJunkFilesEmptiesTempAndUpdateDownloadsAndShowsTheNoticeWhileTheBarFills()
        Using app As New RunningApp()
            RunningApp.Make(app.Temp, 1, "a.tmp", "sub/inner.tmp")
            RunningApp.Make(RunningApp.Download, 1, "update/part.cab", "locked/kept.cab")
            ' Mode 555 leaves the folder readable but not writable, so kept.cab cannot be removed.
            ' The clean must skip that file without stopping, and the test checks it is the only
            ' file left.
            app.Lock(Path.Combine(RunningApp.Download, "locked"), &O555) ' its file cannot be deleted
            ' Steam's temp folder is not part of this clean, so its x folder must stay both on
            ' disk and in the list.
            RunningApp.Make(RunningApp.SteamTemp, 1, "x/")
            app.Start()
            Dim form2 = app.Form2

            app.OnUi(Sub() form2.MaterialRaisedButton1.PerformClick())
            Assert.Empty(Directory.GetFileSystemEntries(app.Temp))
            Assert.Equal({Path.Combine(RunningApp.Download, "locked", "kept.cab")}, Directory.GetFiles(RunningApp.Download, "*", SearchOption.AllDirectories))
            Assert.Equal({Path.Combine(RunningApp.SteamTemp, "x")}, app.Entries())
            ' Label7 holds the junk-file count, which must read 0 straight after the click.
            Assert.Equal("0", app.OnUi(Function() form2.Label7.Text))
            app.AssertNoticeShowsUntilTheBarFills()
        End Using
    End Sub

    <Fact>
    Public Sub CleanRecycleBinEmptiesTheTrash()
        Using app As New RunningApp()
            ' The trash keeps its .trashinfo records in an info folder beside files, and the clean
            ' has to empty both.
            Dim info = Path.Combine(app.TrashFiles, "..", "info")
            RunningApp.Make(app.TrashFiles, 1, "old.txt", "folder/inner.txt")
            RunningApp.Make(info, 1, "old.txt.trashinfo", "folder.trashinfo")
            app.Start()
            Dim form2 = app.Form2
            ' Label6 counts the top-level entries in the trash's files folder, here old.txt and
            ' folder, which gives 2.
            Assert.Equal("2", app.OnUi(Function() form2.Label6.Text))

            app.OnUi(Sub() form2.MaterialRaisedButton2.PerformClick())
            Assert.Equal("0", app.OnUi(Function() form2.Label6.Text))
            ' The label reads 0 at once, but the folders may empty later, so the test polls for
            ' them.
            RunningApp.WaitUntil(Function() Directory.GetFileSystemEntries(app.TrashFiles).Length + Directory.GetFileSystemEntries(info).Length = 0)
        End Using
    End Sub

    <Fact>
    Public Sub CleanUnnecessaryFilesEmptiesTheFiveProgramLocationsTheScanLists()
        Using app As New RunningApp()
            For Each location In RunningApp.ProgramLocations
                RunningApp.Make(location, 1, "cache/data.bin")
            Next
            RunningApp.Make(app.Temp, 1, "a.tmp")
            app.Start()
            Dim form2 = app.Form2
            ' Label5 shows 5, one cache folder for each program location. The temp file does not
            ' count here.
            Assert.Equal("5", app.OnUi(Function() form2.Label5.Text))

            app.OnUi(Sub() form2.MaterialRaisedButton3.PerformClick())
            For Each location In RunningApp.ProgramLocations
                Assert.Empty(Directory.GetFiles(location, "*", SearchOption.AllDirectories))
            Next
            ' After this clean, only the temp file from the other clean is still listed.
            Assert.Equal({Path.Combine(app.Temp, "a.tmp")}, app.Entries())
            Assert.Equal("0", app.OnUi(Function() form2.Label5.Text))
            app.AssertNoticeShowsUntilTheBarFills()
        End Using
    End Sub

    <Fact>
    Public Sub DetailsTabAddsUpEachLocationInWholeMegabytes()
        Using app As New RunningApp()
            ' A sparse file over 2 GB in temp beside a folder that cannot be read, 2 MB under Steam's
            ' temp, the other locations missing.
            RunningApp.Make(app.Temp, 3L * 1024 * 1024 * 1024, "huge.tmp")
            RunningApp.Make(app.Temp, 1024 * 1024, "locked/hidden.bin")
            ' Mode 0 makes the folder unreadable, so the size scan must skip it rather than fail.
            app.Lock(Path.Combine(app.Temp, "locked"), 0)
            RunningApp.Make(RunningApp.SteamTemp, 1024 * 1024, "x/one.bin", "x/deeper/two.bin")
            app.Start()
            Dim form2 = app.Form2

            app.OnUi(Sub() form2.XylosTabControl1.SelectedTab = form2.TabPage3)
            ' The sizes are worked out after the tab opens, so the test waits until the label
            ' moves off its starting text.
            RunningApp.WaitUntil(Function() app.OnUi(Function() form2.Label9.Text) <> "0 MB")
            ' The size is 3072 MB from the sparse 3 GB file plus 2 MB under Steam's temp. The
            ' unreadable folder's 1 MB is not counted, which gives 3074.
            Assert.Equal("3074 MB", app.OnUi(Function() form2.Label9.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SettingsTabShowsItsControlsDisabled()
        Using app As New RunningApp()
            app.Start()
            Dim form2 = app.Form2

            app.OnUi(Sub() form2.XylosTabControl1.SelectedTab = form2.TabPage2)
            Dim settings As Control() = {form2.XylosTextBox1, form2.XylosButton1, form2.ListBox2, form2.MaterialCheckBox1,
                form2.MaterialCheckBox2, form2.MaterialCheckBox3, form2.MaterialCheckBox4, form2.MaterialCheckBox5, form2.MaterialCheckBox6}
            ' Every control on the settings tab must be shown but take no input.
            Assert.True(app.OnUi(Function() settings.All(Function(control) control.Visible AndAlso Not control.Enabled)))
        End Using
    End Sub

    <Fact>
    Public Sub RescanListsWhatIsThereNow()
        Using app As New RunningApp()
            RunningApp.Make(app.Temp, 1, "a.tmp", "b.tmp")
            RunningApp.Make(RunningApp.SteamTemp, 1, "x/")
            app.Start()
            Dim form2 = app.Form2
            ' These changes come after the startup scan, so only a rescan can find them.
            File.Delete(Path.Combine(app.Temp, "a.tmp"))
            RunningApp.Make(RunningApp.Download, 1, "update/")
            RunningApp.Make(RunningApp.SteamTemp, 1, "y/")

            app.OnUi(Sub() form2.reloadpathdatathread())
            RunningApp.WaitUntil(Function() app.Entries().Contains(Path.Combine(RunningApp.SteamTemp, "y")))
            ' The temp folder still holds b.tmp and Download now has update, which makes the
            ' junk-file count 2. Steam's temp holds x and y, which makes Label5 2 as well.
            Assert.Equal({"2", "2"}, app.OnUi(Function() {form2.Label7.Text, form2.Label5.Text}))
            Dim expected = {Path.Combine(app.Temp, "b.tmp"), Path.Combine(RunningApp.Download, "update"),
                            Path.Combine(RunningApp.SteamTemp, "x"), Path.Combine(RunningApp.SteamTemp, "y")}
            Assert.Equal(expected.OrderBy(Function(entry) entry), app.Entries().OrderBy(Function(entry) entry))
        End Using
    End Sub
End Class
