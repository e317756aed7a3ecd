<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.bhelpn = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtls4 = New System.Windows.Forms.TextBox()
        Me.txtk4 = New System.Windows.Forms.TextBox()
        Me.txtL4 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtls2 = New System.Windows.Forms.TextBox()
        Me.txtk2 = New System.Windows.Forms.TextBox()
        Me.txtL2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtls3 = New System.Windows.Forms.TextBox()
        Me.txtk3 = New System.Windows.Forms.TextBox()
        Me.txtL3 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtls1 = New System.Windows.Forms.TextBox()
        Me.txtk1 = New System.Windows.Forms.TextBox()
        Me.txtL1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbox1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtlm = New System.Windows.Forms.TextBox()
        Me.txtk0 = New System.Windows.Forms.TextBox()
        Me.txtL0 = New System.Windows.Forms.TextBox()
        Me.lblV = New System.Windows.Forms.Label()
        Me.txtV = New System.Windows.Forms.TextBox()
        Me.lblyn = New System.Windows.Forms.Label()
        Me.txtyn = New System.Windows.Forms.TextBox()
        Me.rbSI = New System.Windows.Forms.RadioButton()
        Me.lblSo = New System.Windows.Forms.Label()
        Me.txtSo = New System.Windows.Forms.TextBox()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.txtQ = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblN = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtNe = New System.Windows.Forms.TextBox()
        Me.bvaloresn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bresultados = New System.Windows.Forms.Button()
        Me.picinicial = New System.Windows.Forms.PictureBox()
        Me.pic34 = New System.Windows.Forms.PictureBox()
        Me.pic24 = New System.Windows.Forms.PictureBox()
        Me.pic14 = New System.Windows.Forms.PictureBox()
        Me.pic32 = New System.Windows.Forms.PictureBox()
        Me.pic22 = New System.Windows.Forms.PictureBox()
        Me.pic30 = New System.Windows.Forms.PictureBox()
        Me.pic20 = New System.Windows.Forms.PictureBox()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.pic31 = New System.Windows.Forms.PictureBox()
        Me.pic21 = New System.Windows.Forms.PictureBox()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.pic33 = New System.Windows.Forms.PictureBox()
        Me.bvisualizar = New System.Windows.Forms.Button()
        Me.pic23 = New System.Windows.Forms.PictureBox()
        Me.pic13 = New System.Windows.Forms.PictureBox()
        Me.pic40 = New System.Windows.Forms.PictureBox()
        Me.pic50 = New System.Windows.Forms.PictureBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblE = New System.Windows.Forms.Label()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.lblP = New System.Windows.Forms.Label()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picinicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bhelpn
        '
        Me.bhelpn.Location = New System.Drawing.Point(170, 411)
        Me.bhelpn.Name = "bhelpn"
        Me.bhelpn.Size = New System.Drawing.Size(26, 23)
        Me.bhelpn.TabIndex = 198
        Me.bhelpn.Text = "?"
        Me.bhelpn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtls4)
        Me.GroupBox5.Controls.Add(Me.txtk4)
        Me.GroupBox5.Controls.Add(Me.txtL4)
        Me.GroupBox5.Location = New System.Drawing.Point(798, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(181, 103)
        Me.GroupBox5.TabIndex = 195
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Berma derecha segundo nivel"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(42, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 15)
        Me.Label14.TabIndex = 147
        Me.Label14.Text = "ls4 (m)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(67, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 15)
        Me.Label15.TabIndex = 146
        Me.Label15.Text = "k4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(45, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 15)
        Me.Label16.TabIndex = 145
        Me.Label16.Text = "L4 (m)"
        '
        'txtls4
        '
        Me.txtls4.Location = New System.Drawing.Point(97, 70)
        Me.txtls4.Name = "txtls4"
        Me.txtls4.Size = New System.Drawing.Size(59, 20)
        Me.txtls4.TabIndex = 144
        Me.txtls4.Text = "0"
        '
        'txtk4
        '
        Me.txtk4.Location = New System.Drawing.Point(97, 45)
        Me.txtk4.Name = "txtk4"
        Me.txtk4.Size = New System.Drawing.Size(59, 20)
        Me.txtk4.TabIndex = 143
        Me.txtk4.Text = "0"
        '
        'txtL4
        '
        Me.txtL4.Location = New System.Drawing.Point(97, 20)
        Me.txtL4.Name = "txtL4"
        Me.txtL4.Size = New System.Drawing.Size(59, 20)
        Me.txtL4.TabIndex = 142
        Me.txtL4.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.txtls2)
        Me.GroupBox4.Controls.Add(Me.txtk2)
        Me.GroupBox4.Controls.Add(Me.txtL2)
        Me.GroupBox4.Location = New System.Drawing.Point(611, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 103)
        Me.GroupBox4.TabIndex = 194
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Berma derecha primer nivel"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(43, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 15)
        Me.Label18.TabIndex = 140
        Me.Label18.Text = "ls2 (m)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(70, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 15)
        Me.Label19.TabIndex = 139
        Me.Label19.Text = "k2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(46, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 15)
        Me.Label20.TabIndex = 138
        Me.Label20.Text = "L2 (m)"
        '
        'txtls2
        '
        Me.txtls2.Location = New System.Drawing.Point(100, 71)
        Me.txtls2.Name = "txtls2"
        Me.txtls2.Size = New System.Drawing.Size(59, 20)
        Me.txtls2.TabIndex = 137
        Me.txtls2.Text = "0"
        '
        'txtk2
        '
        Me.txtk2.Location = New System.Drawing.Point(100, 46)
        Me.txtk2.Name = "txtk2"
        Me.txtk2.Size = New System.Drawing.Size(59, 20)
        Me.txtk2.TabIndex = 136
        Me.txtk2.Text = "0"
        '
        'txtL2
        '
        Me.txtL2.Location = New System.Drawing.Point(100, 21)
        Me.txtL2.Name = "txtL2"
        Me.txtL2.Size = New System.Drawing.Size(59, 20)
        Me.txtL2.TabIndex = 135
        Me.txtL2.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtls3)
        Me.GroupBox2.Controls.Add(Me.txtk3)
        Me.GroupBox2.Controls.Add(Me.txtL3)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 103)
        Me.GroupBox2.TabIndex = 193
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Berma izquierda segundo nivel"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(43, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "ls3 (m)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 15)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "k3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 15)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "L3 (m)"
        '
        'txtls3
        '
        Me.txtls3.Location = New System.Drawing.Point(100, 71)
        Me.txtls3.Name = "txtls3"
        Me.txtls3.Size = New System.Drawing.Size(59, 20)
        Me.txtls3.TabIndex = 115
        Me.txtls3.Text = "0"
        '
        'txtk3
        '
        Me.txtk3.Location = New System.Drawing.Point(100, 46)
        Me.txtk3.Name = "txtk3"
        Me.txtk3.Size = New System.Drawing.Size(59, 20)
        Me.txtk3.TabIndex = 114
        Me.txtk3.Text = "0"
        '
        'txtL3
        '
        Me.txtL3.Location = New System.Drawing.Point(100, 21)
        Me.txtL3.Name = "txtL3"
        Me.txtL3.Size = New System.Drawing.Size(59, 20)
        Me.txtL3.TabIndex = 113
        Me.txtL3.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtls1)
        Me.GroupBox1.Controls.Add(Me.txtk1)
        Me.GroupBox1.Controls.Add(Me.txtL1)
        Me.GroupBox1.Location = New System.Drawing.Point(199, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 103)
        Me.GroupBox1.TabIndex = 192
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Berma izquierda primer nivel"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(42, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 15)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "ls1 (m)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(69, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 15)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "k1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 15)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "L1 (m)"
        '
        'txtls1
        '
        Me.txtls1.Location = New System.Drawing.Point(99, 71)
        Me.txtls1.Name = "txtls1"
        Me.txtls1.Size = New System.Drawing.Size(59, 20)
        Me.txtls1.TabIndex = 122
        Me.txtls1.Text = "0"
        '
        'txtk1
        '
        Me.txtk1.Location = New System.Drawing.Point(99, 46)
        Me.txtk1.Name = "txtk1"
        Me.txtk1.Size = New System.Drawing.Size(59, 20)
        Me.txtk1.TabIndex = 121
        Me.txtk1.Text = "0"
        '
        'txtL1
        '
        Me.txtL1.Location = New System.Drawing.Point(99, 20)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.Size = New System.Drawing.Size(59, 20)
        Me.txtL1.TabIndex = 120
        Me.txtL1.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(11, 487)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(127, 15)
        Me.Label31.TabIndex = 191
        Me.Label31.Text = "L = Ancho de plantilla"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 415)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(152, 15)
        Me.Label30.TabIndex = 190
        Me.Label30.Text = "n = Rugosidad de Manning"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(11, 463)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(209, 15)
        Me.Label27.TabIndex = 187
        Me.Label27.Text = "ls = Longitud o nivel de sumergencia"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(11, 439)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(234, 15)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "lm = Longitud o nivel de desbordamiento"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cbox1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtlm)
        Me.GroupBox3.Controls.Add(Me.txtk0)
        Me.GroupBox3.Controls.Add(Me.txtL0)
        Me.GroupBox3.Location = New System.Drawing.Point(382, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(223, 103)
        Me.GroupBox3.TabIndex = 184
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Canal central"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Tipo"
        '
        'cbox1
        '
        Me.cbox1.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbox1.FormattingEnabled = True
        Me.cbox1.Items.AddRange(New Object() {"Trapecial", "Circular", "Herradura"})
        Me.cbox1.Location = New System.Drawing.Point(55, 18)
        Me.cbox1.Name = "cbox1"
        Me.cbox1.Size = New System.Drawing.Size(154, 22)
        Me.cbox1.TabIndex = 71
        Me.cbox1.Text = "Seleccionar"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(95, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 15)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "lm (m)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(120, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 15)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "k0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 15)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "L0 (m)"
        '
        'txtlm
        '
        Me.txtlm.Location = New System.Drawing.Point(150, 71)
        Me.txtlm.Name = "txtlm"
        Me.txtlm.Size = New System.Drawing.Size(59, 20)
        Me.txtlm.TabIndex = 63
        Me.txtlm.Text = "0"
        '
        'txtk0
        '
        Me.txtk0.Location = New System.Drawing.Point(150, 46)
        Me.txtk0.Name = "txtk0"
        Me.txtk0.Size = New System.Drawing.Size(59, 20)
        Me.txtk0.TabIndex = 62
        Me.txtk0.Text = "0"
        '
        'txtL0
        '
        Me.txtL0.Location = New System.Drawing.Point(55, 46)
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(59, 20)
        Me.txtL0.TabIndex = 61
        Me.txtL0.Text = "0"
        '
        'lblV
        '
        Me.lblV.AutoSize = True
        Me.lblV.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV.Location = New System.Drawing.Point(602, 439)
        Me.lblV.Name = "lblV"
        Me.lblV.Size = New System.Drawing.Size(51, 15)
        Me.lblV.TabIndex = 208
        Me.lblV.Text = "V (m/s)"
        Me.lblV.Visible = False
        '
        'txtV
        '
        Me.txtV.Location = New System.Drawing.Point(659, 437)
        Me.txtV.Name = "txtV"
        Me.txtV.ReadOnly = True
        Me.txtV.Size = New System.Drawing.Size(59, 20)
        Me.txtV.TabIndex = 207
        Me.txtV.Visible = False
        '
        'lblyn
        '
        Me.lblyn.AutoSize = True
        Me.lblyn.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyn.Location = New System.Drawing.Point(478, 491)
        Me.lblyn.Name = "lblyn"
        Me.lblyn.Size = New System.Drawing.Size(45, 15)
        Me.lblyn.TabIndex = 206
        Me.lblyn.Text = "yn (m)"
        Me.lblyn.Visible = False
        '
        'txtyn
        '
        Me.txtyn.Location = New System.Drawing.Point(529, 489)
        Me.txtyn.Name = "txtyn"
        Me.txtyn.ReadOnly = True
        Me.txtyn.Size = New System.Drawing.Size(59, 20)
        Me.txtyn.TabIndex = 205
        Me.txtyn.Visible = False
        '
        'rbSI
        '
        Me.rbSI.AutoSize = True
        Me.rbSI.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSI.Location = New System.Drawing.Point(458, 437)
        Me.rbSI.Name = "rbSI"
        Me.rbSI.Size = New System.Drawing.Size(181, 19)
        Me.rbSI.TabIndex = 203
        Me.rbSI.Text = "Pendiente y gasto conocidos"
        Me.rbSI.UseVisualStyleBackColor = True
        '
        'lblSo
        '
        Me.lblSo.AutoSize = True
        Me.lblSo.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSo.Location = New System.Drawing.Point(503, 465)
        Me.lblSo.Name = "lblSo"
        Me.lblSo.Size = New System.Drawing.Size(20, 15)
        Me.lblSo.TabIndex = 204
        Me.lblSo.Text = "So"
        Me.lblSo.Visible = False
        '
        'txtSo
        '
        Me.txtSo.Location = New System.Drawing.Point(529, 463)
        Me.txtSo.Name = "txtSo"
        Me.txtSo.Size = New System.Drawing.Size(59, 20)
        Me.txtSo.TabIndex = 202
        Me.txtSo.Text = "0"
        Me.txtSo.Visible = False
        '
        'Titulo
        '
        Me.Titulo.AutoSize = True
        Me.Titulo.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.Location = New System.Drawing.Point(455, 412)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(147, 19)
        Me.Titulo.TabIndex = 209
        Me.Titulo.Text = "Flujo Normalizado"
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(464, 439)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(59, 15)
        Me.lblQ.TabIndex = 211
        Me.lblQ.Text = "Q (m3/s)"
        Me.lblQ.Visible = False
        '
        'txtQ
        '
        Me.txtQ.Location = New System.Drawing.Point(529, 437)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.Size = New System.Drawing.Size(59, 20)
        Me.txtQ.TabIndex = 210
        Me.txtQ.Text = "0"
        Me.txtQ.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(291, 412)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(113, 19)
        Me.Label21.TabIndex = 212
        Me.Label21.Text = "Coeficiente Ne"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(296, 439)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(103, 15)
        Me.Label22.TabIndex = 213
        Me.Label22.Text = "Por el método de:"
        '
        'lblN
        '
        Me.lblN.AutoSize = True
        Me.lblN.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN.Location = New System.Drawing.Point(296, 463)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(103, 15)
        Me.lblN.TabIndex = 214
        Me.lblN.Text = "------------------------"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(296, 487)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 15)
        Me.Label23.TabIndex = 216
        Me.Label23.Text = "Ne"
        '
        'txtNe
        '
        Me.txtNe.Location = New System.Drawing.Point(324, 485)
        Me.txtNe.Name = "txtNe"
        Me.txtNe.ReadOnly = True
        Me.txtNe.Size = New System.Drawing.Size(59, 20)
        Me.txtNe.TabIndex = 215
        '
        'bvaloresn
        '
        Me.bvaloresn.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bvaloresn.Location = New System.Drawing.Point(382, 112)
        Me.bvaloresn.Name = "bvaloresn"
        Me.bvaloresn.Size = New System.Drawing.Size(223, 30)
        Me.bvaloresn.TabIndex = 217
        Me.bvaloresn.Text = "Ingresar coeficientes de rugosidad ""n"""
        Me.bvaloresn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(162, 487)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "k = Talud"
        '
        'bresultados
        '
        Me.bresultados.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bresultados.Image = Global.Programa.My.Resources.Resources.raton
        Me.bresultados.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bresultados.Location = New System.Drawing.Point(860, 439)
        Me.bresultados.Name = "bresultados"
        Me.bresultados.Size = New System.Drawing.Size(119, 63)
        Me.bresultados.TabIndex = 185
        Me.bresultados.Text = "Resultados"
        Me.bresultados.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bresultados.UseVisualStyleBackColor = True
        '
        'picinicial
        '
        Me.picinicial.Image = Global.Programa.My.Resources.Resources.Portada01N1
        Me.picinicial.Location = New System.Drawing.Point(14, 143)
        Me.picinicial.Name = "picinicial"
        Me.picinicial.Size = New System.Drawing.Size(965, 264)
        Me.picinicial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picinicial.TabIndex = 183
        Me.picinicial.TabStop = False
        '
        'pic34
        '
        Me.pic34.Image = Global.Programa.My.Resources.Resources.pic34N
        Me.pic34.Location = New System.Drawing.Point(798, 143)
        Me.pic34.Name = "pic34"
        Me.pic34.Size = New System.Drawing.Size(181, 264)
        Me.pic34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic34.TabIndex = 182
        Me.pic34.TabStop = False
        Me.pic34.Visible = False
        '
        'pic24
        '
        Me.pic24.Image = Global.Programa.My.Resources.Resources.pic24N
        Me.pic24.Location = New System.Drawing.Point(798, 143)
        Me.pic24.Name = "pic24"
        Me.pic24.Size = New System.Drawing.Size(181, 264)
        Me.pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic24.TabIndex = 181
        Me.pic24.TabStop = False
        Me.pic24.Visible = False
        '
        'pic14
        '
        Me.pic14.Image = Global.Programa.My.Resources.Resources.pic14N
        Me.pic14.Location = New System.Drawing.Point(798, 143)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(181, 264)
        Me.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic14.TabIndex = 180
        Me.pic14.TabStop = False
        Me.pic14.Visible = False
        '
        'pic32
        '
        Me.pic32.Image = Global.Programa.My.Resources.Resources.pic32N
        Me.pic32.Location = New System.Drawing.Point(617, 143)
        Me.pic32.Name = "pic32"
        Me.pic32.Size = New System.Drawing.Size(181, 264)
        Me.pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic32.TabIndex = 179
        Me.pic32.TabStop = False
        Me.pic32.Visible = False
        '
        'pic22
        '
        Me.pic22.Image = Global.Programa.My.Resources.Resources.pic22N
        Me.pic22.Location = New System.Drawing.Point(617, 143)
        Me.pic22.Name = "pic22"
        Me.pic22.Size = New System.Drawing.Size(181, 264)
        Me.pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic22.TabIndex = 178
        Me.pic22.TabStop = False
        Me.pic22.Visible = False
        '
        'pic30
        '
        Me.pic30.Image = Global.Programa.My.Resources.Resources.pic30N
        Me.pic30.Location = New System.Drawing.Point(376, 143)
        Me.pic30.Name = "pic30"
        Me.pic30.Size = New System.Drawing.Size(241, 264)
        Me.pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic30.TabIndex = 177
        Me.pic30.TabStop = False
        Me.pic30.Visible = False
        '
        'pic20
        '
        Me.pic20.Image = Global.Programa.My.Resources.Resources.pic20N
        Me.pic20.Location = New System.Drawing.Point(376, 143)
        Me.pic20.Name = "pic20"
        Me.pic20.Size = New System.Drawing.Size(241, 264)
        Me.pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic20.TabIndex = 176
        Me.pic20.TabStop = False
        Me.pic20.Visible = False
        '
        'pic12
        '
        Me.pic12.Image = Global.Programa.My.Resources.Resources.pic12N
        Me.pic12.Location = New System.Drawing.Point(617, 143)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(181, 264)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic12.TabIndex = 175
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic10
        '
        Me.pic10.Image = Global.Programa.My.Resources.Resources.pic10N
        Me.pic10.Location = New System.Drawing.Point(376, 143)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(241, 264)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10.TabIndex = 174
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic31
        '
        Me.pic31.Image = Global.Programa.My.Resources.Resources.pic31N
        Me.pic31.Location = New System.Drawing.Point(195, 143)
        Me.pic31.Name = "pic31"
        Me.pic31.Size = New System.Drawing.Size(181, 264)
        Me.pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic31.TabIndex = 173
        Me.pic31.TabStop = False
        Me.pic31.Visible = False
        '
        'pic21
        '
        Me.pic21.Image = Global.Programa.My.Resources.Resources.pic21N
        Me.pic21.Location = New System.Drawing.Point(195, 143)
        Me.pic21.Name = "pic21"
        Me.pic21.Size = New System.Drawing.Size(181, 264)
        Me.pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic21.TabIndex = 172
        Me.pic21.TabStop = False
        Me.pic21.Visible = False
        '
        'pic11
        '
        Me.pic11.Image = Global.Programa.My.Resources.Resources.pic11N
        Me.pic11.Location = New System.Drawing.Point(195, 143)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(181, 264)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic11.TabIndex = 171
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'pic33
        '
        Me.pic33.Image = Global.Programa.My.Resources.Resources.pic33N
        Me.pic33.Location = New System.Drawing.Point(14, 143)
        Me.pic33.Name = "pic33"
        Me.pic33.Size = New System.Drawing.Size(181, 264)
        Me.pic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic33.TabIndex = 170
        Me.pic33.TabStop = False
        Me.pic33.Visible = False
        '
        'bvisualizar
        '
        Me.bvisualizar.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bvisualizar.Image = Global.Programa.My.Resources.Resources.visualizar
        Me.bvisualizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bvisualizar.Location = New System.Drawing.Point(735, 439)
        Me.bvisualizar.Name = "bvisualizar"
        Me.bvisualizar.Size = New System.Drawing.Size(119, 63)
        Me.bvisualizar.TabIndex = 169
        Me.bvisualizar.Text = "Generar Geometría"
        Me.bvisualizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bvisualizar.UseVisualStyleBackColor = True
        '
        'pic23
        '
        Me.pic23.Image = Global.Programa.My.Resources.Resources.pic23N
        Me.pic23.Location = New System.Drawing.Point(14, 143)
        Me.pic23.Name = "pic23"
        Me.pic23.Size = New System.Drawing.Size(181, 264)
        Me.pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic23.TabIndex = 168
        Me.pic23.TabStop = False
        Me.pic23.Visible = False
        '
        'pic13
        '
        Me.pic13.Image = Global.Programa.My.Resources.Resources.pic13N
        Me.pic13.Location = New System.Drawing.Point(14, 143)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(181, 264)
        Me.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic13.TabIndex = 167
        Me.pic13.TabStop = False
        Me.pic13.Visible = False
        '
        'pic40
        '
        Me.pic40.Image = Global.Programa.My.Resources.Resources.pic40N
        Me.pic40.Location = New System.Drawing.Point(376, 143)
        Me.pic40.Name = "pic40"
        Me.pic40.Size = New System.Drawing.Size(241, 264)
        Me.pic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic40.TabIndex = 200
        Me.pic40.TabStop = False
        Me.pic40.Visible = False
        '
        'pic50
        '
        Me.pic50.Image = Global.Programa.My.Resources.Resources.pic50N
        Me.pic50.Location = New System.Drawing.Point(376, 143)
        Me.pic50.Name = "pic50"
        Me.pic50.Size = New System.Drawing.Size(241, 264)
        Me.pic50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic50.TabIndex = 201
        Me.pic50.TabStop = False
        Me.pic50.Visible = False
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(607, 465)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(46, 15)
        Me.lblA.TabIndex = 220
        Me.lblA.Text = "A (m2)"
        Me.lblA.Visible = False
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(659, 463)
        Me.txtA.Name = "txtA"
        Me.txtA.ReadOnly = True
        Me.txtA.Size = New System.Drawing.Size(59, 20)
        Me.txtA.TabIndex = 219
        Me.txtA.Visible = False
        '
        'lblE
        '
        Me.lblE.AutoSize = True
        Me.lblE.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE.Location = New System.Drawing.Point(615, 413)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(38, 15)
        Me.lblE.TabIndex = 224
        Me.lblE.Text = "E (m)"
        Me.lblE.Visible = False
        '
        'txtE
        '
        Me.txtE.Location = New System.Drawing.Point(659, 411)
        Me.txtE.Name = "txtE"
        Me.txtE.ReadOnly = True
        Me.txtE.Size = New System.Drawing.Size(59, 20)
        Me.txtE.TabIndex = 223
        Me.txtE.Visible = False
        '
        'lblP
        '
        Me.lblP.AutoSize = True
        Me.lblP.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP.Location = New System.Drawing.Point(615, 491)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(38, 15)
        Me.lblP.TabIndex = 222
        Me.lblP.Text = "P (m)"
        Me.lblP.Visible = False
        '
        'txtP
        '
        Me.txtP.Location = New System.Drawing.Point(659, 489)
        Me.txtP.Name = "txtP"
        Me.txtP.ReadOnly = True
        Me.txtP.Size = New System.Drawing.Size(59, 20)
        Me.txtP.TabIndex = 221
        Me.txtP.Visible = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(991, 514)
        Me.Controls.Add(Me.lblE)
        Me.Controls.Add(Me.txtE)
        Me.Controls.Add(Me.lblP)
        Me.Controls.Add(Me.txtP)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.bvaloresn)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtNe)
        Me.Controls.Add(Me.lblN)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.rbSI)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.txtQ)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.lblV)
        Me.Controls.Add(Me.txtV)
        Me.Controls.Add(Me.lblyn)
        Me.Controls.Add(Me.txtyn)
        Me.Controls.Add(Me.lblSo)
        Me.Controls.Add(Me.txtSo)
        Me.Controls.Add(Me.bhelpn)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.bresultados)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.picinicial)
        Me.Controls.Add(Me.pic34)
        Me.Controls.Add(Me.pic24)
        Me.Controls.Add(Me.pic14)
        Me.Controls.Add(Me.pic32)
        Me.Controls.Add(Me.pic22)
        Me.Controls.Add(Me.pic30)
        Me.Controls.Add(Me.pic20)
        Me.Controls.Add(Me.pic12)
        Me.Controls.Add(Me.pic10)
        Me.Controls.Add(Me.pic31)
        Me.Controls.Add(Me.pic21)
        Me.Controls.Add(Me.pic11)
        Me.Controls.Add(Me.pic33)
        Me.Controls.Add(Me.bvisualizar)
        Me.Controls.Add(Me.pic23)
        Me.Controls.Add(Me.pic13)
        Me.Controls.Add(Me.pic40)
        Me.Controls.Add(Me.pic50)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COEFICIENTE DE RUGOSIDAD ""N"" EQUIVALENTE"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.picinicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bhelpn As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtls4 As System.Windows.Forms.TextBox
    Friend WithEvents txtk4 As System.Windows.Forms.TextBox
    Friend WithEvents txtL4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtls2 As System.Windows.Forms.TextBox
    Friend WithEvents txtk2 As System.Windows.Forms.TextBox
    Friend WithEvents txtL2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtls3 As System.Windows.Forms.TextBox
    Friend WithEvents txtk3 As System.Windows.Forms.TextBox
    Friend WithEvents txtL3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtls1 As System.Windows.Forms.TextBox
    Friend WithEvents txtk1 As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents bresultados As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtlm As System.Windows.Forms.TextBox
    Friend WithEvents txtk0 As System.Windows.Forms.TextBox
    Friend WithEvents txtL0 As System.Windows.Forms.TextBox
    Friend WithEvents picinicial As System.Windows.Forms.PictureBox
    Friend WithEvents pic34 As System.Windows.Forms.PictureBox
    Friend WithEvents pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic32 As System.Windows.Forms.PictureBox
    Friend WithEvents pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic30 As System.Windows.Forms.PictureBox
    Friend WithEvents pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic31 As System.Windows.Forms.PictureBox
    Friend WithEvents pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic33 As System.Windows.Forms.PictureBox
    Friend WithEvents bvisualizar As System.Windows.Forms.Button
    Friend WithEvents pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic40 As System.Windows.Forms.PictureBox
    Friend WithEvents pic50 As System.Windows.Forms.PictureBox
    Friend WithEvents lblV As System.Windows.Forms.Label
    Friend WithEvents txtV As System.Windows.Forms.TextBox
    Friend WithEvents lblyn As System.Windows.Forms.Label
    Friend WithEvents txtyn As System.Windows.Forms.TextBox
    Friend WithEvents rbSI As System.Windows.Forms.RadioButton
    Friend WithEvents lblSo As System.Windows.Forms.Label
    Friend WithEvents txtSo As System.Windows.Forms.TextBox
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtNe As System.Windows.Forms.TextBox
    Friend WithEvents bvaloresn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents txtE As System.Windows.Forms.TextBox
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents txtP As System.Windows.Forms.TextBox
End Class
