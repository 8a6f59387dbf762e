Imports Raven_Cleanup

''' <summary>
''' Lays out fresh junk locations, then starts the program as its own start does (a new
''' My.MyApplication run) and waits for Form2. The Windows locations are folders named with their
''' Windows names in the working directory; the trash lives under XDG_DATA_HOME.
''' </summary>
Friend NotInheritable Class RunningApp
    Implements IDisposable

    Public Const Download As String = "C:\Windows\SoftwareDistribution\Download\"
    Public Const SteamTemp As String = "C:\Program Files (x86)\Steam\steamapps\temp"
    Public Shared ReadOnly ProgramLocations As String() = {SteamTemp, "C:\Program Files (x86)\Steam\steamapps\workshop\temp",
        "C:\Program Files (x86)\Temp", "C:\Program Files (x86)\Google\Update\Download", "C:\ProgramData\BlueStacks\Logs"}

    Public ReadOnly Temp As String = Path.GetTempPath()
    Public ReadOnly TrashFiles As String
    Public Form2 As Form2
    Private ReadOnly ended As New ManualResetEventSlim()
    Private ReadOnly locked As New List(Of String)

    ' Mono hands every posted callback to the first thread that ran a form, so all runs share one.
    Private Shared ReadOnly runs As New System.Collections.Concurrent.BlockingCollection(Of Action)

    Shared Sub New()
        Dim ui As New Thread(Sub()
                                 For Each run In runs.GetConsumingEnumerable()
                                     run()
                                 Next
                             End Sub) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
    End Sub

    Public Sub New()
        Assert.Contains("AppData", Temp) ' Clean Junk Files empties this folder: never a real one.
        Dim root = Path.GetFullPath(Path.Combine(Temp, "..", "..", ".."))
        For Each folder In {Temp, Path.Combine(root, "work"), Path.Combine(root, "data")}
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            Directory.CreateDirectory(folder)
        Next
        Environment.CurrentDirectory = Path.Combine(root, "work")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(root, "data"))
        TrashFiles = Path.Combine(root, "data", "Trash", "files")
        Directory.CreateDirectory(Path.Combine(root, "data", "Trash", "info"))
        Directory.CreateDirectory(TrashFiles)
    End Sub

    ''' <summary>Makes each name under location: a folder where it ends with "/", else a file of size bytes.</summary>
    Public Shared Sub Make(location As String, size As Long, ParamArray names As String())
        For Each name In names
            Dim full = Path.Combine(location, name)
            Directory.CreateDirectory(If(name.EndsWith("/"), full, Path.GetDirectoryName(full)))
            If Not name.EndsWith("/") Then
                Using file As New FileStream(full, FileMode.Create)
                    file.SetLength(size)
                End Using
            End If
        Next
    End Sub

    ''' <summary>Sets a folder's permission bits until the run ends; the tests run without root's right to pass them.</summary>
    Public Sub Lock(folder As String, mode As Integer)
        locked.Add(folder)
        chmod(folder, mode)
    End Sub

    <System.Runtime.InteropServices.DllImport("libc")>
    Private Shared Function chmod(path As String, mode As Integer) As Integer
    End Function

    Public Sub Start()
        runs.Add(Sub()
                     Try
                         Dim program As New Global.Raven_Cleanup.My.MyApplication()
                         program.Run(New String() {})
                     Finally
                         ended.Set()
                     End Try
                 End Sub)
        WaitUntil(Function()
                      Form2 = Application.OpenForms.OfType(Of Form2)().FirstOrDefault()
                      Return Form2 IsNot Nothing AndAlso Form2.IsHandleCreated AndAlso
                          OnUi(Function() Form2.Visible AndAlso Application.OpenForms.Count = 1)
                  End Function)
    End Sub

    Public Function OnUi(Of T)(read As Func(Of T)) As T
        Return CType(Form2.Invoke(read), T)
    End Function

    Public Sub OnUi(action As Action)
        Form2.Invoke(action)
    End Sub

    Public Shared Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > deadline Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>After a clean, the notice shows while the timer fills the bar, then both stop.</summary>
    Public Sub AssertNoticeShowsUntilTheBarFills()
        Assert.True(OnUi(Function() Form2.XylosNotice1.Visible AndAlso Form2.Timer1.Enabled))
        WaitUntil(Function() Not OnUi(Function() Form2.Timer1.Enabled))
        Assert.False(OnUi(Function() Form2.XylosNotice1.Visible))
    End Sub

    Public Function Entries() As String()
        Return OnUi(Function() Form2.ListBox1.Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each folder In locked
            chmod(folder, &O755)
        Next
        If Form2 Is Nothing Then Return
        OnUi(Sub() Form2.Close())
        Assert.True(ended.Wait(10000), "the program did not end once its forms closed")
    End Sub
End Class
