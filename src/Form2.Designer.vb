<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.bhelpalpha = New System.Windows.Forms.Button
        Me.bhelpn = New System.Windows.Forms.Button
        Me.bhelpks = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rbks4 = New System.Windows.Forms.RadioButton
        Me.rbn4 = New System.Windows.Forms.RadioButton
        Me.txtalpha4 = New System.Windows.Forms.TextBox
        Me.txtn4 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtls4 = New System.Windows.Forms.TextBox
        Me.txtk4 = New System.Windows.Forms.TextBox
        Me.txtL4 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rbks2 = New System.Windows.Forms.RadioButton
        Me.rbn2 = New System.Windows.Forms.RadioButton
        Me.txtalpha2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtn2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtls2 = New System.Windows.Forms.TextBox
        Me.txtk2 = New System.Windows.Forms.TextBox
        Me.txtL2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbks3 = New System.Windows.Forms.RadioButton
        Me.rbn3 = New System.Windows.Forms.RadioButton
        Me.txtalpha3 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtn3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtls3 = New System.Windows.Forms.TextBox
        Me.txtk3 = New System.Windows.Forms.TextBox
        Me.txtL3 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbks1 = New System.Windows.Forms.RadioButton
        Me.rbn1 = New System.Windows.Forms.RadioButton
        Me.txtalpha1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtn1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtls1 = New System.Windows.Forms.TextBox
        Me.txtk1 = New System.Windows.Forms.TextBox
        Me.txtL1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbox1 = New System.Windows.Forms.ComboBox
        Me.rbks0 = New System.Windows.Forms.RadioButton
        Me.rbn0 = New System.Windows.Forms.RadioButton
        Me.txtalpha0 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtn0 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtlm = New System.Windows.Forms.TextBox
        Me.txtk0 = New System.Windows.Forms.TextBox
        Me.txtL0 = New System.Windows.Forms.TextBox
        Me.bresultados = New System.Windows.Forms.Button
        Me.bvisualizar = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'bhelpalpha
        '
        Me.bhelpalpha.Location = New System.Drawing.Point(438, 218)
        Me.bhelpalpha.Name = "bhelpalpha"
        Me.bhelpalpha.Size = New System.Drawing.Size(26, 23)
        Me.bhelpalpha.TabIndex = 199
        Me.bhelpalpha.Text = "?"
        Me.bhelpalpha.UseVisualStyleBackColor = True
        '
        'bhelpn
        '
        Me.bhelpn.Location = New System.Drawing.Point(438, 194)
        Me.bhelpn.Name = "bhelpn"
        Me.bhelpn.Size = New System.Drawing.Size(26, 23)
        Me.bhelpn.TabIndex = 198
        Me.bhelpn.Text = "?"
        Me.bhelpn.UseVisualStyleBackColor = True
        '
        'bhelpks
        '
        Me.bhelpks.Location = New System.Drawing.Point(438, 170)
        Me.bhelpks.Name = "bhelpks"
        Me.bhelpks.Size = New System.Drawing.Size(26, 23)
        Me.bhelpks.TabIndex = 197
        Me.bhelpks.Text = "?"
        Me.bhelpks.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(489, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 196
        Me.Label4.Text = "k = Talud"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbks4)
        Me.GroupBox5.Controls.Add(Me.rbn4)
        Me.GroupBox5.Controls.Add(Me.txtalpha4)
        Me.GroupBox5.Controls.Add(Me.txtn4)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtls4)
        Me.GroupBox5.Controls.Add(Me.txtk4)
        Me.GroupBox5.Controls.Add(Me.txtL4)
        Me.GroupBox5.Location = New System.Drawing.Point(798, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(181, 153)
        Me.GroupBox5.TabIndex = 195
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Berma derecha segundo nivel"
        '
        'rbks4
        '
        Me.rbks4.AutoSize = True
        Me.rbks4.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbks4.Location = New System.Drawing.Point(45, 97)
        Me.rbks4.Name = "rbks4"
        Me.rbks4.Size = New System.Drawing.Size(45, 19)
        Me.rbks4.TabIndex = 156
        Me.rbks4.TabStop = True
        Me.rbks4.Text = "ks4"
        Me.rbks4.UseVisualStyleBackColor = True
        '
        'rbn4
        '
        Me.rbn4.AutoSize = True
        Me.rbn4.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbn4.Location = New System.Drawing.Point(8, 97)
        Me.rbn4.Name = "rbn4"
        Me.rbn4.Size = New System.Drawing.Size(39, 19)
        Me.rbn4.TabIndex = 155
        Me.rbn4.TabStop = True
        Me.rbn4.Text = "n4"
        Me.rbn4.UseVisualStyleBackColor = True
        '
        'txtalpha4
        '
        Me.txtalpha4.Location = New System.Drawing.Point(97, 120)
        Me.txtalpha4.Name = "txtalpha4"
        Me.txtalpha4.Size = New System.Drawing.Size(59, 20)
        Me.txtalpha4.TabIndex = 152
        Me.txtalpha4.Text = "1"
        '
        'txtn4
        '
        Me.txtn4.Location = New System.Drawing.Point(97, 95)
        Me.txtn4.Name = "txtn4"
        Me.txtn4.Size = New System.Drawing.Size(59, 20)
        Me.txtn4.TabIndex = 148
        Me.txtn4.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(67, 123)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 15)
        Me.Label23.TabIndex = 151
        Me.Label23.Text = "α4"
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
        Me.GroupBox4.Controls.Add(Me.rbks2)
        Me.GroupBox4.Controls.Add(Me.rbn2)
        Me.GroupBox4.Controls.Add(Me.txtalpha2)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.txtn2)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.txtls2)
        Me.GroupBox4.Controls.Add(Me.txtk2)
        Me.GroupBox4.Controls.Add(Me.txtL2)
        Me.GroupBox4.Location = New System.Drawing.Point(611, 9)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 153)
        Me.GroupBox4.TabIndex = 194
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Berma derecha primer nivel"
        '
        'rbks2
        '
        Me.rbks2.AutoSize = True
        Me.rbks2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbks2.Location = New System.Drawing.Point(49, 97)
        Me.rbks2.Name = "rbks2"
        Me.rbks2.Size = New System.Drawing.Size(45, 19)
        Me.rbks2.TabIndex = 154
        Me.rbks2.TabStop = True
        Me.rbks2.Text = "ks2"
        Me.rbks2.UseVisualStyleBackColor = True
        '
        'rbn2
        '
        Me.rbn2.AutoSize = True
        Me.rbn2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbn2.Location = New System.Drawing.Point(12, 97)
        Me.rbn2.Name = "rbn2"
        Me.rbn2.Size = New System.Drawing.Size(39, 19)
        Me.rbn2.TabIndex = 153
        Me.rbn2.TabStop = True
        Me.rbn2.Text = "n2"
        Me.rbn2.UseVisualStyleBackColor = True
        '
        'txtalpha2
        '
        Me.txtalpha2.Location = New System.Drawing.Point(100, 121)
        Me.txtalpha2.Name = "txtalpha2"
        Me.txtalpha2.Size = New System.Drawing.Size(59, 20)
        Me.txtalpha2.TabIndex = 150
        Me.txtalpha2.Text = "1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(70, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 15)
        Me.Label24.TabIndex = 149
        Me.Label24.Text = "α2"
        '
        'txtn2
        '
        Me.txtn2.Location = New System.Drawing.Point(100, 96)
        Me.txtn2.Name = "txtn2"
        Me.txtn2.Size = New System.Drawing.Size(59, 20)
        Me.txtn2.TabIndex = 141
        Me.txtn2.Text = "0"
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
        Me.GroupBox2.Controls.Add(Me.rbks3)
        Me.GroupBox2.Controls.Add(Me.rbn3)
        Me.GroupBox2.Controls.Add(Me.txtalpha3)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtn3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtls3)
        Me.GroupBox2.Controls.Add(Me.txtk3)
        Me.GroupBox2.Controls.Add(Me.txtL3)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(179, 151)
        Me.GroupBox2.TabIndex = 193
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Berma izquierda segundo nivel"
        '
        'rbks3
        '
        Me.rbks3.AutoSize = True
        Me.rbks3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbks3.Location = New System.Drawing.Point(49, 97)
        Me.rbks3.Name = "rbks3"
        Me.rbks3.Size = New System.Drawing.Size(45, 19)
        Me.rbks3.TabIndex = 132
        Me.rbks3.Text = "ks3"
        Me.rbks3.UseVisualStyleBackColor = True
        '
        'rbn3
        '
        Me.rbn3.AutoSize = True
        Me.rbn3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbn3.Location = New System.Drawing.Point(12, 97)
        Me.rbn3.Name = "rbn3"
        Me.rbn3.Size = New System.Drawing.Size(39, 19)
        Me.rbn3.TabIndex = 131
        Me.rbn3.Text = "n3"
        Me.rbn3.UseVisualStyleBackColor = True
        '
        'txtalpha3
        '
        Me.txtalpha3.Location = New System.Drawing.Point(100, 121)
        Me.txtalpha3.Name = "txtalpha3"
        Me.txtalpha3.Size = New System.Drawing.Size(59, 20)
        Me.txtalpha3.TabIndex = 128
        Me.txtalpha3.Text = "1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(70, 123)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 15)
        Me.Label21.TabIndex = 127
        Me.Label21.Text = "α3"
        '
        'txtn3
        '
        Me.txtn3.Location = New System.Drawing.Point(100, 96)
        Me.txtn3.Name = "txtn3"
        Me.txtn3.Size = New System.Drawing.Size(59, 20)
        Me.txtn3.TabIndex = 119
        Me.txtn3.Text = "0"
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
        Me.GroupBox1.Controls.Add(Me.rbks1)
        Me.GroupBox1.Controls.Add(Me.rbn1)
        Me.GroupBox1.Controls.Add(Me.txtalpha1)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtn1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtls1)
        Me.GroupBox1.Controls.Add(Me.txtk1)
        Me.GroupBox1.Controls.Add(Me.txtL1)
        Me.GroupBox1.Location = New System.Drawing.Point(199, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 152)
        Me.GroupBox1.TabIndex = 192
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Berma izquierda primer nivel"
        '
        'rbks1
        '
        Me.rbks1.AutoSize = True
        Me.rbks1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbks1.Location = New System.Drawing.Point(48, 97)
        Me.rbks1.Name = "rbks1"
        Me.rbks1.Size = New System.Drawing.Size(45, 19)
        Me.rbks1.TabIndex = 134
        Me.rbks1.Text = "ks1"
        Me.rbks1.UseVisualStyleBackColor = True
        '
        'rbn1
        '
        Me.rbn1.AutoSize = True
        Me.rbn1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbn1.Location = New System.Drawing.Point(11, 97)
        Me.rbn1.Name = "rbn1"
        Me.rbn1.Size = New System.Drawing.Size(39, 19)
        Me.rbn1.TabIndex = 133
        Me.rbn1.Text = "n1"
        Me.rbn1.UseVisualStyleBackColor = True
        '
        'txtalpha1
        '
        Me.txtalpha1.Location = New System.Drawing.Point(99, 121)
        Me.txtalpha1.Name = "txtalpha1"
        Me.txtalpha1.Size = New System.Drawing.Size(59, 20)
        Me.txtalpha1.TabIndex = 130
        Me.txtalpha1.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(69, 123)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 15)
        Me.Label22.TabIndex = 129
        Me.Label22.Text = "α1"
        '
        'txtn1
        '
        Me.txtn1.Location = New System.Drawing.Point(99, 96)
        Me.txtn1.Name = "txtn1"
        Me.txtn1.Size = New System.Drawing.Size(59, 20)
        Me.txtn1.TabIndex = 126
        Me.txtn1.Text = "0"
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
        Me.Label31.Location = New System.Drawing.Point(11, 222)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(127, 15)
        Me.Label31.TabIndex = 191
        Me.Label31.Text = "L = Ancho de plantilla"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(263, 198)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(152, 15)
        Me.Label30.TabIndex = 190
        Me.Label30.Text = "n = Rugosidad de Manning"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(263, 222)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(171, 15)
        Me.Label29.TabIndex = 189
        Me.Label29.Text = "α = Coeficiente de Coriolis"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(263, 174)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(141, 15)
        Me.Label28.TabIndex = 188
        Me.Label28.Text = "ks = Rugosidad absoluta"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(11, 198)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(209, 15)
        Me.Label27.TabIndex = 187
        Me.Label27.Text = "ls = Longitud o nivel de sumergencia"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(11, 174)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(234, 15)
        Me.Label26.TabIndex = 186
        Me.Label26.Text = "lm = Longitud o nivel de desbordamiento"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cbox1)
        Me.GroupBox3.Controls.Add(Me.rbks0)
        Me.GroupBox3.Controls.Add(Me.rbn0)
        Me.GroupBox3.Controls.Add(Me.txtalpha0)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.txtn0)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtlm)
        Me.GroupBox3.Controls.Add(Me.txtk0)
        Me.GroupBox3.Controls.Add(Me.txtL0)
        Me.GroupBox3.Location = New System.Drawing.Point(382, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(223, 153)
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
        'rbks0
        '
        Me.rbks0.AutoSize = True
        Me.rbks0.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbks0.Location = New System.Drawing.Point(99, 97)
        Me.rbks0.Name = "rbks0"
        Me.rbks0.Size = New System.Drawing.Size(45, 19)
        Me.rbks0.TabIndex = 70
        Me.rbks0.TabStop = True
        Me.rbks0.Text = "ks0"
        Me.rbks0.UseVisualStyleBackColor = True
        '
        'rbn0
        '
        Me.rbn0.AutoSize = True
        Me.rbn0.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbn0.Location = New System.Drawing.Point(62, 97)
        Me.rbn0.Name = "rbn0"
        Me.rbn0.Size = New System.Drawing.Size(39, 19)
        Me.rbn0.TabIndex = 69
        Me.rbn0.TabStop = True
        Me.rbn0.Text = "n0"
        Me.rbn0.UseVisualStyleBackColor = True
        '
        'txtalpha0
        '
        Me.txtalpha0.Location = New System.Drawing.Point(150, 120)
        Me.txtalpha0.Name = "txtalpha0"
        Me.txtalpha0.Size = New System.Drawing.Size(59, 20)
        Me.txtalpha0.TabIndex = 66
        Me.txtalpha0.Text = "1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(120, 123)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 15)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "α0"
        '
        'txtn0
        '
        Me.txtn0.Location = New System.Drawing.Point(150, 95)
        Me.txtn0.Name = "txtn0"
        Me.txtn0.Size = New System.Drawing.Size(59, 20)
        Me.txtn0.TabIndex = 68
        Me.txtn0.Text = "0"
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
        Me.txtlm.Location = New System.Drawing.Point(150, 70)
        Me.txtlm.Name = "txtlm"
        Me.txtlm.Size = New System.Drawing.Size(59, 20)
        Me.txtlm.TabIndex = 63
        Me.txtlm.Text = "0"
        '
        'txtk0
        '
        Me.txtk0.Location = New System.Drawing.Point(150, 45)
        Me.txtk0.Name = "txtk0"
        Me.txtk0.Size = New System.Drawing.Size(59, 20)
        Me.txtk0.TabIndex = 62
        Me.txtk0.Text = "0"
        '
        'txtL0
        '
        Me.txtL0.Location = New System.Drawing.Point(55, 45)
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(59, 20)
        Me.txtL0.TabIndex = 61
        Me.txtL0.Text = "0"
        '
        'bresultados
        '
        Me.bresultados.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bresultados.Image = My.Resources.Resources.Flujo
        Me.bresultados.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bresultados.Location = New System.Drawing.Point(860, 174)
        Me.bresultados.Name = "bresultados"
        Me.bresultados.Size = New System.Drawing.Size(119, 63)
        Me.bresultados.TabIndex = 185
        Me.bresultados.Text = "Resultados"
        Me.bresultados.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bresultados.UseVisualStyleBackColor = True
        '
        'bvisualizar
        '
        Me.bvisualizar.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bvisualizar.Image = My.Resources.Resources.visualizar
        Me.bvisualizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bvisualizar.Location = New System.Drawing.Point(735, 174)
        Me.bvisualizar.Name = "bvisualizar"
        Me.bvisualizar.Size = New System.Drawing.Size(119, 63)
        Me.bvisualizar.TabIndex = 169
        Me.bvisualizar.Text = "Generar Geometría"
        Me.bvisualizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bvisualizar.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(991, 249)
        Me.Controls.Add(Me.bhelpalpha)
        Me.Controls.Add(Me.bhelpn)
        Me.Controls.Add(Me.bhelpks)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.bresultados)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.bvisualizar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MÉTODO DE BLALOCK Y STURM"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bhelpalpha As System.Windows.Forms.Button
    Friend WithEvents bhelpn As System.Windows.Forms.Button
    Friend WithEvents bhelpks As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rbks4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtalpha4 As System.Windows.Forms.TextBox
    Friend WithEvents txtn4 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtls4 As System.Windows.Forms.TextBox
    Friend WithEvents txtk4 As System.Windows.Forms.TextBox
    Friend WithEvents txtL4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbks2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2 As System.Windows.Forms.RadioButton
    Friend WithEvents txtalpha2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtn2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtls2 As System.Windows.Forms.TextBox
    Friend WithEvents txtk2 As System.Windows.Forms.TextBox
    Friend WithEvents txtL2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbks3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtalpha3 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtn3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtls3 As System.Windows.Forms.TextBox
    Friend WithEvents txtk3 As System.Windows.Forms.TextBox
    Friend WithEvents txtL3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbks1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtalpha1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtn1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtls1 As System.Windows.Forms.TextBox
    Friend WithEvents txtk1 As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents bresultados As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbox1 As System.Windows.Forms.ComboBox
    Friend WithEvents rbks0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtalpha0 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtn0 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtlm As System.Windows.Forms.TextBox
    Friend WithEvents txtk0 As System.Windows.Forms.TextBox
    Friend WithEvents txtL0 As System.Windows.Forms.TextBox
    Friend WithEvents bvisualizar As System.Windows.Forms.Button
End Class
