<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.txtyc2 = New System.Windows.Forms.TextBox()
        Me.txtyc1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtyc4 = New System.Windows.Forms.TextBox()
        Me.txtyc3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIteraciones = New System.Windows.Forms.TextBox()
        Me.txtyc7 = New System.Windows.Forms.TextBox()
        Me.txtyc6 = New System.Windows.Forms.TextBox()
        Me.txtyc5 = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtyc2
        '
        Me.txtyc2.Location = New System.Drawing.Point(17, 64)
        Me.txtyc2.Name = "txtyc2"
        Me.txtyc2.ReadOnly = True
        Me.txtyc2.Size = New System.Drawing.Size(59, 20)
        Me.txtyc2.TabIndex = 186
        '
        'txtyc1
        '
        Me.txtyc1.Location = New System.Drawing.Point(17, 38)
        Me.txtyc1.Name = "txtyc1"
        Me.txtyc1.ReadOnly = True
        Me.txtyc1.Size = New System.Drawing.Size(59, 20)
        Me.txtyc1.TabIndex = 182
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 15)
        Me.Label1.TabIndex = 190
        Me.Label1.Text = "Yc´s (m)"
        '
        'txtyc4
        '
        Me.txtyc4.Location = New System.Drawing.Point(17, 116)
        Me.txtyc4.Name = "txtyc4"
        Me.txtyc4.ReadOnly = True
        Me.txtyc4.Size = New System.Drawing.Size(59, 20)
        Me.txtyc4.TabIndex = 195
        '
        'txtyc3
        '
        Me.txtyc3.Location = New System.Drawing.Point(17, 90)
        Me.txtyc3.Name = "txtyc3"
        Me.txtyc3.ReadOnly = True
        Me.txtyc3.Size = New System.Drawing.Size(59, 20)
        Me.txtyc3.TabIndex = 191
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 15)
        Me.Label3.TabIndex = 199
        Me.Label3.Text = "Iteraciones"
        '
        'txtIteraciones
        '
        Me.txtIteraciones.Location = New System.Drawing.Point(16, 281)
        Me.txtIteraciones.Name = "txtIteraciones"
        Me.txtIteraciones.ReadOnly = True
        Me.txtIteraciones.Size = New System.Drawing.Size(62, 20)
        Me.txtIteraciones.TabIndex = 198
        '
        'txtyc7
        '
        Me.txtyc7.Location = New System.Drawing.Point(17, 194)
        Me.txtyc7.Name = "txtyc7"
        Me.txtyc7.ReadOnly = True
        Me.txtyc7.Size = New System.Drawing.Size(59, 20)
        Me.txtyc7.TabIndex = 204
        '
        'txtyc6
        '
        Me.txtyc6.Location = New System.Drawing.Point(17, 168)
        Me.txtyc6.Name = "txtyc6"
        Me.txtyc6.ReadOnly = True
        Me.txtyc6.Size = New System.Drawing.Size(59, 20)
        Me.txtyc6.TabIndex = 202
        '
        'txtyc5
        '
        Me.txtyc5.Location = New System.Drawing.Point(17, 142)
        Me.txtyc5.Name = "txtyc5"
        Me.txtyc5.ReadOnly = True
        Me.txtyc5.Size = New System.Drawing.Size(59, 20)
        Me.txtyc5.TabIndex = 200
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(17, 321)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(379, 88)
        Me.RichTextBox1.TabIndex = 207
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Grafica1
        Me.PictureBox1.Location = New System.Drawing.Point(96, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 295)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 197
        Me.PictureBox1.TabStop = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(408, 411)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txtyc7)
        Me.Controls.Add(Me.txtyc6)
        Me.Controls.Add(Me.txtyc5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtIteraciones)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtyc4)
        Me.Controls.Add(Me.txtyc3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtyc2)
        Me.Controls.Add(Me.txtyc1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TIRANTES CRÍTICOS"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtyc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtyc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtyc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtyc3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIteraciones As System.Windows.Forms.TextBox
    Friend WithEvents txtyc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtyc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtyc5 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
