<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rate))
        Me.p1 = New PhoenixCtrls.ColorPanel()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.cbNO = New PhoenixCtrls.ColorButton()
        Me.cbSI = New PhoenixCtrls.ColorButton()
        Me.p3 = New PhoenixCtrls.ColorPanel()
        Me.cbAyuda = New PhoenixCtrls.ColorButton()
        Me.m1 = New System.Windows.Forms.Label()
        Me.m2 = New System.Windows.Forms.Label()
        Me.m5 = New System.Windows.Forms.Label()
        Me.m6 = New System.Windows.Forms.Label()
        Me.m7 = New System.Windows.Forms.Label()
        Me.p2 = New PhoenixCtrls.ColorPanel()
        Me.p1.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p3.SuspendLayout()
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
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Out
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(684, 45)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 7
        '
        'logo
        '
        Me.logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(0, 0)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(214, 46)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo.TabIndex = 2
        Me.logo.TabStop = False
        '
        'cbNO
        '
        Me.cbNO.BackColor = System.Drawing.Color.Transparent
        Me.cbNO.BorderColor = System.Drawing.Color.Black
        Me.cbNO.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbNO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbNO.FillRounded = True
        Me.cbNO.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNO.ForeColor = System.Drawing.Color.Black
        Me.cbNO.GlowAnimationSpeed = 50
        Me.cbNO.GlowColor = System.Drawing.Color.Black
        Me.cbNO.GlowText = "Close"
        Me.cbNO.GradientColor = System.Drawing.Color.Black
        Me.cbNO.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbNO.GradientEnable = True
        Me.cbNO.GradientStrength = 50
        Me.cbNO.Location = New System.Drawing.Point(10, 8)
        Me.cbNO.Name = "cbNO"
        Me.cbNO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbNO.RoundRadius = 8
        Me.cbNO.Size = New System.Drawing.Size(117, 40)
        Me.cbNO.TabIndex = 18
        Me.cbNO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbNO.TextGlowColor = System.Drawing.Color.White
        Me.cbNO.TextGlowItensity = 1
        Me.cbNO.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbNO.ThemeColor = System.Drawing.Color.White
        Me.cbNO.ThemeOpacity = 255
        Me.cbNO.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Toggle2
        Me.cbNO.Toggled = False
        Me.cbNO.UseCompatibleTextRendering = True
        '
        'cbSI
        '
        Me.cbSI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbSI.BackColor = System.Drawing.Color.Transparent
        Me.cbSI.BorderColor = System.Drawing.Color.Black
        Me.cbSI.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbSI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbSI.FillRounded = True
        Me.cbSI.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSI.ForeColor = System.Drawing.Color.White
        Me.cbSI.GlowAnimationSpeed = 50
        Me.cbSI.GlowColor = System.Drawing.Color.Black
        Me.cbSI.GlowText = "Rate now"
        Me.cbSI.GradientColor = System.Drawing.Color.Black
        Me.cbSI.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbSI.GradientEnable = True
        Me.cbSI.GradientStrength = 50
        Me.cbSI.Location = New System.Drawing.Point(521, 8)
        Me.cbSI.Name = "cbSI"
        Me.cbSI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbSI.RoundRadius = 8
        Me.cbSI.Size = New System.Drawing.Size(151, 40)
        Me.cbSI.TabIndex = 20
        Me.cbSI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSI.TextGlowColor = System.Drawing.Color.White
        Me.cbSI.TextGlowItensity = 1
        Me.cbSI.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbSI.ThemeColor = System.Drawing.Color.RoyalBlue
        Me.cbSI.ThemeOpacity = 255
        Me.cbSI.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Toggle2
        Me.cbSI.Toggled = False
        Me.cbSI.UseCompatibleTextRendering = True
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.Border = True
        Me.p3.BorderColor = System.Drawing.Color.Black
        Me.p3.BorderSize = 1
        Me.p3.Controls.Add(Me.cbAyuda)
        Me.p3.Controls.Add(Me.cbSI)
        Me.p3.Controls.Add(Me.cbNO)
        Me.p3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p3.DragMainForm = False
        Me.p3.DropShadow = False
        Me.p3.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p3.DropShadowIntensity = 1
        Me.p3.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p3.EmboseColor = System.Drawing.Color.White
        Me.p3.EmboseOpacity = CType(100, Byte)
        Me.p3.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Out
        Me.p3.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p3.FillOpacity = 255
        Me.p3.GradientColor = System.Drawing.Color.Black
        Me.p3.GradientEnable = True
        Me.p3.GradientStrength = 50
        Me.p3.Location = New System.Drawing.Point(0, 230)
        Me.p3.Moveable = False
        Me.p3.Name = "p3"
        Me.p3.RoundRadius = 0
        Me.p3.Size = New System.Drawing.Size(684, 57)
        Me.p3.SplitterH = 0
        Me.p3.SplitterV = 0
        Me.p3.TabIndex = 6
        '
        'cbAyuda
        '
        Me.cbAyuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbAyuda.BackColor = System.Drawing.Color.Transparent
        Me.cbAyuda.BorderColor = System.Drawing.Color.Black
        Me.cbAyuda.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbAyuda.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbAyuda.FillRounded = True
        Me.cbAyuda.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAyuda.ForeColor = System.Drawing.Color.Black
        Me.cbAyuda.GlowAnimationSpeed = 50
        Me.cbAyuda.GlowColor = System.Drawing.Color.Black
        Me.cbAyuda.GlowText = "How to rate"
        Me.cbAyuda.GradientColor = System.Drawing.Color.Black
        Me.cbAyuda.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbAyuda.GradientEnable = True
        Me.cbAyuda.GradientStrength = 50
        Me.cbAyuda.Location = New System.Drawing.Point(370, 8)
        Me.cbAyuda.Name = "cbAyuda"
        Me.cbAyuda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbAyuda.RoundRadius = 8
        Me.cbAyuda.Size = New System.Drawing.Size(151, 40)
        Me.cbAyuda.TabIndex = 22
        Me.cbAyuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbAyuda.TextGlowColor = System.Drawing.Color.White
        Me.cbAyuda.TextGlowItensity = 1
        Me.cbAyuda.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.Inner
        Me.cbAyuda.ThemeColor = System.Drawing.Color.White
        Me.cbAyuda.ThemeOpacity = 255
        Me.cbAyuda.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.Toggle2
        Me.cbAyuda.Toggled = False
        Me.cbAyuda.UseCompatibleTextRendering = True
        '
        'm1
        '
        Me.m1.AutoSize = True
        Me.m1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m1.Location = New System.Drawing.Point(24, 19)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(381, 18)
        Me.m1.TabIndex = 8
        Me.m1.Text = "Hello. Welcome to Galvaria Images Optimizer."
        '
        'm2
        '
        Me.m2.AutoSize = True
        Me.m2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m2.Location = New System.Drawing.Point(24, 54)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(607, 18)
        Me.m2.TabIndex = 8
        Me.m2.Text = "First of all. Thank you very much for purchase a license for this program."
        '
        'm5
        '
        Me.m5.Font = New System.Drawing.Font("Verdana", 12.0!)
        Me.m5.ForeColor = System.Drawing.Color.Blue
        Me.m5.Location = New System.Drawing.Point(27, 99)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(631, 23)
        Me.m5.TabIndex = 8
        Me.m5.Text = "Please, don't forget to rate this program at the CodeCanyon Website."
        Me.m5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'm6
        '
        Me.m6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.m6.AutoSize = True
        Me.m6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m6.Location = New System.Drawing.Point(28, 147)
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(322, 18)
        Me.m6.TabIndex = 8
        Me.m6.Text = "This only will take you a few seconds."
        '
        'm7
        '
        Me.m7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m7.Location = New System.Drawing.Point(393, 147)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(266, 18)
        Me.m7.TabIndex = 8
        Me.m7.Text = "Thank you very much."
        Me.m7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.m7)
        Me.p2.Controls.Add(Me.m1)
        Me.p2.Controls.Add(Me.m6)
        Me.p2.Controls.Add(Me.m2)
        Me.p2.Controls.Add(Me.m5)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.DragMainForm = False
        Me.p2.DropShadow = False
        Me.p2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p2.DropShadowIntensity = 1
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Out
        Me.p2.FillColor = System.Drawing.Color.White
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.Silver
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 45)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(684, 185)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 9
        '
        'rate
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 287)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(690, 315)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(690, 315)
        Me.Name = "rate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria Images Optimizer"
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p3.ResumeLayout(False)
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents cbNO As PhoenixCtrls.ColorButton
    Friend WithEvents cbSI As PhoenixCtrls.ColorButton
    Friend WithEvents p3 As PhoenixCtrls.ColorPanel
    Friend WithEvents m1 As System.Windows.Forms.Label
    Friend WithEvents m2 As System.Windows.Forms.Label
    Friend WithEvents m5 As System.Windows.Forms.Label
    Friend WithEvents m6 As System.Windows.Forms.Label
    Friend WithEvents m7 As System.Windows.Forms.Label
    Friend WithEvents cbAyuda As PhoenixCtrls.ColorButton
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
End Class
