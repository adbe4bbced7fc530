<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.barra = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.pupdates = New PhoenixCtrls.ColorPanel
        Me.aviso_update = New System.Windows.Forms.LinkLabel
        Me.p1 = New PhoenixCtrls.ColorPanel
        Me.mainMenu = New System.Windows.Forms.MenuStrip
        Me.mFILE = New System.Windows.Forms.ToolStripMenuItem
        Me.SalirDelProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mOPTIONS = New System.Windows.Forms.ToolStripMenuItem
        Me.mHELP = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BuscarActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.WebOficialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BuscarNovedadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.RateProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ActivateSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.EndUserAgreementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.logo = New System.Windows.Forms.PictureBox
        Me.p3 = New PhoenixCtrls.ColorPanel
        Me.overwrite = New System.Windows.Forms.CheckBox
        Me.cbClear = New PhoenixCtrls.ColorButton
        Me.cbOptimize = New PhoenixCtrls.ColorButton
        Me.cbSelect = New PhoenixCtrls.ColorButton
        Me.p4 = New PhoenixCtrls.ColorPanel
        Me.lnkWeb = New System.Windows.Forms.LinkLabel
        Me.lnkStatus = New System.Windows.Forms.LinkLabel
        Me.p2 = New PhoenixCtrls.ColorPanel
        Me.cbCancel = New PhoenixCtrls.ColorButton
        Me.cbResults = New PhoenixCtrls.ColorButton
        Me.paviso = New PhoenixCtrls.ColorPanel
        Me.taviso = New System.Windows.Forms.LinkLabel
        Me.tOcultarAviso = New System.Windows.Forms.Timer(Me.components)
        Me.LISTA = New System.Windows.Forms.DataGridView
        Me.cpaths = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cfile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.csize1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.csize2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cestado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cpaths2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pTotales = New PhoenixCtrls.ColorPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.reduccion = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.total2 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.total1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.CM = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pupdates.SuspendLayout()
        Me.p1.SuspendLayout()
        Me.mainMenu.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p3.SuspendLayout()
        Me.p4.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.paviso.SuspendLayout()
        CType(Me.LISTA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pTotales.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.CM.SuspendLayout()
        Me.SuspendLayout()
        '
        'barra
        '
        Me.barra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barra.Location = New System.Drawing.Point(304, 21)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(243, 10)
        Me.barra.TabIndex = 15
        Me.barra.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 25)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Files to optimize"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pupdates
        '
        Me.pupdates.BackColor = System.Drawing.Color.Transparent
        Me.pupdates.Border = True
        Me.pupdates.BorderColor = System.Drawing.Color.Black
        Me.pupdates.BorderSize = 1
        Me.pupdates.Controls.Add(Me.aviso_update)
        Me.pupdates.Dock = System.Windows.Forms.DockStyle.Top
        Me.pupdates.DragMainForm = False
        Me.pupdates.DropShadow = False
        Me.pupdates.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pupdates.DropShadowIntensity = 1
        Me.pupdates.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.pupdates.EmboseColor = System.Drawing.Color.White
        Me.pupdates.EmboseOpacity = CType(100, Byte)
        Me.pupdates.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.pupdates.FillColor = System.Drawing.Color.DarkSlateBlue
        Me.pupdates.FillOpacity = 255
        Me.pupdates.GradientColor = System.Drawing.Color.Black
        Me.pupdates.GradientEnable = True
        Me.pupdates.GradientStrength = 50
        Me.pupdates.Location = New System.Drawing.Point(0, 90)
        Me.pupdates.Moveable = False
        Me.pupdates.Name = "pupdates"
        Me.pupdates.RoundRadius = 0
        Me.pupdates.Size = New System.Drawing.Size(644, 28)
        Me.pupdates.SplitterH = 0
        Me.pupdates.SplitterV = 0
        Me.pupdates.TabIndex = 29
        '
        'aviso_update
        '
        Me.aviso_update.ActiveLinkColor = System.Drawing.Color.White
        Me.aviso_update.AutoSize = True
        Me.aviso_update.BackColor = System.Drawing.Color.Transparent
        Me.aviso_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.aviso_update.DisabledLinkColor = System.Drawing.Color.White
        Me.aviso_update.ForeColor = System.Drawing.Color.White
        Me.aviso_update.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.aviso_update.LinkColor = System.Drawing.Color.White
        Me.aviso_update.Location = New System.Drawing.Point(11, 5)
        Me.aviso_update.Name = "aviso_update"
        Me.aviso_update.Size = New System.Drawing.Size(149, 14)
        Me.aviso_update.TabIndex = 1
        Me.aviso_update.TabStop = True
        Me.aviso_update.Text = "Checking for updates.."
        Me.aviso_update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.Border = True
        Me.p1.BorderColor = System.Drawing.Color.Black
        Me.p1.BorderSize = 1
        Me.p1.Controls.Add(Me.mainMenu)
        Me.p1.Controls.Add(Me.logo)
        Me.p1.Dock = System.Windows.Forms.DockStyle.Top
        Me.p1.DragMainForm = False
        Me.p1.DropShadow = False
        Me.p1.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.DropShadowIntensity = 1
        Me.p1.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p1.EmboseColor = System.Drawing.Color.White
        Me.p1.EmboseOpacity = CType(100, Byte)
        Me.p1.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.p1.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p1.FillOpacity = 255
        Me.p1.GradientColor = System.Drawing.Color.Black
        Me.p1.GradientEnable = True
        Me.p1.GradientStrength = 50
        Me.p1.Location = New System.Drawing.Point(0, 0)
        Me.p1.Moveable = False
        Me.p1.Name = "p1"
        Me.p1.RoundRadius = 0
        Me.p1.Size = New System.Drawing.Size(644, 90)
        Me.p1.SplitterH = 0
        Me.p1.SplitterV = 0
        Me.p1.TabIndex = 7
        '
        'mainMenu
        '
        Me.mainMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mainMenu.BackColor = System.Drawing.Color.Transparent
        Me.mainMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.mainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mFILE, Me.mOPTIONS, Me.mHELP})
        Me.mainMenu.Location = New System.Drawing.Point(454, 9)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mainMenu.Size = New System.Drawing.Size(178, 28)
        Me.mainMenu.TabIndex = 8
        '
        'mFILE
        '
        Me.mFILE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirDelProgramaToolStripMenuItem})
        Me.mFILE.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mFILE.ForeColor = System.Drawing.Color.White
        Me.mFILE.Name = "mFILE"
        Me.mFILE.Size = New System.Drawing.Size(44, 24)
        Me.mFILE.Text = "File"
        '
        'SalirDelProgramaToolStripMenuItem
        '
        Me.SalirDelProgramaToolStripMenuItem.Name = "SalirDelProgramaToolStripMenuItem"
        Me.SalirDelProgramaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.SalirDelProgramaToolStripMenuItem.Size = New System.Drawing.Size(155, 24)
        Me.SalirDelProgramaToolStripMenuItem.Text = "Exit"
        '
        'mOPTIONS
        '
        Me.mOPTIONS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mOPTIONS.ForeColor = System.Drawing.Color.White
        Me.mOPTIONS.Name = "mOPTIONS"
        Me.mOPTIONS.Size = New System.Drawing.Size(73, 24)
        Me.mOPTIONS.Text = "Options"
        '
        'mHELP
        '
        Me.mHELP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeToolStripMenuItem, Me.ToolStripSeparator2, Me.BuscarActualizacionesToolStripMenuItem, Me.ChangeLogToolStripMenuItem, Me.ToolStripSeparator5, Me.WebOficialToolStripMenuItem, Me.ToolStripMenuItem1, Me.BuscarNovedadesToolStripMenuItem, Me.ToolStripSeparator1, Me.RateProgramToolStripMenuItem, Me.ToolStripSeparator6, Me.ActivateSoftwareToolStripMenuItem, Me.ToolStripSeparator4, Me.EndUserAgreementToolStripMenuItem})
        Me.mHELP.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mHELP.ForeColor = System.Drawing.Color.White
        Me.mHELP.Name = "mHELP"
        Me.mHELP.Size = New System.Drawing.Size(53, 24)
        Me.mHELP.Text = "Help"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.AcercaDeToolStripMenuItem.Text = "About.."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'BuscarActualizacionesToolStripMenuItem
        '
        Me.BuscarActualizacionesToolStripMenuItem.Name = "BuscarActualizacionesToolStripMenuItem"
        Me.BuscarActualizacionesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.BuscarActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.BuscarActualizacionesToolStripMenuItem.Text = "Check for updates.."
        '
        'ChangeLogToolStripMenuItem
        '
        Me.ChangeLogToolStripMenuItem.Name = "ChangeLogToolStripMenuItem"
        Me.ChangeLogToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ChangeLogToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.ChangeLogToolStripMenuItem.Text = "Change log.."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(241, 6)
        '
        'WebOficialToolStripMenuItem
        '
        Me.WebOficialToolStripMenuItem.Name = "WebOficialToolStripMenuItem"
        Me.WebOficialToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.WebOficialToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.WebOficialToolStripMenuItem.Text = "Official Website.."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 24)
        Me.ToolStripMenuItem1.Text = "CodeCanyon Profile.."
        '
        'BuscarNovedadesToolStripMenuItem
        '
        Me.BuscarNovedadesToolStripMenuItem.Name = "BuscarNovedadesToolStripMenuItem"
        Me.BuscarNovedadesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.BuscarNovedadesToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.BuscarNovedadesToolStripMenuItem.Text = "More programs.."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'RateProgramToolStripMenuItem
        '
        Me.RateProgramToolStripMenuItem.Name = "RateProgramToolStripMenuItem"
        Me.RateProgramToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.RateProgramToolStripMenuItem.Text = "Rate program.."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(241, 6)
        '
        'ActivateSoftwareToolStripMenuItem
        '
        Me.ActivateSoftwareToolStripMenuItem.Name = "ActivateSoftwareToolStripMenuItem"
        Me.ActivateSoftwareToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.ActivateSoftwareToolStripMenuItem.Text = "Activate program.."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(241, 6)
        '
        'EndUserAgreementToolStripMenuItem
        '
        Me.EndUserAgreementToolStripMenuItem.Name = "EndUserAgreementToolStripMenuItem"
        Me.EndUserAgreementToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.EndUserAgreementToolStripMenuItem.Size = New System.Drawing.Size(244, 24)
        Me.EndUserAgreementToolStripMenuItem.Text = "End User Agreement.."
        '
        'logo
        '
        Me.logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(9, 5)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(350, 80)
        Me.logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.logo.TabIndex = 1
        Me.logo.TabStop = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.Border = True
        Me.p3.BorderColor = System.Drawing.Color.Black
        Me.p3.BorderSize = 1
        Me.p3.Controls.Add(Me.overwrite)
        Me.p3.Controls.Add(Me.cbClear)
        Me.p3.Controls.Add(Me.cbOptimize)
        Me.p3.Controls.Add(Me.cbSelect)
        Me.p3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p3.DragMainForm = False
        Me.p3.DropShadow = False
        Me.p3.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p3.DropShadowIntensity = 1
        Me.p3.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p3.EmboseColor = System.Drawing.Color.White
        Me.p3.EmboseOpacity = CType(100, Byte)
        Me.p3.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.p3.FillColor = System.Drawing.Color.White
        Me.p3.FillOpacity = 255
        Me.p3.GradientColor = System.Drawing.Color.DarkGray
        Me.p3.GradientEnable = True
        Me.p3.GradientStrength = 50
        Me.p3.Location = New System.Drawing.Point(0, 547)
        Me.p3.Moveable = False
        Me.p3.Name = "p3"
        Me.p3.RoundRadius = 0
        Me.p3.Size = New System.Drawing.Size(644, 51)
        Me.p3.SplitterH = 0
        Me.p3.SplitterV = 0
        Me.p3.TabIndex = 30
        '
        'overwrite
        '
        Me.overwrite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.overwrite.AutoSize = True
        Me.overwrite.Checked = True
        Me.overwrite.CheckState = System.Windows.Forms.CheckState.Checked
        Me.overwrite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.overwrite.Location = New System.Drawing.Point(348, 18)
        Me.overwrite.Name = "overwrite"
        Me.overwrite.Size = New System.Drawing.Size(170, 18)
        Me.overwrite.TabIndex = 3
        Me.overwrite.Text = "Overwrite existing files"
        Me.overwrite.UseVisualStyleBackColor = True
        '
        'cbClear
        '
        Me.cbClear.BackColor = System.Drawing.Color.Transparent
        Me.cbClear.BorderColor = System.Drawing.Color.Black
        Me.cbClear.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbClear.FillRounded = True
        Me.cbClear.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClear.ForeColor = System.Drawing.Color.White
        Me.cbClear.GlowAnimationSpeed = 50
        Me.cbClear.GlowColor = System.Drawing.Color.Black
        Me.cbClear.GlowText = "Clear current list"
        Me.cbClear.GradientColor = System.Drawing.Color.Black
        Me.cbClear.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbClear.GradientEnable = True
        Me.cbClear.GradientStrength = 50
        Me.cbClear.Location = New System.Drawing.Point(140, 5)
        Me.cbClear.Name = "cbClear"
        Me.cbClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbClear.RoundRadius = 8
        Me.cbClear.Size = New System.Drawing.Size(155, 40)
        Me.cbClear.TabIndex = 1
        Me.cbClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbClear.TextGlowColor = System.Drawing.Color.White
        Me.cbClear.TextGlowItensity = 1
        Me.cbClear.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbClear.ThemeColor = System.Drawing.Color.Firebrick
        Me.cbClear.ThemeOpacity = 255
        Me.cbClear.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.A
        Me.cbClear.Toggled = False
        Me.cbClear.UseCompatibleTextRendering = True
        Me.cbClear.Visible = False
        '
        'cbOptimize
        '
        Me.cbOptimize.BackColor = System.Drawing.Color.Transparent
        Me.cbOptimize.BorderColor = System.Drawing.Color.Black
        Me.cbOptimize.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbOptimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbOptimize.FillRounded = True
        Me.cbOptimize.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOptimize.ForeColor = System.Drawing.Color.White
        Me.cbOptimize.GlowAnimationSpeed = 50
        Me.cbOptimize.GlowColor = System.Drawing.Color.Black
        Me.cbOptimize.GlowText = "Optimize"
        Me.cbOptimize.GradientColor = System.Drawing.Color.Black
        Me.cbOptimize.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbOptimize.GradientEnable = True
        Me.cbOptimize.GradientStrength = 50
        Me.cbOptimize.Location = New System.Drawing.Point(519, 5)
        Me.cbOptimize.Name = "cbOptimize"
        Me.cbOptimize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbOptimize.RoundRadius = 8
        Me.cbOptimize.Size = New System.Drawing.Size(118, 40)
        Me.cbOptimize.TabIndex = 2
        Me.cbOptimize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOptimize.TextGlowColor = System.Drawing.Color.White
        Me.cbOptimize.TextGlowItensity = 1
        Me.cbOptimize.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbOptimize.ThemeColor = System.Drawing.Color.RoyalBlue
        Me.cbOptimize.ThemeOpacity = 255
        Me.cbOptimize.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.A
        Me.cbOptimize.Toggled = False
        Me.cbOptimize.UseCompatibleTextRendering = True
        '
        'cbSelect
        '
        Me.cbSelect.BackColor = System.Drawing.Color.Transparent
        Me.cbSelect.BorderColor = System.Drawing.Color.Black
        Me.cbSelect.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbSelect.FillRounded = True
        Me.cbSelect.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSelect.ForeColor = System.Drawing.Color.Black
        Me.cbSelect.GlowAnimationSpeed = 50
        Me.cbSelect.GlowColor = System.Drawing.Color.Black
        Me.cbSelect.GlowText = "Add images"
        Me.cbSelect.GradientColor = System.Drawing.Color.Black
        Me.cbSelect.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbSelect.GradientEnable = True
        Me.cbSelect.GradientStrength = 50
        Me.cbSelect.Location = New System.Drawing.Point(7, 5)
        Me.cbSelect.Name = "cbSelect"
        Me.cbSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbSelect.RoundRadius = 8
        Me.cbSelect.Size = New System.Drawing.Size(136, 40)
        Me.cbSelect.TabIndex = 0
        Me.cbSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbSelect.TextGlowColor = System.Drawing.Color.White
        Me.cbSelect.TextGlowItensity = 1
        Me.cbSelect.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbSelect.ThemeColor = System.Drawing.Color.White
        Me.cbSelect.ThemeOpacity = 255
        Me.cbSelect.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.A
        Me.cbSelect.Toggled = False
        Me.cbSelect.UseCompatibleTextRendering = True
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.Border = True
        Me.p4.BorderColor = System.Drawing.Color.Black
        Me.p4.BorderSize = 1
        Me.p4.Controls.Add(Me.lnkWeb)
        Me.p4.Controls.Add(Me.lnkStatus)
        Me.p4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.p4.DragMainForm = False
        Me.p4.DropShadow = False
        Me.p4.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p4.DropShadowIntensity = 1
        Me.p4.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p4.EmboseColor = System.Drawing.Color.White
        Me.p4.EmboseOpacity = CType(100, Byte)
        Me.p4.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.p4.FillColor = System.Drawing.Color.White
        Me.p4.FillOpacity = 255
        Me.p4.GradientColor = System.Drawing.Color.DarkGray
        Me.p4.GradientEnable = True
        Me.p4.GradientStrength = 50
        Me.p4.Location = New System.Drawing.Point(0, 598)
        Me.p4.Moveable = False
        Me.p4.Name = "p4"
        Me.p4.RoundRadius = 0
        Me.p4.Size = New System.Drawing.Size(644, 34)
        Me.p4.SplitterH = 0
        Me.p4.SplitterV = 0
        Me.p4.TabIndex = 8
        '
        'lnkWeb
        '
        Me.lnkWeb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkWeb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkWeb.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWeb.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkWeb.Location = New System.Drawing.Point(290, 10)
        Me.lnkWeb.Name = "lnkWeb"
        Me.lnkWeb.Size = New System.Drawing.Size(342, 14)
        Me.lnkWeb.TabIndex = 3
        Me.lnkWeb.TabStop = True
        Me.lnkWeb.Text = "www.galvaria.com"
        Me.lnkWeb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkStatus
        '
        Me.lnkStatus.AutoSize = True
        Me.lnkStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkStatus.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkStatus.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkStatus.LinkColor = System.Drawing.Color.Black
        Me.lnkStatus.Location = New System.Drawing.Point(12, 10)
        Me.lnkStatus.Name = "lnkStatus"
        Me.lnkStatus.Size = New System.Drawing.Size(17, 14)
        Me.lnkStatus.TabIndex = 3
        Me.lnkStatus.TabStop = True
        Me.lnkStatus.Text = "--"
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Border = True
        Me.p2.BorderColor = System.Drawing.Color.Black
        Me.p2.BorderSize = 1
        Me.p2.Controls.Add(Me.cbCancel)
        Me.p2.Controls.Add(Me.barra)
        Me.p2.Controls.Add(Me.Label1)
        Me.p2.Controls.Add(Me.cbResults)
        Me.p2.Dock = System.Windows.Forms.DockStyle.Top
        Me.p2.DragMainForm = False
        Me.p2.DropShadow = False
        Me.p2.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.p2.DropShadowIntensity = 1
        Me.p2.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.p2.EmboseColor = System.Drawing.Color.White
        Me.p2.EmboseOpacity = CType(100, Byte)
        Me.p2.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.p2.FillColor = System.Drawing.Color.White
        Me.p2.FillOpacity = 255
        Me.p2.GradientColor = System.Drawing.Color.DarkGray
        Me.p2.GradientEnable = True
        Me.p2.GradientStrength = 50
        Me.p2.Location = New System.Drawing.Point(0, 118)
        Me.p2.Moveable = False
        Me.p2.Name = "p2"
        Me.p2.RoundRadius = 0
        Me.p2.Size = New System.Drawing.Size(644, 51)
        Me.p2.SplitterH = 0
        Me.p2.SplitterV = 0
        Me.p2.TabIndex = 31
        '
        'cbCancel
        '
        Me.cbCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbCancel.BackColor = System.Drawing.Color.Transparent
        Me.cbCancel.BorderColor = System.Drawing.Color.Black
        Me.cbCancel.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbCancel.FillRounded = True
        Me.cbCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCancel.ForeColor = System.Drawing.Color.White
        Me.cbCancel.GlowAnimationSpeed = 50
        Me.cbCancel.GlowColor = System.Drawing.Color.Black
        Me.cbCancel.GlowText = "Cancel"
        Me.cbCancel.GradientColor = System.Drawing.Color.Black
        Me.cbCancel.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbCancel.GradientEnable = True
        Me.cbCancel.GradientStrength = 50
        Me.cbCancel.Location = New System.Drawing.Point(551, 8)
        Me.cbCancel.Name = "cbCancel"
        Me.cbCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCancel.RoundRadius = 8
        Me.cbCancel.Size = New System.Drawing.Size(86, 35)
        Me.cbCancel.TabIndex = 16
        Me.cbCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbCancel.TextGlowColor = System.Drawing.Color.White
        Me.cbCancel.TextGlowItensity = 1
        Me.cbCancel.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbCancel.ThemeColor = System.Drawing.Color.Firebrick
        Me.cbCancel.ThemeOpacity = 255
        Me.cbCancel.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.A
        Me.cbCancel.Toggled = False
        Me.cbCancel.UseCompatibleTextRendering = True
        Me.cbCancel.Visible = False
        '
        'cbResults
        '
        Me.cbResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbResults.BackColor = System.Drawing.Color.Transparent
        Me.cbResults.BorderColor = System.Drawing.Color.Black
        Me.cbResults.BorderGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbResults.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbResults.FillRounded = True
        Me.cbResults.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResults.ForeColor = System.Drawing.Color.Black
        Me.cbResults.GlowAnimationSpeed = 50
        Me.cbResults.GlowColor = System.Drawing.Color.Black
        Me.cbResults.GlowText = "Last results.."
        Me.cbResults.GradientColor = System.Drawing.Color.Black
        Me.cbResults.GradientDirection = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbResults.GradientEnable = True
        Me.cbResults.GradientStrength = 50
        Me.cbResults.Location = New System.Drawing.Point(501, 8)
        Me.cbResults.Name = "cbResults"
        Me.cbResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbResults.RoundRadius = 8
        Me.cbResults.Size = New System.Drawing.Size(136, 35)
        Me.cbResults.TabIndex = 17
        Me.cbResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbResults.TextGlowColor = System.Drawing.Color.White
        Me.cbResults.TextGlowItensity = 1
        Me.cbResults.TextGlowType = PhoenixCtrls.ColorButton.GlowTypes.GLOW
        Me.cbResults.ThemeColor = System.Drawing.Color.White
        Me.cbResults.ThemeOpacity = 255
        Me.cbResults.Toggle_State = PhoenixCtrls.ColorButton.ToggleState.A
        Me.cbResults.Toggled = False
        Me.cbResults.UseCompatibleTextRendering = True
        Me.cbResults.Visible = False
        '
        'paviso
        '
        Me.paviso.BackColor = System.Drawing.Color.Transparent
        Me.paviso.Border = True
        Me.paviso.BorderColor = System.Drawing.Color.Black
        Me.paviso.BorderSize = 1
        Me.paviso.Controls.Add(Me.taviso)
        Me.paviso.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.paviso.DragMainForm = False
        Me.paviso.DropShadow = False
        Me.paviso.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.paviso.DropShadowIntensity = 1
        Me.paviso.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.paviso.EmboseColor = System.Drawing.Color.White
        Me.paviso.EmboseOpacity = CType(100, Byte)
        Me.paviso.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Bottom
        Me.paviso.FillColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.paviso.FillOpacity = 255
        Me.paviso.GradientColor = System.Drawing.Color.Black
        Me.paviso.GradientEnable = True
        Me.paviso.GradientStrength = 50
        Me.paviso.Location = New System.Drawing.Point(0, 465)
        Me.paviso.Moveable = False
        Me.paviso.Name = "paviso"
        Me.paviso.RoundRadius = 0
        Me.paviso.Size = New System.Drawing.Size(644, 29)
        Me.paviso.SplitterH = 0
        Me.paviso.SplitterV = 0
        Me.paviso.TabIndex = 32
        '
        'taviso
        '
        Me.taviso.ActiveLinkColor = System.Drawing.Color.White
        Me.taviso.AutoSize = True
        Me.taviso.BackColor = System.Drawing.Color.Transparent
        Me.taviso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.taviso.DisabledLinkColor = System.Drawing.Color.White
        Me.taviso.ForeColor = System.Drawing.Color.White
        Me.taviso.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.taviso.LinkColor = System.Drawing.Color.White
        Me.taviso.Location = New System.Drawing.Point(12, 6)
        Me.taviso.Name = "taviso"
        Me.taviso.Size = New System.Drawing.Size(37, 14)
        Me.taviso.TabIndex = 2
        Me.taviso.TabStop = True
        Me.taviso.Text = "------"
        Me.taviso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tOcultarAviso
        '
        Me.tOcultarAviso.Interval = 1000
        '
        'LISTA
        '
        Me.LISTA.AllowUserToAddRows = False
        Me.LISTA.AllowUserToDeleteRows = False
        Me.LISTA.AllowUserToResizeColumns = False
        Me.LISTA.AllowUserToResizeRows = False
        Me.LISTA.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.LISTA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LISTA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cpaths, Me.cfile, Me.csize1, Me.csize2, Me.cestado, Me.cpaths2})
        Me.LISTA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LISTA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LISTA.Location = New System.Drawing.Point(0, 169)
        Me.LISTA.Name = "LISTA"
        Me.LISTA.ReadOnly = True
        Me.LISTA.RowHeadersVisible = False
        Me.LISTA.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LISTA.ShowCellErrors = False
        Me.LISTA.ShowRowErrors = False
        Me.LISTA.Size = New System.Drawing.Size(644, 296)
        Me.LISTA.TabIndex = 33
        '
        'cpaths
        '
        Me.cpaths.HeaderText = "File-Hidden"
        Me.cpaths.Name = "cpaths"
        Me.cpaths.ReadOnly = True
        Me.cpaths.Visible = False
        '
        'cfile
        '
        Me.cfile.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cfile.HeaderText = "Files"
        Me.cfile.Name = "cfile"
        Me.cfile.ReadOnly = True
        '
        'csize1
        '
        Me.csize1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.csize1.HeaderText = "Original-Size"
        Me.csize1.Name = "csize1"
        Me.csize1.ReadOnly = True
        Me.csize1.Width = 111
        '
        'csize2
        '
        Me.csize2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.csize2.HeaderText = "Optimized-Size"
        Me.csize2.Name = "csize2"
        Me.csize2.ReadOnly = True
        Me.csize2.Width = 126
        '
        'cestado
        '
        Me.cestado.HeaderText = "Status"
        Me.cestado.Name = "cestado"
        Me.cestado.ReadOnly = True
        '
        'cpaths2
        '
        Me.cpaths2.HeaderText = "Optimized-Path"
        Me.cpaths2.Name = "cpaths2"
        Me.cpaths2.ReadOnly = True
        Me.cpaths2.Visible = False
        '
        'pTotales
        '
        Me.pTotales.BackColor = System.Drawing.Color.Transparent
        Me.pTotales.Border = True
        Me.pTotales.BorderColor = System.Drawing.Color.Black
        Me.pTotales.BorderSize = 1
        Me.pTotales.Controls.Add(Me.Panel3)
        Me.pTotales.Controls.Add(Me.Panel2)
        Me.pTotales.Controls.Add(Me.Panel1)
        Me.pTotales.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pTotales.DragMainForm = False
        Me.pTotales.DropShadow = False
        Me.pTotales.DropShadowColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pTotales.DropShadowIntensity = 1
        Me.pTotales.DropShadowPosition = PhoenixCtrls.ColorPanel.DropShadowPositions.BottomRight
        Me.pTotales.EmboseColor = System.Drawing.Color.White
        Me.pTotales.EmboseOpacity = CType(100, Byte)
        Me.pTotales.EmboseType = PhoenixCtrls.ColorPanel.EmboseTypes.Top
        Me.pTotales.FillColor = System.Drawing.Color.White
        Me.pTotales.FillOpacity = 255
        Me.pTotales.GradientColor = System.Drawing.Color.DarkGray
        Me.pTotales.GradientEnable = True
        Me.pTotales.GradientStrength = 50
        Me.pTotales.Location = New System.Drawing.Point(0, 494)
        Me.pTotales.Moveable = False
        Me.pTotales.Name = "pTotales"
        Me.pTotales.RoundRadius = 0
        Me.pTotales.Size = New System.Drawing.Size(644, 53)
        Me.pTotales.SplitterH = 0
        Me.pTotales.SplitterV = 0
        Me.pTotales.TabIndex = 35
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.reduccion)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(428, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(216, 53)
        Me.Panel3.TabIndex = 2
        '
        'reduccion
        '
        Me.reduccion.BackColor = System.Drawing.Color.Transparent
        Me.reduccion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reduccion.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reduccion.ForeColor = System.Drawing.Color.RoyalBlue
        Me.reduccion.Location = New System.Drawing.Point(0, 21)
        Me.reduccion.Name = "reduccion"
        Me.reduccion.Size = New System.Drawing.Size(216, 32)
        Me.reduccion.TabIndex = 17
        Me.reduccion.Text = "0000.00 MB"
        Me.reduccion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(216, 21)
        Me.Panel6.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 21)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Reduction Percentage"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.total2)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(217, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(211, 53)
        Me.Panel2.TabIndex = 1
        '
        'total2
        '
        Me.total2.BackColor = System.Drawing.Color.Transparent
        Me.total2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.total2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.total2.Location = New System.Drawing.Point(0, 21)
        Me.total2.Name = "total2"
        Me.total2.Size = New System.Drawing.Size(211, 32)
        Me.total2.TabIndex = 17
        Me.total2.Text = "0000.00 MB"
        Me.total2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(211, 21)
        Me.Panel5.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(211, 21)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Optimized Files"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.total1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(217, 53)
        Me.Panel1.TabIndex = 0
        '
        'total1
        '
        Me.total1.BackColor = System.Drawing.Color.Transparent
        Me.total1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.total1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.total1.Location = New System.Drawing.Point(0, 21)
        Me.total1.Name = "total1"
        Me.total1.Size = New System.Drawing.Size(217, 32)
        Me.total1.TabIndex = 15
        Me.total1.Text = "0000.00 MB"
        Me.total1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(217, 21)
        Me.Panel4.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(217, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "   Original Files"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CM
        '
        Me.CM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFilesToolStripMenuItem, Me.SelectFolderToolStripMenuItem})
        Me.CM.Name = "CM"
        Me.CM.Size = New System.Drawing.Size(170, 56)
        '
        'SelectFilesToolStripMenuItem
        '
        Me.SelectFilesToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SelectFilesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectFilesToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SelectFilesToolStripMenuItem.Name = "SelectFilesToolStripMenuItem"
        Me.SelectFilesToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.SelectFilesToolStripMenuItem.Text = "Select files.."
        '
        'SelectFolderToolStripMenuItem
        '
        Me.SelectFolderToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SelectFolderToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectFolderToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SelectFolderToolStripMenuItem.Name = "SelectFolderToolStripMenuItem"
        Me.SelectFolderToolStripMenuItem.Size = New System.Drawing.Size(169, 26)
        Me.SelectFolderToolStripMenuItem.Text = "Select folder.."
        '
        'main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(644, 632)
        Me.Controls.Add(Me.LISTA)
        Me.Controls.Add(Me.paviso)
        Me.Controls.Add(Me.pTotales)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.pupdates)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p4)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(660, 670)
        Me.MinimumSize = New System.Drawing.Size(660, 670)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galvaria Images Optimizer"
        Me.pupdates.ResumeLayout(False)
        Me.pupdates.PerformLayout()
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        Me.mainMenu.ResumeLayout(False)
        Me.mainMenu.PerformLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p3.ResumeLayout(False)
        Me.p3.PerformLayout()
        Me.p4.ResumeLayout(False)
        Me.p4.PerformLayout()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.paviso.ResumeLayout(False)
        Me.paviso.PerformLayout()
        CType(Me.LISTA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pTotales.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.CM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents p1 As PhoenixCtrls.ColorPanel
    Friend WithEvents mainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mFILE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirDelProgramaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mOPTIONS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mHELP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuscarActualizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebOficialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarNovedadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EndUserAgreementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents p4 As PhoenixCtrls.ColorPanel
    Friend WithEvents lnkWeb As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkStatus As System.Windows.Forms.LinkLabel
    Friend WithEvents pupdates As PhoenixCtrls.ColorPanel
    Friend WithEvents aviso_update As System.Windows.Forms.LinkLabel
    Friend WithEvents p3 As PhoenixCtrls.ColorPanel
    Friend WithEvents cbSelect As PhoenixCtrls.ColorButton
    Friend WithEvents cbOptimize As PhoenixCtrls.ColorButton
    Friend WithEvents cbClear As PhoenixCtrls.ColorButton
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
    Friend WithEvents p2 As PhoenixCtrls.ColorPanel
    Friend WithEvents paviso As PhoenixCtrls.ColorPanel
    Friend WithEvents taviso As System.Windows.Forms.LinkLabel
    Friend WithEvents tOcultarAviso As System.Windows.Forms.Timer
    Friend WithEvents cbCancel As PhoenixCtrls.ColorButton
    Friend WithEvents LISTA As System.Windows.Forms.DataGridView
    Friend WithEvents pTotales As PhoenixCtrls.ColorPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents total1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents reduccion As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents total2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents overwrite As System.Windows.Forms.CheckBox
    Friend WithEvents cbResults As PhoenixCtrls.ColorButton
    Friend WithEvents cpaths As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cfile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csize1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents csize2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cestado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cpaths2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChangeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RateProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CM As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
