<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamIOAnalogOutput
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TB_An1_Offset As System.Windows.Forms.TrackBar
    Friend WithEvents TB_An1_Skalierung As System.Windows.Forms.TrackBar
    Friend WithEvents GB_Analogausgang1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Analog1_aktiv As System.Windows.Forms.CheckBox
    Friend WithEvents LB_Offset As System.Windows.Forms.Label
    Friend WithEvents LB_Skalierung As System.Windows.Forms.Label
    Friend WithEvents BN_OutRegister As System.Windows.Forms.Button
    Friend WithEvents GB_Zeiger As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents L_Offset As System.Windows.Forms.Label
    Friend WithEvents L_Skalierung As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamIOAnalogOutput))
        Me.GB_Analogausgang1 = New System.Windows.Forms.GroupBox
        Me.L_Offset = New System.Windows.Forms.Label
        Me.L_Skalierung = New System.Windows.Forms.Label
        Me.LB_Offset = New System.Windows.Forms.Label
        Me.LB_Skalierung = New System.Windows.Forms.Label
        Me.TB_An1_Offset = New System.Windows.Forms.TrackBar
        Me.TB_An1_Skalierung = New System.Windows.Forms.TrackBar
        Me.CB_Analog1_aktiv = New System.Windows.Forms.CheckBox
        Me.BN_OutRegister = New System.Windows.Forms.Button
        Me.GB_Zeiger = New System.Windows.Forms.GroupBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Analogausgang1.SuspendLayout()
        CType(Me.TB_An1_Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_An1_Skalierung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Zeiger.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Analogausgang1
        '
        Me.GB_Analogausgang1.AccessibleDescription = CType(resources.GetObject("GB_Analogausgang1.AccessibleDescription"), String)
        Me.GB_Analogausgang1.AccessibleName = CType(resources.GetObject("GB_Analogausgang1.AccessibleName"), String)
        Me.GB_Analogausgang1.Anchor = CType(resources.GetObject("GB_Analogausgang1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Analogausgang1.BackgroundImage = CType(resources.GetObject("GB_Analogausgang1.BackgroundImage"), System.Drawing.Image)
        Me.GB_Analogausgang1.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_Offset, Me.L_Skalierung, Me.LB_Offset, Me.LB_Skalierung, Me.TB_An1_Offset, Me.TB_An1_Skalierung})
        Me.GB_Analogausgang1.Dock = CType(resources.GetObject("GB_Analogausgang1.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Analogausgang1.Enabled = CType(resources.GetObject("GB_Analogausgang1.Enabled"), Boolean)
        Me.GB_Analogausgang1.Font = CType(resources.GetObject("GB_Analogausgang1.Font"), System.Drawing.Font)
        Me.GB_Analogausgang1.ImeMode = CType(resources.GetObject("GB_Analogausgang1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Analogausgang1.Location = CType(resources.GetObject("GB_Analogausgang1.Location"), System.Drawing.Point)
        Me.GB_Analogausgang1.Name = "GB_Analogausgang1"
        Me.GB_Analogausgang1.RightToLeft = CType(resources.GetObject("GB_Analogausgang1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Analogausgang1.Size = CType(resources.GetObject("GB_Analogausgang1.Size"), System.Drawing.Size)
        Me.GB_Analogausgang1.TabIndex = CType(resources.GetObject("GB_Analogausgang1.TabIndex"), Integer)
        Me.GB_Analogausgang1.TabStop = False
        Me.GB_Analogausgang1.Text = resources.GetString("GB_Analogausgang1.Text")
        Me.GB_Analogausgang1.Visible = CType(resources.GetObject("GB_Analogausgang1.Visible"), Boolean)
        '
        'L_Offset
        '
        Me.L_Offset.AccessibleDescription = CType(resources.GetObject("L_Offset.AccessibleDescription"), String)
        Me.L_Offset.AccessibleName = CType(resources.GetObject("L_Offset.AccessibleName"), String)
        Me.L_Offset.Anchor = CType(resources.GetObject("L_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Offset.AutoSize = CType(resources.GetObject("L_Offset.AutoSize"), Boolean)
        Me.L_Offset.Dock = CType(resources.GetObject("L_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Offset.Enabled = CType(resources.GetObject("L_Offset.Enabled"), Boolean)
        Me.L_Offset.Font = CType(resources.GetObject("L_Offset.Font"), System.Drawing.Font)
        Me.L_Offset.Image = CType(resources.GetObject("L_Offset.Image"), System.Drawing.Image)
        Me.L_Offset.ImageAlign = CType(resources.GetObject("L_Offset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Offset.ImageIndex = CType(resources.GetObject("L_Offset.ImageIndex"), Integer)
        Me.L_Offset.ImeMode = CType(resources.GetObject("L_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Offset.Location = CType(resources.GetObject("L_Offset.Location"), System.Drawing.Point)
        Me.L_Offset.Name = "L_Offset"
        Me.L_Offset.RightToLeft = CType(resources.GetObject("L_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Offset.Size = CType(resources.GetObject("L_Offset.Size"), System.Drawing.Size)
        Me.L_Offset.TabIndex = CType(resources.GetObject("L_Offset.TabIndex"), Integer)
        Me.L_Offset.Text = resources.GetString("L_Offset.Text")
        Me.L_Offset.TextAlign = CType(resources.GetObject("L_Offset.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Offset.Visible = CType(resources.GetObject("L_Offset.Visible"), Boolean)
        '
        'L_Skalierung
        '
        Me.L_Skalierung.AccessibleDescription = CType(resources.GetObject("L_Skalierung.AccessibleDescription"), String)
        Me.L_Skalierung.AccessibleName = CType(resources.GetObject("L_Skalierung.AccessibleName"), String)
        Me.L_Skalierung.Anchor = CType(resources.GetObject("L_Skalierung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Skalierung.AutoSize = CType(resources.GetObject("L_Skalierung.AutoSize"), Boolean)
        Me.L_Skalierung.Dock = CType(resources.GetObject("L_Skalierung.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Skalierung.Enabled = CType(resources.GetObject("L_Skalierung.Enabled"), Boolean)
        Me.L_Skalierung.Font = CType(resources.GetObject("L_Skalierung.Font"), System.Drawing.Font)
        Me.L_Skalierung.Image = CType(resources.GetObject("L_Skalierung.Image"), System.Drawing.Image)
        Me.L_Skalierung.ImageAlign = CType(resources.GetObject("L_Skalierung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Skalierung.ImageIndex = CType(resources.GetObject("L_Skalierung.ImageIndex"), Integer)
        Me.L_Skalierung.ImeMode = CType(resources.GetObject("L_Skalierung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Skalierung.Location = CType(resources.GetObject("L_Skalierung.Location"), System.Drawing.Point)
        Me.L_Skalierung.Name = "L_Skalierung"
        Me.L_Skalierung.RightToLeft = CType(resources.GetObject("L_Skalierung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Skalierung.Size = CType(resources.GetObject("L_Skalierung.Size"), System.Drawing.Size)
        Me.L_Skalierung.TabIndex = CType(resources.GetObject("L_Skalierung.TabIndex"), Integer)
        Me.L_Skalierung.Text = resources.GetString("L_Skalierung.Text")
        Me.L_Skalierung.TextAlign = CType(resources.GetObject("L_Skalierung.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Skalierung.Visible = CType(resources.GetObject("L_Skalierung.Visible"), Boolean)
        '
        'LB_Offset
        '
        Me.LB_Offset.AccessibleDescription = CType(resources.GetObject("LB_Offset.AccessibleDescription"), String)
        Me.LB_Offset.AccessibleName = CType(resources.GetObject("LB_Offset.AccessibleName"), String)
        Me.LB_Offset.Anchor = CType(resources.GetObject("LB_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Offset.AutoSize = CType(resources.GetObject("LB_Offset.AutoSize"), Boolean)
        Me.LB_Offset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Offset.Dock = CType(resources.GetObject("LB_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Offset.Enabled = CType(resources.GetObject("LB_Offset.Enabled"), Boolean)
        Me.LB_Offset.Font = CType(resources.GetObject("LB_Offset.Font"), System.Drawing.Font)
        Me.LB_Offset.Image = CType(resources.GetObject("LB_Offset.Image"), System.Drawing.Image)
        Me.LB_Offset.ImageAlign = CType(resources.GetObject("LB_Offset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Offset.ImageIndex = CType(resources.GetObject("LB_Offset.ImageIndex"), Integer)
        Me.LB_Offset.ImeMode = CType(resources.GetObject("LB_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Offset.Location = CType(resources.GetObject("LB_Offset.Location"), System.Drawing.Point)
        Me.LB_Offset.Name = "LB_Offset"
        Me.LB_Offset.RightToLeft = CType(resources.GetObject("LB_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Offset.Size = CType(resources.GetObject("LB_Offset.Size"), System.Drawing.Size)
        Me.LB_Offset.TabIndex = CType(resources.GetObject("LB_Offset.TabIndex"), Integer)
        Me.LB_Offset.Text = resources.GetString("LB_Offset.Text")
        Me.LB_Offset.TextAlign = CType(resources.GetObject("LB_Offset.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Offset.Visible = CType(resources.GetObject("LB_Offset.Visible"), Boolean)
        '
        'LB_Skalierung
        '
        Me.LB_Skalierung.AccessibleDescription = CType(resources.GetObject("LB_Skalierung.AccessibleDescription"), String)
        Me.LB_Skalierung.AccessibleName = CType(resources.GetObject("LB_Skalierung.AccessibleName"), String)
        Me.LB_Skalierung.Anchor = CType(resources.GetObject("LB_Skalierung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Skalierung.AutoSize = CType(resources.GetObject("LB_Skalierung.AutoSize"), Boolean)
        Me.LB_Skalierung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Skalierung.Dock = CType(resources.GetObject("LB_Skalierung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Skalierung.Enabled = CType(resources.GetObject("LB_Skalierung.Enabled"), Boolean)
        Me.LB_Skalierung.Font = CType(resources.GetObject("LB_Skalierung.Font"), System.Drawing.Font)
        Me.LB_Skalierung.Image = CType(resources.GetObject("LB_Skalierung.Image"), System.Drawing.Image)
        Me.LB_Skalierung.ImageAlign = CType(resources.GetObject("LB_Skalierung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Skalierung.ImageIndex = CType(resources.GetObject("LB_Skalierung.ImageIndex"), Integer)
        Me.LB_Skalierung.ImeMode = CType(resources.GetObject("LB_Skalierung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Skalierung.Location = CType(resources.GetObject("LB_Skalierung.Location"), System.Drawing.Point)
        Me.LB_Skalierung.Name = "LB_Skalierung"
        Me.LB_Skalierung.RightToLeft = CType(resources.GetObject("LB_Skalierung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Skalierung.Size = CType(resources.GetObject("LB_Skalierung.Size"), System.Drawing.Size)
        Me.LB_Skalierung.TabIndex = CType(resources.GetObject("LB_Skalierung.TabIndex"), Integer)
        Me.LB_Skalierung.Text = resources.GetString("LB_Skalierung.Text")
        Me.LB_Skalierung.TextAlign = CType(resources.GetObject("LB_Skalierung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Skalierung.Visible = CType(resources.GetObject("LB_Skalierung.Visible"), Boolean)
        '
        'TB_An1_Offset
        '
        Me.TB_An1_Offset.AccessibleDescription = CType(resources.GetObject("TB_An1_Offset.AccessibleDescription"), String)
        Me.TB_An1_Offset.AccessibleName = CType(resources.GetObject("TB_An1_Offset.AccessibleName"), String)
        Me.TB_An1_Offset.Anchor = CType(resources.GetObject("TB_An1_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_An1_Offset.BackgroundImage = CType(resources.GetObject("TB_An1_Offset.BackgroundImage"), System.Drawing.Image)
        Me.TB_An1_Offset.Dock = CType(resources.GetObject("TB_An1_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_An1_Offset.Enabled = CType(resources.GetObject("TB_An1_Offset.Enabled"), Boolean)
        Me.TB_An1_Offset.Font = CType(resources.GetObject("TB_An1_Offset.Font"), System.Drawing.Font)
        Me.TB_An1_Offset.ImeMode = CType(resources.GetObject("TB_An1_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_An1_Offset.Location = CType(resources.GetObject("TB_An1_Offset.Location"), System.Drawing.Point)
        Me.TB_An1_Offset.Maximum = 100
        Me.TB_An1_Offset.Minimum = -100
        Me.TB_An1_Offset.Name = "TB_An1_Offset"
        Me.TB_An1_Offset.Orientation = CType(resources.GetObject("TB_An1_Offset.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_An1_Offset.RightToLeft = CType(resources.GetObject("TB_An1_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_An1_Offset.Size = CType(resources.GetObject("TB_An1_Offset.Size"), System.Drawing.Size)
        Me.TB_An1_Offset.TabIndex = CType(resources.GetObject("TB_An1_Offset.TabIndex"), Integer)
        Me.TB_An1_Offset.Text = resources.GetString("TB_An1_Offset.Text")
        Me.TB_An1_Offset.TickFrequency = 20
        Me.TB_An1_Offset.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_An1_Offset.Visible = CType(resources.GetObject("TB_An1_Offset.Visible"), Boolean)
        '
        'TB_An1_Skalierung
        '
        Me.TB_An1_Skalierung.AccessibleDescription = CType(resources.GetObject("TB_An1_Skalierung.AccessibleDescription"), String)
        Me.TB_An1_Skalierung.AccessibleName = CType(resources.GetObject("TB_An1_Skalierung.AccessibleName"), String)
        Me.TB_An1_Skalierung.Anchor = CType(resources.GetObject("TB_An1_Skalierung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_An1_Skalierung.BackgroundImage = CType(resources.GetObject("TB_An1_Skalierung.BackgroundImage"), System.Drawing.Image)
        Me.TB_An1_Skalierung.Dock = CType(resources.GetObject("TB_An1_Skalierung.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_An1_Skalierung.Enabled = CType(resources.GetObject("TB_An1_Skalierung.Enabled"), Boolean)
        Me.TB_An1_Skalierung.Font = CType(resources.GetObject("TB_An1_Skalierung.Font"), System.Drawing.Font)
        Me.TB_An1_Skalierung.ImeMode = CType(resources.GetObject("TB_An1_Skalierung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_An1_Skalierung.Location = CType(resources.GetObject("TB_An1_Skalierung.Location"), System.Drawing.Point)
        Me.TB_An1_Skalierung.Maximum = 100
        Me.TB_An1_Skalierung.Minimum = -100
        Me.TB_An1_Skalierung.Name = "TB_An1_Skalierung"
        Me.TB_An1_Skalierung.Orientation = CType(resources.GetObject("TB_An1_Skalierung.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_An1_Skalierung.RightToLeft = CType(resources.GetObject("TB_An1_Skalierung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_An1_Skalierung.Size = CType(resources.GetObject("TB_An1_Skalierung.Size"), System.Drawing.Size)
        Me.TB_An1_Skalierung.TabIndex = CType(resources.GetObject("TB_An1_Skalierung.TabIndex"), Integer)
        Me.TB_An1_Skalierung.Text = resources.GetString("TB_An1_Skalierung.Text")
        Me.TB_An1_Skalierung.TickFrequency = 20
        Me.TB_An1_Skalierung.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_An1_Skalierung.Visible = CType(resources.GetObject("TB_An1_Skalierung.Visible"), Boolean)
        '
        'CB_Analog1_aktiv
        '
        Me.CB_Analog1_aktiv.AccessibleDescription = CType(resources.GetObject("CB_Analog1_aktiv.AccessibleDescription"), String)
        Me.CB_Analog1_aktiv.AccessibleName = CType(resources.GetObject("CB_Analog1_aktiv.AccessibleName"), String)
        Me.CB_Analog1_aktiv.Anchor = CType(resources.GetObject("CB_Analog1_aktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Analog1_aktiv.Appearance = CType(resources.GetObject("CB_Analog1_aktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Analog1_aktiv.BackgroundImage = CType(resources.GetObject("CB_Analog1_aktiv.BackgroundImage"), System.Drawing.Image)
        Me.CB_Analog1_aktiv.CheckAlign = CType(resources.GetObject("CB_Analog1_aktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Analog1_aktiv.Dock = CType(resources.GetObject("CB_Analog1_aktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Analog1_aktiv.Enabled = CType(resources.GetObject("CB_Analog1_aktiv.Enabled"), Boolean)
        Me.CB_Analog1_aktiv.FlatStyle = CType(resources.GetObject("CB_Analog1_aktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Analog1_aktiv.Font = CType(resources.GetObject("CB_Analog1_aktiv.Font"), System.Drawing.Font)
        Me.CB_Analog1_aktiv.Image = CType(resources.GetObject("CB_Analog1_aktiv.Image"), System.Drawing.Image)
        Me.CB_Analog1_aktiv.ImageAlign = CType(resources.GetObject("CB_Analog1_aktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Analog1_aktiv.ImageIndex = CType(resources.GetObject("CB_Analog1_aktiv.ImageIndex"), Integer)
        Me.CB_Analog1_aktiv.ImeMode = CType(resources.GetObject("CB_Analog1_aktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Analog1_aktiv.Location = CType(resources.GetObject("CB_Analog1_aktiv.Location"), System.Drawing.Point)
        Me.CB_Analog1_aktiv.Name = "CB_Analog1_aktiv"
        Me.CB_Analog1_aktiv.RightToLeft = CType(resources.GetObject("CB_Analog1_aktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Analog1_aktiv.Size = CType(resources.GetObject("CB_Analog1_aktiv.Size"), System.Drawing.Size)
        Me.CB_Analog1_aktiv.TabIndex = CType(resources.GetObject("CB_Analog1_aktiv.TabIndex"), Integer)
        Me.CB_Analog1_aktiv.Text = resources.GetString("CB_Analog1_aktiv.Text")
        Me.CB_Analog1_aktiv.TextAlign = CType(resources.GetObject("CB_Analog1_aktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Analog1_aktiv.Visible = CType(resources.GetObject("CB_Analog1_aktiv.Visible"), Boolean)
        '
        'BN_OutRegister
        '
        Me.BN_OutRegister.AccessibleDescription = CType(resources.GetObject("BN_OutRegister.AccessibleDescription"), String)
        Me.BN_OutRegister.AccessibleName = CType(resources.GetObject("BN_OutRegister.AccessibleName"), String)
        Me.BN_OutRegister.Anchor = CType(resources.GetObject("BN_OutRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_OutRegister.BackgroundImage = CType(resources.GetObject("BN_OutRegister.BackgroundImage"), System.Drawing.Image)
        Me.BN_OutRegister.Dock = CType(resources.GetObject("BN_OutRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_OutRegister.Enabled = CType(resources.GetObject("BN_OutRegister.Enabled"), Boolean)
        Me.BN_OutRegister.FlatStyle = CType(resources.GetObject("BN_OutRegister.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_OutRegister.Font = CType(resources.GetObject("BN_OutRegister.Font"), System.Drawing.Font)
        Me.BN_OutRegister.Image = CType(resources.GetObject("BN_OutRegister.Image"), System.Drawing.Image)
        Me.BN_OutRegister.ImageAlign = CType(resources.GetObject("BN_OutRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_OutRegister.ImageIndex = CType(resources.GetObject("BN_OutRegister.ImageIndex"), Integer)
        Me.BN_OutRegister.ImeMode = CType(resources.GetObject("BN_OutRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_OutRegister.Location = CType(resources.GetObject("BN_OutRegister.Location"), System.Drawing.Point)
        Me.BN_OutRegister.Name = "BN_OutRegister"
        Me.BN_OutRegister.RightToLeft = CType(resources.GetObject("BN_OutRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_OutRegister.Size = CType(resources.GetObject("BN_OutRegister.Size"), System.Drawing.Size)
        Me.BN_OutRegister.TabIndex = CType(resources.GetObject("BN_OutRegister.TabIndex"), Integer)
        Me.BN_OutRegister.Text = resources.GetString("BN_OutRegister.Text")
        Me.BN_OutRegister.TextAlign = CType(resources.GetObject("BN_OutRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_OutRegister.Visible = CType(resources.GetObject("BN_OutRegister.Visible"), Boolean)
        '
        'GB_Zeiger
        '
        Me.GB_Zeiger.AccessibleDescription = CType(resources.GetObject("GB_Zeiger.AccessibleDescription"), String)
        Me.GB_Zeiger.AccessibleName = CType(resources.GetObject("GB_Zeiger.AccessibleName"), String)
        Me.GB_Zeiger.Anchor = CType(resources.GetObject("GB_Zeiger.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Zeiger.BackgroundImage = CType(resources.GetObject("GB_Zeiger.BackgroundImage"), System.Drawing.Image)
        Me.GB_Zeiger.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_OutRegister})
        Me.GB_Zeiger.Dock = CType(resources.GetObject("GB_Zeiger.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Zeiger.Enabled = CType(resources.GetObject("GB_Zeiger.Enabled"), Boolean)
        Me.GB_Zeiger.Font = CType(resources.GetObject("GB_Zeiger.Font"), System.Drawing.Font)
        Me.GB_Zeiger.ImeMode = CType(resources.GetObject("GB_Zeiger.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Zeiger.Location = CType(resources.GetObject("GB_Zeiger.Location"), System.Drawing.Point)
        Me.GB_Zeiger.Name = "GB_Zeiger"
        Me.GB_Zeiger.RightToLeft = CType(resources.GetObject("GB_Zeiger.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Zeiger.Size = CType(resources.GetObject("GB_Zeiger.Size"), System.Drawing.Size)
        Me.GB_Zeiger.TabIndex = CType(resources.GetObject("GB_Zeiger.TabIndex"), Integer)
        Me.GB_Zeiger.TabStop = False
        Me.GB_Zeiger.Text = resources.GetString("GB_Zeiger.Text")
        Me.GB_Zeiger.Visible = CType(resources.GetObject("GB_Zeiger.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = CType(resources.GetObject("LB_PageName.AccessibleDescription"), String)
        Me.LB_PageName.AccessibleName = CType(resources.GetObject("LB_PageName.AccessibleName"), String)
        Me.LB_PageName.Anchor = CType(resources.GetObject("LB_PageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PageName.AutoSize = CType(resources.GetObject("LB_PageName.AutoSize"), Boolean)
        Me.LB_PageName.Dock = CType(resources.GetObject("LB_PageName.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PageName.Enabled = CType(resources.GetObject("LB_PageName.Enabled"), Boolean)
        Me.LB_PageName.Font = CType(resources.GetObject("LB_PageName.Font"), System.Drawing.Font)
        Me.LB_PageName.Image = CType(resources.GetObject("LB_PageName.Image"), System.Drawing.Image)
        Me.LB_PageName.ImageAlign = CType(resources.GetObject("LB_PageName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PageName.ImageIndex = CType(resources.GetObject("LB_PageName.ImageIndex"), Integer)
        Me.LB_PageName.ImeMode = CType(resources.GetObject("LB_PageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PageName.Location = CType(resources.GetObject("LB_PageName.Location"), System.Drawing.Point)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.RightToLeft = CType(resources.GetObject("LB_PageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PageName.Size = CType(resources.GetObject("LB_PageName.Size"), System.Drawing.Size)
        Me.LB_PageName.TabIndex = CType(resources.GetObject("LB_PageName.TabIndex"), Integer)
        Me.LB_PageName.Text = resources.GetString("LB_PageName.Text")
        Me.LB_PageName.TextAlign = CType(resources.GetObject("LB_PageName.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'ParamAnalogausgang1
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.CB_Analog1_aktiv, Me.GB_Analogausgang1, Me.GB_Zeiger})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAnalogausgang1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Analogausgang1.ResumeLayout(False)
        CType(Me.TB_An1_Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_An1_Skalierung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Zeiger.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
