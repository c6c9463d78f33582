''' <summary>
''' Runs a local registration server on a free loopback port and sends it a registration request,
''' capturing console output to see the code that went out. Mode, the registered flag and the stored
''' number must come out unchanged. The changed address, school name and global number are put back
''' in Finally.
''' </summary>
Public Class RegistrationTests

    <Fact>
    Public Sub RefusedRegistrationLeavesTheModeAsItWas()
        Dim s As Tickets.My.MySettings = Tickets.My.MySettings.Default
        ' Binding to port 0 lets the system pick a free port, which is read and then released for
        ' the server.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim server As New Registration.Server(port)
        server.Start()
        Dim log As New IO.StringWriter, console0 As IO.TextWriter = Console.Out
        Dim address0 As String = s.RegistrationAddress, school0 As String = s.SchoolName
        Dim mode0 As String = s.Mode, registered0 As Boolean = s.Registered, number0 As String = s.RegNumber
        Try
            Console.SetOut(log)
            s.RegistrationAddress = "http://127.0.0.1:" & port & "/scripts/registration_code.php"
            s.SchoolName = "LINCOLN HIGH"
            Tickets.Module1.regNo = "ABCD-EFGH-IJKL-MNOP"
            Tickets.Module1.Register(False)
            Assert.Contains("regcode=ABCD-EFGH-IJKL-MNOP", log.ToString())
            Assert.Equal(mode0, s.Mode)
            Assert.Equal(registered0, s.Registered)
            Assert.Equal(number0, s.RegNumber)
        Finally
            Console.SetOut(console0)
            server.Stop()
            s.RegistrationAddress = address0
            s.SchoolName = school0
            Tickets.Module1.regNo = ""
        End Try
    End Sub

End Class
