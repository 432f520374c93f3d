Imports System.Net
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, the way it starts itself (My.Application with Form1 as main form), on
''' a UI thread of its own, and runs the tests' steps on that thread, where the default instances
''' of its forms live.
''' </summary>
Friend Module Ui
    Private host As Control
    Private loopFailure As Exception

    ''' <summary>Serves the version text that the update check downloads.</summary>
    Public Server As VersionServer

    ''' <summary>What the start showed: Form1's title, and whether the notice and the tour were open.</summary>
    Public StartTitle As String
    Public StartShowedShareware, StartShowedTour As Boolean

    ''' <summary>The program's forms, by their default instances.</summary>
    Public ReadOnly Property Forms As Global.Streng_vertraulich.My.MyProject.MyForms
        Get
            Return Global.Streng_vertraulich.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The program's settings.</summary>
    Public ReadOnly Property Settings As Global.Streng_vertraulich.My.MySettings
        Get
            Return Global.Streng_vertraulich.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Clicks the item with this text on a toolbar or status bar, as its user would.</summary>
    Public Sub ClickItem(bar As ToolStrip, text As String)
        bar.Items.Cast(Of ToolStripItem)().First(Function(item) item.Text = text).PerformClick()
    End Sub

    ''' <summary>The version the program compares with the downloaded one.</summary>
    Public ReadOnly Property ProgramVersion As String
        Get
            Return Global.Streng_vertraulich.My.MyProject.Application.Info.Version.ToString()
        End Get
    End Property

    Private Sub Start()
        Server = New VersionServer(ProgramVersion, Settings.UpdateUrl)
        Settings.Lizenzcode = ""
        Settings.Kurzvor = 0
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     AddHandler Application.ThreadException, Sub(sender, e) loopFailure = e.Exception
                                     host = New Control()
                                     Dim handle = host.Handle
                                     host.BeginInvoke(Sub()
                                                          StartTitle = Forms.Form1.Text
                                                          StartShowedShareware = Forms.frmShareware.Visible
                                                          StartShowedTour = Forms.frmKurzvorstellung.Visible
                                                          ready.Set()
                                                      End Sub)
                                     Global.Streng_vertraulich.My.MyProject.Application.Run(New String() {})
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the steps on the UI thread; an error there, or in a handler meanwhile, fails the test.</summary>
    Public Sub Run(body As Action)
        If host Is Nothing Then Start()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        loopFailure = Nothing
        host.BeginInvoke(Sub()
                             Try
                                 body()
                             Catch ex As Exception
                                 failure = ex
                             End Try
                             done.Set()
                         End Sub)
        If Not done.WaitOne(60000) Then Throw New TimeoutException("The UI did not finish the steps.")
        failure = If(failure, loopFailure)
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>Lets the UI work until the condition holds or the time is up.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim watch = Stopwatch.StartNew()
        While Not condition() AndAlso watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>Does what its user would in the next modal window that opens.</summary>
    Public Sub OnNextDialog(act As Action(Of Form))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.Modal)
                                   If window Is Nothing Then Return
                                   timer.Dispose()
                                   act(window)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Closes the next modal window with the given result.</summary>
    Public Sub Answer(result As DialogResult, Optional seen As Action(Of Form) = Nothing)
        OnNextDialog(Sub(window)
                         seen?.Invoke(window)
                         window.DialogResult = result
                     End Sub)
    End Sub
End Module

''' <summary>A listener at the program's UpdateUrl (127.0.0.1) that answers every request with the version text.</summary>
Friend Class VersionServer
    Private ReadOnly listener As New HttpListener
    Public Property Version As String
    Public Property Requests As Integer

    Public Sub New(version As String, url As String)
        Me.Version = version
        listener.Prefixes.Add(New Uri(url).GetLeftPart(UriPartial.Authority) & "/")
        listener.Start()
        listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Private Sub Serve(result As IAsyncResult)
        Dim context = listener.EndGetContext(result)
        listener.BeginGetContext(AddressOf Serve, Nothing)
        Requests += 1
        Dim body = Text.Encoding.UTF8.GetBytes(Version)
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub
End Class
