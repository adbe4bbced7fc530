<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(logo))
        Me.tcontrol1 = New System.Windows.Forms.Timer(Me.components)
        Me.barra = New System.Windows.Forms.ProgressBar()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.estado = New System.Windows.Forms.Label()
        Me.tcontrol2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lnkWeb = New System.Windows.Forms.LinkLabel()
        Me.P3.SuspendLayout()
        Me.SuspendLayout()
        '
        'barra
        '
        Me.barra.Location = New System.Drawing.Point(19, 10)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(509, 10)
        Me.barra.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.barra.TabIndex = 1
        '
        'P3
        '
        Me.P3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.Controls.Add(Me.estado)
        Me.P3.Controls.Add(Me.barra)
        Me.P3.Location = New System.Drawing.Point(12, 211)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(546, 49)
        Me.P3.TabIndex = 2
        '
        'estado
        '
        Me.estado.AutoSize = True
        Me.estado.BackColor = System.Drawing.Color.Transparent
        Me.estado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.estado.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.estado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.estado.Location = New System.Drawing.Point(17, 26)
        Me.estado.Name = "estado"
        Me.estado.Size = New System.Drawing.Size(85, 18)
        Me.estado.TabIndex = 2
        Me.estado.Text = "xxxxxxxxxxx"
        '
        'tcontrol2
        '
        Me.tcontrol2.Interval = 1000
        '
        'lnkWeb
        '
        Me.lnkWeb.ActiveLinkColor = System.Drawing.Color.RoyalBlue
        Me.lnkWeb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkWeb.AutoSize = True
        Me.lnkWeb.BackColor = System.Drawing.Color.Transparent
        Me.lnkWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkWeb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWeb.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkWeb.LinkColor = System.Drawing.Color.Navy
        Me.lnkWeb.Location = New System.Drawing.Point(435, 8)
        Me.lnkWeb.Name = "lnkWeb"
        Me.lnkWeb.Size = New System.Drawing.Size(123, 14)
        Me.lnkWeb.TabIndex = 4
        Me.lnkWeb.TabStop = True
        Me.lnkWeb.Text = "Galvaria Interactive"
        '
        'logo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(570, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.lnkWeb)
        Me.Controls.Add(Me.P3)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(570, 270)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(570, 270)
        Me.Name = "logo"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.P3.ResumeLayout(False)
        Me.P3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tcontrol1 As System.Windows.Forms.Timer
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents estado As System.Windows.Forms.Label
    Friend WithEvents tcontrol2 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lnkWeb As System.Windows.Forms.LinkLabel
End Class
