<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class config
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
        Me.automatico = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.compresion = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.reduccion = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.resultados = New System.Windows.Forms.ComboBox
        Me.ptop = New PhoenixCtrls.ColorPanel
        Me.cb2 = New PhoenixCtrls.ColorButton
        Me.cb1 = New PhoenixCtrls.ColorButton
        Me.p2.SuspendLayout()
        CType(Me.compresion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reduccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ptop.SuspendLayout()
        Me.SuspendLayout()
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.automatico)
        Me.p2.Controls.Add(Me.Label1)
        Me.p2.Controls.Add(Me.compresion)
        Me.p2.Controls.Add(Me.Label2)
        Me.p2.Controls.Add(Me.reduccion)
        Me.p2.Controls.Add(Me.Label3)
        Me.p2.Controls.Add(Me.resultados)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.p2.FillColor = System.Drawing.Color.White
        Me.p2.GradientColor = System.Drawing.Color.LightGray
        Me.p2.GradientEnable = True
        Me.p2.Location = New System.Drawing.Point(0, 0)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(559, 250)
        Me.p2.TabIndex = 0
        '
        'automatico
        '
        Me.automatico.AutoSize = True
        Me.automatico.BackColor = System.Drawing.Color.Transparent
        Me.automatico.Location = New System.Drawing.Point(18, 18)
        Me.automatico.Name = "automatico"
        Me.automatico.TabIndex = 1
        Me.automatico.Text = "Automatic mode: the quality is chosen from each file's size"
        Me.automatico.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(18, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 34)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Compression level (manual mode): 1 gives quality 40, 2 gives 30 and 3 gives 20."
        '
        'compresion
        '
        Me.compresion.Location = New System.Drawing.Point(470, 62)
        Me.compresion.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.compresion.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.compresion.Name = "compresion"
        Me.compresion.Size = New System.Drawing.Size(70, 22)
        Me.compresion.TabIndex = 3
        Me.compresion.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(18, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(440, 34)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Size reduction (manual mode): 0 keeps the size, N from 1 to 9 draws the image at 100 - 10 x N % of its width and height."
        '
        'reduccion
        '
        Me.reduccion.Location = New System.Drawing.Point(470, 112)
        Me.reduccion.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.reduccion.Name = "reduccion"
        Me.reduccion.Size = New System.Drawing.Size(70, 22)
        Me.reduccion.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(18, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(520, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Results:"
        '
        'resultados
        '
        Me.resultados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resultados.Items.AddRange(New Object() {"1: into a folder ""Galvaria Images Optimizer"" beside each image", "2: as ""[Galvaria] name.jpg"" in the image's folder", "3: as ""name [Galvaria].jpg"" in the image's folder"})
        Me.resultados.Location = New System.Drawing.Point(18, 186)
        Me.resultados.Name = "resultados"
        Me.resultados.Size = New System.Drawing.Size(522, 22)
        Me.resultados.TabIndex = 7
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
        Me.ptop.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ptop.GradientColor = System.Drawing.Color.Black
        Me.ptop.GradientEnable = True
        Me.ptop.Location = New System.Drawing.Point(0, 250)
        Me.ptop.Name = "ptop"
        Me.ptop.Size = New System.Drawing.Size(559, 57)
        Me.ptop.TabIndex = 8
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
        Me.cb2.Location = New System.Drawing.Point(390, 8)
        Me.cb2.Name = "cb2"
        Me.cb2.RoundRadius = 8
        Me.cb2.Size = New System.Drawing.Size(153, 40)
        Me.cb2.TabIndex = 10
        Me.cb2.ThemeColor = System.Drawing.Color.RoyalBlue
        '
        'cb1
        '
        Me.cb1.BackColor = System.Drawing.Color.Transparent
        Me.cb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb1.FillRounded = True
        Me.cb1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.ForeColor = System.Drawing.Color.Black
        Me.cb1.GlowText = "Cancel"
        Me.cb1.GradientEnable = True
        Me.cb1.Location = New System.Drawing.Point(12, 8)
        Me.cb1.Name = "cb1"
        Me.cb1.RoundRadius = 8
        Me.cb1.Size = New System.Drawing.Size(153, 40)
        Me.cb1.TabIndex = 9
        Me.cb1.ThemeColor = System.Drawing.Color.White
        '
        'config
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(559, 307)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.ptop)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        CType(Me.compresion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reduccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ptop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents automatico As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents compresion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents reduccion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents resultados As System.Windows.Forms.ComboBox
    Friend WithEvents ptop As PhoenixCtrls.ColorPanel
    Friend WithEvents cb2 As PhoenixCtrls.ColorButton
    Friend WithEvents cb1 As PhoenixCtrls.ColorButton
End Class
