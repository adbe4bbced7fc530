<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class varios_resultados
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(varios_resultados))
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.logo = New System.Windows.Forms.PictureBox
        Me.resultados = New System.Windows.Forms.ListBox
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.p1.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Border = True
        Me.p1.BorderColor = System.Drawing.Color.Black
        Me.p1.BorderSize = 1
        Me.p1.Controls.Add(Me.logo)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.DragMainForm = False
        Me.p1.DropShadow = False
        Me.p1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.DropShadowIntensity = 1
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Normal
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(794, 80)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 6
        '
        'logo
        '
        Me.logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(0, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(350, 80)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo.TabIndex = 4
        Me.logo.TabStop = False
        '
        'resultados
        '
        Me.resultados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resultados.BackColor = System.Drawing.Color.White
        Me.resultados.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resultados.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultados.ForeColor = System.Drawing.Color.Black
        Me.resultados.FormattingEnabled = True
        Me.resultados.IntegralHeight = False
        Me.resultados.Location = New System.Drawing.Point(17, 43)
        Me.resultados.Name = "resultados"
        Me.resultados.Size = New System.Drawing.Size(760, 237)
        Me.resultados.TabIndex = 0
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.Label1)
        Me.p2.Controls.Add(Me.resultados)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.DragMainForm = False
        Me.p2.DropShadow = False
        Me.p2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p2.DropShadowIntensity = 1
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Normal
        Me.p2.FillColor = System.Drawing.Color.White
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.Silver
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 80)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(794, 292)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 25)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Results available"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'varios_resultados
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 372)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 400)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "varios_resultados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria Images Optimizer"
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents resultados As System.Windows.Forms.ListBox
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
