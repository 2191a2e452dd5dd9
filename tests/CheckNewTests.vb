''' <summary>
''' The update check as Form1 runs it, against an update server that the test itself runs on
''' 127.0.0.1 as the proxy, the way the program reaches the update server's stand-in.
''' </summary>
Public Class CheckNewTests
    ''' <summary>Runs Check with the proxy at Port, as Form1 does, and returns the check.</summary>
    Private Shared Function Check(ByVal Port As Integer) As CheckNew
        Dim Saved As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", Port)
        Try
            Dim NewCheck As New CheckNew("http://update.example/CheckNew.txt", "CheckNew")
            NewCheck.Check()
            Return NewCheck
        Finally
            Net.WebRequest.DefaultWebProxy = Saved
        End Try
    End Function

    ''' <summary>Answers one request with Body, and returns the result of the check.</summary>
    Private Shared Function CheckAgainst(ByVal Body As String) As CheckNew
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        Dim Server As Task = Task.Run(
            Sub()
                Using Client As Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                    Dim Stream As IO.Stream = Client.GetStream()
                    Dim Reader As New IO.StreamReader(Stream)
                    Do While Reader.ReadLine() <> ""
                    Loop
                    Dim Response As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf _
                        & "Content-Length: " & Body.Length & vbCrLf & vbCrLf & Body)
                    Stream.Write(Response, 0, Response.Length)
                End Using
            End Sub)
        Try
            Return Check(CType(Listener.LocalEndpoint, Net.IPEndPoint).Port)
        Finally
            Listener.Stop()
            Server.Wait()
        End Try
    End Function

    <Fact>
    Public Sub NewerVersionIsReported()
        Dim NewCheck As CheckNew = CheckAgainst("1.1.6" & vbLf)
        Assert.Equal("1", NewCheck.GetCheckConsequence)
        Assert.Equal("1.1.6", NewCheck.GetCheckConsequenceNumber)
        Assert.Equal("1.1.5", NewCheck.GetMyVersion)
    End Sub

    <Fact>
    Public Sub SameVersionIsCurrent()
        Assert.Equal("0", CheckAgainst("1.1.5" & vbLf).GetCheckConsequence)
    End Sub

    <Fact>
    Public Sub NoAnswerOrNoVersionIsAFailure()
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
        Listener.Stop()
        Assert.Equal("2", Check(Port).GetCheckConsequence)
        Assert.Equal("2", CheckAgainst("").GetCheckConsequence)
    End Sub
End Class
