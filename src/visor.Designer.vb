<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class visor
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
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.original = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.optimizada = New System.Windows.Forms.PictureBox
        Me.ptop = New PhoenixCtrls.ColorPanel
        Me.cb2 = New PhoenixCtrls.ColorButton
        Me.p2.SuspendLayout()
        CType(Me.original, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optimizada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ptop.SuspendLayout()
        Me.SuspendLayout()
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.Label1)
        Me.p2.Controls.Add(Me.original)
        Me.p2.Controls.Add(Me.Label2)
        Me.p2.Controls.Add(Me.optimizada)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.FillColor = System.Drawing.Color.White
        Me.p2.GradientColor = System.Drawing.Color.LightGray
        Me.p2.GradientEnable = True
        Me.p2.Location = New System.Drawing.Point(0, 0)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(894, 500)
        Me.p2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(429, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Original"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'original
        '
        Me.original.BackColor = System.Drawing.Color.White
        Me.original.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.original.Location = New System.Drawing.Point(12, 40)
        Me.original.Name = "original"
        Me.original.Size = New System.Drawing.Size(429, 448)
        Me.original.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.original.TabIndex = 2
        Me.original.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(453, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(429, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Optimized"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optimizada
        '
        Me.optimizada.BackColor = System.Drawing.Color.White
        Me.optimizada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.optimizada.Location = New System.Drawing.Point(453, 40)
        Me.optimizada.Name = "optimizada"
        Me.optimizada.Size = New System.Drawing.Size(429, 448)
        Me.optimizada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.optimizada.TabIndex = 4
        Me.optimizada.TabStop = False
        '
        'ptop
        '
        Me.ptop.BackColor = System.Drawing.Color.Transparent
        Me.ptop.Border = True
        Me.ptop.BorderColor = System.Drawing.Color.Black
        Me.ptop.BorderSize = 1
        Me.ptop.Controls.Add(Me.cb2)
        Me.ptop.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ptop.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.Location = New System.Drawing.Point(0, 500)
        Me.ptop.Name = "ptop"
        Me.ptop.Size = New System.Drawing.Size(894, 57)
        Me.ptop.TabIndex = 5
        '
        'cb2
        '
        Me.cb2.BackColor = System.Drawing.Color.Transparent
        Me.cb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb2.FillRounded = True
        Me.cb2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.ForeColor = System.Drawing.Color.White
        Me.cb2.GlowText = "Accept"
        Me.cb2.GradientEnable = True
        Me.cb2.Location = New System.Drawing.Point(729, 8)
        Me.cb2.Name = "cb2"
        Me.cb2.RoundRadius = 8
        Me.cb2.Size = New System.Drawing.Size(153, 40)
        Me.cb2.TabIndex = 6
        Me.cb2.ThemeColor = System.Drawing.Color.RoyalBlue
        '
        'visor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(894, 557)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "visor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria Images Optimizer"
        Me.p2.ResumeLayout(False)
        CType(Me.original, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optimizada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ptop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents original As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optimizada As System.Windows.Forms.PictureBox
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents cb2 As PhoenixCtrls.ColorButton
End Class
