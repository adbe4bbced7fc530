<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resumen_operacion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(resumen_operacion))
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.logo = New System.Windows.Forms.PictureBox
        Me.ptop = New PhoenixCtrls.ColorPanel
        Me.cb2 = New PhoenixCtrls.ColorButton
        Me.cb1 = New PhoenixCtrls.ColorButton
        Me.ColorPanel1 = New PhoenixCtrls.ColorPanel
        Me.mensaje = New System.Windows.Forms.Label
        Me.pdetalles2 = New System.Windows.Forms.Panel
        Me.LED2 = New PhoenixCtrls.ColorPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.TOTAL2 = New System.Windows.Forms.Label
        Me.pdetalles1 = New System.Windows.Forms.Panel
        Me.LED1 = New PhoenixCtrls.ColorPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TOTAL1 = New System.Windows.Forms.Label
        Me.p1.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ptop.SuspendLayout()
        Me.ColorPanel1.SuspendLayout()
        Me.pdetalles2.SuspendLayout()
        Me.LED2.SuspendLayout()
        Me.pdetalles1.SuspendLayout()
        Me.LED1.SuspendLayout()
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
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.RightBottom
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.EmboseIn
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(559, 50)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 8
        '
        'logo
        '
        Me.logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(3, 2)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(214, 46)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo.TabIndex = 54
        Me.logo.TabStop = False
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.cb2)
        Me.ptop.Controls.Add(Me.cb1)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.RightBottom
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.EmboseIn
        Me.ptop.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.FillOpacity = 255
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 375)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(559, 57)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 53
        '
        'cb2
        '
        Me.cb2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cb2.BackColor = System.Drawing.Color.Transparent
        Me.cb2.BorderColor = System.Drawing.Color.Black
        Me.cb2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.TextGlow
        Me.cb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb2.FillRounded = True
        Me.cb2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.ForeColor = System.Drawing.Color.White
        Me.cb2.GlowAnimationSpeed = 50
        Me.cb2.GlowColor = System.Drawing.Color.Black
        Me.cb2.GlowText = "Accept"
        Me.cb2.GradientColor = System.Drawing.Color.Black
        Me.cb2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cb2.GradientEnable = True
        Me.cb2.GradientStrength = 50
        Me.cb2.Location = New System.Drawing.Point(390, 8)
        Me.cb2.Name = "cb2"
        Me.cb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb2.RoundRadius = 8
        Me.cb2.Size = New System.Drawing.Size(153, 40)
        Me.cb2.TabIndex = 20
        Me.cb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb2.TextGlowColor = System.Drawing.Color.White
        Me.cb2.TextGlowItensity = 1
        Me.cb2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.TextGlow
        Me.cb2.ThemeColor = System.Drawing.Color.RoyalBlue
        Me.cb2.ThemeOpacity = 255
        Me.cb2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.NotGradient
        Me.cb2.Toggled = False
        Me.cb2.UseCompatibleTextRendering = True
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.Transparent
        Me.cb1.BorderColor = System.Drawing.Color.Black
        Me.cb1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.TextGlow
        Me.cb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb1.FillRounded = True
        Me.cb1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.ForeColor = System.Drawing.Color.Black
        Me.cb1.GlowAnimationSpeed = 50
        Me.cb1.GlowColor = System.Drawing.Color.Black
        Me.cb1.GlowText = "Check Results"
        Me.cb1.GradientColor = System.Drawing.Color.Black
        Me.cb1.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cb1.GradientEnable = True
        Me.cb1.GradientStrength = 50
        Me.cb1.Location = New System.Drawing.Point(12, 8)
        Me.cb1.Name = "cb1"
        Me.cb1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb1.RoundRadius = 8
        Me.cb1.Size = New System.Drawing.Size(153, 40)
        Me.cb1.TabIndex = 18
        Me.cb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb1.TextGlowColor = System.Drawing.Color.White
        Me.cb1.TextGlowItensity = 1
        Me.cb1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.TextGlow
        Me.cb1.ThemeColor = System.Drawing.Color.White
        Me.cb1.ThemeOpacity = 255
        Me.cb1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.NotGradient
        Me.cb1.Toggled = False
        Me.cb1.UseCompatibleTextRendering = True
        '
        'ColorPanel1
        '
        Me.ColorPanel1.BackColor = System.Drawing.Color.Transparent
        Me.ColorPanel1.Border = True
        Me.ColorPanel1.BorderColor = System.Drawing.Color.Black
        Me.ColorPanel1.BorderSize = 1
        Me.ColorPanel1.Controls.Add(Me.mensaje)
        Me.ColorPanel1.Controls.Add(Me.pdetalles2)
        Me.ColorPanel1.Controls.Add(Me.pdetalles1)
        Me.ColorPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ColorPanel1.DragMainForm = False
        Me.ColorPanel1.DropShadow = False
        Me.ColorPanel1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorPanel1.DropShadowIntensity = 1
        Me.ColorPanel1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.RightBottom
        Me.ColorPanel1.EmboseColor = System.Drawing.Color.White
        Me.ColorPanel1.EmboseOpacity = CType(100, Byte)
        Me.ColorPanel1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.EmboseIn
        Me.ColorPanel1.FillColor = System.Drawing.Color.White
        Me.ColorPanel1.FillOpacity = 255
        Me.ColorPanel1.GradientColor = System.Drawing.Color.LightGray
        Me.ColorPanel1.GradientEnable = True
        Me.ColorPanel1.GradientStrength = 50
        Me.ColorPanel1.Location = New System.Drawing.Point(0, 50)
        Me.ColorPanel1.Moveable = False
        Me.ColorPanel1.Name = "ColorPanel1"
        Me.ColorPanel1.RoundRadius = 0
        Me.ColorPanel1.Size = New System.Drawing.Size(559, 325)
        Me.ColorPanel1.SplitterH = 0
        Me.ColorPanel1.SplitterV = 0
        Me.ColorPanel1.TabIndex = 54
        '
        'mensaje
        '
        Me.mensaje.AutoSize = True
        Me.mensaje.BackColor = System.Drawing.Color.Transparent
        Me.mensaje.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mensaje.ForeColor = System.Drawing.Color.Blue
        Me.mensaje.Location = New System.Drawing.Point(22, 16)
        Me.mensaje.Name = "mensaje"
        Me.mensaje.Size = New System.Drawing.Size(122, 25)
        Me.mensaje.TabIndex = 16
        Me.mensaje.Text = "-----------"
        Me.mensaje.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pdetalles2
        '
        Me.pdetalles2.BackgroundImage = CType(resources.GetObject("pdetalles2.BackgroundImage"), System.Drawing.Image)
        Me.pdetalles2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pdetalles2.Controls.Add(Me.LED2)
        Me.pdetalles2.Location = New System.Drawing.Point(290, 58)
        Me.pdetalles2.Name = "pdetalles2"
        Me.pdetalles2.Size = New System.Drawing.Size(250, 250)
        Me.pdetalles2.TabIndex = 1
        '
        'LED2
        '
        Me.LED2.BackColor = System.Drawing.Color.Transparent
        Me.LED2.Border = False
        Me.LED2.BorderColor = System.Drawing.Color.Black
        Me.LED2.BorderSize = 0
        Me.LED2.Controls.Add(Me.Label2)
        Me.LED2.Controls.Add(Me.TOTAL2)
        Me.LED2.DragMainForm = False
        Me.LED2.DropShadow = False
        Me.LED2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LED2.DropShadowIntensity = 0
        Me.LED2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.LeftBottom
        Me.LED2.EmboseColor = System.Drawing.Color.White
        Me.LED2.EmboseOpacity = CType(100, Byte)
        Me.LED2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.EmboseIn
        Me.LED2.FillColor = System.Drawing.Color.LimeGreen
        Me.LED2.FillOpacity = 255
        Me.LED2.GradientColor = System.Drawing.Color.Black
        Me.LED2.GradientEnable = True
        Me.LED2.GradientStrength = 50
        Me.LED2.Location = New System.Drawing.Point(38, 25)
        Me.LED2.Moveable = False
        Me.LED2.Name = "LED2"
        Me.LED2.RoundRadius = 90
        Me.LED2.Size = New System.Drawing.Size(187, 190)
        Me.LED2.SplitterH = 0
        Me.LED2.SplitterV = 0
        Me.LED2.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 42)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "OPTIMIZED"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TOTAL2
        '
        Me.TOTAL2.BackColor = System.Drawing.Color.Transparent
        Me.TOTAL2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTAL2.ForeColor = System.Drawing.Color.White
        Me.TOTAL2.Location = New System.Drawing.Point(7, 93)
        Me.TOTAL2.Name = "TOTAL2"
        Me.TOTAL2.Size = New System.Drawing.Size(173, 42)
        Me.TOTAL2.TabIndex = 18
        Me.TOTAL2.Text = "10000.00 MB"
        Me.TOTAL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pdetalles1
        '
        Me.pdetalles1.BackgroundImage = CType(resources.GetObject("pdetalles1.BackgroundImage"), System.Drawing.Image)
        Me.pdetalles1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pdetalles1.Controls.Add(Me.LED1)
        Me.pdetalles1.Location = New System.Drawing.Point(18, 58)
        Me.pdetalles1.Name = "pdetalles1"
        Me.pdetalles1.Size = New System.Drawing.Size(250, 250)
        Me.pdetalles1.TabIndex = 1
        '
        'LED1
        '
        Me.LED1.BackColor = System.Drawing.Color.Transparent
        Me.LED1.Border = False
        Me.LED1.BorderColor = System.Drawing.Color.Black
        Me.LED1.BorderSize = 0
        Me.LED1.Controls.Add(Me.Label1)
        Me.LED1.Controls.Add(Me.TOTAL1)
        Me.LED1.DragMainForm = False
        Me.LED1.DropShadow = False
        Me.LED1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LED1.DropShadowIntensity = 0
        Me.LED1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.LeftBottom
        Me.LED1.EmboseColor = System.Drawing.Color.White
        Me.LED1.EmboseOpacity = CType(100, Byte)
        Me.LED1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.EmboseIn
        Me.LED1.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LED1.FillOpacity = 255
        Me.LED1.GradientColor = System.Drawing.Color.Black
        Me.LED1.GradientEnable = True
        Me.LED1.GradientStrength = 50
        Me.LED1.Location = New System.Drawing.Point(38, 25)
        Me.LED1.Moveable = False
        Me.LED1.Name = "LED1"
        Me.LED1.RoundRadius = 90
        Me.LED1.Size = New System.Drawing.Size(187, 190)
        Me.LED1.SplitterH = 0
        Me.LED1.SplitterV = 0
        Me.LED1.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 42)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "ORIGINAL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TOTAL1
        '
        Me.TOTAL1.BackColor = System.Drawing.Color.Transparent
        Me.TOTAL1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOTAL1.ForeColor = System.Drawing.Color.White
        Me.TOTAL1.Location = New System.Drawing.Point(7, 93)
        Me.TOTAL1.Name = "TOTAL1"
        Me.TOTAL1.Size = New System.Drawing.Size(173, 42)
        Me.TOTAL1.TabIndex = 17
        Me.TOTAL1.Text = "10000.00 MB"
        Me.TOTAL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resumen_operacion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(559, 432)
        Me.Controls.Add(Me.ColorPanel1)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(565, 460)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(565, 460)
        Me.Name = "resumen_operacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operation Results"
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ptop.ResumeLayout(False)
        Me.ColorPanel1.ResumeLayout(False)
        Me.ColorPanel1.PerformLayout()
        Me.pdetalles2.ResumeLayout(False)
        Me.LED2.ResumeLayout(False)
        Me.pdetalles1.ResumeLayout(False)
        Me.LED1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents cb2 As PhoenixCtrls.ColorButton
    Friend WithEvents cb1 As PhoenixCtrls.ColorButton
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents ColorPanel1 As PhoenixCtrls.ColorPanel
    Friend WithEvents pdetalles1 As System.Windows.Forms.Panel
    Friend WithEvents TOTAL1 As System.Windows.Forms.Label
    Friend WithEvents LED1 As PhoenixCtrls.ColorPanel
    Friend WithEvents pdetalles2 As System.Windows.Forms.Panel
    Friend WithEvents LED2 As PhoenixCtrls.ColorPanel
    Friend WithEvents TOTAL2 As System.Windows.Forms.Label
    Friend WithEvents mensaje As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
