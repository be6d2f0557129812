Imports System.Reflection
Imports System.Threading
Imports casesimulator

''' <summary>
''' Runs each test as the program runs: on its own STA thread, which owns the forms' default
''' instances (My.Forms is per thread), so every test starts with new forms. Controls are driven
''' through their own events, and message boxes are answered from a timer on the same thread.
''' </summary>
Friend Module Harness
    ''' <summary>A port where nothing listens, so the market requests fail at once.</summary>
    Public Const NoMarket As String = "http://127.0.0.1:9"

    Public ReadOnly Property Settings As Global.casesimulator.My.MySettings
        Get
            Return Global.casesimulator.My.MySettings.Default
        End Get
    End Property

    Public ReadOnly Property Forms As Global.casesimulator.My.MyProject.MyForms
        Get
            Return Global.casesimulator.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs body on a new UI thread, with the saved game at its defaults unless fresh is False (a
    ''' restart of the program over the saved game).
    ''' </summary>
    Public Sub Game(body As Action, Optional fresh As Boolean = True)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    If fresh Then Settings.Reset()
                    Settings("marketaddress") = NoMarket
                    NameImages()
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Has every picture that My.Resources hands out carry its resource name in Tag, so a test can
    ''' tell which of the (all blank) pictures a control shows.
    ''' </summary>
    Private Sub NameImages()
        Dim resources As Type = GetType(Form1).Assembly.GetType("casesimulator.My.Resources.Resources")
        resources.GetField("resourceMan", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, New NamedResources())
    End Sub

    Private Class NamedResources
        Inherits Resources.ResourceManager

        Public Sub New()
            MyBase.New("casesimulator.Resources", GetType(Form1).Assembly)
        End Sub

        Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
            Dim found As Object = MyBase.GetObject(name, culture)
            If TypeOf found Is Image Then CType(found, Image).Tag = name
            Return found
        End Function

        Public Overrides Function GetObject(name As String) As Object
            Return GetObject(name, Nothing)
        End Function
    End Class

    ''' <summary>Reads or writes a private field of the program, for a state that no control shows.</summary>
    Public Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    Public Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(target, value)
    End Sub

    ''' <summary>Starts the market stand-in on a free port of this machine and points the game at it.</summary>
    Public Function OpenMarket(listings As String) As Market
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, listings)
        Settings("marketaddress") = "http://127.0.0.1:" & port
        Return New Market(file, port)
    End Function

    ''' <summary>Starts the main window as the program does and waits until its prices are in and its Dialog1 is closed.</summary>
    Public Function Start() As Form1
        Dim main As Form1 = Forms.Form1
        Dim dialog As Dialog1 = Forms.Dialog1
        main.Show()
        Pump(Function() main.pricepackage7 IsNot Nothing AndAlso dialog.IsDisposed)
        Return main
    End Function

    ''' <summary>Handles window messages until done is true (at most 20 s) or, without done, for ms.</summary>
    Public Sub Pump(Optional done As Func(Of Boolean) = Nothing, Optional ms As Integer = 200)
        Dim until As Date = Date.Now.AddMilliseconds(If(done Is Nothing, ms, 20000))
        Do While Date.Now < until AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        If done IsNot Nothing Then Assert.True(done(), "timed out")
    End Sub

    ''' <summary>Raises a control's or timer's own event (OnClick, OnTick, ...), as a player or the clock would.</summary>
    Public Sub Raise(target As Object, Optional method As String = "OnClick", Optional args As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Answers every message box that opens until the returned list is read: each text is added
    ''' to the list and the box is closed with answer.
    ''' </summary>
    Public Function Answer(Optional result As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If open.GetType().Name = "MessageBoxForm" AndAlso open.Visible Then
                        texts.Add(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open))
                        open.DialogResult = result
                    End If
                Next
            End Sub
        closer.Start()
        Return texts
    End Function
End Module
