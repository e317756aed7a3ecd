<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.lblQ = New System.Windows.Forms.Label()
        Me.txtQ = New System.Windows.Forms.TextBox()
        Me.lblQU = New System.Windows.Forms.Label()
        Me.txtQU = New System.Windows.Forms.TextBox()
        Me.lblQL = New System.Windows.Forms.Label()
        Me.txtQL = New System.Windows.Forms.TextBox()
        Me.lblC = New System.Windows.Forms.Label()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.txtalphaN = New System.Windows.Forms.TextBox()
        Me.lblalphaN = New System.Windows.Forms.Label()
        Me.bhelpCyαN = New System.Windows.Forms.Button()
        Me.Table1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDivisiones = New System.Windows.Forms.TextBox()
        Me.bencontraryc = New System.Windows.Forms.Button()
        Me.bgraficar = New System.Windows.Forms.Button()
        Me.bsimular = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblQ
        '
        Me.lblQ.AutoSize = True
        Me.lblQ.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(31, 16)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(59, 15)
        Me.lblQ.TabIndex = 163
        Me.lblQ.Text = "Q (m3/s)"
        '
        'txtQ
        '
        Me.txtQ.Location = New System.Drawing.Point(96, 14)
        Me.txtQ.Name = "txtQ"
        Me.txtQ.Size = New System.Drawing.Size(59, 20)
        Me.txtQ.TabIndex = 160
        Me.txtQ.Text = "0"
        '
        'lblQU
        '
        Me.lblQU.AutoSize = True
        Me.lblQU.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQU.Location = New System.Drawing.Point(23, 329)
        Me.lblQU.Name = "lblQU"
        Me.lblQU.Size = New System.Drawing.Size(67, 15)
        Me.lblQU.TabIndex = 171
        Me.lblQU.Text = "QU (m3/s)"
        '
        'txtQU
        '
        Me.txtQU.Location = New System.Drawing.Point(96, 327)
        Me.txtQU.Name = "txtQU"
        Me.txtQU.ReadOnly = True
        Me.txtQU.Size = New System.Drawing.Size(59, 20)
        Me.txtQU.TabIndex = 170
        '
        'lblQL
        '
        Me.lblQL.AutoSize = True
        Me.lblQL.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQL.Location = New System.Drawing.Point(24, 355)
        Me.lblQL.Name = "lblQL"
        Me.lblQL.Size = New System.Drawing.Size(66, 15)
        Me.lblQL.TabIndex = 173
        Me.lblQL.Text = "QL (m3/s)"
        '
        'txtQL
        '
        Me.txtQL.Location = New System.Drawing.Point(96, 353)
        Me.txtQL.Name = "txtQL"
        Me.txtQL.ReadOnly = True
        Me.txtQL.Size = New System.Drawing.Size(59, 20)
        Me.txtQL.TabIndex = 172
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Location = New System.Drawing.Point(76, 42)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(14, 15)
        Me.lblC.TabIndex = 175
        Me.lblC.Text = "C"
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(96, 40)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(59, 20)
        Me.txtC.TabIndex = 174
        Me.txtC.Text = "0"
        '
        'txtalphaN
        '
        Me.txtalphaN.Location = New System.Drawing.Point(96, 66)
        Me.txtalphaN.Name = "txtalphaN"
        Me.txtalphaN.Size = New System.Drawing.Size(59, 20)
        Me.txtalphaN.TabIndex = 176
        Me.txtalphaN.Text = "0"
        '
        'lblalphaN
        '
        Me.lblalphaN.AutoSize = True
        Me.lblalphaN.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblalphaN.Location = New System.Drawing.Point(67, 68)
        Me.lblalphaN.Name = "lblalphaN"
        Me.lblalphaN.Size = New System.Drawing.Size(23, 15)
        Me.lblalphaN.TabIndex = 177
        Me.lblalphaN.Text = "αN"
        '
        'bhelpCyαN
        '
        Me.bhelpCyαN.Location = New System.Drawing.Point(40, 38)
        Me.bhelpCyαN.Name = "bhelpCyαN"
        Me.bhelpCyαN.Size = New System.Drawing.Size(26, 23)
        Me.bhelpCyαN.TabIndex = 183
        Me.bhelpCyαN.Text = "?"
        Me.bhelpCyαN.UseVisualStyleBackColor = True
        '
        'Table1
        '
        Me.Table1.AllowUserToAddRows = False
        Me.Table1.AllowUserToDeleteRows = False
        Me.Table1.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Table1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Table1.Location = New System.Drawing.Point(183, 16)
        Me.Table1.Name = "Table1"
        Me.Table1.ReadOnly = True
        Me.Table1.Size = New System.Drawing.Size(796, 486)
        Me.Table1.TabIndex = 184
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Divisiones"
        '
        'txtDivisiones
        '
        Me.txtDivisiones.Location = New System.Drawing.Point(96, 92)
        Me.txtDivisiones.Name = "txtDivisiones"
        Me.txtDivisiones.Size = New System.Drawing.Size(59, 20)
        Me.txtDivisiones.TabIndex = 186
        Me.txtDivisiones.Text = "100"
        '
        'bencontraryc
        '
        Me.bencontraryc.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bencontraryc.Image = My.Resources.Resources.Encontrar
        Me.bencontraryc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bencontraryc.Location = New System.Drawing.Point(34, 256)
        Me.bencontraryc.Name = "bencontraryc"
        Me.bencontraryc.Size = New System.Drawing.Size(119, 63)
        Me.bencontraryc.TabIndex = 185
        Me.bencontraryc.Text = "Encontrar  yc´s"
        Me.bencontraryc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bencontraryc.UseVisualStyleBackColor = True
        '
        'bgraficar
        '
        Me.bgraficar.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bgraficar.Image = My.Resources.Resources.Grafica
        Me.bgraficar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bgraficar.Location = New System.Drawing.Point(34, 187)
        Me.bgraficar.Name = "bgraficar"
        Me.bgraficar.Size = New System.Drawing.Size(119, 63)
        Me.bgraficar.TabIndex = 182
        Me.bgraficar.Text = "Graficar"
        Me.bgraficar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bgraficar.UseVisualStyleBackColor = True
        '
        'bsimular
        '
        Me.bsimular.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bsimular.Image = My.Resources.Resources.Correr
        Me.bsimular.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bsimular.Location = New System.Drawing.Point(34, 118)
        Me.bsimular.Name = "bsimular"
        Me.bsimular.Size = New System.Drawing.Size(119, 63)
        Me.bsimular.TabIndex = 166
        Me.bsimular.Text = "Simular"
        Me.bsimular.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bsimular.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(15, 387)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(151, 74)
        Me.RichTextBox1.TabIndex = 213
        Me.RichTextBox1.Text = "Gastos QU (máximo) y QL (mínimo) entre los cuales se puede presentar mas de un t" & _
    "irante crítico."
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(991, 514)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDivisiones)
        Me.Controls.Add(Me.bencontraryc)
        Me.Controls.Add(Me.Table1)
        Me.Controls.Add(Me.bhelpCyαN)
        Me.Controls.Add(Me.bgraficar)
        Me.Controls.Add(Me.lblalphaN)
        Me.Controls.Add(Me.txtalphaN)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.lblQL)
        Me.Controls.Add(Me.txtQL)
        Me.Controls.Add(Me.lblQU)
        Me.Controls.Add(Me.txtQU)
        Me.Controls.Add(Me.bsimular)
        Me.Controls.Add(Me.lblQ)
        Me.Controls.Add(Me.txtQ)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RESULTADOS"
        CType(Me.Table1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents bsimular As System.Windows.Forms.Button
    Friend WithEvents lblQU As System.Windows.Forms.Label
    Friend WithEvents txtQU As System.Windows.Forms.TextBox
    Friend WithEvents lblQL As System.Windows.Forms.Label
    Friend WithEvents txtQL As System.Windows.Forms.TextBox
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents txtalphaN As System.Windows.Forms.TextBox
    Friend WithEvents lblalphaN As System.Windows.Forms.Label
    Friend WithEvents bgraficar As System.Windows.Forms.Button
    Friend WithEvents bhelpCyαN As System.Windows.Forms.Button
    Friend WithEvents Table1 As System.Windows.Forms.DataGridView
    Friend WithEvents bencontraryc As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDivisiones As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
