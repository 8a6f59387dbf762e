' Scans a fixed set of cleanup locations, shows what they hold, and deletes their contents on
' request. reloadpathsdata fills one hidden list per location, writes the counts to two labels and
' merges every entry into the visible ListBox1. Button1 cleans the temp folder and the update
' download cache, Button3 cleans the five program folders, and Button2 empties the recycle bin.
' Each clean removes its entries from ListBox1 by path substring, and Button1 and Button3 start
' Timer1 to animate the shared notice and progress bar. sizes1 totals the bytes of all seven
' locations when the third tab opens, and both threaded methods write to controls directly.
Imports MaterialSkin
Imports System.Runtime.InteropServices
Imports MaterialSkin.Controls
Imports System.IO

Public Class Form2

    Dim totalvalue As String = "0"
    Dim tempclean As System.Threading.Thread
    ''' <summary>
    ''' Runs the rescan on its own thread so the form stays responsive while folders are listed;
    ''' that thread sets labels and list items directly.
    ''' </summary>
    Public Sub reloadpathdatathread()
        Dim t As System.Threading.Thread

        t = New System.Threading.Thread(AddressOf reloadpathsdata)
        t.Start()
    End Sub
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            ' Any failure while applying the theme is swallowed, so the form still opens with its
            ' designer appearance.
            Dim skinManager As MaterialSkinManager = MaterialSkinManager.Instance
            skinManager.AddFormToManage(Me)
            skinManager.Theme = MaterialSkinManager.Themes.LIGHT
            skinManager.ColorScheme = New ColorScheme(Primary.Blue800, Primary.Blue900, Primary.Blue500, Accent.LightBlue200, TextShade.WHITE)
        Catch ex As Exception
        End Try

    End Sub
    Dim tempFolderPath As String = Path.GetTempPath()
    ''' <summary>
    ''' These lists are never placed on the form; each holds the scan result for one location, list1
    ''' for the temp folder and list2 to list7 for path2 to path7, so the counts and the merge into
    ''' ListBox1 can be done per location.
    ''' </summary>
    Dim list1 As New ListBox
    Dim list2 As New ListBox
    Dim list3 As New ListBox
    Dim list4 As New ListBox
    Dim list5 As New ListBox
    Dim list6 As New ListBox
    Dim list7 As New ListBox
    ''' <summary>
    ''' The scan and the size total read these paths, but Button1 and Button3 repeat the same
    ''' strings in their own locals, so a path changed here must also be changed there.
    ''' </summary>
    Dim path2 As String = "C:\Windows\SoftwareDistribution\Download\"
    Dim path3 As String = "C:\Program Files (x86)\Steam\steamapps\temp"
    Dim path4 As String = "C:\Program Files (x86)\Steam\steamapps\workshop\temp"
    Dim path5 As String = "C:\Program Files (x86)\Temp"
    Dim path6 As String = "C:\Program Files (x86)\Google\Update\Download"
    Dim path7 As String = "C:\ProgramData\BlueStacks\Logs"
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources._1440090997_trash
        ' Turns off the check that would throw when reloadpathsdata or sizes1 set control
        ' properties from their background threads.
        CheckForIllegalCrossThreadCalls = False

    End Sub
    Public Sub reloadpathsdata()
        Label7.Text = "0"
        ' A rescan shows what is there now, so what the last scan listed is cleared first.
        For Each list In {list1, list2, list3, list4, list5, list6, list7, ListBox1}
            list.Items.Clear()
        Next

        Try
            ' Only files directly in the temp folder are listed, while every other location lists
            ' only its subfolders; each location has its own Try, so a missing or denied folder
            ' leaves just that list empty and the scan goes on.
            For Each entry As String In System.IO.Directory.GetFiles(tempFolderPath)
                list1.Items.Add(entry)
            Next

        Catch ex As Exception

        End Try
        Try
            For Each entry As String In System.IO.Directory.GetDirectories(path2)
                list2.Items.Add(entry)
            Next
        Catch ex As Exception

        End Try

        Try
            ' path2 has no Exists check, so a missing download folder is handled by its Catch
            ' instead.
            If System.IO.Directory.Exists(path3) Then
                For Each entry As String In System.IO.Directory.GetDirectories(path3)
                    list3.Items.Add(entry)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.Directory.Exists(path4) Then
                For Each entry As String In System.IO.Directory.GetDirectories(path4)
                    list4.Items.Add(entry)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.Directory.Exists(path5) Then
                For Each entry As String In System.IO.Directory.GetDirectories(path5)
                    list5.Items.Add(entry)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.Directory.Exists(path6) Then
                For Each entry As String In System.IO.Directory.GetDirectories(path6)
                    list6.Items.Add(entry)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If System.IO.Directory.Exists(path7) Then
                For Each entry As String In System.IO.Directory.GetDirectories(path7)
                    list7.Items.Add(entry)
                Next
            End If
        Catch ex As Exception

        End Try

        ' The sums are Integers put into Text by implicit conversion; for example, 12 temp files
        ' and 3 download folders show "15", while Label5 counts the subfolders of the other five
        ' locations.
        Label7.Text = (list1.Items.Count + (list2.Items.Count))

        Label5.Text = (list3.Items.Count + list4.Items.Count + list5.Items.Count + list6.Items.Count + list7.Items.Count)
        Try ' add paths in gui
            ' Entries are merged in a fixed order, temp files first, and the clean handlers later
            ' remove them by substring rather than by position.
            If list1.Items.Count <> 0 Then
                For Each item In list1.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If list2.Items.Count <> 0 Then
                For Each item In list2.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If list3.Items.Count <> 0 Then
                For Each item In list3.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If list4.Items.Count <> 0 Then
                For Each item In list4.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If list5.Items.Count <> 0 Then
                For Each item In list5.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try
        Try
            If list6.Items.Count <> 0 Then
                For Each item In list6.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try

        Try
            If list7.Items.Count <> 0 Then
                For Each item In list7.Items
                    ListBox1.Items.Add(item)
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Deletes every file in the folder and, by recursion, in all its subfolders, but removes no
    ''' directory, so the tree of empty folders stays; a missing folder does nothing, and each file
    ''' has its own Try so one locked file does not stop the rest.
    ''' </summary>
    Sub deleteallfilesandfolders(ByVal Folder As String)
        Try
        If System.IO.Directory.Exists(Folder) Then
            Dim filesSourceDir() As String = System.IO.Directory.GetFiles(Folder)
            For Each file As String In filesSourceDir
                Try
                    System.IO.File.Delete(file)
                Catch ex As Exception

                End Try
            Next

            Dim directories() As String = System.IO.Directory.GetDirectories(Folder)
            For Each directory As String In directories
                    Try
                        deleteallfilesandfolders(directory)
                    Catch ex As Exception

                    End Try

                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim appdata = "AppData"
        Dim softdist = "SoftwareDistribution"
        Try
            ' The first call empties files through the whole temp tree, then each top-level temp
            ' subfolder is removed with its contents; a folder that fails to delete is skipped and
            ' the loop continues.
            deleteallfilesandfolders(Path.GetTempPath)
            For Each Folder In System.IO.Directory.GetDirectories(Path.GetTempPath)
                Try
                    Directory.Delete(Folder, True)
                Catch ex As Exception

                End Try
            Next
            ' The count is reset even when some temp items could not be removed.
            Label7.Text = "0"
        Catch ex As Exception
        End Try
        Try
            Dim downloadPath As String = "C:\Windows\SoftwareDistribution\Download\"
            ' The notice and timer start only when the download folder exists, so without it the
            ' temp clean finishes with no progress animation.
            If System.IO.Directory.Exists(downloadPath) = True Then
                ' Files are deleted permanently, not moved to the recycle bin. Each file has its own
                ' Try, so a locked file stays and the rest, the label, notice and timer still follow.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(
            downloadPath, FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                    Try
                    ' FileIO.FileSystem is what My.Computer.FileSystem hands on to; Mono's My.Computer
                    ' version of this overload deletes a folder instead of the file.
                    FileIO.FileSystem.DeleteFile(foundFile, FileIO.UIOption.OnlyErrorDialogs,
    FileIO.RecycleOption.DeletePermanently)
                    Catch ex As Exception
                    End Try
                Next
                Label7.Text = "0"
                XylosNotice1.Visible = True
                Timer1.Start()
            End If

        Catch ex As Exception

        End Try


        ' Walking backwards keeps the indexes of unvisited entries unchanged after RemoveAt;
        ' entries go whether or not their files were deleted, and only temp paths that contain
        ' AppData are matched.
        For i As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            If ListBox1.Items(i).ToString().Contains(appdata) Then
                Try
                    ListBox1.Items.RemoveAt(i)
                Catch ex As Exception

                End Try
            End If
        Next
        For i1 As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            If ListBox1.Items(i1).ToString().Contains(softdist) Then
                Try
                    ListBox1.Items.RemoveAt(i1)
                Catch ex As Exception

                End Try
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each location is emptied by deleteallfilesandfolders, so its subfolders remain, though their
    ''' entries are still removed from ListBox1 below.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Dim programFilesX86 = "Program Files (x86)"
        Dim programData = "ProgramData"
        Dim steampathtemp = "C:\Program Files (x86)\Steam\steamapps\temp"
        Dim steampathworkshoptemp = "C:\Program Files (x86)\Steam\steamapps\workshop\temp"
        Dim programFilesTemp = "C:\Program Files (x86)\Temp"
        Dim googleUpdateDownload = "C:\Program Files (x86)\Google\Update\Download"
        Dim blueStacksLogs = "C:\ProgramData\BlueStacks\Logs"
        Try
            deleteallfilesandfolders(steampathtemp)
        Catch ex As Exception

        End Try
        Try
            deleteallfilesandfolders(steampathworkshoptemp)
        Catch ex As Exception

        End Try
        Try
            deleteallfilesandfolders(programFilesTemp)
        Catch ex As Exception

        End Try
        Try
            deleteallfilesandfolders(googleUpdateDownload)
        Catch ex As Exception

        End Try
        Try
            deleteallfilesandfolders(blueStacksLogs)
        Catch ex As Exception

        End Try
        ' Removes every entry under Program Files (x86), which covers the Steam, Temp and Google
        ' Update paths, and the next loop does the same for ProgramData.
        For i As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            If ListBox1.Items(i).ToString().Contains(programFilesX86) Then
                Try
                ListBox1.Items.RemoveAt(i)
                Catch ex As Exception

                End Try
            End If
        Next

        For i1 As Integer = ListBox1.Items.Count - 1 To 0 Step -1
            If ListBox1.Items(i1).ToString().Contains(programData) Then
                Try
                    ListBox1.Items.RemoveAt(i1)
                Catch ex As Exception

                End Try
            End If
        Next

        Label5.Text = "0"
        ' As in Button1, the notice shows while the timer fills the bar.
        XylosNotice1.Visible = True
        Timer1.Start()
    End Sub

    Public Sub EmptyRecycleBinSecure()
        Dim t As System.Threading.Thread

        t = New System.Threading.Thread(AddressOf EmptyRecycleBin)
        t.Start()
    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Try
            ' The bin is emptied on another thread, so Label6 is zeroed before it finishes, and an
            ' exception on that thread never reaches this Catch.
            EmptyRecycleBinSecure()
            Label6.Text = "0"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Bit flags for SHEmptyRecycleBin, each a distinct bit, so adding them gives the same result
    ''' as Or.
    ''' </summary>
    Const SHERB_NOCONFIRMATION As Integer = &H1
    Const SHERB_NOPROGRESSUI As Integer = &H2
    Const SHERB_NOSOUND As Integer = &H4

    Private Declare Function SHEmptyRecycleBin Lib "shell32.dll" Alias "SHEmptyRecycleBinA" (ByVal hWnd As Integer, ByVal pszRootPath As String, ByVal dwFlags As Integer) As Integer

    Private Declare Function SHUpdateRecycleBinIcon Lib "shell32.dll" () As Integer

    Private Sub EmptyRecycleBin()
        ' The flags sum to 1 + 4 = 5, skipping confirmation and sound; SHERB_NOPROGRESSUI is not
        ' passed, so a progress window may still appear.
        SHEmptyRecycleBin(Me.Handle.ToInt32(), "", SHERB_NOCONFIRMATION + SHERB_NOSOUND)
        SHUpdateRecycleBinIcon()
    End Sub
    Private Sub MaterialRaisedButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MaterialRaisedButton1.Click
        ' Each styled button forwards to a plain button so both share one click handler.
        Button1.PerformClick()
    End Sub

    Private Sub MaterialRaisedButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MaterialRaisedButton2.Click
        Button2.PerformClick()
    End Sub

    Private Sub MaterialRaisedButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MaterialRaisedButton3.Click
        Button3.PerformClick()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' With a maximum of 500 and a step of 5, the bar fills after 100 ticks while the notice is
        ' visible.
        XylosProgressBar1.Maximum = 500
        If XylosNotice1.Visible = True Then
            XylosProgressBar1.Value += 5
            ' Once the cleans have removed every entry, a message is added, so the list is no
            ' longer empty and later ticks do not add it again.
            If ListBox1.Items.Count = 0 Then
                ListBox1.Items.Add("There is no more junk to clean!")
                Label11.Text = "0"
            End If
        Else
            XylosNotice1.Visible = False
            XylosProgressBar1.Value = 0
            Timer1.Stop()
        End If
        ' On the tick that brings the value to 500, the notice hides, the bar resets and the timer
        ' stops; Button1 and Button3 share this bar, so a second clean started mid-run continues
        ' from the current value.
        If XylosProgressBar1.Value = XylosProgressBar1.Maximum Then
            XylosNotice1.Visible = False
            XylosProgressBar1.Value = 0
            Timer1.Stop()
        Else
            XylosNotice1.Visible = True
        End If
    End Sub
    Public Sub sizesthread()
        Dim t As System.Threading.Thread

        t = New System.Threading.Thread(AddressOf sizes1)
        t.Start()
    End Sub
    Public Sub sizes1()
        ' A DirectoryInfo for a missing path is built without error; DirectorySize then returns 0
        ' for it, so absent locations add nothing.
        Dim Dir As New DirectoryInfo(tempFolderPath)
        Dim DirSize As Long = DirectorySize(Dir, True)
        Dim Dir2 As New DirectoryInfo(path2)
        Dim Dir2Size As Long = DirectorySize(Dir2, True)
        Dim Dir3 As New DirectoryInfo(path3)
        Dim Dir3Size As Long = DirectorySize(Dir3, True)
        Dim Dir4 As New DirectoryInfo(path4)
        Dim Dir4Size As Long = DirectorySize(Dir4, True)
        Dim Dir5 As New DirectoryInfo(path5)
        Dim Dir5Size As Long = DirectorySize(Dir5, True)
        Dim Dir6 As New DirectoryInfo(path6)
        Dim Dir6Size As Long = DirectorySize(Dir6, True)
        Dim Dir7 As New DirectoryInfo(path7)
        Dim Dir7Size As Long = DirectorySize(Dir7, True)
        Try
            ' Each size is a Long, so a location over 2 GB adds up like the others. Bytes are
            ' turned into MB and rounded to a whole number. For example, 524,288,000 bytes gives 500 MB.
            Dim megabytes As Decimal = (DirSize + Dir2Size + Dir3Size + Dir4Size + Dir5Size + Dir6Size + Dir7Size) / 1024 / 1024
            ' Math.Round on a Decimal rounds halves to the even number, so 2.5 MB shows "2 MB" and
            ' 3.5 MB shows "4 MB".
            Label9.Text = (Math.Round(megabytes) & " MB")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sums file lengths, including all nested folders when includeSubDir is True. A missing or
    ''' unreadable folder counts as nothing, as the scan skips it.
    ''' </summary>
    Function DirectorySize(ByVal dinfo As DirectoryInfo, ByVal includeSubDir As Boolean) As Long
        ' Each recursive call has its own Try, so an unreadable subfolder adds 0 while its
        ' siblings still count; a failure in this folder's own file listing makes the whole folder
        ' count 0.
        Try
        ' Enumerate all the files
        Dim size As Long = (From file In dinfo.EnumerateFiles _
            Select file.Length).Sum

        ' If Subdirectories are to be included
        If includeSubDir Then

            ' Enumerate all sub-directories
            size += Aggregate dir In dinfo.EnumerateDirectories _
                     Into Sum(DirectorySize(dir, True))
        End If

        Return size
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub XylosTabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles XylosTabControl1.SelectedIndexChanged
        ' Every switch to this tab starts another size thread, so quick repeated switches can run
        ' several at once, and the last one to finish sets Label9.
        If XylosTabControl1.SelectedTab Is TabPage3 Then
            sizesthread()
        End If

    End Sub
End Class
