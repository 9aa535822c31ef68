' Part of the replacement for the AgwpePort library: a received frame, its kind, and the data
' classes that Monitor casts FrameData to.

''' <summary>
''' The kinds of frame, by the letter that the AGWPE protocol gives each one.
''' </summary>
Public Enum AgwpeDataKinds
    Registration = AscW("X"c)
    PortInformation = AscW("G"c)
    PortCapability = AscW("g"c)
    RequestVersion = AscW("R"c)
    StationsHeard = AscW("H"c)
    MonitoringConnectedInfo = AscW("I"c)
    MonitoringConnectedData = AscW("T"c)
    MonitoringUnproto = AscW("U"c)
    PortStatus = AscW("y"c)
    ' No frame that the engine sends carries these two; Monitor names them to ignore them.
    AdditionalRadioPort = -1
    RegisteredCallSigns = -2
End Enum

Public Class AgwpeFrameHeader
    Public ReadOnly Property DataKind As AgwpeDataKinds

    Friend Sub New(ByVal kind As Byte)
        DataKind = CType(kind, AgwpeDataKinds)
    End Sub
End Class

''' <summary>
''' A frame from the engine: its header, and its data as the class of its kind (the raw bytes
''' for a kind that Monitor does not read).
''' </summary>
Public Class AgwpeEventArgs
    Inherits EventArgs

    Public ReadOnly Property FrameHeader As AgwpeFrameHeader
    Public ReadOnly Property FrameData As Object

    ''' <param name="header">The 36-byte header: radio port, kind at byte 4, PID at byte 6,
    ''' CallFrom at 8, CallTo at 18 (10 bytes each), data length at 28, user at 32.</param>
    Friend Sub New(ByVal header As Byte(), ByVal data As Byte())
        FrameHeader = New AgwpeFrameHeader(header(4))
        Select Case FrameHeader.DataKind
            Case AgwpeDataKinds.Registration
                FrameData = data(0) = 1
            Case AgwpeDataKinds.PortInformation
                FrameData = New AgwpePortInfo(data)
            Case AgwpeDataKinds.PortCapability
                FrameData = New AgwpePortCapability(data)
            Case AgwpeDataKinds.RequestVersion
                FrameData = New AgwpeVersion(data)
            Case AgwpeDataKinds.StationsHeard
                FrameData = New AgwpeStationsHeard(AsciiText(header, 8, 10), data)
            Case AgwpeDataKinds.MonitoringConnectedInfo
                FrameData = New AgwpeMoniConnInfo(data)
            Case AgwpeDataKinds.MonitoringConnectedData
                FrameData = New AgwpeAX25Data(data)
            Case AgwpeDataKinds.MonitoringUnproto
                FrameData = New AgwpeMoniUnproto(data)
            Case Else
                FrameData = data
        End Select
    End Sub

    ''' <summary>The text of bytes up to the first NUL.</summary>
    Friend Shared Function AsciiText(ByVal bytes As Byte(), ByVal start As Integer, ByVal count As Integer) As String
        Return Encoding.ASCII.GetString(bytes, start, count).Split(ChrW(0))(0)
    End Function
End Class

''' <summary>An answer that the engine sends as text: ToString gives that text.</summary>
Public MustInherit Class AgwpeTextData
    Private ReadOnly text As String

    Protected Sub New(ByVal data As Byte())
        text = AgwpeEventArgs.AsciiText(data, 0, data.Length)
    End Sub

    Public Overrides Function ToString() As String
        Return text
    End Function
End Class

''' <summary>The engine's ports, as "count;port 1;port 2;...".</summary>
Public Class AgwpePortInfo
    Inherits AgwpeTextData

    Friend Sub New(ByVal data As Byte())
        MyBase.New(data)
    End Sub
End Class

''' <summary>A radio port's settings, from the 12 bytes of the engine's answer.</summary>
Public Class AgwpePortCapability
    Private ReadOnly data As Byte()

    Friend Sub New(ByVal data As Byte())
        Me.data = data
    End Sub

    Public Overrides Function ToString() As String
        Return String.Format("Baud rate: {0};Traffic level: {1};TX delay: {2};TX tail: {3};Persist: {4};" &
            "Slot time: {5};Max frame: {6};Active connections: {7};Bytes received in 2 minutes: {8}",
            data(0), data(1), data(2), data(3), data(4), data(5), data(6), data(7), BitConverter.ToUInt32(data, 8))
    End Function
End Class

''' <summary>The engine's version, as "major.minor".</summary>
Public Class AgwpeVersion
    Private ReadOnly data As Byte()

    Friend Sub New(ByVal data As Byte())
        Me.data = data
    End Sub

    Public Overrides Function ToString() As String
        Return BitConverter.ToUInt16(data, 0) & "." & BitConverter.ToUInt16(data, 4)
    End Function
End Class

''' <summary>A station heard on the radio port; Station is empty when the engine heard none.</summary>
Public Class AgwpeStationsHeard
    Inherits AgwpeTextData

    Public ReadOnly Property Station As String

    Friend Sub New(ByVal station As String, ByVal data As Byte())
        MyBase.New(data)
        Me.Station = station
    End Sub
End Class

''' <summary>One of our own frames that the engine sent, as its monitor text.</summary>
Public Class AgwpeAX25Data
    Inherits AgwpeTextData

    Friend Sub New(ByVal data As Byte())
        MyBase.New(data)
    End Sub
End Class

''' <summary>
''' A monitored frame. The engine sends " 1:Fm CALL To CALL &lt;...&gt;[time]" + CR + info + CR +
''' NUL: AX25Header is that first line without the leading blank, AX25Data the info's bytes.
''' </summary>
Public MustInherit Class AgwpeMonitoredFrame
    Public ReadOnly Property AX25Header As String
    Public ReadOnly Property AX25Data As Byte()

    Protected Sub New(ByVal data As Byte())
        Dim lineEnd As Integer = Array.IndexOf(data, CByte(13))
        AX25Header = Encoding.ASCII.GetString(data, 0, lineEnd).TrimStart()
        Dim infoEnd As Integer = data.Length
        While infoEnd > lineEnd + 1 AndAlso (data(infoEnd - 1) = 0 OrElse data(infoEnd - 1) = 13)
            infoEnd -= 1
        End While
        AX25Data = New Byte(infoEnd - lineEnd - 2) {}
        Array.Copy(data, lineEnd + 1, AX25Data, 0, AX25Data.Length)
    End Sub
End Class

''' <summary>A monitored information frame of a connection ('I').</summary>
Public Class AgwpeMoniConnInfo
    Inherits AgwpeMonitoredFrame

    Friend Sub New(ByVal data As Byte())
        MyBase.New(data)
    End Sub
End Class

''' <summary>A monitored unproto (UI) frame ('U').</summary>
Public Class AgwpeMoniUnproto
    Inherits AgwpeMonitoredFrame

    Friend Sub New(ByVal data As Byte())
        MyBase.New(data)
    End Sub
End Class
