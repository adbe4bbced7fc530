<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creditos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(creditos))
        Me.ptop = New PhoenixCtrls.ColorPanel()
        Me.cb2 = New PhoenixCtrls.ColorButton()
        Me.cb3 = New PhoenixCtrls.ColorButton()
        Me.cb1 = New PhoenixCtrls.ColorButton()
        Me.ptop.SuspendLayout()
        Me.SuspendLayout()
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.cb2)
        Me.ptop.Controls.Add(Me.cb3)
        Me.ptop.Controls.Add(Me.cb1)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ptop.DragMainForm = False
        Me.ptop.DropShadow = False
        Me.ptop.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.DropShadowIntensity = 1
        Me.ptop.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.ptop.EmboseColor = System.Drawing.Color.White
        Me.ptop.EmboseOpacity = CType(100, Byte)
        Me.ptop.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.UP_LEFT
        Me.ptop.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.FillOpacity = 255
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.GradientStrength = 50
        Me.ptop.Location = New System.Drawing.Point(0, 205)
        Me.ptop.Moveable = False
        Me.ptop.Name = "ptop"
        Me.ptop.RoundRadius = 0
        Me.ptop.Size = New System.Drawing.Size(529, 57)
        Me.ptop.SplitterH = 0
        Me.ptop.SplitterV = 0
        Me.ptop.TabIndex = 3
        '
        'cb2
        '
        Me.cb2.BackColor = System.Drawing.Color.Transparent
        Me.cb2.BorderColor = System.Drawing.Color.Black
        Me.cb2.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb2.FillRounded = True
        Me.cb2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.ForeColor = System.Drawing.Color.Black
        Me.cb2.GlowAnimationSpeed = 50
        Me.cb2.GlowColor = System.Drawing.Color.Black
        Me.cb2.GlowText = "CodeCanyon Profile"
        Me.cb2.GradientColor = System.Drawing.Color.Black
        Me.cb2.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cb2.GradientEnable = True
        Me.cb2.GradientStrength = 50
        Me.cb2.Location = New System.Drawing.Point(181, 8)
        Me.cb2.Name = "cb2"
        Me.cb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb2.RoundRadius = 8
        Me.cb2.Size = New System.Drawing.Size(168, 40)
        Me.cb2.TabIndex = 21
        Me.cb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb2.TextGlowColor = System.Drawing.Color.White
        Me.cb2.TextGlowItensity = 1
        Me.cb2.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb2.ThemeColor = System.Drawing.Color.White
        Me.cb2.ThemeOpacity = 255
        Me.cb2.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.ON_HOVER
        Me.cb2.Toggled = False
        Me.cb2.UseCompatibleTextRendering = True
        '
        'cb3
        '
        Me.cb3.BackColor = System.Drawing.Color.Transparent
        Me.cb3.BorderColor = System.Drawing.Color.Black
        Me.cb3.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb3.FillRounded = True
        Me.cb3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb3.ForeColor = System.Drawing.Color.Black
        Me.cb3.GlowAnimationSpeed = 50
        Me.cb3.GlowColor = System.Drawing.Color.Black
        Me.cb3.GlowText = "Other Programs"
        Me.cb3.GradientColor = System.Drawing.Color.Black
        Me.cb3.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cb3.GradientEnable = True
        Me.cb3.GradientStrength = 50
        Me.cb3.Location = New System.Drawing.Point(365, 8)
        Me.cb3.Name = "cb3"
        Me.cb3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cb3.RoundRadius = 8
        Me.cb3.Size = New System.Drawing.Size(153, 40)
        Me.cb3.TabIndex = 20
        Me.cb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb3.TextGlowColor = System.Drawing.Color.White
        Me.cb3.TextGlowItensity = 1
        Me.cb3.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb3.ThemeColor = System.Drawing.Color.White
        Me.cb3.ThemeOpacity = 255
        Me.cb3.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.ON_HOVER
        Me.cb3.Toggled = False
        Me.cb3.UseCompatibleTextRendering = True
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.Transparent
        Me.cb1.BorderColor = System.Drawing.Color.Black
        Me.cb1.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb1.FillRounded = True
        Me.cb1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.ForeColor = System.Drawing.Color.Black
        Me.cb1.GlowAnimationSpeed = 50
        Me.cb1.GlowColor = System.Drawing.Color.Black
        Me.cb1.GlowText = "Official WebSite"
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
        Me.cb1.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.UP_LEFT
        Me.cb1.ThemeColor = System.Drawing.Color.White
        Me.cb1.ThemeOpacity = 255
        Me.cb1.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.ON_HOVER
        Me.cb1.Toggled = False
        Me.cb1.UseCompatibleTextRendering = True
        '
        'creditos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(529, 262)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(535, 290)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(535, 290)
        Me.Name = "creditos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About.."
        Me.TopMost = True
        Me.ptop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents cb3 As PhoenixCtrls.ColorButton
    Friend WithEvents cb1 As PhoenixCtrls.ColorButton
    Friend WithEvents cb2 As PhoenixCtrls.ColorButton
End Class
