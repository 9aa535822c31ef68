Partial Class Monitor
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Monitor))
        Me.agwpePort1 = New AgwpePort.AgwpePort(Me.components)
        Me.hostTextBox = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.portTextBox = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.portNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_hora = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_distintivo = New System.Windows.Forms.Label()
        Me.Label_lat = New System.Windows.Forms.Label()
        Me.Label_lon = New System.Windows.Forms.Label()
        Me.Label_curso = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_vel = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_alt = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_trama = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_tint = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label_text1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label_volt = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label_hPa = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label_GQ = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label_GS = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label_GN = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label_msg = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.button2 = New System.Windows.Forms.Button()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pictureBox2 = New System.Windows.Forms.PictureBox()
        Me.label9 = New System.Windows.Forms.Label()
        CType(Me.portNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'agwpePort1
        '
        Me.agwpePort1.Host = "127.0.0.1"
        Me.agwpePort1.Port = 8000
        Me.agwpePort1.RadioPort = CType(0, Byte)
        Me.agwpePort1.TimeOut = CType(3000, Long)
        '
        'hostTextBox
        '
        Me.hostTextBox.Enabled = False
        Me.hostTextBox.Location = New System.Drawing.Point(147, 632)
        Me.hostTextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.hostTextBox.Name = "hostTextBox"
        Me.hostTextBox.Size = New System.Drawing.Size(327, 26)
        Me.hostTextBox.TabIndex = 6
        Me.hostTextBox.Text = "127.0.0.1"
        Me.hostTextBox.Visible = False
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 637)
        Me.label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(122, 20)
        Me.label1.TabIndex = 7
        Me.label1.Text = "AGWPE Host:"
        Me.label1.Visible = False
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(502, 637)
        Me.label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(117, 20)
        Me.label2.TabIndex = 8
        Me.label2.Text = "AGWPE Port:"
        Me.label2.Visible = False
        '
        'portTextBox
        '
        Me.portTextBox.Enabled = False
        Me.portTextBox.Location = New System.Drawing.Point(632, 632)
        Me.portTextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.portTextBox.MaxLength = 5
        Me.portTextBox.Name = "portTextBox"
        Me.portTextBox.Size = New System.Drawing.Size(79, 26)
        Me.portTextBox.TabIndex = 9
        Me.portTextBox.Text = "8000"
        Me.portTextBox.Visible = False
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(745, 637)
        Me.label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(99, 20)
        Me.label3.TabIndex = 10
        Me.label3.Text = "Radio Port:"
        Me.label3.Visible = False
        '
        'portNumericUpDown
        '
        Me.portNumericUpDown.Location = New System.Drawing.Point(855, 634)
        Me.portNumericUpDown.Margin = New System.Windows.Forms.Padding(5)
        Me.portNumericUpDown.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.portNumericUpDown.Name = "portNumericUpDown"
        Me.portNumericUpDown.Size = New System.Drawing.Size(70, 26)
        Me.portNumericUpDown.TabIndex = 11
        Me.portNumericUpDown.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(72, 341)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Decodificar"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(4, 369)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(303, 84)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(-3, 39)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Latitud"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(182, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Hora"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(164, 39)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Longitud"
        '
        'Label_hora
        '
        Me.Label_hora.AutoSize = True
        Me.Label_hora.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_hora.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_hora.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_hora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_hora.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_hora.Location = New System.Drawing.Point(226, 5)
        Me.Label_hora.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_hora.Name = "Label_hora"
        Me.Label_hora.Size = New System.Drawing.Size(65, 18)
        Me.Label_hora.TabIndex = 17
        Me.Label_hora.Text = "00:00:00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(-3, 7)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Distintivo"
        '
        'Label_distintivo
        '
        Me.Label_distintivo.AutoSize = True
        Me.Label_distintivo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_distintivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_distintivo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_distintivo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_distintivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_distintivo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_distintivo.Location = New System.Drawing.Point(66, 5)
        Me.Label_distintivo.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_distintivo.Name = "Label_distintivo"
        Me.Label_distintivo.Size = New System.Drawing.Size(49, 18)
        Me.Label_distintivo.TabIndex = 19
        Me.Label_distintivo.Text = "--------"
        '
        'Label_lat
        '
        Me.Label_lat.AutoSize = True
        Me.Label_lat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_lat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_lat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_lat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_lat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_lat.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_lat.Location = New System.Drawing.Point(66, 37)
        Me.Label_lat.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_lat.Name = "Label_lat"
        Me.Label_lat.Size = New System.Drawing.Size(49, 18)
        Me.Label_lat.TabIndex = 21
        Me.Label_lat.Text = "--------"
        '
        'Label_lon
        '
        Me.Label_lon.AutoSize = True
        Me.Label_lon.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_lon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_lon.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_lon.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_lon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_lon.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_lon.Location = New System.Drawing.Point(240, 39)
        Me.Label_lon.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_lon.Name = "Label_lon"
        Me.Label_lon.Size = New System.Drawing.Size(49, 18)
        Me.Label_lon.TabIndex = 22
        Me.Label_lon.Text = "--------"
        '
        'Label_curso
        '
        Me.Label_curso.AutoSize = True
        Me.Label_curso.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_curso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_curso.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_curso.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_curso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_curso.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_curso.Location = New System.Drawing.Point(66, 69)
        Me.Label_curso.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_curso.Name = "Label_curso"
        Me.Label_curso.Size = New System.Drawing.Size(49, 18)
        Me.Label_curso.TabIndex = 24
        Me.Label_curso.Text = "--------"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(-3, 71)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 16)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Curso"
        '
        'Label_vel
        '
        Me.Label_vel.AutoSize = True
        Me.Label_vel.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_vel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_vel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_vel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_vel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_vel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_vel.Location = New System.Drawing.Point(240, 69)
        Me.Label_vel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_vel.Name = "Label_vel"
        Me.Label_vel.Size = New System.Drawing.Size(49, 18)
        Me.Label_vel.TabIndex = 26
        Me.Label_vel.Text = "--------"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(157, 69)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 16)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Velocidad"
        '
        'Label_alt
        '
        Me.Label_alt.AutoSize = True
        Me.Label_alt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_alt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_alt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_alt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_alt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_alt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_alt.Location = New System.Drawing.Point(66, 103)
        Me.Label_alt.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_alt.Name = "Label_alt"
        Me.Label_alt.Size = New System.Drawing.Size(49, 18)
        Me.Label_alt.TabIndex = 28
        Me.Label_alt.Text = "--------"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(-3, 103)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 16)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Altura"
        '
        'Label_trama
        '
        Me.Label_trama.AutoSize = True
        Me.Label_trama.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_trama.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_trama.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_trama.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_trama.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_trama.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_trama.Location = New System.Drawing.Point(240, 103)
        Me.Label_trama.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_trama.Name = "Label_trama"
        Me.Label_trama.Size = New System.Drawing.Size(49, 18)
        Me.Label_trama.TabIndex = 31
        Me.Label_trama.Text = "--------"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(171, 103)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 16)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Trama #"
        '
        'Label_tint
        '
        Me.Label_tint.AutoSize = True
        Me.Label_tint.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_tint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_tint.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_tint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_tint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_tint.Location = New System.Drawing.Point(66, 134)
        Me.Label_tint.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_tint.Name = "Label_tint"
        Me.Label_tint.Size = New System.Drawing.Size(49, 18)
        Me.Label_tint.TabIndex = 33
        Me.Label_tint.Text = "--------"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(-3, 134)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "T-Int ºC"
        '
        'Label_text1
        '
        Me.Label_text1.AutoSize = True
        Me.Label_text1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_text1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_text1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_text1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_text1.Location = New System.Drawing.Point(240, 136)
        Me.Label_text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_text1.Name = "Label_text1"
        Me.Label_text1.Size = New System.Drawing.Size(49, 18)
        Me.Label_text1.TabIndex = 35
        Me.Label_text1.Text = "--------"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(164, 136)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "T-Ext1 ºC"
        '
        'Label_volt
        '
        Me.Label_volt.AutoSize = True
        Me.Label_volt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_volt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_volt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_volt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_volt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_volt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_volt.Location = New System.Drawing.Point(66, 168)
        Me.Label_volt.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_volt.Name = "Label_volt"
        Me.Label_volt.Size = New System.Drawing.Size(49, 18)
        Me.Label_volt.TabIndex = 41
        Me.Label_volt.Text = "--------"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(-3, 170)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 16)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Batt Vcc"
        '
        'Label_hPa
        '
        Me.Label_hPa.AutoSize = True
        Me.Label_hPa.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_hPa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_hPa.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_hPa.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_hPa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_hPa.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_hPa.Location = New System.Drawing.Point(240, 170)
        Me.Label_hPa.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_hPa.Name = "Label_hPa"
        Me.Label_hPa.Size = New System.Drawing.Size(49, 18)
        Me.Label_hPa.TabIndex = 45
        Me.Label_hPa.Text = "--------"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(201, 172)
        Me.Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 16)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "hPa"
        '
        'Label_GQ
        '
        Me.Label_GQ.AutoSize = True
        Me.Label_GQ.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_GQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_GQ.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_GQ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_GQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GQ.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_GQ.Location = New System.Drawing.Point(77, 286)
        Me.Label_GQ.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_GQ.Name = "Label_GQ"
        Me.Label_GQ.Size = New System.Drawing.Size(49, 18)
        Me.Label_GQ.TabIndex = 53
        Me.Label_GQ.Text = "--------"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.Location = New System.Drawing.Point(10, 270)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 16)
        Me.Label30.TabIndex = 52
        Me.Label30.Text = "GPS-Q"
        '
        'Label_GS
        '
        Me.Label_GS.AutoSize = True
        Me.Label_GS.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_GS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_GS.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_GS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_GS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GS.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_GS.Location = New System.Drawing.Point(12, 286)
        Me.Label_GS.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_GS.Name = "Label_GS"
        Me.Label_GS.Size = New System.Drawing.Size(49, 18)
        Me.Label_GS.TabIndex = 51
        Me.Label_GS.Text = "--------"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label32.Location = New System.Drawing.Point(72, 270)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 16)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = "GPS-S"
        '
        'Label_GN
        '
        Me.Label_GN.AutoSize = True
        Me.Label_GN.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_GN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_GN.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_GN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_GN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GN.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_GN.Location = New System.Drawing.Point(137, 286)
        Me.Label_GN.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_GN.Name = "Label_GN"
        Me.Label_GN.Size = New System.Drawing.Size(49, 18)
        Me.Label_GN.TabIndex = 55
        Me.Label_GN.Text = "--------"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label36.Location = New System.Drawing.Point(136, 270)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 16)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "GPS-SAT"
        '
        'Label_msg
        '
        Me.Label_msg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_msg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_msg.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_msg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label_msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_msg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_msg.Location = New System.Drawing.Point(16, 318)
        Me.Label_msg.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label_msg.Name = "Label_msg"
        Me.Label_msg.Size = New System.Drawing.Size(275, 18)
        Me.Label_msg.TabIndex = 56
        Me.Label_msg.Text = "--------"
        Me.Label_msg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Location = New System.Drawing.Point(77, 394)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(140, 26)
        Me.TextBox2.TabIndex = 57
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(25, 369)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(266, 20)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Para Iniciar Ingrese su distintivo"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(22, 575)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(187, 26)
        Me.TextBox3.TabIndex = 59
        Me.TextBox3.Visible = False
        '
        'button2
        '
        Me.button2.Location = New System.Drawing.Point(240, 546)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(184, 55)
        Me.button2.TabIndex = 66
        Me.button2.Text = "button2"
        Me.button2.UseVisualStyleBackColor = True
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.BackColor = System.Drawing.Color.Transparent
        Me.label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label13.Location = New System.Drawing.Point(195, 209)
        Me.label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(40, 16)
        Me.label13.TabIndex = 67
        Me.label13.Text = "Hr %"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.label17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label17.Location = New System.Drawing.Point(240, 207)
        Me.label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(49, 18)
        Me.label17.TabIndex = 68
        Me.label17.Text = "--------"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.BackColor = System.Drawing.Color.Transparent
        Me.label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label19.Location = New System.Drawing.Point(1, 207)
        Me.label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(54, 16)
        Me.label19.TabIndex = 69
        Me.label19.Text = "AEhPa"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.label20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label20.Location = New System.Drawing.Point(66, 207)
        Me.label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(49, 18)
        Me.label20.TabIndex = 70
        Me.label20.Text = "--------"
        '
        'pictureBox1
        '
        Me.pictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox1.Image = CType(resources.GetObject("pictureBox1.Image"), System.Drawing.Image)
        Me.pictureBox1.InitialImage = CType(resources.GetObject("pictureBox1.InitialImage"), System.Drawing.Image)
        Me.pictureBox1.Location = New System.Drawing.Point(240, 228)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBox1.TabIndex = 71
        Me.pictureBox1.TabStop = False
        Me.pictureBox1.Visible = False
        '
        'pictureBox2
        '
        Me.pictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox2.Image = CType(resources.GetObject("pictureBox2.Image"), System.Drawing.Image)
        Me.pictureBox2.InitialImage = CType(resources.GetObject("pictureBox2.InitialImage"), System.Drawing.Image)
        Me.pictureBox2.Location = New System.Drawing.Point(240, 228)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.pictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBox2.TabIndex = 72
        Me.pictureBox2.TabStop = False
        Me.pictureBox2.Visible = False
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.label9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.label9.Location = New System.Drawing.Point(240, 286)
        Me.label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(49, 18)
        Me.label9.TabIndex = 73
        Me.label9.Text = "--------"
        '
        'Monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(321, 453)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.pictureBox2)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.label20)
        Me.Controls.Add(Me.label19)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label_msg)
        Me.Controls.Add(Me.Label_GN)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label_GQ)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label_GS)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label_hPa)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label_volt)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label_text1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label_tint)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label_trama)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label_alt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label_vel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label_curso)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label_lon)
        Me.Controls.Add(Me.Label_lat)
        Me.Controls.Add(Me.Label_distintivo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label_hora)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.portNumericUpDown)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.portTextBox)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.hostTextBox)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MinimumSize = New System.Drawing.Size(330, 475)
        Me.Name = "Monitor"
        Me.Text = "DORRIDEX Proyecto Gavilan - PICHON IV v2.1"
        CType(Me.portNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents agwpePort1 As AgwpePort.AgwpePort
    Private hostTextBox As System.Windows.Forms.TextBox
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private portTextBox As System.Windows.Forms.TextBox
    Private label3 As System.Windows.Forms.Label
    Private portNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_hora As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_distintivo As System.Windows.Forms.Label
    Friend WithEvents Label_lat As System.Windows.Forms.Label
    Friend WithEvents Label_lon As System.Windows.Forms.Label
    Friend WithEvents Label_curso As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_vel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_alt As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_trama As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_tint As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label_text1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label_volt As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label_hPa As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_GQ As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label_GS As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label_GN As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label_msg As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private button2 As System.Windows.Forms.Button
    Friend label13 As System.Windows.Forms.Label
    Friend label17 As System.Windows.Forms.Label
    Friend label19 As System.Windows.Forms.Label
    Friend label20 As System.Windows.Forms.Label
    Private pictureBox1 As System.Windows.Forms.PictureBox
    Private pictureBox2 As System.Windows.Forms.PictureBox
    Friend label9 As System.Windows.Forms.Label
End Class
