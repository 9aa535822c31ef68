' The jobs of the Monitor form (../shared/JOBS.md), run through the form as the program joins
' it, against direwolf as the AGWPE engine (started by test.sh).

Public Class MonitorTests
    Implements IDisposable

    Const Sample As String = "/123456h3430.00S/05830.00WO090/010/A=010000;42;G;25.1;-10.2;1013;45;1000;3.7;1;8;1;HOLA"

    Private ReadOnly form As New Monitor()

    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
        Application.DoEvents()
    End Sub

    Private Function Text(ByVal name As String) As String
        Return form.Controls(name).Text
    End Function

    ''' <summary>Types the callsign and clicks "Decodificar", as the user starts decoding.</summary>
    Private Sub StartDecoding()
        form.Controls("TextBox2").Text = "LU1ABC"
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Feeds a frame until TextBox1 shows its info field. direwolf takes a moment after
    ''' connecting before it starts to monitor for the new client, so an early frame may be lost.
    ''' </summary>
    Private Function Receive(ByVal frame As String) As Boolean
        Dim info As String = frame.Substring(frame.IndexOf(":"c) + 1)
        For attempt As Integer = 1 To 3
            Feed(frame)
            If WaitFor(Function() Text("TextBox1").Contains(info), 5) Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub Start_OpensWithPromptAndImagesFromResources()
        Assert.Equal("DORRIDEX Proyecto Gavilan - PICHON IV v2.1", form.Text)
        Assert.Equal("--------", Text("Label_lat"))
        Assert.Equal("00:00:00", Text("Label_hora"))
        Assert.Equal("Para Iniciar Ingrese su distintivo", Text("Label15"))
        Assert.True(form.Controls("TextBox2").Visible)
        For Each name As String In {"pictureBox1", "pictureBox2"}
            Dim picture As PictureBox = CType(form.Controls(name), PictureBox)
            Assert.NotNull(picture.Image)
            Assert.NotNull(picture.InitialImage)
        Next
    End Sub

    <Fact>
    Public Sub Callsign_FiveCharactersShowTheButtonFourDoNot()
        Dim button As Control = form.Controls("Button1")
        form.Controls("TextBox2").Text = "LU1A"
        Assert.False(button.Visible OrElse button.Enabled)
        form.Controls("TextBox2").Text = "LU1AB"
        Assert.True(button.Visible AndAlso button.Enabled)
    End Sub

    <Fact>
    Public Sub Decodificar_LogsOpensThePortAndMonitors()
        StartDecoding()
        Assert.Equal("Detener", Text("Button1"))
        Assert.False(form.Controls("TextBox2").Visible OrElse form.Controls("Label15").Visible)
        Assert.True(form.Controls("TextBox1").Visible)
        Assert.Equal("INICIO:" & vbNewLine, File.ReadAllText("C:\Pichon\LU1ABC_tramas_" & Text("TextBox3") & ".txt"))
        Assert.Equal(1, EngineConnections())
        Assert.True(Receive("N0CALL-1>APRS:>started"))
    End Sub

    <Fact>
    Public Sub Decodificar_WithNoEngineShowsTheConnectionError()
        form.Controls("portTextBox").Text = "1"
        Dim shown As New List(Of String)
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                    shown.Add(dialog.GetType().Name)
                    dialog.Close()
                Next
            End Sub
        closer.Start()
        StartDecoding()
        closer.Stop()
        Assert.Equal({"MessageBoxForm"}, shown)
        Assert.Equal(0, EngineConnections())
    End Sub

    <Fact>
    Public Sub Detener_ClosesThePort()
        StartDecoding()
        Assert.True(Receive("N0CALL-1>APRS:>before"))
        ' A second later, so that the stop click's log file has a name of its own.
        WaitFor(Function() False, 1)
        CType(form.Controls("Button1"), Button).PerformClick()
        Assert.Equal("Decodificar", Text("Button1"))
        Assert.Equal("INICIO:" & vbNewLine, File.ReadAllText("C:\Pichon\LU1ABC_tramas_" & Text("TextBox3") & ".txt"))
        Assert.True(WaitFor(Function() EngineConnections() = 0, 5))
        Feed("N0CALL-1>APRS:>after")
        WaitFor(Function() False, 3)
        Assert.DoesNotContain("after", Text("TextBox1"))
    End Sub

    <Fact>
    Public Sub OtherStation_IsShownRawAndNotDecoded()
        StartDecoding()
        Assert.True(Receive("N0CALL-1>APRS:" & Sample))
        Assert.Matches("^1:Fm N0CALL-1 To APRS <UI pid=F0 Len=87 PF=0 >\[\d\d:\d\d:\d\d\]\n" &
            Regex.Escape(Sample) & "\n\n$", Text("TextBox1"))
        Assert.Equal("--------", Text("Label_distintivo"))
        Assert.Equal("00:00:00", Text("Label_hora"))
    End Sub

    <Fact>
    Public Sub BalloonFrame_FillsTheLabels()
        StartDecoding()
        ' A frame of the balloon without the telemetry's separators is shown raw and decodes nothing.
        Assert.True(Receive("ZZ9ZZ-11>APRS:>Globo en vuelo"))
        Assert.Equal("--------", Text("Label_distintivo"))
        Assert.True(Receive("ZZ9ZZ-11>APRS:" & Sample))
        Dim expected As New Dictionary(Of String, String) From {
            {"Label_distintivo", "ZZ9ZZ-11"}, {"Label_hora", "12:34:56"}, {"Label_lat", "3430.00S"},
            {"Label_lon", "05830.00W"}, {"Label_curso", "090 G"}, {"Label_vel", 18.52 & " Km/h"},
            {"Label_alt", "3048 M"}, {"Label_trama", "42"}, {"label9", "34 m/s"}, {"Label_tint", "25.1"},
            {"Label_text1", "-10.2"}, {"Label_hPa", "1013"}, {"label17", "45"}, {"label20", "1000"},
            {"Label_volt", "3.7"}, {"Label_GS", "A"}, {"Label_GN", "8"}, {"Label_GQ", "1"},
            {"Label_msg", "HOLA" & vbLf}}
        For Each pair In expected
            Assert.Equal(pair.Key & "=" & pair.Value, pair.Key & "=" & Text(pair.Key))
        Next
        Assert.True(form.Controls("pictureBox2").Visible)
        Assert.False(form.Controls("pictureBox1").Visible)

        ' GPS status "0" reads V, a density other than "G" shows the other picture, and the climb
        ' rate is the change from the last altitude over 90 s.
        Assert.True(Receive("ZZ9ZZ-11>APRS:/010203h3431.00S/05831.00WO180/005/A=105000;43;N;20.0;-30.0;500;30;900;3.6;0;4;0;CHAU"))
        Assert.Equal("V", Text("Label_GS"))
        Assert.Equal("32004 M", Text("Label_alt"))
        Assert.Equal("322 m/s", Text("label9"))
        Assert.True(form.Controls("pictureBox1").Visible)
        Assert.False(form.Controls("pictureBox2").Visible)
    End Sub

    <Fact>
    Public Sub ClosingWhileMonitoring_ClosesThePort()
        StartDecoding()
        Assert.True(Receive("N0CALL-1>APRS:>open"))
        form.Close()
        Assert.True(WaitFor(Function() EngineConnections() = 0, 5))
        Feed("N0CALL-1>APRS:>closed")
        WaitFor(Function() False, 2)
    End Sub
End Class
