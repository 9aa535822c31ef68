' Test helper: feeds direwolf, the stand-in AGWPE engine started by test.sh, a frame as audio
' (gen_packets into UDP port 7355, as stubs/direwolf.conf sets), and pumps the form's messages.

Module Engine
    ''' <summary>
    ''' Sends a frame written as "FROM>TO:info" to direwolf, which monitors it as a 'U' frame.
    ''' </summary>
    Sub Feed(ByVal frame As String)
        Dim wav As String = Path.GetTempFileName()
        Dim start As New ProcessStartInfo("gen_packets", "-r 44100 -o " & wav & " -") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        Using gen As Process = Process.Start(start)
            gen.StandardInput.Write(frame)
            gen.StandardInput.Close()
            gen.StandardOutput.ReadToEnd()
            gen.WaitForExit()
        End Using
        ' A tenth of a second of silence on each side of the samples (after the 44-byte WAV
        ' header) lets the demodulator settle; direwolf reads datagrams of 1024 bytes at most.
        Dim silence(8819) As Byte
        Dim samples As Byte() = File.ReadAllBytes(wav).Skip(44).ToArray()
        File.Delete(wav)
        Dim audio As Byte() = silence.Concat(samples).Concat(silence).ToArray()
        Using udp As New Net.Sockets.Socket(Net.Sockets.AddressFamily.InterNetwork, Net.Sockets.SocketType.Dgram, Net.Sockets.ProtocolType.Udp)
            For i As Integer = 0 To audio.Length - 1 Step 1024
                udp.SendTo(audio, i, Math.Min(1024, audio.Length - i), Net.Sockets.SocketFlags.None,
                    New Net.IPEndPoint(Net.IPAddress.Loopback, 7355))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Pumps the UI thread's messages until the condition holds or the seconds run out.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' The connections that this process holds open to the engine's port 8000.
    ''' </summary>
    Function EngineConnections() As Integer
        Return IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpConnections().Count(
            Function(c) c.RemoteEndPoint.Port = 8000 AndAlso c.State = TcpState.Established)
    End Function
End Module
