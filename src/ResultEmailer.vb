Imports System.Net.Mail

Public Class ResultEmailer

    Private Const smtpServer As String = "smtp.example"
    Private Const smtpPort As Integer = 25

    Private Const sender As String = "connectiontester@quanorio.example"
    Private Const recipient As String = "results@quanorio.example"

    ''' <summary>
    ''' Sends the result to QuanoRio; returns False instead of throwing when it cannot be sent.
    ''' </summary>
    Public Shared Function TryEmailResult(ByVal result As ConnectionTestResult) As Boolean
        Try
            ' For Hill Primary in Northshire the body begins with two lines, "School: Hill
            ' Primary" and "Local authority: Northshire", each ending in a newline, and the
            ' outcome text follows them.
            Dim body As String = String.Format("School: {0}{1}Local authority: {2}{1}", result.School, Environment.NewLine, result.LocalAuthority)

            If result.Successful Then
                body &= "The connection succeeded."
            Else
                ' A failure whose Exception is Nothing throws NullReferenceException here, and the
                ' Catch turns that into False, so no mail is sent.
                body &= String.Format("The connection failed.{0}Connection error: {1}{0}Exception: {2}", Environment.NewLine, result.ConnectionError, result.Exception.Message)
            End If

            Using client As New SmtpClient(smtpServer, smtpPort)
                client.Send(sender, recipient, "Connection test result: " & result.School, body)
            End Using
        Catch ex As Exception
            ' An error from building the body or from sending gives False, so the caller never
            ' sees an exception.
            Return False
        End Try

        Return True

    End Function

End Class
