<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CarbonFiberTheme1 = New IP_Info.CarbonFiberTheme()
        Me.CarbonFiberLabel9 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberButton5 = New IP_Info.CarbonFiberButton()
        Me.CarbonFiberLabel7 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel8 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel6 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel5 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel4 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberButton4 = New IP_Info.CarbonFiberButton()
        Me.CarbonFiberLabel3 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberButton3 = New IP_Info.CarbonFiberButton()
        Me.CarbonFiberLabel2 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberControlButton2 = New IP_Info.CarbonFiberControlButton()
        Me.CarbonFiberControlButton1 = New IP_Info.CarbonFiberControlButton()
        Me.CarbonFiberButton2 = New IP_Info.CarbonFiberButton()
        Me.CarbonFiberTextBox2 = New IP_Info.CarbonFiberTextBox()
        Me.CarbonFiberButton1 = New IP_Info.CarbonFiberButton()
        Me.CarbonFiberTextBox1 = New IP_Info.CarbonFiberTextBox()
        Me.CarbonFiberLabel1 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel10 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel11 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel12 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel13 = New IP_Info.CarbonFiberLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CarbonFiberLabel14 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel15 = New IP_Info.CarbonFiberLabel()
        Me.CarbonFiberLabel16 = New IP_Info.CarbonFiberLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CarbonFiberTheme1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CarbonFiberTheme1
        '
        Me.CarbonFiberTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.CarbonFiberTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.CarbonFiberTheme1.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberTheme1.Controls.Add(Me.LinkLabel1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel16)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel15)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel14)
        Me.CarbonFiberTheme1.Controls.Add(Me.PictureBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel13)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel12)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel10)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel11)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel9)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton5)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel7)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel8)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel6)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel5)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel4)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton4)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton3)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberControlButton1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberTextBox2)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberButton1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberTextBox1)
        Me.CarbonFiberTheme1.Controls.Add(Me.CarbonFiberLabel1)
        Me.CarbonFiberTheme1.Customization = ""
        Me.CarbonFiberTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CarbonFiberTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTheme1.Icon = CType(resources.GetObject("CarbonFiberTheme1.Icon"), System.Drawing.Icon)
        Me.CarbonFiberTheme1.Image = Nothing
        Me.CarbonFiberTheme1.Location = New System.Drawing.Point(0, 0)
        Me.CarbonFiberTheme1.Movable = True
        Me.CarbonFiberTheme1.Name = "CarbonFiberTheme1"
        Me.CarbonFiberTheme1.NoRounding = False
        Me.CarbonFiberTheme1.ShowIcon = False
        Me.CarbonFiberTheme1.Sizable = True
        Me.CarbonFiberTheme1.Size = New System.Drawing.Size(563, 297)
        Me.CarbonFiberTheme1.SmartBounds = True
        Me.CarbonFiberTheme1.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CarbonFiberTheme1.TabIndex = 0
        Me.CarbonFiberTheme1.Text = "IP Info"
        Me.CarbonFiberTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.Transparent = False
        '
        'CarbonFiberLabel9
        '
        Me.CarbonFiberLabel9.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel9.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel9.Customization = ""
        Me.CarbonFiberLabel9.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel9.Image = Nothing
        Me.CarbonFiberLabel9.Location = New System.Drawing.Point(14, 45)
        Me.CarbonFiberLabel9.Name = "CarbonFiberLabel9"
        Me.CarbonFiberLabel9.NoRounding = False
        Me.CarbonFiberLabel9.Size = New System.Drawing.Size(126, 14)
        Me.CarbonFiberLabel9.TabIndex = 17
        Me.CarbonFiberLabel9.Text = "Opciones avanzadas:"
        Me.CarbonFiberLabel9.Transparent = True
        '
        'CarbonFiberButton5
        '
        Me.CarbonFiberButton5.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberButton5.Customization = ""
        Me.CarbonFiberButton5.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton5.Image = Nothing
        Me.CarbonFiberButton5.Location = New System.Drawing.Point(14, 61)
        Me.CarbonFiberButton5.Name = "CarbonFiberButton5"
        Me.CarbonFiberButton5.NoRounding = False
        Me.CarbonFiberButton5.Size = New System.Drawing.Size(160, 24)
        Me.CarbonFiberButton5.TabIndex = 16
        Me.CarbonFiberButton5.Text = "Abrir"
        Me.CarbonFiberButton5.Transparent = False
        '
        'CarbonFiberLabel7
        '
        Me.CarbonFiberLabel7.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel7.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel7.Customization = ""
        Me.CarbonFiberLabel7.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel7.Image = Nothing
        Me.CarbonFiberLabel7.Location = New System.Drawing.Point(46, 231)
        Me.CarbonFiberLabel7.Name = "CarbonFiberLabel7"
        Me.CarbonFiberLabel7.NoRounding = False
        Me.CarbonFiberLabel7.Size = New System.Drawing.Size(128, 14)
        Me.CarbonFiberLabel7.TabIndex = 15
        Me.CarbonFiberLabel7.Text = "Estado del programa:"
        Me.CarbonFiberLabel7.Transparent = True
        '
        'CarbonFiberLabel8
        '
        Me.CarbonFiberLabel8.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel8.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel8.Customization = ""
        Me.CarbonFiberLabel8.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel8.Image = Nothing
        Me.CarbonFiberLabel8.Location = New System.Drawing.Point(86, 247)
        Me.CarbonFiberLabel8.Name = "CarbonFiberLabel8"
        Me.CarbonFiberLabel8.NoRounding = False
        Me.CarbonFiberLabel8.Size = New System.Drawing.Size(49, 14)
        Me.CarbonFiberLabel8.TabIndex = 14
        Me.CarbonFiberLabel8.Text = "Privado"
        Me.CarbonFiberLabel8.Transparent = True
        '
        'CarbonFiberLabel6
        '
        Me.CarbonFiberLabel6.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel6.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel6.Customization = ""
        Me.CarbonFiberLabel6.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel6.Image = Nothing
        Me.CarbonFiberLabel6.Location = New System.Drawing.Point(474, 140)
        Me.CarbonFiberLabel6.Name = "CarbonFiberLabel6"
        Me.CarbonFiberLabel6.NoRounding = False
        Me.CarbonFiberLabel6.Size = New System.Drawing.Size(76, 14)
        Me.CarbonFiberLabel6.TabIndex = 13
        Me.CarbonFiberLabel6.Text = "Versión: 2.0"
        Me.CarbonFiberLabel6.Transparent = True
        '
        'CarbonFiberLabel5
        '
        Me.CarbonFiberLabel5.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel5.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel5.Customization = ""
        Me.CarbonFiberLabel5.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel5.Image = Nothing
        Me.CarbonFiberLabel5.Location = New System.Drawing.Point(480, 159)
        Me.CarbonFiberLabel5.Name = "CarbonFiberLabel5"
        Me.CarbonFiberLabel5.NoRounding = False
        Me.CarbonFiberLabel5.Size = New System.Drawing.Size(65, 14)
        Me.CarbonFiberLabel5.TabIndex = 12
        Me.CarbonFiberLabel5.Text = "BRIVIRA T43M"
        Me.CarbonFiberLabel5.Transparent = True
        '
        'CarbonFiberLabel4
        '
        Me.CarbonFiberLabel4.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel4.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel4.Customization = ""
        Me.CarbonFiberLabel4.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel4.Image = Nothing
        Me.CarbonFiberLabel4.Location = New System.Drawing.Point(498, 91)
        Me.CarbonFiberLabel4.Name = "CarbonFiberLabel4"
        Me.CarbonFiberLabel4.NoRounding = False
        Me.CarbonFiberLabel4.Size = New System.Drawing.Size(31, 14)
        Me.CarbonFiberLabel4.TabIndex = 11
        Me.CarbonFiberLabel4.Text = "TOS"
        Me.CarbonFiberLabel4.Transparent = True
        '
        'CarbonFiberButton4
        '
        Me.CarbonFiberButton4.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberButton4.Customization = ""
        Me.CarbonFiberButton4.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton4.Image = Nothing
        Me.CarbonFiberButton4.Location = New System.Drawing.Point(475, 110)
        Me.CarbonFiberButton4.Name = "CarbonFiberButton4"
        Me.CarbonFiberButton4.NoRounding = False
        Me.CarbonFiberButton4.Size = New System.Drawing.Size(76, 24)
        Me.CarbonFiberButton4.TabIndex = 10
        Me.CarbonFiberButton4.Text = "Leer"
        Me.CarbonFiberButton4.Transparent = False
        '
        'CarbonFiberLabel3
        '
        Me.CarbonFiberLabel3.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel3.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel3.Customization = ""
        Me.CarbonFiberLabel3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel3.Image = Nothing
        Me.CarbonFiberLabel3.Location = New System.Drawing.Point(475, 41)
        Me.CarbonFiberLabel3.Name = "CarbonFiberLabel3"
        Me.CarbonFiberLabel3.NoRounding = False
        Me.CarbonFiberLabel3.Size = New System.Drawing.Size(75, 14)
        Me.CarbonFiberLabel3.TabIndex = 9
        Me.CarbonFiberLabel3.Text = "Informacion"
        Me.CarbonFiberLabel3.Transparent = True
        '
        'CarbonFiberButton3
        '
        Me.CarbonFiberButton3.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberButton3.Customization = ""
        Me.CarbonFiberButton3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton3.Image = Nothing
        Me.CarbonFiberButton3.Location = New System.Drawing.Point(475, 61)
        Me.CarbonFiberButton3.Name = "CarbonFiberButton3"
        Me.CarbonFiberButton3.NoRounding = False
        Me.CarbonFiberButton3.Size = New System.Drawing.Size(76, 24)
        Me.CarbonFiberButton3.TabIndex = 8
        Me.CarbonFiberButton3.Text = "Abrir"
        Me.CarbonFiberButton3.Transparent = False
        '
        'CarbonFiberLabel2
        '
        Me.CarbonFiberLabel2.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel2.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel2.Customization = ""
        Me.CarbonFiberLabel2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel2.Image = Nothing
        Me.CarbonFiberLabel2.Location = New System.Drawing.Point(226, 7)
        Me.CarbonFiberLabel2.Name = "CarbonFiberLabel2"
        Me.CarbonFiberLabel2.NoRounding = False
        Me.CarbonFiberLabel2.Size = New System.Drawing.Size(97, 14)
        Me.CarbonFiberLabel2.TabIndex = 7
        Me.CarbonFiberLabel2.Text = "Made By MiveDor"
        Me.CarbonFiberLabel2.Transparent = True
        '
        'CarbonFiberControlButton2
        '
        Me.CarbonFiberControlButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton2.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberControlButton2.Customization = ""
        Me.CarbonFiberControlButton2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton2.Image = Nothing
        Me.CarbonFiberControlButton2.Location = New System.Drawing.Point(511, 1)
        Me.CarbonFiberControlButton2.Name = "CarbonFiberControlButton2"
        Me.CarbonFiberControlButton2.NoRounding = False
        Me.CarbonFiberControlButton2.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton2.StateClose = False
        Me.CarbonFiberControlButton2.StateMaximize = False
        Me.CarbonFiberControlButton2.StateMinimize = True
        Me.CarbonFiberControlButton2.TabIndex = 6
        Me.CarbonFiberControlButton2.Text = "CarbonFiberControlButton2"
        Me.CarbonFiberControlButton2.Transparent = False
        '
        'CarbonFiberControlButton1
        '
        Me.CarbonFiberControlButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarbonFiberControlButton1.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberControlButton1.Customization = ""
        Me.CarbonFiberControlButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberControlButton1.Image = Nothing
        Me.CarbonFiberControlButton1.Location = New System.Drawing.Point(536, 1)
        Me.CarbonFiberControlButton1.Name = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.NoRounding = False
        Me.CarbonFiberControlButton1.Size = New System.Drawing.Size(26, 20)
        Me.CarbonFiberControlButton1.StateClose = True
        Me.CarbonFiberControlButton1.StateMaximize = False
        Me.CarbonFiberControlButton1.StateMinimize = False
        Me.CarbonFiberControlButton1.TabIndex = 5
        Me.CarbonFiberControlButton1.Text = "CarbonFiberControlButton1"
        Me.CarbonFiberControlButton1.Transparent = False
        '
        'CarbonFiberButton2
        '
        Me.CarbonFiberButton2.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberButton2.Customization = ""
        Me.CarbonFiberButton2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton2.Image = Nothing
        Me.CarbonFiberButton2.Location = New System.Drawing.Point(474, 179)
        Me.CarbonFiberButton2.Name = "CarbonFiberButton2"
        Me.CarbonFiberButton2.NoRounding = False
        Me.CarbonFiberButton2.Size = New System.Drawing.Size(76, 23)
        Me.CarbonFiberButton2.TabIndex = 4
        Me.CarbonFiberButton2.Text = "Mas Info"
        Me.CarbonFiberButton2.Transparent = False
        '
        'CarbonFiberTextBox2
        '
        Me.CarbonFiberTextBox2.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberTextBox2.Customization = ""
        Me.CarbonFiberTextBox2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTextBox2.Image = Nothing
        Me.CarbonFiberTextBox2.Location = New System.Drawing.Point(226, 73)
        Me.CarbonFiberTextBox2.MaxLength = 32767
        Me.CarbonFiberTextBox2.Multiline = True
        Me.CarbonFiberTextBox2.Name = "CarbonFiberTextBox2"
        Me.CarbonFiberTextBox2.NoRounding = False
        Me.CarbonFiberTextBox2.ReadOnly = False
        Me.CarbonFiberTextBox2.Size = New System.Drawing.Size(242, 212)
        Me.CarbonFiberTextBox2.TabIndex = 3
        Me.CarbonFiberTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CarbonFiberTextBox2.Transparent = False
        Me.CarbonFiberTextBox2.UseSystemPasswordChar = False
        '
        'CarbonFiberButton1
        '
        Me.CarbonFiberButton1.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberButton1.Customization = ""
        Me.CarbonFiberButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberButton1.Image = Nothing
        Me.CarbonFiberButton1.Location = New System.Drawing.Point(407, 34)
        Me.CarbonFiberButton1.Name = "CarbonFiberButton1"
        Me.CarbonFiberButton1.NoRounding = False
        Me.CarbonFiberButton1.Size = New System.Drawing.Size(61, 33)
        Me.CarbonFiberButton1.TabIndex = 2
        Me.CarbonFiberButton1.Text = "Coger info"
        Me.CarbonFiberButton1.Transparent = False
        '
        'CarbonFiberTextBox1
        '
        Me.CarbonFiberTextBox1.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberTextBox1.Customization = ""
        Me.CarbonFiberTextBox1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberTextBox1.Image = Nothing
        Me.CarbonFiberTextBox1.Location = New System.Drawing.Point(223, 38)
        Me.CarbonFiberTextBox1.MaxLength = 32767
        Me.CarbonFiberTextBox1.Multiline = False
        Me.CarbonFiberTextBox1.Name = "CarbonFiberTextBox1"
        Me.CarbonFiberTextBox1.NoRounding = False
        Me.CarbonFiberTextBox1.ReadOnly = False
        Me.CarbonFiberTextBox1.Size = New System.Drawing.Size(181, 24)
        Me.CarbonFiberTextBox1.TabIndex = 1
        Me.CarbonFiberTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CarbonFiberTextBox1.Transparent = False
        Me.CarbonFiberTextBox1.UseSystemPasswordChar = False
        '
        'CarbonFiberLabel1
        '
        Me.CarbonFiberLabel1.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel1.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel1.Customization = ""
        Me.CarbonFiberLabel1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel1.Image = Nothing
        Me.CarbonFiberLabel1.Location = New System.Drawing.Point(196, 41)
        Me.CarbonFiberLabel1.Name = "CarbonFiberLabel1"
        Me.CarbonFiberLabel1.NoRounding = False
        Me.CarbonFiberLabel1.Size = New System.Drawing.Size(25, 14)
        Me.CarbonFiberLabel1.TabIndex = 0
        Me.CarbonFiberLabel1.Text = "IP:"
        Me.CarbonFiberLabel1.Transparent = True
        '
        'CarbonFiberLabel10
        '
        Me.CarbonFiberLabel10.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel10.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel10.Customization = ""
        Me.CarbonFiberLabel10.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel10.Image = Nothing
        Me.CarbonFiberLabel10.Location = New System.Drawing.Point(14, 91)
        Me.CarbonFiberLabel10.Name = "CarbonFiberLabel10"
        Me.CarbonFiberLabel10.NoRounding = False
        Me.CarbonFiberLabel10.Size = New System.Drawing.Size(179, 14)
        Me.CarbonFiberLabel10.TabIndex = 19
        Me.CarbonFiberLabel10.Text = "No tiene permiso para publicar"
        Me.CarbonFiberLabel10.Transparent = True
        '
        'CarbonFiberLabel11
        '
        Me.CarbonFiberLabel11.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel11.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel11.Customization = ""
        Me.CarbonFiberLabel11.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel11.Image = Nothing
        Me.CarbonFiberLabel11.Location = New System.Drawing.Point(14, 106)
        Me.CarbonFiberLabel11.Name = "CarbonFiberLabel11"
        Me.CarbonFiberLabel11.NoRounding = False
        Me.CarbonFiberLabel11.Size = New System.Drawing.Size(94, 14)
        Me.CarbonFiberLabel11.TabIndex = 18
        Me.CarbonFiberLabel11.Text = "este programa!"
        Me.CarbonFiberLabel11.Transparent = True
        '
        'CarbonFiberLabel12
        '
        Me.CarbonFiberLabel12.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel12.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel12.Customization = ""
        Me.CarbonFiberLabel12.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel12.Image = Nothing
        Me.CarbonFiberLabel12.Location = New System.Drawing.Point(14, 126)
        Me.CarbonFiberLabel12.Name = "CarbonFiberLabel12"
        Me.CarbonFiberLabel12.NoRounding = False
        Me.CarbonFiberLabel12.Size = New System.Drawing.Size(174, 14)
        Me.CarbonFiberLabel12.TabIndex = 20
        Me.CarbonFiberLabel12.Text = "Si los creadores del programa"
        Me.CarbonFiberLabel12.Transparent = True
        '
        'CarbonFiberLabel13
        '
        Me.CarbonFiberLabel13.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel13.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel13.Customization = ""
        Me.CarbonFiberLabel13.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel13.Image = Nothing
        Me.CarbonFiberLabel13.Location = New System.Drawing.Point(10, 139)
        Me.CarbonFiberLabel13.Name = "CarbonFiberLabel13"
        Me.CarbonFiberLabel13.NoRounding = False
        Me.CarbonFiberLabel13.Size = New System.Drawing.Size(210, 14)
        Me.CarbonFiberLabel13.TabIndex = 21
        Me.CarbonFiberLabel13.Text = "descubren al leaker será sancionado"
        Me.CarbonFiberLabel13.Transparent = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(469, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(83, 53)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'CarbonFiberLabel14
        '
        Me.CarbonFiberLabel14.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel14.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel14.Customization = ""
        Me.CarbonFiberLabel14.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel14.Image = Nothing
        Me.CarbonFiberLabel14.Location = New System.Drawing.Point(478, 261)
        Me.CarbonFiberLabel14.Name = "CarbonFiberLabel14"
        Me.CarbonFiberLabel14.NoRounding = False
        Me.CarbonFiberLabel14.Size = New System.Drawing.Size(65, 14)
        Me.CarbonFiberLabel14.TabIndex = 23
        Me.CarbonFiberLabel14.Text = "BRIVIRA T43M"
        Me.CarbonFiberLabel14.Transparent = True
        '
        'CarbonFiberLabel15
        '
        Me.CarbonFiberLabel15.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel15.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel15.Customization = ""
        Me.CarbonFiberLabel15.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel15.Image = Nothing
        Me.CarbonFiberLabel15.Location = New System.Drawing.Point(9, 179)
        Me.CarbonFiberLabel15.Name = "CarbonFiberLabel15"
        Me.CarbonFiberLabel15.NoRounding = False
        Me.CarbonFiberLabel15.Size = New System.Drawing.Size(217, 14)
        Me.CarbonFiberLabel15.TabIndex = 25
        Me.CarbonFiberLabel15.Text = "Puededar un viztazo a nuestra página"
        Me.CarbonFiberLabel15.Transparent = True
        '
        'CarbonFiberLabel16
        '
        Me.CarbonFiberLabel16.BackColor = System.Drawing.Color.Transparent
        Me.CarbonFiberLabel16.Colors = New IP_Info.Bloom(-1) {}
        Me.CarbonFiberLabel16.Customization = ""
        Me.CarbonFiberLabel16.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.CarbonFiberLabel16.Image = Nothing
        Me.CarbonFiberLabel16.Location = New System.Drawing.Point(9, 194)
        Me.CarbonFiberLabel16.Name = "CarbonFiberLabel16"
        Me.CarbonFiberLabel16.NoRounding = False
        Me.CarbonFiberLabel16.Size = New System.Drawing.Size(45, 14)
        Me.CarbonFiberLabel16.TabIndex = 26
        Me.CarbonFiberLabel16.Text = "oficial:"
        Me.CarbonFiberLabel16.Transparent = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(52, 194)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(31, 13)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "aqui"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(563, 297)
        Me.Controls.Add(Me.CarbonFiberTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IP Info"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.CarbonFiberTheme1.ResumeLayout(False)
        Me.CarbonFiberTheme1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CarbonFiberTheme1 As IP_Info.CarbonFiberTheme
    Friend WithEvents CarbonFiberTextBox2 As IP_Info.CarbonFiberTextBox
    Friend WithEvents CarbonFiberButton1 As IP_Info.CarbonFiberButton
    Friend WithEvents CarbonFiberTextBox1 As IP_Info.CarbonFiberTextBox
    Friend WithEvents CarbonFiberLabel1 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberButton2 As IP_Info.CarbonFiberButton
    Friend WithEvents CarbonFiberControlButton2 As IP_Info.CarbonFiberControlButton
    Friend WithEvents CarbonFiberControlButton1 As IP_Info.CarbonFiberControlButton
    Friend WithEvents CarbonFiberLabel2 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel3 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberButton3 As IP_Info.CarbonFiberButton
    Friend WithEvents CarbonFiberLabel5 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel4 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberButton4 As IP_Info.CarbonFiberButton
    Friend WithEvents CarbonFiberLabel6 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel9 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberButton5 As IP_Info.CarbonFiberButton
    Friend WithEvents CarbonFiberLabel7 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel8 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel13 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel12 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel10 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel11 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel14 As IP_Info.CarbonFiberLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CarbonFiberLabel16 As IP_Info.CarbonFiberLabel
    Friend WithEvents CarbonFiberLabel15 As IP_Info.CarbonFiberLabel

End Class
