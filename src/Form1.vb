' Scans seven cleanup folders on a background worker while the form loads, then hands the results
' to Form2. Form1_Load hides Form2 and writes the recycle-bin item count from GetCount into
' Form2.Label6. It then wires the worker's handlers and starts it. bw_DoWork fills ListBox1 to
' ListBox7 from path1 to path7, and bw_RunWorkerCompleted totals and merges those lists into
' Form2, shows it and closes this form. Label6 must be set before the worker finishes, because the
' final total parses it.
Imports System.Runtime.InteropServices

Public Class Form1
    ''' <summary>
    ''' With Pack 4, the two Longs sit at offsets 4 and 12 right after cbSize, so Marshal.SizeOf
    ''' gives 4 + 8 + 8 = 20 bytes.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=4)>
    Public Structure SHQUERYRBINFO
        Public cbSize As Integer
        Public i64Size As Long
        Public i64NumItems As Long
    End Structure
    Private Declare Function SHQueryRecycleBin Lib "shell32.dll" _
   Alias "SHQueryRecycleBin" (ByVal pszRootPath As String, _
   ByRef pSHQueryRBInfo As SHQUERYRBINFO) As Integer

    ''' <summary>
    ''' Fills in cbSize, lets shell32 write the counts into RecInfo by reference, and returns only
    ''' the item count; the Long is narrowed to Integer on return, so a count above Integer.MaxValue
    ''' would raise an overflow exception.
    ''' </summary>
    Public Shared Function GetCount() As Integer
        Dim RecInfo As New SHQUERYRBINFO
        ' The size field has to be set before the call so the shell knows which structure layout
        ' it is writing into.
        RecInfo.cbSize = Marshal.SizeOf(GetType(SHQUERYRBINFO))
        SHQueryRecycleBin(String.Empty, RecInfo)
        Return RecInfo.i64NumItems
    End Function

    ''' <summary>
    ''' path1 is the only folder whose files are listed; for path2 to path7 the code lists the
    ''' immediate subfolders instead.
    ''' </summary>
    Dim path1 As String = My.Computer.FileSystem.SpecialDirectories.Temp
    Dim list1 As New ListBox
    ''' <summary>
    ''' path1 and path2 have no Exists check, so a missing folder throws inside its own Try and that
    ''' list simply stays empty.
    ''' </summary>
    Dim path2 As String = "C:\Windows\SoftwareDistribution\Download\"
    Dim list2 As New ListBox
    ''' <summary>
    ''' Handlers are attached with AddHandler in Form1_Load rather than with Handles, so the worker
    ''' does nothing until that load code runs.
    ''' </summary>
    Private bw As New System.ComponentModel.BackgroundWorker
    Dim path3 As String = "C:\Program Files (x86)\Steam\steamapps\temp"
    Dim list3 As New ListBox
    Dim path4 As String = "C:\Program Files (x86)\Steam\steamapps\workshop\temp"
    Dim list4 As New ListBox
    Dim path5 As String = "C:\Program Files (x86)\Temp"
    Dim list5 As New ListBox
    Dim path6 As String = "C:\Program Files (x86)\Google\Update\Download"
    Dim list6 As New ListBox
    Dim path7 As String = "C:\ProgramData\BlueStacks\Logs"
    Dim list7 As New ListBox

    Private Sub bw_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' There are ten passes, each ending with a 500 ms sleep and a report of 10, 20, … 100
        ' percent, so a scan always takes at least about 5 seconds. Only the first pass lists the
        ' seven folders, so each entry is listed once.
        For Progress As Integer = 1 To 10
            If bw.CancellationPending Then
                e.Cancel = True
                Exit Sub
            Else
                ' Each folder gets its own Try, so an access or path error in one folder leaves
                ' the other lists unaffected.
                If Progress = 1 Then
                Try
                    ' GetFiles reads only the top level of the temp folder, so files inside its
                    ' subfolders are not counted.
                    For Each File In System.IO.Directory.GetFiles(path1)
                        ListBox1.Items.Add(File)
                    Next
                Catch ex As Exception
                End Try
                Try
                    For Each Folder In System.IO.Directory.GetDirectories(path2)
                        ListBox2.Items.Add(Folder)
                    Next
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(path3) Then
                        For Each Folder In System.IO.Directory.GetDirectories(path3)
                            ListBox3.Items.Add(Folder)
                        Next
                    End If
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(path4) Then
                        For Each Folder In System.IO.Directory.GetDirectories(path4)
                            ListBox4.Items.Add(Folder)
                        Next
                    End If
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(path5) Then
                        For Each Folder In System.IO.Directory.GetDirectories(path5)
                            ListBox5.Items.Add(Folder)
                        Next
                    End If
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(path6) Then
                        For Each Folder In System.IO.Directory.GetDirectories(path6)
                            ListBox6.Items.Add(Folder)
                        Next
                    End If
                Catch ex As Exception
                End Try
                Try
                    If System.IO.Directory.Exists(path7) Then
                        For Each Folder In System.IO.Directory.GetDirectories(path7)
                            ListBox7.Items.Add(Folder)
                        Next
                    End If
                Catch ex As Exception
                End Try
                End If
                ' The pause and report still run on passes 2 to 10, so the progress values 10 to
                ' 100 arrive about half a second apart.
                System.Threading.Thread.Sleep(500)
                bw.ReportProgress(Progress * 10)
            End If
        Next
    End Sub
    Private Sub bw_RunWorkerCompleted(ByVal sender As Object, _
                                  ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        ' If the worker was cancelled or threw, none of the branch runs, so Form2 stays hidden and
        ' this form stays open.
        If Not e.Cancelled AndAlso e.Error Is Nothing Then
            ' The counts are added as integers and then stored as text, for example 12 temp files
            ' plus 3 download folders gives "15".
            Form2.Label7.Text = ListBox1.Items.Count + ListBox2.Items.Count
            Form2.Label5.Text = ListBox3.Items.Count + ListBox4.Items.Count + ListBox5.Items.Count + ListBox6.Items.Count + ListBox7.Items.Count
            Try
                If ListBox1.Items.Count = 0 Then
                Else
                    ' All seven lists are appended in path order into the single Form2.ListBox1,
                    ' so its first entries are always the temp files.
                    For Each item In ListBox1.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox2.Items.Count = 0 Then

                Else
                    For Each item In ListBox2.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox3.Items.Count = 0 Then

                Else
                    For Each item In ListBox3.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox4.Items.Count = 0 Then

                Else
                    For Each item In ListBox4.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox5.Items.Count = 0 Then

                Else
                    For Each item In ListBox5.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox6.Items.Count = 0 Then

                Else
                    For Each item In ListBox6.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Try
                If ListBox7.Items.Count = 0 Then

                Else
                    For Each item In ListBox7.Items
                        Form2.ListBox1.Items.Add(item)
                    Next
                End If
            Catch ex As Exception
            End Try
            Form2.Visible = True
            ' The total is parsed back from the label text, for example "15" + "4" + "2" gives 21;
            ' non-numeric text in any of the three labels would throw here.
            Form2.Label11.Text = (CInt(Form2.Label7.Text) + CInt(Form2.Label6.Text) + CInt(Form2.Label5.Text))
            ' Closing happens last, after every value Form2 needs has been copied out of this
            ' form's lists.
            Me.Close()
        End If
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bw.WorkerSupportsCancellation = False
        bw.WorkerReportsProgress = True
        Me.Icon = My.Resources._1440090997_trash
        ' Showing and then hiding the default Form2 instance means it exists before its labels are
        ' written, but stays out of sight until the scan completes.
        Form2.Show()
        Form2.Visible = False
        ' GetCount is Shared, so it is called through the class name, and its result becomes the
        ' middle term of the Label11 total.
        Form2.Label6.Text = Form1.GetCount().ToString()
        AddHandler bw.DoWork, AddressOf bw_DoWork
        AddHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted
        ' The worker fills this form's lists from its own thread, so the check is off before it starts.
        CheckForIllegalCrossThreadCalls = False
        ' The IsBusy check keeps RunWorkerAsync from being called on a worker that is already
        ' running, which would throw.
        If bw.IsBusy <> True Then
            bw.RunWorkerAsync()
        End If
    End Sub

End Class
