Imports netDumbster.smtp

Public Class ResultEmailerTests

    ''' <summary>
    ''' Nothing for ConnectionError gives its first member, WinSockHostNotFound; the Exception is
    ''' never read because Successful is True.
    ''' </summary>
    Private ReadOnly _result As New ConnectionTestResult(True, "Hill Primary", "Northshire", Nothing, Nothing)

    <Fact>
    Public Sub SendsTheResultToTheSmtpServer()
        ' netDumbster listens on port 25, the port ResultEmailer sends to.
        Using server = SimpleSmtpServer.Start(25)
            Assert.True(ResultEmailer.TryEmailResult(_result))
            Assert.Equal(1, server.ReceivedEmailCount)
            Assert.Contains("Hill Primary", server.ReceivedEmail(0).MessageParts(0).BodyData)
        End Using
    End Sub

    <Fact>
    Public Sub MailForAFailureGivesTheErrorAndTheMessage()
        ' Both the enum name and the exception's Message must appear in the failure body.
        Dim failure As New ConnectionTestResult(False, "Hill Primary", "Northshire", Enums.ConnectionError.Other, New Exception("No route"))
        Using server = SimpleSmtpServer.Start(25)
            Assert.True(ResultEmailer.TryEmailResult(failure))
            Dim body As String = server.ReceivedEmail(0).MessageParts(0).BodyData
            Assert.Contains("Other", body)
            Assert.Contains("No route", body)
        End Using
    End Sub

    <Fact>
    Public Sub ReturnsFalseWithNoSmtpServer()
        ' Nothing is started to receive the mail, so the send throws and TryEmailResult must
        ' return False rather than throw.
        Assert.False(ResultEmailer.TryEmailResult(_result))
    End Sub

End Class
