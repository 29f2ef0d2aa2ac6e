''' <summary>
''' Holds one connection test's outcome, set once by the constructor and read-only afterwards:
''' whether it succeeded, the school and local authority, and, for a failure, the error kind and
''' exception that ResultEmailer writes into its mail.
''' </summary>
Public Class ConnectionTestResult

    Public ReadOnly Property Successful As Boolean
    Public ReadOnly Property School As String
    Public ReadOnly Property LocalAuthority As String
    Public ReadOnly Property ConnectionError As Enums.ConnectionError
    Public ReadOnly Property Exception As Exception

    Public Sub New(ByVal successful As Boolean, ByVal school As String, ByVal localAuthority As String, ByVal connectionError As Enums.ConnectionError, ByVal exception As Exception)
        Me.Successful = successful
        Me.School = school
        Me.LocalAuthority = localAuthority
        Me.ConnectionError = connectionError
        Me.Exception = exception
    End Sub

End Class
