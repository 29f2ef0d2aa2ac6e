Namespace Enums

    ''' <summary>
    ''' ResultEmailer writes the member's name, such as Other, into failure mails.
    ''' </summary>
    Public Enum ConnectionError
        WinSockHostNotFound
        WinSockConnectionTimedOut
        WinSockSocketAccessForbidden
        Other
    End Enum

End Namespace
