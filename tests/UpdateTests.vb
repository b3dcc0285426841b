Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Startup update-check tests: each points the updateUrl setting at a one-shot local HTTP server
''' returning a version string, starts the form and inspects the newupdate notice.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' Answers one request on a free loopback port with the version, and gives its address.
    ''' </summary>
    Private Shared Function serve(ByVal version As String) As String
        ' Port 0 lets the system pick a free port, which LocalEndpoint reports once started.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Threading.Tasks.Task.Run(
            Sub()
                Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                    Dim reader As New IO.StreamReader(stream)
                    ' Reads request lines up to the blank line ending the headers; a closed
                    ' connection gives Nothing, which VB also compares equal to an empty string,
                    ' ending the loop.
                    Do While reader.ReadLine() <> ""
                    Loop
                    ' With HTTP/1.0 and no Content-Length, the body ends when End Using closes the
                    ' connection.
                    Dim answer = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & vbCrLf & version & vbLf)
                    stream.Write(answer, 0, answer.Length)
                End Using
                listener.Stop()
            End Sub)
        Return "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/version.txt"
    End Function

    Private Shared Sub startAgainst(ByVal version As String)
        ' Clearing the default instance makes each test see a notice created by its own run.
        My.Forms.newupdate = Nothing
        My.Settings("updateUrl") = serve(version)
        FormTests.startForm()
    End Sub

    <Fact>
    Public Sub aNewerVersionOpensTheNoticeWithBothVersions()
        startAgainst("1.1.0.0")
        Assert.True(My.Forms.newupdate.Visible)
        Assert.Equal("Your version: 1.0.0.0", My.Forms.newupdate.Label2.Text)
        Assert.Equal("New version: 1.1.0.0", My.Forms.newupdate.Label3.Text)
        My.Forms.newupdate = Nothing
    End Sub

    <Fact>
    Public Sub anEqualVersionOpensNoNotice()
        startAgainst("1.0.0.0")
        ' Reading newupdate creates a fresh default instance if startup made none, so Visible is
        ' False either way.
        Assert.False(My.Forms.newupdate.Visible)
    End Sub

End Class
