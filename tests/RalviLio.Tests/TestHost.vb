Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests need around the program: a fresh user profile, the message loop that runs its
''' timers, and an answer to each of its message boxes.
''' </summary>
Friend Module TestHost

    ''' <summary>The program's own forms, as My.Forms gives them to the program.</summary>
    Friend ReadOnly Property Forms As RalviLio.My.MyProject.MyForms
        Get
            Return RalviLio.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The program's own settings (My.Settings of the program).</summary>
    Friend ReadOnly Property Settings As RalviLio.My.MySettings
        Get
            Return RalviLio.My.MySettings.Default
        End Get
    End Property

    ''' <summary>The folder the program calls GetAppData (settings.sms, licence.smla).</summary>
    Friend Function AppDataBase() As String
        Dim full = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
        Return full.Remove(full.LastIndexOf(Path.DirectorySeparatorChar))
    End Function

    ''' <summary>Default settings, no file of the user's, every window closed.</summary>
    Friend Sub FreshProfile()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' The default instances, shown or not (one that was only touched, e.g. disabled by another
        ' window, would come back as it was left).
        For Each p In GetType(RalviLio.My.MyProject.MyForms).GetProperties()
            If p.CanWrite AndAlso GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Forms, Nothing)
        Next
        Settings.Reset()
        Dim dir = AppDataBase()
        Directory.CreateDirectory(dir)
        For Each name In {"settings.sms", "licence.smla", "meteo_ville.smw", "meteo_ville.temporaire.smw"}
            File.Delete(Path.Combine(dir, name))
        Next
        MessageBoxes.Seen.Clear()
        MessageBoxes.Answers.Clear()
    End Sub

    ''' <summary>
    ''' Starts the web stand-in on a free port of 127.0.0.1 and sends the program's web requests
    ''' to it, as http_proxy does for the program.
    ''' </summary>
    Friend Function StartWeb() As WebStandIn.Server
        Dim server As New WebStandIn.Server(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        server.Start(0)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & server.Port)
        ' As the program's App.config: the proxy's connections are shared by every site.
        Net.ServicePointManager.DefaultConnectionLimit = 24
        Return server
    End Function

    ''' <summary>Runs the message loop (timers, painting) for the time given.</summary>
    Friend Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Runs the message loop until the condition holds; False after the time given.</summary>
    Friend Function PumpUntil(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            If condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return condition()
    End Function

    ''' <summary>Calls a handler of a form the way its event does.</summary>
    Friend Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            m.Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>
    ''' The addresses a web browser is sent to. Under Mono its engine is a null browser that drops
    ''' them: a recorder goes between the browser and that engine and keeps each one.
    ''' </summary>
    Friend Function Addresses(browser As WebBrowser) As List(Of String)
        Dim host = GetType(WebBrowserBase).GetField("webHost", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim seen As New List(Of String)
        host.SetValue(browser, New Recorder(host.FieldType, host.GetValue(browser), seen).GetTransparentProxy())
        Return seen
    End Function

    Private Class Recorder
        Inherits Runtime.Remoting.Proxies.RealProxy
        Private ReadOnly Target As Object, Seen As List(Of String)

        Sub New(type As Type, target As Object, seen As List(Of String))
            MyBase.New(type)
            Me.Target = target
            Me.Seen = seen
        End Sub

        Public Overrides Function Invoke(msg As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
            Dim m = CType(msg, Runtime.Remoting.Messaging.IMethodCallMessage)
            Dim result As Object
            If m.MethodName = "get_Navigation" Then
                Dim navigation = CType(m.MethodBase, MethodInfo)
                result = New Recorder(navigation.ReturnType, navigation.Invoke(Target, Nothing), Seen).GetTransparentProxy()
            Else
                If m.MethodName = "Go" Then Seen.Add(CStr(m.Args(0)))
                result = If(Target Is Nothing, Nothing, m.MethodBase.Invoke(Target, m.Args))
            End If
            Return New Runtime.Remoting.Messaging.ReturnMessage(result, Nothing, 0, m.LogicalCallContext, m)
        End Function
    End Class

End Module

''' <summary>
''' Answers the program's message boxes from a timer of the message loop, as a user would: the
''' next queued answer, else the box's first button. Each box's text is kept in Seen.
''' </summary>
Friend Module MessageBoxes
    Friend ReadOnly Seen As New List(Of String)
    Friend ReadOnly Answers As New Queue(Of DialogResult)
    Private WithEvents Watcher As System.Windows.Forms.Timer
    Private WatcherThread As Thread

    ''' <summary>A timer ticks in its own thread's message loop: each test thread gets its own.</summary>
    Friend Sub Start()
        If Watcher Is Nothing OrElse WatcherThread IsNot Thread.CurrentThread Then
            If Watcher IsNot Nothing Then Watcher.Dispose()
            Watcher = New System.Windows.Forms.Timer With {.Interval = 50}
            WatcherThread = Thread.CurrentThread
        End If
        Watcher.Start()
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
            Seen.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
            Dim buttons = CType(f.GetType().GetField("buttons", flags).GetValue(f), Button()).Where(Function(b) b IsNot Nothing).ToList()
            Dim wanted = If(Answers.Count > 0, Answers.Dequeue(), buttons(0).DialogResult)
            Dim button = buttons.FirstOrDefault(Function(b) b.DialogResult = wanted)
            If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = wanted
        Next
    End Sub
End Module
