Imports System.Data.SqlClient
Imports System.Net.Sockets

''' <summary>
''' Checks whether a SQL Server can be reached with fixed credentials; school and localAuthority are
''' not used to connect and are only copied into the result.
''' </summary>
Public Class AzureConnectionTester

    Private Const database As String = "Sample"
    Private Const login As String = "Sample"
    Private Const password As String = "Sample"

    ''' <summary>
    ''' Used twice in the connection string: as the tcp Data Source and as the suffix of the User
    ''' ID.
    ''' </summary>
    Private Const serverAddress As String = "sqlserver.example"

    Public Shared Function TestConnection(ByVal school As String, ByVal localAuthority As String) As ConnectionTestResult
        Try
            Dim builtConnectionString As String = String.Format("Data Source=tcp:{0};Initial Catalog={1};Integrated Security=False;User ID={2}@{0};Password={3};Encrypt=True;TrustServerCertificate=False;", serverAddress, database, login, password)

            Dim connection As New SqlConnection(builtConnectionString)

            ' Open is the whole test: any failure throws into the Catch blocks, and the connection
            ' is closed as soon as it opens.
            connection.Open()
            connection.Close()
        Catch ex As SqlException
            ' A SqlException with an empty Errors collection returns nothing here, so control
            ' falls through to the success result at the end.
            If ex.Errors.Count > 0 Then
                ' Only the first error decides the category. Network errors carry their Winsock
                ' code as the number.
                Select Case ex.Errors(0).Number
                    Case SocketError.HostNotFound
                        Return New ConnectionTestResult(False, school, localAuthority, Enums.ConnectionError.WinSockHostNotFound, ex)
                    Case SocketError.TimedOut
                        Return New ConnectionTestResult(False, school, localAuthority, Enums.ConnectionError.WinSockConnectionTimedOut, ex)
                    Case SocketError.AccessDenied
                        Return New ConnectionTestResult(False, school, localAuthority, Enums.ConnectionError.WinSockSocketAccessForbidden, ex)
                    ' Login failed means the server was reached and answered, so a rejected login
                    ' is reported as success.
                    Case 18456
                        Return New ConnectionTestResult(True, school, localAuthority, Nothing, Nothing)
                    Case Else
                        Return New ConnectionTestResult(False, school, localAuthority, Enums.ConnectionError.Other, ex)
                End Select
            End If
        Catch ex As Exception
            ' Non-SQL failures are reported as Other.
            Return New ConnectionTestResult(False, school, localAuthority, Enums.ConnectionError.Other, ex)
        End Try

        ' Reached after a successful Open, or after a SqlException with no errors.
        Return New ConnectionTestResult(True, school, localAuthority, Nothing, Nothing)

    End Function

End Class
