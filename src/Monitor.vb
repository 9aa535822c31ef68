Imports System.Text
Imports AgwpePort

Partial Public Class Monitor
    ''' <summary>
    ''' Holds the altitude in meters from the previous decoded frame. It starts at 0, so the first
    ''' frame's climb rate is its whole altitude divided by 90.
    ''' </summary>
    Dim alturaAnterior As Integer

    Sub New()
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

#Region "AGWPE Port."
    ''' <summary>
    ''' Handle the AgwpePort's FrameReceived event.
    ''' </summary>
    ''' <param name="sender">The source event.</param>
    ''' <param name="e">Event arguments.</param>
    Private Sub agwpePort1_FrameReceived(ByVal sender As Object, ByVal e As AgwpeEventArgs) Handles agwpePort1.FrameReceived
        Select Case e.FrameHeader.DataKind
            Case AgwpeDataKinds.Registration
                ' Response to a 'Send Unproto via Radio Port[] X H<CallTo><Via..>'.
                If CBool(e.FrameData) = True Then
                    rtWrite("Callsign has been registered." & ControlChars.Lf)
                End If
            Case AgwpeDataKinds.PortInformation
                ' Response to a 'Request Channel Information G'.
                rtWrite("Configured Ports: " + CType(e.FrameData, AgwpePortInfo).ToString().Replace(";"c, ControlChars.Lf) + ControlChars.Lf)
            Case AgwpeDataKinds.PortCapability
                ' Response to a 'Request Port Information g'.
                rtWrite(CType(e.FrameData, AgwpePortCapability).ToString().Replace(";"c, ControlChars.Lf) + ControlChars.Lf)
            Case AgwpeDataKinds.RequestVersion
                ' Response to 'Request Version Number R'.
                rtWrite("AGWPE Version: " + CType(e.FrameData, AgwpeVersion).ToString() + ControlChars.Lf)
            Case AgwpeDataKinds.StationsHeard
                ' Response to 'Request Heard Stations on Radio Port[] H'.
                If CType(e.FrameData, AgwpeStationsHeard).Station.Length > 0 Then
                    rtWrite(CType(e.FrameData, AgwpeStationsHeard).ToString() + ControlChars.Lf)
                End If
            Case AgwpeDataKinds.MonitoringConnectedInfo
                ' Response to 'Send Promiscuous mode data Y'.
                rtWrite(CType(e.FrameData, AgwpeMoniConnInfo).AX25Header + ControlChars.Lf _
                + Encoding.ASCII.GetString(CType(e.FrameData, AgwpeMoniConnInfo).AX25Data) + ControlChars.Lf + ControlChars.Lf)
            Case AgwpeDataKinds.MonitoringConnectedData
                ' Response to 'Send Unprotocoled Information Frames or Datagrams M'.
                rtWrite(CType(e.FrameData, AgwpeAX25Data).ToString() + ControlChars.Lf + ControlChars.Lf)
            ' The decoder in rtWrite gets the header text followed by the payload, so the callsign
            ' test depends on where the header places it.
            Case AgwpeDataKinds.MonitoringUnproto
                ' Response to 'Send Unprotocoled Information Frames or Datagrams M'.
                rtWrite(CType(e.FrameData, AgwpeMoniUnproto).AX25Header + ControlChars.Lf _
                + Encoding.ASCII.GetString(CType(e.FrameData, AgwpeMoniUnproto).AX25Data) + ControlChars.Lf + ControlChars.Lf)
            ' These kinds arrive but are ignored.
            Case AgwpeDataKinds.PortStatus
            Case AgwpeDataKinds.AdditionalRadioPort
            Case AgwpeDataKinds.RegisteredCallSigns
        End Select
    End Sub
#End Region

#Region "Cross thread code for TextBox w/AGWPE callback."
    ''' <summary>
    ''' The AGWPE uses tasks to fire its events, so we have to deal with
    ''' calling the TextBox from a different thread to write to it.
    ''' </summary>
    ''' <param name="str">The string to write to the log.</param>
    Private Sub rtWrite(ByVal str As String)
        ' This callback should be in a separate thread, so we invoke this to
        ' write the frame to the TextBox on our UI thread. 
        TextBox1.Invoke(New EventHandler( _
            Sub()
                ' Every frame is shown raw here, whether or not it is decoded below.
                TextBox1.Text = str

                'decodificador del formato APRS

                ' Only a frame with all of the telemetry's separators is decoded; any other frame
                ' of the callsign, such as a status or message frame, is only shown raw.
                If Mid(str, 6, 8) = "ZZ9ZZ-11" AndAlso str Like "*/*[hH]*/*/*/*;*;*;*;*;*;*;*;*;*;*;*;*" Then
                    Dim SeparadorI As Integer
                    Label_distintivo.Text = Mid(str, 6, 8)


                    'hora
                    SeparadorI = InStr(15, str, "/", CompareMethod.Text)   'busco el primer separador
                    Label_hora.Text = Mid(str, SeparadorI + 1, 2) & ":" & Mid(str, SeparadorI + 3, 2) & ":" & Mid(str, SeparadorI + 5, 2)
                    'latitud

                    SeparadorI = InStr(SeparadorI, str, "h", CompareMethod.Text)   'busco el primer separador
                    Dim SeparadorF As Integer
                    SeparadorF = InStr(SeparadorI, str, "/", CompareMethod.Text)   'busco el primer separador
                    Label_lat.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)


                    'longitud

                    SeparadorI = InStr(SeparadorI, str, "/", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = SeparadorI + 9
                    ' Longitude is the 9 characters after the "/" that ends the latitude.
                    Label_lon.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI)


                    'curso y velocidad en nudos
                    SeparadorI = SeparadorF + 1
                    SeparadorF = InStr(SeparadorI, str, "/", CompareMethod.Text)   'busco el primer separador
                    Label_curso.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1) & " G"

                    ' velocidad en Km/h

                    SeparadorI = SeparadorF + 1
                    SeparadorF = InStr(SeparadorI, str, "/", CompareMethod.Text)   'busco el primer separador
                    Dim velocidad As Double
                    ' Val reads the leading number and gives 0 for an empty field. For example, 10
                    ' knots become 18.52.
                    velocidad = Val(Mid(str, SeparadorI, SeparadorF - SeparadorI)) * 1.852
                    Label_vel.Text = velocidad & " Km/h"
                    'altura

                    SeparadorI = SeparadorF + 2
                    SeparadorF = InStr(SeparadorI, str, ";", CompareMethod.Text)   'busco el primer separador
                    Dim altura As Integer
                    ' Int drops the fraction, so 10000 becomes 3048 rather than 3048.0.
                    altura = Int(Val(Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)) * 0.3048)
                    Label_alt.Text = altura & " M"

                    'vertical
                    Dim vert As Integer
                    If altura >= alturaAnterior Then
                        ' Both branches give a value of zero or more, so the label shows only the
                        ' size of the change, never whether it went up or down. For example, 1200
                        ' m then 2100 m gives (2100 - 1200) / 90 = 10 m/s.
                        vert = (altura - alturaAnterior) / 90
                        label9.Text = vert & " m/s"
                    Else
                        vert = (alturaAnterior - altura) / 90
                        label9.Text = vert & " m/s"
                    End If

                    ' This must come after the climb-rate step so the next frame is compared with
                    ' this one.
                    alturaAnterior = altura


                    'N° de trama
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_trama.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)

                    'densidad alimentacion
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Dim densidadSTR As String
                    densidadSTR = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)

                    '29 temp interna
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_tint.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)

                    '32 temp externa
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_text1.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)

                    '33 presion
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_hPa.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)


                    '34 humedad relativa
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    label17.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)


                    'AEhPa
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    label20.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)


                    'tension de bateria
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_volt.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)



                    '24 gps STATUS

                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Dim gpsSTR As String
                    gpsSTR = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)
                    ' Only an exact "0" shows V. Anything else, including an empty field, shows A.
                    If gpsSTR = "0" Then
                        Label_GS.Text = "V"
                    Else
                        Label_GS.Text = "A"
                    End If


                    ''GPS-N
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_GN.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)


                    'GPS-Q
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    SeparadorF = InStr(SeparadorI + 1, str, ";", CompareMethod.Text)   'busco el primer separador
                    Label_GQ.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)

                    ' The supply-density field picks the picture; label9 keeps the climb rate.
                    If densidadSTR = "G" Then
                        pictureBox2.Visible = True
                        pictureBox1.Visible = False
                    Else
                        pictureBox2.Visible = False
                        pictureBox1.Visible = True
                    End If


                    '31
                    SeparadorI = InStr(SeparadorF, str, ";", CompareMethod.Text)   'busco el primer separador
                    ' The length Len - SeparadorI - 1 leaves out the last character of the frame.
                    ' For a 50-character frame with ";" at 40, characters 41 to 49 are shown.
                    SeparadorF = Len(str)
                    Label_msg.Text = Mid(str, SeparadorI + 1, SeparadorF - SeparadorI - 1)
                End If


            End Sub))
    End Sub

    ''' <summary>
    ''' When the form closes, stop the primary port so we don't blow a thread or crash
    ''' when the application shuts down.
    ''' </summary>
    ''' <param name="sender">Event source.</param>
    ''' <param name="e">Event arguments.</param>
    Private Sub Monitor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing
        ' The port is closed on form close so its event thread does not run against a disposed
        ' form.
        agwpePort1.Close()
    End Sub

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim time As String = DateTime.Now.ToString("ddMMyyyy-Hmmss")

        TextBox3.Text = time

        ' TextBox2 is only hidden. Its text is still used in the file name below.
        Label15.Visible = False
        TextBox2.Visible = False

        TextBox1.Visible = True
        If System.IO.Directory.Exists("C:\Pichon") = False Then
            My.Computer.FileSystem.CreateDirectory("C:\Pichon")


        End If
        ' This runs before the start/stop toggle, so a stop click also appends a line. The file
        ' name takes a fresh timestamp on every click, so each click writes to a new file. The "H"
        ' hour is not zero-padded.
        My.Computer.FileSystem.WriteAllText("C:\Pichon\" + TextBox2.Text + "_tramas_" + TextBox3.Text + ".txt", "INICIO:" & vbNewLine, True)
        If Button1.Text = "Decodificar" Then
            Button1.Text = "Detener"
            Try
                agwpePort1.Open(Convert.ToByte(portNumericUpDown.Value), hostTextBox.Text, Convert.ToInt32(portTextBox.Text))

                ' Request all heard stations on the port we want to monitor.
                ' This is the first command that should be given when querying
                ' the network for stations.
                agwpePort1.StationsHeard(Convert.ToByte(portNumericUpDown.Value))

                ' Start monitoring.
                agwpePort1.StartMonitoring()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Else
            Button1.Text = "Decodificar"

            agwpePort1.Close()


        End If

    End Sub

    Private Sub Monitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged


        ' The button appears after five or more characters. Shortening the text later does not
        ' hide it again.
        If Len(TextBox2.Text) > 4 Then
            Button1.Enabled = True
            Button1.Visible = True

        End If

    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click

    End Sub

    Private Sub Label36_Click(sender As Object, e As EventArgs) Handles Label36.Click

    End Sub

    Private Sub Label30_Click(sender As Object, e As EventArgs) Handles Label30.Click

    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs) Handles Label32.Click

    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click

    End Sub

    Private Sub Label29_Click(sender As Object, e As EventArgs) Handles Label29.Click

    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click

    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click

    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Public Sub Label_msgClick(sender As Object, e As EventArgs) Handles Label_msg.Click

    End Sub

    Public Sub TextBox4TextChanged(sender As Object, e As EventArgs)

    End Sub

    Public Sub Label25Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub MonitorLoad(sender As Object, e As EventArgs)

    End Sub

    Private Sub Monitor_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged

    End Sub
End Class
