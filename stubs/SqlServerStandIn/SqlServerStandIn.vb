' A stand-in for the QuanoRio SQL server, which cannot be had here. It only answers the login:
' it reads the client's PRELOGIN, answers it with encryption on, completes TLS, reads LOGIN7 and
' refuses the login with error 18456, as a server that holds no such login does; then it closes.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Public Class SqlServerStandIn

    Private Const PreLogin As Byte = &H12
    Private Const Reply As Byte = &H4
    Private Const LoginFailed As Integer = 18456

    ' VERSION (token 0: 6 bytes at offset 11) and ENCRYPTION (token 1: 1 byte at offset 17), ended
    ' by &HFF, then their data: version 12.0.0.0, encryption on.
    Private Shared ReadOnly PreLoginAnswer As Byte() = {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 12, 0, 0, 0, 0, 0, 1}

    Private ReadOnly _listener As New TcpListener(IPAddress.Loopback, 1433)
    Private ReadOnly _certificate As New X509Certificate2(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sqlserver.example.pfx"), "")

    Public Sub Start()
        _listener.Start()
        Dim acceptor As New Thread(AddressOf AcceptClients) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Stop()
    End Sub

    Private Sub AcceptClients()
        Try
            Do
                Dim client As TcpClient = _listener.AcceptTcpClient()
                ThreadPool.QueueUserWorkItem(Sub() Answer(client))
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        End Try
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Try
            Using client
                Dim network As NetworkStream = client.GetStream()
                ReadPacket(network)
                WritePacket(network, Reply, PreLoginAnswer)

                Dim tds As New TdsHandshakeStream(network)
                Using tls As New SslStream(tds)
                    tls.AuthenticateAsServer(_certificate)
                    tds.HandshakeDone = True
                    Dim user As String = UserName(ReadPacket(tls))
                    WritePacket(tls, Reply, LoginRefusal(user))
                    Console.WriteLine("Refused the login of {0}", user)
                End Using
            End Using
        Catch ex As Exception
            Console.WriteLine("Connection ended: {0}", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The user name that LOGIN7 carries: its offset and length in characters stand at bytes 40 and 42.
    ''' </summary>
    Private Shared Function UserName(ByVal login As Byte()) As String
        Return Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 40), BitConverter.ToUInt16(login, 42) * 2)
    End Function

    ''' <summary>
    ''' An ERROR token for the failed login, then a DONE token with the error bit set.
    ''' </summary>
    Private Shared Function LoginRefusal(ByVal user As String) As Byte()
        Dim message As String = String.Format("Login failed for user '{0}'.", user)
        Dim server As String = Environment.MachineName

        Dim errorData As New MemoryStream
        Dim data As New BinaryWriter(errorData, Encoding.Unicode)
        data.Write(LoginFailed)
        data.Write(CByte(1))                  ' state
        data.Write(CByte(14))                 ' class
        data.Write(CShort(message.Length))
        data.Write(message.ToCharArray())
        data.Write(CByte(server.Length))
        data.Write(server.ToCharArray())
        data.Write(CByte(0))                  ' procedure name, none
        data.Write(1)                         ' line number

        Dim tokens As New MemoryStream
        Dim answer As New BinaryWriter(tokens)
        answer.Write(CByte(&HAA))
        answer.Write(CShort(errorData.Length))
        answer.Write(errorData.ToArray())
        answer.Write(CByte(&HFD))
        answer.Write(CShort(2))               ' status: error
        answer.Write(CShort(0))               ' current command
        answer.Write(0L)                      ' row count
        Return tokens.ToArray()
    End Function

    ''' <summary>
    ''' Reads one TDS message: packets until the one whose status marks it as the last.
    ''' </summary>
    Private Shared Function ReadPacket(ByVal stream As Stream) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            ReadExactly(stream, header)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            ReadExactly(stream, data)
            payload.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return payload.ToArray()
    End Function

    Private Shared Sub WritePacket(ByVal stream As Stream, ByVal type As Byte, ByVal payload As Byte())
        Dim length As Integer = payload.Length + 8
        Dim packet As New List(Of Byte) From {type, 1, CByte(length >> 8), CByte(length And &HFF), 0, 0, 1, 0}
        packet.AddRange(payload)
        stream.Write(packet.ToArray(), 0, packet.Count)
    End Sub

    Private Shared Sub ReadExactly(ByVal stream As Stream, ByVal buffer As Byte())
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim read As Integer = stream.Read(buffer, done, buffer.Length - done)
            If read = 0 Then
                Throw New EndOfStreamException()
            End If
            done += read
        Loop
    End Sub

    ''' <summary>
    ''' Carries TLS inside TDS: during the handshake each TLS message travels as the payload of a
    ''' PRELOGIN packet, both ways; once it is done, TLS runs straight on the socket.
    ''' </summary>
    Private Class TdsHandshakeStream
        Inherits Stream

        Private ReadOnly _inner As Stream
        Private _left As Integer
        Public HandshakeDone As Boolean

        Public Sub New(ByVal inner As Stream)
            _inner = inner
        End Sub

        Public Overrides Function Read(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer) As Integer
            If HandshakeDone Then
                Return _inner.Read(buffer, offset, count)
            End If
            If _left = 0 Then
                Dim header(7) As Byte
                ReadExactly(_inner, header)
                _left = header(2) * 256 + header(3) - 8
            End If
            Dim received As Integer = _inner.Read(buffer, offset, Math.Min(count, _left))
            _left -= received
            Return received
        End Function

        Public Overrides Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            If HandshakeDone Then
                _inner.Write(buffer, offset, count)
            Else
                WritePacket(_inner, PreLogin, buffer.Skip(offset).Take(count).ToArray())
            End If
        End Sub

        Public Overrides Sub Flush()
            _inner.Flush()
        End Sub

        Public Overrides ReadOnly Property CanRead As Boolean = True
        Public Overrides ReadOnly Property CanWrite As Boolean = True
        Public Overrides ReadOnly Property CanSeek As Boolean = False

        Public Overrides ReadOnly Property Length As Long
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Property Position As Long
            Get
                Throw New NotSupportedException()
            End Get
            Set(ByVal value As Long)
                Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Function Seek(ByVal offset As Long, ByVal origin As SeekOrigin) As Long
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub SetLength(ByVal value As Long)
            Throw New NotSupportedException()
        End Sub

    End Class

End Class
