<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDivisiones = New System.Windows.Forms.TextBox()
        Me.Table1 = New System.Windows.Forms.DataGridView()
        Me.lblQU = New System.Windows.Forms.Label()
        Me.txtKa = New System.Windows.Forms.TextBox()
        Me.lblQ = New System.Windows.Forms.Label()
        Me.txtQ = New System.Windows.Forms.TextBox()
        Me.bhelpCyαN = New System.Windows.Forms.Button()
        Me.lblalphaN = New System.Windows.Forms.Label()
        Me.txtalphaN = New System.Windows.Forms.TextBox()
        Me.lblC = New System.Windows.Forms.Label()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCmax = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.bencontraryc2 = New System.Windows.Forms.Button()
        Me.bgraficar2 = New System.Windows.Forms.Button()
        Me.bsimular2 = New System.Windows.Forms.Button()
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 204
        Me.Label1.Text = "Divisiones"
        'txtDivisiones
        Me.txtDivisiones.Location = New System.Drawing.Point(96, 92)
        Me.txtDivisiones.Name = "txtDivisiones"
        Me.txtDivisiones.Size = New System.Drawing.Size(59, 20)
        Me.txtDivisiones.TabIndex = 203
        Me.txtDivisiones.Text = "100"
        'Table1
        Me.Table1.AllowUserToAddRows = False
        Me.Table1.AllowUserToDeleteRows = False
        Me.Table1.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Table1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Table1.Location = New System.Drawing.Point(183, 16)
        Me.Table1.Name = "Table1"
        Me.Table1.ReadOnly = True
        Me.Table1.Size = New System.Drawing.Size(796, 486)
        Me.Table1.TabIndex = 201
        'lblQU
        Me.lblQU.AutoSize = True
        Me.lblQU.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQU.Location = New System.Drawing.Point(69, 329)
        Me.lblQU.Name = "lblQU"
        Me.lblQU.Size = New System.Drawing.Size(21, 15)
        Me.lblQU.TabIndex = 192
        Me.lblQU.Text = "Ka"
        'txtKa
        Me.txtKa.Location = New System.Drawing.Point(96, 327)
        Me.txtKa.Name = "txtKa"
        Me.txtKa.ReadOnly = True
        Me.txtKa.Size = New System.Drawing.Size(59, 20)
        Me.txtKa.TabIndex = 191
        'lblQ
        Me.lblQ.AutoSize = True
        Me.lblQ.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(31, 16)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(59, 15)
        Me.lblQ.TabIndex = 189
        Me.lblQ.Text = "Q (m3/s)"
        'txtQ
        Me.txtQ.Location = New System.Drawing.Point(96, 14)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.Size = New System.Drawing.Size(59, 20)
        Me.txtQ.TabIndex = 188
        Me.txtQ.Text = "0"
        'bhelpCyαN
        Me.bhelpCyαN.Location = New System.Drawing.Point(40, 38)
        Me.bhelpCyαN.Name = "bhelpCyαN"
        Me.bhelpCyαN.Size = New System.Drawing.Size(26, 23)
        Me.bhelpCyαN.TabIndex = 209
        Me.bhelpCyαN.Text = "?"
        Me.bhelpCyαN.UseVisualStyleBackColor = True
        'lblalphaN
        Me.lblalphaN.AutoSize = True
        Me.lblalphaN.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblalphaN.Location = New System.Drawing.Point(67, 68)
        Me.lblalphaN.Name = "lblalphaN"
        Me.lblalphaN.Size = New System.Drawing.Size(23, 15)
        Me.lblalphaN.TabIndex = 208
        Me.lblalphaN.Text = "αN"
        'txtalphaN
        Me.txtalphaN.Location = New System.Drawing.Point(96, 66)
        Me.txtalphaN.Name = "txtalphaN"
        Me.txtalphaN.Size = New System.Drawing.Size(59, 20)
        Me.txtalphaN.TabIndex = 207
        Me.txtalphaN.Text = "0"
        'lblC
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(76, 42)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(14, 15)
        Me.lblC.TabIndex = 206
        Me.lblC.Text = "C"
        'txtC
        Me.txtC.Location = New System.Drawing.Point(96, 40)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(59, 20)
        Me.txtC.TabIndex = 205
        Me.txtC.Text = "0"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 355)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "Cmax"
        'txtCmax
        Me.txtCmax.Location = New System.Drawing.Point(96, 353)
        Me.txtCmax.Name = "txtCmax"
        Me.txtCmax.ReadOnly = True
        Me.txtCmax.Size = New System.Drawing.Size(59, 20)
        Me.txtCmax.TabIndex = 210
        'RichTextBox1
        Me.RichTextBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(22, 387)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(139, 100)
        Me.RichTextBox1.TabIndex = 212
        Me.RichTextBox1.Text = "Si Ka > Cmax; solo existe un tirante crítico en la sección mas profunda, y si Ka <" & _
    " 1; solo existen tirantes críticos en los niveles superiores."
        'bencontraryc2
        Me.bencontraryc2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bencontraryc2.Image = My.Resources.Resources.Encontrar
        Me.bencontraryc2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bencontraryc2.Location = New System.Drawing.Point(34, 256)
        Me.bencontraryc2.Name = "bencontraryc2"
        Me.bencontraryc2.Size = New System.Drawing.Size(119, 63)
        Me.bencontraryc2.TabIndex = 202
        Me.bencontraryc2.Text = "Encontrar  yc´s"
        Me.bencontraryc2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bencontraryc2.UseVisualStyleBackColor = True
        'bgraficar2
        Me.bgraficar2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bgraficar2.Image = My.Resources.Resources.Grafica
        Me.bgraficar2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bgraficar2.Location = New System.Drawing.Point(34, 187)
        Me.bgraficar2.Name = "bgraficar2"
        Me.bgraficar2.Size = New System.Drawing.Size(119, 63)
        Me.bgraficar2.TabIndex = 199
        Me.bgraficar2.Text = "Graficar"
        Me.bgraficar2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bgraficar2.UseVisualStyleBackColor = True
        'bsimular2
        Me.bsimular2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsimular2.Image = My.Resources.Resources.Correr
        Me.bsimular2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bsimular2.Location = New System.Drawing.Point(34, 118)
        Me.bsimular2.Name = "bsimular2"
        Me.bsimular2.Size = New System.Drawing.Size(119, 63)
        Me.bsimular2.TabIndex = 190
        Me.bsimular2.Text = "Simular"
        Me.bsimular2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bsimular2.UseVisualStyleBackColor = True
        'Form9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(991, 514)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCmax)
        Me.Controls.Add(Me.bhelpCyαN)
        Me.Controls.Add(Me.lblalphaN)
        Me.Controls.Add(Me.txtalphaN)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDivisiones)
        Me.Controls.Add(Me.bencontraryc2)
        Me.Controls.Add(Me.Table1)
        Me.Controls.Add(Me.bgraficar2)
        Me.Controls.Add(Me.lblQU)
        Me.Controls.Add(Me.txtKa)
        Me.Controls.Add(Me.bsimular2)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.txtQ)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RESULTADOS"
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDivisiones As System.Windows.Forms.TextBox
    Friend WithEvents bencontraryc2 As System.Windows.Forms.Button
    Friend WithEvents Table1 As System.Windows.Forms.DataGridView
    Friend WithEvents bgraficar2 As System.Windows.Forms.Button
    Friend WithEvents lblQU As System.Windows.Forms.Label
    Friend WithEvents txtKa As System.Windows.Forms.TextBox
    Friend WithEvents bsimular2 As System.Windows.Forms.Button
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents bhelpCyαN As System.Windows.Forms.Button
    Friend WithEvents lblalphaN As System.Windows.Forms.Label
    Friend WithEvents txtalphaN As System.Windows.Forms.TextBox
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCmax As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
