<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.ChartCyB = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.lblQU = New System.Windows.Forms.Label()
        Me.txtKa = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCmax = New System.Windows.Forms.TextBox()
        CType(Me.ChartCyB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartCyB
        '
        Me.ChartCyB.BackColor = System.Drawing.Color.Transparent
        Me.ChartCyB.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea3.AxisX.MinorGrid.Enabled = True
        ChartArea3.AxisX.MinorTickMark.Enabled = True
        ChartArea3.AxisX.Title = "y (m)"
        ChartArea3.AxisX.TitleFont = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.MinorTickMark.Enabled = True
        ChartArea3.AxisY.TitleFont = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.Name = "ChartArea1"
        Me.ChartCyB.ChartAreas.Add(ChartArea3)
        Me.ChartCyB.Cursor = System.Windows.Forms.Cursors.Cross
        Legend3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend3.IsTextAutoFit = False
        Legend3.Name = "Legend1"
        Legend3.Title = "Propiedades"
        Me.ChartCyB.Legends.Add(Legend3)
        Me.ChartCyB.Location = New System.Drawing.Point(12, 12)
        Me.ChartCyB.Name = "ChartCyB"
        Series5.BorderColor = System.Drawing.Color.Transparent
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.Green
        Series5.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series5.Legend = "Legend1"
        Series5.Name = "C"
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.Red
        Series6.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series6.Legend = "Legend1"
        Series6.Name = "Ka"
        Me.ChartCyB.Series.Add(Series5)
        Me.ChartCyB.Series.Add(Series6)
        Me.ChartCyB.Size = New System.Drawing.Size(750, 387)
        Me.ChartCyB.TabIndex = 1
        Me.ChartCyB.Text = "Gráfica 1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.PowderBlue
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(640, 147)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(122, 127)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = "Los puntos donde intersecta el valor ""Ka"" con la curva ""C"", coinciden con los tirant" & _
    "es críticos ""yc"" existentes por arriba del primer nivel de desbordamiento. "
        '
        'lblQU
        '
        Me.lblQU.AutoSize = True
        Me.lblQU.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQU.Location = New System.Drawing.Point(653, 97)
        Me.lblQU.Name = "lblQU"
        Me.lblQU.Size = New System.Drawing.Size(21, 15)
        Me.lblQU.TabIndex = 194
        Me.lblQU.Text = "Ka"
        '
        'txtKa
        '
        Me.txtKa.Location = New System.Drawing.Point(680, 95)
        Me.txtKa.Name = "txtKa"
        Me.txtKa.ReadOnly = True
        Me.txtKa.Size = New System.Drawing.Size(59, 20)
        Me.txtKa.TabIndex = 193
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(637, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 213
        Me.Label2.Text = "Cmax"
        '
        'txtCmax
        '
        Me.txtCmax.Location = New System.Drawing.Point(680, 121)
        Me.txtCmax.Name = "txtCmax"
        Me.txtCmax.ReadOnly = True
        Me.txtCmax.Size = New System.Drawing.Size(59, 20)
        Me.txtCmax.TabIndex = 212
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(774, 411)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCmax)
        Me.Controls.Add(Me.lblQU)
        Me.Controls.Add(Me.txtKa)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ChartCyB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GRÁFICA"
        CType(Me.ChartCyB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChartCyB As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblQU As Label
    Friend WithEvents txtKa As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtCmax As TextBox
End Class
