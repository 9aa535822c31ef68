' Replacement for the AgwpePort library that Monitor uses, written for this project with only
' the members that the program calls: a TCP client of an AGWPE packet engine.

''' <summary>
''' A connection to an AGWPE packet engine. Each frame that the engine sends raises
''' FrameReceived from the port's reader thread.
''' </summary>
Public Class AgwpePort
    Inherits Component

    Public Event FrameReceived(ByVal sender As Object, ByVal e As AgwpeEventArgs)

    Public Property Host As String
    Public Property Port As Integer
    Public Property RadioPort As Byte
    ''' <summary>Milliseconds that Open waits for the engine to accept the connection.</summary>
    Public Property TimeOut As Long

    ''' <summary>The open connection, or Nothing once Close has ended it.</summary>
    Private client As TcpClient

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>
    ''' Connects to the engine and starts reading its frames on a background thread.
    ''' </summary>
    Public Sub Open(ByVal radioPort As Byte, ByVal host As String, ByVal port As Integer)
        Me.RadioPort = radioPort
        Me.Host = host
        Me.Port = port
        Dim tcp As New TcpClient()
        Dim connecting As IAsyncResult = tcp.BeginConnect(host, port, Nothing, Nothing)
        If Not connecting.AsyncWaitHandle.WaitOne(CInt(TimeOut)) Then
            tcp.Close()
            Throw New TimeoutException("The AGWPE engine at " & host & ":" & port & " did not answer.")
        End If
        tcp.EndConnect(connecting)
        client = tcp
        Dim reader As New Thread(Sub() Read(tcp))
        reader.IsBackground = True
        reader.Start()
    End Sub

    ''' <summary>
    ''' Asks for the stations heard on a radio port ('H').
    ''' </summary>
    Public Sub StationsHeard(ByVal radioPort As Byte)
        Send("H"c, radioPort)
    End Sub

    ''' <summary>
    ''' Asks the engine to send the frames it monitors ('m').
    ''' </summary>
    Public Sub StartMonitoring()
        Send("m"c, RadioPort)
    End Sub

    ''' <summary>
    ''' Ends the connection and its reader thread; does nothing when no connection is open.
    ''' </summary>
    Public Sub Close()
        Dim tcp As TcpClient = client
        client = Nothing
        If tcp IsNot Nothing Then tcp.Close()
    End Sub

    Private Sub Send(ByVal kind As Char, ByVal radioPort As Byte)
        ' A request is a bare 36-byte header: radio port, then the kind at byte 4.
        Dim header(35) As Byte
        header(0) = radioPort
        header(4) = CByte(AscW(kind))
        client.GetStream().Write(header, 0, header.Length)
    End Sub

    Private Sub Read(ByVal tcp As TcpClient)
        Dim stream As NetworkStream = tcp.GetStream()
        Try
            Do
                Dim header As Byte() = ReadBytes(stream, 36)
                Dim data As Byte() = ReadBytes(stream, CInt(BitConverter.ToUInt32(header, 28)))
                If tcp Is client Then RaiseEvent FrameReceived(Me, New AgwpeEventArgs(header, data))
            Loop
        Catch ex As Exception When TypeOf ex Is EndOfStreamException OrElse tcp IsNot client
            ' The engine or Close ended the connection.
        End Try
    End Sub

    Private Shared Function ReadBytes(ByVal stream As NetworkStream, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim got As Integer = stream.Read(buffer, done, count - done)
            If got = 0 Then Throw New EndOfStreamException()
            done += got
        End While
        Return buffer
    End Function
End Class
