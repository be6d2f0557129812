' Stand-in for the community market's price service, for runs and tests on this machine only.
' It answers /market/priceoverview/?currency=1&appid=730&market_hash_name=NAME on 127.0.0.1 from a
' listings file of "name<TAB>price" lines, read again on every request so that a run or a test can
' change the prices while it is up. A listed name gets success, lowest_price ("$1.23"), volume and
' median_price; any other name gets {"success":false}.
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class Market
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly listings As String

    Public Sub New(listingsfile As String, port As Integer)
        listings = listingsfile
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Function Price(name As String) As String
        If File.Exists(listings) Then
            For Each line As String In File.ReadAllLines(listings)
                Dim fields() As String = line.Split(ControlChars.Tab)
                If fields.Length = 2 AndAlso fields(0) = name Then Return fields(1)
            Next
        End If
        Return Nothing
    End Function

    Private Sub Serve()
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            Dim answer As String = "{""success"":false}"
            If context.Request.Url.AbsolutePath = "/market/priceoverview/" Then
                Dim listed As String = Price(context.Request.QueryString("market_hash_name"))
                If listed IsNot Nothing Then
                    answer = "{""success"":true,""lowest_price"":""$" & listed & """,""volume"":""1"",""median_price"":""$" & listed & """}"
                End If
            Else
                context.Response.StatusCode = 404
            End If
            Dim body() As Byte = Text.Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "application/json"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' market LISTINGS [PORT]: serves until it is stopped (port 8080 unless given).
    ''' </summary>
    Public Shared Sub Main(args() As String)
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8080)
        Dim server As New Market(args(0), port)
        Console.WriteLine("Market stand-in on http://127.0.0.1:" & port & "/ listing " & args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
