<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.bvaloresn = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtn3b = New System.Windows.Forms.TextBox()
        Me.txtn3a = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtn0c = New System.Windows.Forms.TextBox()
        Me.txtn0b = New System.Windows.Forms.TextBox()
        Me.txtn0a = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtn1b = New System.Windows.Forms.TextBox()
        Me.txtn1a = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtn2b = New System.Windows.Forms.TextBox()
        Me.txtn2a = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtn4b = New System.Windows.Forms.TextBox()
        Me.txtn4a = New System.Windows.Forms.TextBox()
        Me.txtNunico = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'bvaloresn
        '
        Me.bvaloresn.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bvaloresn.Location = New System.Drawing.Point(240, 110)
        Me.bvaloresn.Name = "bvaloresn"
        Me.bvaloresn.Size = New System.Drawing.Size(223, 30)
        Me.bvaloresn.TabIndex = 223
        Me.bvaloresn.Text = "Guardar"
        Me.bvaloresn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtn3b)
        Me.GroupBox2.Controls.Add(Me.txtn3a)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(130, 92)
        Me.GroupBox2.TabIndex = 220
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Berma izquierda segundo nivel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 15)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "b"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 15)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "a"
        '
        'txtn3b
        '
        Me.txtn3b.Location = New System.Drawing.Point(42, 66)
        Me.txtn3b.Name = "txtn3b"
        Me.txtn3b.Size = New System.Drawing.Size(59, 20)
        Me.txtn3b.TabIndex = 114
        Me.txtn3b.Text = "0"
        '
        'txtn3a
        '
        Me.txtn3a.Location = New System.Drawing.Point(42, 41)
        Me.txtn3a.Name = "txtn3a"
        Me.txtn3a.Size = New System.Drawing.Size(59, 20)
        Me.txtn3a.TabIndex = 113
        Me.txtn3a.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtn0c)
        Me.GroupBox3.Controls.Add(Me.txtn0b)
        Me.GroupBox3.Controls.Add(Me.txtn0a)
        Me.GroupBox3.Location = New System.Drawing.Point(285, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(130, 92)
        Me.GroupBox3.TabIndex = 218
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Canal central"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 15)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "c"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "b"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 15)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "a"
        '
        'txtn0c
        '
        Me.txtn0c.Location = New System.Drawing.Point(50, 66)
        Me.txtn0c.Name = "txtn0c"
        Me.txtn0c.Size = New System.Drawing.Size(59, 20)
        Me.txtn0c.TabIndex = 143
        Me.txtn0c.Text = "0"
        '
        'txtn0b
        '
        Me.txtn0b.Location = New System.Drawing.Point(50, 41)
        Me.txtn0b.Name = "txtn0b"
        Me.txtn0b.Size = New System.Drawing.Size(59, 20)
        Me.txtn0b.TabIndex = 142
        Me.txtn0b.Text = "0"
        '
        'txtn0a
        '
        Me.txtn0a.Location = New System.Drawing.Point(50, 16)
        Me.txtn0a.Name = "txtn0a"
        Me.txtn0a.Size = New System.Drawing.Size(59, 20)
        Me.txtn0a.TabIndex = 141
        Me.txtn0a.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtn1b)
        Me.GroupBox1.Controls.Add(Me.txtn1a)
        Me.GroupBox1.Location = New System.Drawing.Point(149, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(130, 92)
        Me.GroupBox1.TabIndex = 221
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Berma izquierda primer nivel"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 15)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "b"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 15)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "a"
        '
        'txtn1b
        '
        Me.txtn1b.Location = New System.Drawing.Point(42, 66)
        Me.txtn1b.Name = "txtn1b"
        Me.txtn1b.Size = New System.Drawing.Size(59, 20)
        Me.txtn1b.TabIndex = 114
        Me.txtn1b.Text = "0"
        '
        'txtn1a
        '
        Me.txtn1a.Location = New System.Drawing.Point(42, 41)
        Me.txtn1a.Name = "txtn1a"
        Me.txtn1a.Size = New System.Drawing.Size(59, 20)
        Me.txtn1a.TabIndex = 113
        Me.txtn1a.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtn2b)
        Me.GroupBox4.Controls.Add(Me.txtn2a)
        Me.GroupBox4.Location = New System.Drawing.Point(421, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(130, 92)
        Me.GroupBox4.TabIndex = 222
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Berma derecha primer nivel"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 15)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "b"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 15)
        Me.Label9.TabIndex = 116
        Me.Label9.Text = "a"
        '
        'txtn2b
        '
        Me.txtn2b.Location = New System.Drawing.Point(42, 66)
        Me.txtn2b.Name = "txtn2b"
        Me.txtn2b.Size = New System.Drawing.Size(59, 20)
        Me.txtn2b.TabIndex = 114
        Me.txtn2b.Text = "0"
        '
        'txtn2a
        '
        Me.txtn2a.Location = New System.Drawing.Point(42, 41)
        Me.txtn2a.Name = "txtn2a"
        Me.txtn2a.Size = New System.Drawing.Size(59, 20)
        Me.txtn2a.TabIndex = 113
        Me.txtn2a.Text = "0"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.txtn4b)
        Me.GroupBox5.Controls.Add(Me.txtn4a)
        Me.GroupBox5.Location = New System.Drawing.Point(557, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(130, 92)
        Me.GroupBox5.TabIndex = 223
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Berma derecha segundo nivel"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 15)
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "b"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 15)
        Me.Label11.TabIndex = 116
        Me.Label11.Text = "a"
        '
        'txtn4b
        '
        Me.txtn4b.Location = New System.Drawing.Point(42, 66)
        Me.txtn4b.Name = "txtn4b"
        Me.txtn4b.Size = New System.Drawing.Size(59, 20)
        Me.txtn4b.TabIndex = 114
        Me.txtn4b.Text = "0"
        '
        'txtn4a
        '
        Me.txtn4a.Location = New System.Drawing.Point(42, 41)
        Me.txtn4a.Name = "txtn4a"
        Me.txtn4a.Size = New System.Drawing.Size(59, 20)
        Me.txtn4a.TabIndex = 113
        Me.txtn4a.Text = "0"
        '
        'txtNunico
        '
        Me.txtNunico.Location = New System.Drawing.Point(12, 116)
        Me.txtNunico.Name = "txtNunico"
        Me.txtNunico.Size = New System.Drawing.Size(59, 20)
        Me.txtNunico.TabIndex = 118
        Me.txtNunico.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(77, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 15)
        Me.Label12.TabIndex = 118
        Me.Label12.Text = "Valor único"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(700, 147)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtNunico)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.bvaloresn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(320, 90)
        Me.MaximizeBox = False
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "INGRESAR COEFICIENTES DE RUGOSIDAD N"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bvaloresn As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtn3b As System.Windows.Forms.TextBox
    Friend WithEvents txtn3a As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtn0c As System.Windows.Forms.TextBox
    Friend WithEvents txtn0b As System.Windows.Forms.TextBox
    Friend WithEvents txtn0a As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtn1b As System.Windows.Forms.TextBox
    Friend WithEvents txtn1a As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtn2b As System.Windows.Forms.TextBox
    Friend WithEvents txtn2a As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtn4b As System.Windows.Forms.TextBox
    Friend WithEvents txtn4a As System.Windows.Forms.TextBox
    Friend WithEvents txtNunico As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
