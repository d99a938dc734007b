Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs each test as the program runs: on one UI thread with its message loop and the default
''' form instances (My.Forms), against the stand-in server of stubs/Server.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Settings As Theme_Manager.My.MySettings
        Get
            Return Theme_Manager.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As Theme_Manager.My.MyProject.MyForms
        Get
            Return Theme_Manager.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly Bodies As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>
    ''' Runs the body on the one STA thread that all tests share, as the program has one UI thread,
    ''' with the message boxes that it shows answered, closes every form that it left open, and
    ''' rethrows what it threw.
    ''' </summary>
    Sub Run(body As Action(Of MessageBoxes))
        SyncLock Bodies
            If UiThread Is Nothing Then
                UiThread = New Thread(Sub()
                                          For Each queued As Action In Bodies.GetConsumingEnumerable()
                                              queued()
                                          Next
                                      End Sub) With {.IsBackground = True}
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Using finished As New ManualResetEventSlim()
            Bodies.Add(Sub()
                           Dim boxes As New MessageBoxes
                           Try
                               body(boxes)
                           Catch ex As Exception
                               failure = ex
                           Finally
                               boxes.Dispose()
                               For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   open.Dispose()
                               Next
                               finished.Set()
                           End Try
                       End Sub)
            finished.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Handles the thread's messages until done is True or the time runs out.</summary>
    Function PumpUntil(done As Func(Of Boolean), Optional seconds As Double = 15) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return done()
    End Function

    ''' <summary>Clicks the control with the left mouse button, as a user does, at 5, 5 or the point given.</summary>
    Sub Click(target As Control, Optional x As Integer = 5, Optional y As Integer = 5)
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim at As IntPtr = CType(x Or (y << 16), IntPtr)
        For Each msg As Integer In {&H201, &H202}
            wndProc.Invoke(target, {Message.Create(target.Handle, msg, CType(If(msg = &H201, 1, 0), IntPtr), at)})
        Next
    End Sub

    ''' <summary>A loopback port that nothing listens on.</summary>
    Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return port
    End Function

    ''' <summary>Points the program's settings at a loopback address.</summary>
    Sub PointSettingsAt(url As String)
        Settings("ConnectionCheckUrl") = url
        Settings("SkinsUrl") = url
        Settings("UpdateUrl") = url & "direct/Theme%20Manager%20v2.zip"
    End Sub

    ''' <summary>Shows Form1 as the application framework does.</summary>
    Function StartedForm1() As Form1
        Dim main As Form1 = Forms.Form1
        main.Show()
        Return main
    End Function

End Module

''' <summary>
''' A copy of stubs/Server/site served by the stand-in server on a free loopback port, with the
''' program's settings pointed at it.
''' </summary>
Friend Class Site

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "site-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim source As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "Server", "site"))
        For Each file As String In Directory.GetFiles(source, "*", SearchOption.AllDirectories).Where(Function(served) Path.GetFileName(served) <> "count.txt")
            Dim target As String = Path.Combine(Folder, file.Substring(source.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            IO.File.Copy(file, target)
        Next
        Dim port As String = FreePort().ToString()
        Call New Thread(Sub() Server.Server.Main({port, Folder})) With {.IsBackground = True}.Start()
        Dim url As String = "http://127.0.0.1:" & port & "/"
        PumpUntil(Function()
                      Try
                          Using client As New WebClient
                              Return client.DownloadString(url) <> ""
                          End Using
                      Catch ex As WebException
                          Return False
                      End Try
                  End Function, 5)
        PointSettingsAt(url)
    End Sub

    Public Function File(name As String) As String
        Return Path.Combine(Folder, name)
    End Function

End Class

''' <summary>
''' Answers the message boxes that the thread shows: records each caption and closes the box with
''' the answer given for its caption (OK where none is given). Also records every form seen open.
''' </summary>
Friend Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly FormsSeen As New HashSet(Of String)
    Public ReadOnly Answers As New Dictionary(Of String, DialogResult)
    Private WithEvents Poll As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        Poll.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            FormsSeen.Add(open.Name)
            If open.GetType().Name = "MessageBoxForm" AndAlso open.Visible AndAlso open.DialogResult = DialogResult.None Then
                Captions.Add(open.Text)
                Texts.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.DialogResult = If(Answers.ContainsKey(open.Text), Answers(open.Text), DialogResult.OK)
            End If
        Next
    End Sub

End Class
