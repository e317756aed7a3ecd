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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bHortonEinstein = New System.Windows.Forms.Button
        Me.bMuhlhofer = New System.Windows.Forms.Button
        Me.bLotter = New System.Windows.Forms.Button
        Me.bBlalockSturm = New System.Windows.Forms.Button
        Me.bChaudhryBhallamudi = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bHortonEinstein)
        Me.GroupBox1.Controls.Add(Me.bMuhlhofer)
        Me.GroupBox1.Controls.Add(Me.bLotter)
        Me.GroupBox1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 120)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coeficiente de rugosidad n equivalente"
        '
        'bHortonEinstein
        '
        Me.bHortonEinstein.Location = New System.Drawing.Point(15, 22)
        Me.bHortonEinstein.Name = "bHortonEinstein"
        Me.bHortonEinstein.Size = New System.Drawing.Size(270, 26)
        Me.bHortonEinstein.TabIndex = 1
        Me.bHortonEinstein.Text = "Horton y Einstein"
        Me.bHortonEinstein.UseVisualStyleBackColor = True
        '
        'bMuhlhofer
        '
        Me.bMuhlhofer.Location = New System.Drawing.Point(15, 54)
        Me.bMuhlhofer.Name = "bMuhlhofer"
        Me.bMuhlhofer.Size = New System.Drawing.Size(270, 26)
        Me.bMuhlhofer.TabIndex = 2
        Me.bMuhlhofer.Text = "Mûhlhofer"
        Me.bMuhlhofer.UseVisualStyleBackColor = True
        '
        'bLotter
        '
        Me.bLotter.Location = New System.Drawing.Point(15, 86)
        Me.bLotter.Name = "bLotter"
        Me.bLotter.Size = New System.Drawing.Size(270, 26)
        Me.bLotter.TabIndex = 3
        Me.bLotter.Text = "Lotter"
        Me.bLotter.UseVisualStyleBackColor = True
        '
        'bBlalockSturm
        '
        Me.bBlalockSturm.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bBlalockSturm.Location = New System.Drawing.Point(12, 138)
        Me.bBlalockSturm.Name = "bBlalockSturm"
        Me.bBlalockSturm.Size = New System.Drawing.Size(300, 32)
        Me.bBlalockSturm.TabIndex = 4
        Me.bBlalockSturm.Text = "Método de Blalock y Sturm"
        Me.bBlalockSturm.UseVisualStyleBackColor = True
        '
        'bChaudhryBhallamudi
        '
        Me.bChaudhryBhallamudi.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bChaudhryBhallamudi.Location = New System.Drawing.Point(12, 176)
        Me.bChaudhryBhallamudi.Name = "bChaudhryBhallamudi"
        Me.bChaudhryBhallamudi.Size = New System.Drawing.Size(300, 32)
        Me.bChaudhryBhallamudi.TabIndex = 5
        Me.bChaudhryBhallamudi.Text = "Método de Chaudhry y Bhallamudi"
        Me.bChaudhryBhallamudi.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(324, 220)
        Me.Controls.Add(Me.bChaudhryBhallamudi)
        Me.Controls.Add(Me.bBlalockSturm)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SECCIONES COMPUESTAS"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bHortonEinstein As System.Windows.Forms.Button
    Friend WithEvents bMuhlhofer As System.Windows.Forms.Button
    Friend WithEvents bLotter As System.Windows.Forms.Button
    Friend WithEvents bBlalockSturm As System.Windows.Forms.Button
    Friend WithEvents bChaudhryBhallamudi As System.Windows.Forms.Button
End Class
