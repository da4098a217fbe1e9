Partial Public Class ParamIOGPInAndGPO
    Inherits ND30Cfg.C_ParamPage

    'REMARQUE : la procédure suivante est requise par le Concepteur de composants
    'Elle peut être modifiée à l'aide du Concepteur de composants. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamIOGPInAndGPO))
        Me.BN_SAW = New System.Windows.Forms.Button
        Me.L_OutRegister = New System.Windows.Forms.Label
        Me.CB_GPO_Manager = New System.Windows.Forms.CheckBox
        Me.LGPIN1 = New System.Windows.Forms.Label
        Me.LB_GPO = New System.Windows.Forms.Label
        Me.CB_GPO2 = New System.Windows.Forms.CheckBox
        Me.CB_GPO3 = New System.Windows.Forms.CheckBox
        Me.CB_GPO4 = New System.Windows.Forms.CheckBox
        Me.CB_GPO5 = New System.Windows.Forms.CheckBox
        Me.CB_GPO6 = New System.Windows.Forms.CheckBox
        Me.CB_GPO7 = New System.Windows.Forms.CheckBox
        Me.CB_GPO8 = New System.Windows.Forms.CheckBox
        Me.CB_GPO9 = New System.Windows.Forms.CheckBox
        Me.CB_GPO10 = New System.Windows.Forms.CheckBox
        Me.CB_GPO1 = New System.Windows.Forms.CheckBox
        Me.LB_GPOM = New System.Windows.Forms.Label
        Me.CB_GPOM2 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM3 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM4 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM5 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM6 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM7 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM8 = New System.Windows.Forms.CheckBox
        Me.CB_GPOM1 = New System.Windows.Forms.CheckBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.LB_GPIN = New System.Windows.Forms.Label
        Me.LGPIN3 = New System.Windows.Forms.Label
        Me.LGPIN5 = New System.Windows.Forms.Label
        Me.LGPIN4 = New System.Windows.Forms.Label
        Me.LGPIN9 = New System.Windows.Forms.Label
        Me.LGPIN8 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_GPIN1 = New System.Windows.Forms.Label
        Me.LB_GPIN2 = New System.Windows.Forms.Label
        Me.LB_GPIN3 = New System.Windows.Forms.Label
        Me.LB_GPIN4 = New System.Windows.Forms.Label
        Me.LB_GPIN6 = New System.Windows.Forms.Label
        Me.LB_GPIN5 = New System.Windows.Forms.Label
        Me.LB_GPIN9 = New System.Windows.Forms.Label
        Me.LB_GPIN10 = New System.Windows.Forms.Label
        Me.LB_GPIN7 = New System.Windows.Forms.Label
        Me.LB_GPIN8 = New System.Windows.Forms.Label
        Me.LB_GPO2 = New System.Windows.Forms.Label
        Me.LB_GPO6 = New System.Windows.Forms.Label
        Me.LB_GPO9 = New System.Windows.Forms.Label
        Me.LB_GPO1 = New System.Windows.Forms.Label
        Me.LB_GPO4 = New System.Windows.Forms.Label
        Me.LB_GPO5 = New System.Windows.Forms.Label
        Me.LB_GPO8 = New System.Windows.Forms.Label
        Me.LB_GPO7 = New System.Windows.Forms.Label
        Me.LB_GPO3 = New System.Windows.Forms.Label
        Me.LB_GPO10 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BN_SAW
        '
        Me.BN_SAW.AccessibleDescription = CType(resources.GetObject("BN_SAW.AccessibleDescription"), String)
        Me.BN_SAW.AccessibleName = CType(resources.GetObject("BN_SAW.AccessibleName"), String)
        Me.BN_SAW.Anchor = CType(resources.GetObject("BN_SAW.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_SAW.BackgroundImage = CType(resources.GetObject("BN_SAW.BackgroundImage"), System.Drawing.Image)
        Me.BN_SAW.Dock = CType(resources.GetObject("BN_SAW.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_SAW.Enabled = CType(resources.GetObject("BN_SAW.Enabled"), Boolean)
        Me.BN_SAW.FlatStyle = CType(resources.GetObject("BN_SAW.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_SAW.Font = CType(resources.GetObject("BN_SAW.Font"), System.Drawing.Font)
        Me.BN_SAW.Image = CType(resources.GetObject("BN_SAW.Image"), System.Drawing.Image)
        Me.BN_SAW.ImageAlign = CType(resources.GetObject("BN_SAW.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_SAW.ImageIndex = CType(resources.GetObject("BN_SAW.ImageIndex"), Integer)
        Me.BN_SAW.ImeMode = CType(resources.GetObject("BN_SAW.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_SAW.Location = CType(resources.GetObject("BN_SAW.Location"), System.Drawing.Point)
        Me.BN_SAW.Name = "BN_SAW"
        Me.BN_SAW.RightToLeft = CType(resources.GetObject("BN_SAW.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_SAW.Size = CType(resources.GetObject("BN_SAW.Size"), System.Drawing.Size)
        Me.BN_SAW.TabIndex = CType(resources.GetObject("BN_SAW.TabIndex"), Integer)
        Me.BN_SAW.Text = resources.GetString("BN_SAW.Text")
        Me.BN_SAW.TextAlign = CType(resources.GetObject("BN_SAW.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_SAW.Visible = CType(resources.GetObject("BN_SAW.Visible"), Boolean)
        '
        'L_OutRegister
        '
        Me.L_OutRegister.AccessibleDescription = CType(resources.GetObject("L_OutRegister.AccessibleDescription"), String)
        Me.L_OutRegister.AccessibleName = CType(resources.GetObject("L_OutRegister.AccessibleName"), String)
        Me.L_OutRegister.Anchor = CType(resources.GetObject("L_OutRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_OutRegister.AutoSize = CType(resources.GetObject("L_OutRegister.AutoSize"), Boolean)
        Me.L_OutRegister.Dock = CType(resources.GetObject("L_OutRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.L_OutRegister.Enabled = CType(resources.GetObject("L_OutRegister.Enabled"), Boolean)
        Me.L_OutRegister.Font = CType(resources.GetObject("L_OutRegister.Font"), System.Drawing.Font)
        Me.L_OutRegister.Image = CType(resources.GetObject("L_OutRegister.Image"), System.Drawing.Image)
        Me.L_OutRegister.ImageAlign = CType(resources.GetObject("L_OutRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_OutRegister.ImageIndex = CType(resources.GetObject("L_OutRegister.ImageIndex"), Integer)
        Me.L_OutRegister.ImeMode = CType(resources.GetObject("L_OutRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_OutRegister.Location = CType(resources.GetObject("L_OutRegister.Location"), System.Drawing.Point)
        Me.L_OutRegister.Name = "L_OutRegister"
        Me.L_OutRegister.RightToLeft = CType(resources.GetObject("L_OutRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_OutRegister.Size = CType(resources.GetObject("L_OutRegister.Size"), System.Drawing.Size)
        Me.L_OutRegister.TabIndex = CType(resources.GetObject("L_OutRegister.TabIndex"), Integer)
        Me.L_OutRegister.Text = resources.GetString("L_OutRegister.Text")
        Me.L_OutRegister.TextAlign = CType(resources.GetObject("L_OutRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_OutRegister.Visible = CType(resources.GetObject("L_OutRegister.Visible"), Boolean)
        '
        'CB_GPO_Manager
        '
        Me.CB_GPO_Manager.AccessibleDescription = CType(resources.GetObject("CB_GPO_Manager.AccessibleDescription"), String)
        Me.CB_GPO_Manager.AccessibleName = CType(resources.GetObject("CB_GPO_Manager.AccessibleName"), String)
        Me.CB_GPO_Manager.Anchor = CType(resources.GetObject("CB_GPO_Manager.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO_Manager.Appearance = CType(resources.GetObject("CB_GPO_Manager.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO_Manager.BackgroundImage = CType(resources.GetObject("CB_GPO_Manager.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO_Manager.CheckAlign = CType(resources.GetObject("CB_GPO_Manager.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO_Manager.Dock = CType(resources.GetObject("CB_GPO_Manager.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO_Manager.Enabled = CType(resources.GetObject("CB_GPO_Manager.Enabled"), Boolean)
        Me.CB_GPO_Manager.FlatStyle = CType(resources.GetObject("CB_GPO_Manager.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO_Manager.Font = CType(resources.GetObject("CB_GPO_Manager.Font"), System.Drawing.Font)
        Me.CB_GPO_Manager.Image = CType(resources.GetObject("CB_GPO_Manager.Image"), System.Drawing.Image)
        Me.CB_GPO_Manager.ImageAlign = CType(resources.GetObject("CB_GPO_Manager.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO_Manager.ImageIndex = CType(resources.GetObject("CB_GPO_Manager.ImageIndex"), Integer)
        Me.CB_GPO_Manager.ImeMode = CType(resources.GetObject("CB_GPO_Manager.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO_Manager.Location = CType(resources.GetObject("CB_GPO_Manager.Location"), System.Drawing.Point)
        Me.CB_GPO_Manager.Name = "CB_GPO_Manager"
        Me.CB_GPO_Manager.RightToLeft = CType(resources.GetObject("CB_GPO_Manager.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO_Manager.Size = CType(resources.GetObject("CB_GPO_Manager.Size"), System.Drawing.Size)
        Me.CB_GPO_Manager.TabIndex = CType(resources.GetObject("CB_GPO_Manager.TabIndex"), Integer)
        Me.CB_GPO_Manager.Text = resources.GetString("CB_GPO_Manager.Text")
        Me.CB_GPO_Manager.TextAlign = CType(resources.GetObject("CB_GPO_Manager.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO_Manager.Visible = CType(resources.GetObject("CB_GPO_Manager.Visible"), Boolean)
        '
        'LGPIN1
        '
        Me.LGPIN1.AccessibleDescription = CType(resources.GetObject("LGPIN1.AccessibleDescription"), String)
        Me.LGPIN1.AccessibleName = CType(resources.GetObject("LGPIN1.AccessibleName"), String)
        Me.LGPIN1.Anchor = CType(resources.GetObject("LGPIN1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN1.AutoSize = CType(resources.GetObject("LGPIN1.AutoSize"), Boolean)
        Me.LGPIN1.Dock = CType(resources.GetObject("LGPIN1.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN1.Enabled = CType(resources.GetObject("LGPIN1.Enabled"), Boolean)
        Me.LGPIN1.Font = CType(resources.GetObject("LGPIN1.Font"), System.Drawing.Font)
        Me.LGPIN1.Image = CType(resources.GetObject("LGPIN1.Image"), System.Drawing.Image)
        Me.LGPIN1.ImageAlign = CType(resources.GetObject("LGPIN1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN1.ImageIndex = CType(resources.GetObject("LGPIN1.ImageIndex"), Integer)
        Me.LGPIN1.ImeMode = CType(resources.GetObject("LGPIN1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN1.Location = CType(resources.GetObject("LGPIN1.Location"), System.Drawing.Point)
        Me.LGPIN1.Name = "LGPIN1"
        Me.LGPIN1.RightToLeft = CType(resources.GetObject("LGPIN1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN1.Size = CType(resources.GetObject("LGPIN1.Size"), System.Drawing.Size)
        Me.LGPIN1.TabIndex = CType(resources.GetObject("LGPIN1.TabIndex"), Integer)
        Me.LGPIN1.Text = resources.GetString("LGPIN1.Text")
        Me.LGPIN1.TextAlign = CType(resources.GetObject("LGPIN1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN1.Visible = CType(resources.GetObject("LGPIN1.Visible"), Boolean)
        '
        'LB_GPO
        '
        Me.LB_GPO.AccessibleDescription = CType(resources.GetObject("LB_GPO.AccessibleDescription"), String)
        Me.LB_GPO.AccessibleName = CType(resources.GetObject("LB_GPO.AccessibleName"), String)
        Me.LB_GPO.Anchor = CType(resources.GetObject("LB_GPO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO.AutoSize = CType(resources.GetObject("LB_GPO.AutoSize"), Boolean)
        Me.LB_GPO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_GPO.Dock = CType(resources.GetObject("LB_GPO.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO.Enabled = CType(resources.GetObject("LB_GPO.Enabled"), Boolean)
        Me.LB_GPO.Font = CType(resources.GetObject("LB_GPO.Font"), System.Drawing.Font)
        Me.LB_GPO.Image = CType(resources.GetObject("LB_GPO.Image"), System.Drawing.Image)
        Me.LB_GPO.ImageAlign = CType(resources.GetObject("LB_GPO.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO.ImageIndex = CType(resources.GetObject("LB_GPO.ImageIndex"), Integer)
        Me.LB_GPO.ImeMode = CType(resources.GetObject("LB_GPO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO.Location = CType(resources.GetObject("LB_GPO.Location"), System.Drawing.Point)
        Me.LB_GPO.Name = "LB_GPO"
        Me.LB_GPO.RightToLeft = CType(resources.GetObject("LB_GPO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO.Size = CType(resources.GetObject("LB_GPO.Size"), System.Drawing.Size)
        Me.LB_GPO.TabIndex = CType(resources.GetObject("LB_GPO.TabIndex"), Integer)
        Me.LB_GPO.Text = resources.GetString("LB_GPO.Text")
        Me.LB_GPO.TextAlign = CType(resources.GetObject("LB_GPO.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO.Visible = CType(resources.GetObject("LB_GPO.Visible"), Boolean)
        '
        'CB_GPO2
        '
        Me.CB_GPO2.AccessibleDescription = CType(resources.GetObject("CB_GPO2.AccessibleDescription"), String)
        Me.CB_GPO2.AccessibleName = CType(resources.GetObject("CB_GPO2.AccessibleName"), String)
        Me.CB_GPO2.Anchor = CType(resources.GetObject("CB_GPO2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO2.Appearance = CType(resources.GetObject("CB_GPO2.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO2.BackgroundImage = CType(resources.GetObject("CB_GPO2.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO2.CheckAlign = CType(resources.GetObject("CB_GPO2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO2.Dock = CType(resources.GetObject("CB_GPO2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO2.Enabled = CType(resources.GetObject("CB_GPO2.Enabled"), Boolean)
        Me.CB_GPO2.FlatStyle = CType(resources.GetObject("CB_GPO2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO2.Font = CType(resources.GetObject("CB_GPO2.Font"), System.Drawing.Font)
        Me.CB_GPO2.Image = CType(resources.GetObject("CB_GPO2.Image"), System.Drawing.Image)
        Me.CB_GPO2.ImageAlign = CType(resources.GetObject("CB_GPO2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO2.ImageIndex = CType(resources.GetObject("CB_GPO2.ImageIndex"), Integer)
        Me.CB_GPO2.ImeMode = CType(resources.GetObject("CB_GPO2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO2.Location = CType(resources.GetObject("CB_GPO2.Location"), System.Drawing.Point)
        Me.CB_GPO2.Name = "CB_GPO2"
        Me.CB_GPO2.RightToLeft = CType(resources.GetObject("CB_GPO2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO2.Size = CType(resources.GetObject("CB_GPO2.Size"), System.Drawing.Size)
        Me.CB_GPO2.TabIndex = CType(resources.GetObject("CB_GPO2.TabIndex"), Integer)
        Me.CB_GPO2.Text = resources.GetString("CB_GPO2.Text")
        Me.CB_GPO2.TextAlign = CType(resources.GetObject("CB_GPO2.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO2.Visible = CType(resources.GetObject("CB_GPO2.Visible"), Boolean)
        '
        'CB_GPO3
        '
        Me.CB_GPO3.AccessibleDescription = CType(resources.GetObject("CB_GPO3.AccessibleDescription"), String)
        Me.CB_GPO3.AccessibleName = CType(resources.GetObject("CB_GPO3.AccessibleName"), String)
        Me.CB_GPO3.Anchor = CType(resources.GetObject("CB_GPO3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO3.Appearance = CType(resources.GetObject("CB_GPO3.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO3.BackgroundImage = CType(resources.GetObject("CB_GPO3.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO3.CheckAlign = CType(resources.GetObject("CB_GPO3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO3.Dock = CType(resources.GetObject("CB_GPO3.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO3.Enabled = CType(resources.GetObject("CB_GPO3.Enabled"), Boolean)
        Me.CB_GPO3.FlatStyle = CType(resources.GetObject("CB_GPO3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO3.Font = CType(resources.GetObject("CB_GPO3.Font"), System.Drawing.Font)
        Me.CB_GPO3.Image = CType(resources.GetObject("CB_GPO3.Image"), System.Drawing.Image)
        Me.CB_GPO3.ImageAlign = CType(resources.GetObject("CB_GPO3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO3.ImageIndex = CType(resources.GetObject("CB_GPO3.ImageIndex"), Integer)
        Me.CB_GPO3.ImeMode = CType(resources.GetObject("CB_GPO3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO3.Location = CType(resources.GetObject("CB_GPO3.Location"), System.Drawing.Point)
        Me.CB_GPO3.Name = "CB_GPO3"
        Me.CB_GPO3.RightToLeft = CType(resources.GetObject("CB_GPO3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO3.Size = CType(resources.GetObject("CB_GPO3.Size"), System.Drawing.Size)
        Me.CB_GPO3.TabIndex = CType(resources.GetObject("CB_GPO3.TabIndex"), Integer)
        Me.CB_GPO3.Text = resources.GetString("CB_GPO3.Text")
        Me.CB_GPO3.TextAlign = CType(resources.GetObject("CB_GPO3.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO3.Visible = CType(resources.GetObject("CB_GPO3.Visible"), Boolean)
        '
        'CB_GPO4
        '
        Me.CB_GPO4.AccessibleDescription = CType(resources.GetObject("CB_GPO4.AccessibleDescription"), String)
        Me.CB_GPO4.AccessibleName = CType(resources.GetObject("CB_GPO4.AccessibleName"), String)
        Me.CB_GPO4.Anchor = CType(resources.GetObject("CB_GPO4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO4.Appearance = CType(resources.GetObject("CB_GPO4.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO4.BackgroundImage = CType(resources.GetObject("CB_GPO4.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO4.CheckAlign = CType(resources.GetObject("CB_GPO4.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO4.Dock = CType(resources.GetObject("CB_GPO4.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO4.Enabled = CType(resources.GetObject("CB_GPO4.Enabled"), Boolean)
        Me.CB_GPO4.FlatStyle = CType(resources.GetObject("CB_GPO4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO4.Font = CType(resources.GetObject("CB_GPO4.Font"), System.Drawing.Font)
        Me.CB_GPO4.Image = CType(resources.GetObject("CB_GPO4.Image"), System.Drawing.Image)
        Me.CB_GPO4.ImageAlign = CType(resources.GetObject("CB_GPO4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO4.ImageIndex = CType(resources.GetObject("CB_GPO4.ImageIndex"), Integer)
        Me.CB_GPO4.ImeMode = CType(resources.GetObject("CB_GPO4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO4.Location = CType(resources.GetObject("CB_GPO4.Location"), System.Drawing.Point)
        Me.CB_GPO4.Name = "CB_GPO4"
        Me.CB_GPO4.RightToLeft = CType(resources.GetObject("CB_GPO4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO4.Size = CType(resources.GetObject("CB_GPO4.Size"), System.Drawing.Size)
        Me.CB_GPO4.TabIndex = CType(resources.GetObject("CB_GPO4.TabIndex"), Integer)
        Me.CB_GPO4.Text = resources.GetString("CB_GPO4.Text")
        Me.CB_GPO4.TextAlign = CType(resources.GetObject("CB_GPO4.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO4.Visible = CType(resources.GetObject("CB_GPO4.Visible"), Boolean)
        '
        'CB_GPO5
        '
        Me.CB_GPO5.AccessibleDescription = CType(resources.GetObject("CB_GPO5.AccessibleDescription"), String)
        Me.CB_GPO5.AccessibleName = CType(resources.GetObject("CB_GPO5.AccessibleName"), String)
        Me.CB_GPO5.Anchor = CType(resources.GetObject("CB_GPO5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO5.Appearance = CType(resources.GetObject("CB_GPO5.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO5.BackgroundImage = CType(resources.GetObject("CB_GPO5.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO5.CheckAlign = CType(resources.GetObject("CB_GPO5.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO5.Dock = CType(resources.GetObject("CB_GPO5.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO5.Enabled = CType(resources.GetObject("CB_GPO5.Enabled"), Boolean)
        Me.CB_GPO5.FlatStyle = CType(resources.GetObject("CB_GPO5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO5.Font = CType(resources.GetObject("CB_GPO5.Font"), System.Drawing.Font)
        Me.CB_GPO5.Image = CType(resources.GetObject("CB_GPO5.Image"), System.Drawing.Image)
        Me.CB_GPO5.ImageAlign = CType(resources.GetObject("CB_GPO5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO5.ImageIndex = CType(resources.GetObject("CB_GPO5.ImageIndex"), Integer)
        Me.CB_GPO5.ImeMode = CType(resources.GetObject("CB_GPO5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO5.Location = CType(resources.GetObject("CB_GPO5.Location"), System.Drawing.Point)
        Me.CB_GPO5.Name = "CB_GPO5"
        Me.CB_GPO5.RightToLeft = CType(resources.GetObject("CB_GPO5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO5.Size = CType(resources.GetObject("CB_GPO5.Size"), System.Drawing.Size)
        Me.CB_GPO5.TabIndex = CType(resources.GetObject("CB_GPO5.TabIndex"), Integer)
        Me.CB_GPO5.Text = resources.GetString("CB_GPO5.Text")
        Me.CB_GPO5.TextAlign = CType(resources.GetObject("CB_GPO5.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO5.Visible = CType(resources.GetObject("CB_GPO5.Visible"), Boolean)
        '
        'CB_GPO6
        '
        Me.CB_GPO6.AccessibleDescription = CType(resources.GetObject("CB_GPO6.AccessibleDescription"), String)
        Me.CB_GPO6.AccessibleName = CType(resources.GetObject("CB_GPO6.AccessibleName"), String)
        Me.CB_GPO6.Anchor = CType(resources.GetObject("CB_GPO6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO6.Appearance = CType(resources.GetObject("CB_GPO6.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO6.BackgroundImage = CType(resources.GetObject("CB_GPO6.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO6.CheckAlign = CType(resources.GetObject("CB_GPO6.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO6.Dock = CType(resources.GetObject("CB_GPO6.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO6.Enabled = CType(resources.GetObject("CB_GPO6.Enabled"), Boolean)
        Me.CB_GPO6.FlatStyle = CType(resources.GetObject("CB_GPO6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO6.Font = CType(resources.GetObject("CB_GPO6.Font"), System.Drawing.Font)
        Me.CB_GPO6.Image = CType(resources.GetObject("CB_GPO6.Image"), System.Drawing.Image)
        Me.CB_GPO6.ImageAlign = CType(resources.GetObject("CB_GPO6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO6.ImageIndex = CType(resources.GetObject("CB_GPO6.ImageIndex"), Integer)
        Me.CB_GPO6.ImeMode = CType(resources.GetObject("CB_GPO6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO6.Location = CType(resources.GetObject("CB_GPO6.Location"), System.Drawing.Point)
        Me.CB_GPO6.Name = "CB_GPO6"
        Me.CB_GPO6.RightToLeft = CType(resources.GetObject("CB_GPO6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO6.Size = CType(resources.GetObject("CB_GPO6.Size"), System.Drawing.Size)
        Me.CB_GPO6.TabIndex = CType(resources.GetObject("CB_GPO6.TabIndex"), Integer)
        Me.CB_GPO6.Text = resources.GetString("CB_GPO6.Text")
        Me.CB_GPO6.TextAlign = CType(resources.GetObject("CB_GPO6.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO6.Visible = CType(resources.GetObject("CB_GPO6.Visible"), Boolean)
        '
        'CB_GPO7
        '
        Me.CB_GPO7.AccessibleDescription = CType(resources.GetObject("CB_GPO7.AccessibleDescription"), String)
        Me.CB_GPO7.AccessibleName = CType(resources.GetObject("CB_GPO7.AccessibleName"), String)
        Me.CB_GPO7.Anchor = CType(resources.GetObject("CB_GPO7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO7.Appearance = CType(resources.GetObject("CB_GPO7.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO7.BackgroundImage = CType(resources.GetObject("CB_GPO7.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO7.CheckAlign = CType(resources.GetObject("CB_GPO7.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO7.Dock = CType(resources.GetObject("CB_GPO7.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO7.Enabled = CType(resources.GetObject("CB_GPO7.Enabled"), Boolean)
        Me.CB_GPO7.FlatStyle = CType(resources.GetObject("CB_GPO7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO7.Font = CType(resources.GetObject("CB_GPO7.Font"), System.Drawing.Font)
        Me.CB_GPO7.Image = CType(resources.GetObject("CB_GPO7.Image"), System.Drawing.Image)
        Me.CB_GPO7.ImageAlign = CType(resources.GetObject("CB_GPO7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO7.ImageIndex = CType(resources.GetObject("CB_GPO7.ImageIndex"), Integer)
        Me.CB_GPO7.ImeMode = CType(resources.GetObject("CB_GPO7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO7.Location = CType(resources.GetObject("CB_GPO7.Location"), System.Drawing.Point)
        Me.CB_GPO7.Name = "CB_GPO7"
        Me.CB_GPO7.RightToLeft = CType(resources.GetObject("CB_GPO7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO7.Size = CType(resources.GetObject("CB_GPO7.Size"), System.Drawing.Size)
        Me.CB_GPO7.TabIndex = CType(resources.GetObject("CB_GPO7.TabIndex"), Integer)
        Me.CB_GPO7.Text = resources.GetString("CB_GPO7.Text")
        Me.CB_GPO7.TextAlign = CType(resources.GetObject("CB_GPO7.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO7.Visible = CType(resources.GetObject("CB_GPO7.Visible"), Boolean)
        '
        'CB_GPO8
        '
        Me.CB_GPO8.AccessibleDescription = CType(resources.GetObject("CB_GPO8.AccessibleDescription"), String)
        Me.CB_GPO8.AccessibleName = CType(resources.GetObject("CB_GPO8.AccessibleName"), String)
        Me.CB_GPO8.Anchor = CType(resources.GetObject("CB_GPO8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO8.Appearance = CType(resources.GetObject("CB_GPO8.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO8.BackgroundImage = CType(resources.GetObject("CB_GPO8.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO8.CheckAlign = CType(resources.GetObject("CB_GPO8.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO8.Dock = CType(resources.GetObject("CB_GPO8.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO8.Enabled = CType(resources.GetObject("CB_GPO8.Enabled"), Boolean)
        Me.CB_GPO8.FlatStyle = CType(resources.GetObject("CB_GPO8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO8.Font = CType(resources.GetObject("CB_GPO8.Font"), System.Drawing.Font)
        Me.CB_GPO8.Image = CType(resources.GetObject("CB_GPO8.Image"), System.Drawing.Image)
        Me.CB_GPO8.ImageAlign = CType(resources.GetObject("CB_GPO8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO8.ImageIndex = CType(resources.GetObject("CB_GPO8.ImageIndex"), Integer)
        Me.CB_GPO8.ImeMode = CType(resources.GetObject("CB_GPO8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO8.Location = CType(resources.GetObject("CB_GPO8.Location"), System.Drawing.Point)
        Me.CB_GPO8.Name = "CB_GPO8"
        Me.CB_GPO8.RightToLeft = CType(resources.GetObject("CB_GPO8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO8.Size = CType(resources.GetObject("CB_GPO8.Size"), System.Drawing.Size)
        Me.CB_GPO8.TabIndex = CType(resources.GetObject("CB_GPO8.TabIndex"), Integer)
        Me.CB_GPO8.Text = resources.GetString("CB_GPO8.Text")
        Me.CB_GPO8.TextAlign = CType(resources.GetObject("CB_GPO8.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO8.Visible = CType(resources.GetObject("CB_GPO8.Visible"), Boolean)
        '
        'CB_GPO9
        '
        Me.CB_GPO9.AccessibleDescription = CType(resources.GetObject("CB_GPO9.AccessibleDescription"), String)
        Me.CB_GPO9.AccessibleName = CType(resources.GetObject("CB_GPO9.AccessibleName"), String)
        Me.CB_GPO9.Anchor = CType(resources.GetObject("CB_GPO9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO9.Appearance = CType(resources.GetObject("CB_GPO9.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO9.BackgroundImage = CType(resources.GetObject("CB_GPO9.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO9.CheckAlign = CType(resources.GetObject("CB_GPO9.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO9.Dock = CType(resources.GetObject("CB_GPO9.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO9.Enabled = CType(resources.GetObject("CB_GPO9.Enabled"), Boolean)
        Me.CB_GPO9.FlatStyle = CType(resources.GetObject("CB_GPO9.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO9.Font = CType(resources.GetObject("CB_GPO9.Font"), System.Drawing.Font)
        Me.CB_GPO9.Image = CType(resources.GetObject("CB_GPO9.Image"), System.Drawing.Image)
        Me.CB_GPO9.ImageAlign = CType(resources.GetObject("CB_GPO9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO9.ImageIndex = CType(resources.GetObject("CB_GPO9.ImageIndex"), Integer)
        Me.CB_GPO9.ImeMode = CType(resources.GetObject("CB_GPO9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO9.Location = CType(resources.GetObject("CB_GPO9.Location"), System.Drawing.Point)
        Me.CB_GPO9.Name = "CB_GPO9"
        Me.CB_GPO9.RightToLeft = CType(resources.GetObject("CB_GPO9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO9.Size = CType(resources.GetObject("CB_GPO9.Size"), System.Drawing.Size)
        Me.CB_GPO9.TabIndex = CType(resources.GetObject("CB_GPO9.TabIndex"), Integer)
        Me.CB_GPO9.Text = resources.GetString("CB_GPO9.Text")
        Me.CB_GPO9.TextAlign = CType(resources.GetObject("CB_GPO9.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO9.Visible = CType(resources.GetObject("CB_GPO9.Visible"), Boolean)
        '
        'CB_GPO10
        '
        Me.CB_GPO10.AccessibleDescription = CType(resources.GetObject("CB_GPO10.AccessibleDescription"), String)
        Me.CB_GPO10.AccessibleName = CType(resources.GetObject("CB_GPO10.AccessibleName"), String)
        Me.CB_GPO10.Anchor = CType(resources.GetObject("CB_GPO10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO10.Appearance = CType(resources.GetObject("CB_GPO10.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO10.BackgroundImage = CType(resources.GetObject("CB_GPO10.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO10.CheckAlign = CType(resources.GetObject("CB_GPO10.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO10.Dock = CType(resources.GetObject("CB_GPO10.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO10.Enabled = CType(resources.GetObject("CB_GPO10.Enabled"), Boolean)
        Me.CB_GPO10.FlatStyle = CType(resources.GetObject("CB_GPO10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO10.Font = CType(resources.GetObject("CB_GPO10.Font"), System.Drawing.Font)
        Me.CB_GPO10.Image = CType(resources.GetObject("CB_GPO10.Image"), System.Drawing.Image)
        Me.CB_GPO10.ImageAlign = CType(resources.GetObject("CB_GPO10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO10.ImageIndex = CType(resources.GetObject("CB_GPO10.ImageIndex"), Integer)
        Me.CB_GPO10.ImeMode = CType(resources.GetObject("CB_GPO10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO10.Location = CType(resources.GetObject("CB_GPO10.Location"), System.Drawing.Point)
        Me.CB_GPO10.Name = "CB_GPO10"
        Me.CB_GPO10.RightToLeft = CType(resources.GetObject("CB_GPO10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO10.Size = CType(resources.GetObject("CB_GPO10.Size"), System.Drawing.Size)
        Me.CB_GPO10.TabIndex = CType(resources.GetObject("CB_GPO10.TabIndex"), Integer)
        Me.CB_GPO10.Text = resources.GetString("CB_GPO10.Text")
        Me.CB_GPO10.TextAlign = CType(resources.GetObject("CB_GPO10.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO10.Visible = CType(resources.GetObject("CB_GPO10.Visible"), Boolean)
        '
        'CB_GPO1
        '
        Me.CB_GPO1.AccessibleDescription = CType(resources.GetObject("CB_GPO1.AccessibleDescription"), String)
        Me.CB_GPO1.AccessibleName = CType(resources.GetObject("CB_GPO1.AccessibleName"), String)
        Me.CB_GPO1.Anchor = CType(resources.GetObject("CB_GPO1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPO1.Appearance = CType(resources.GetObject("CB_GPO1.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPO1.BackgroundImage = CType(resources.GetObject("CB_GPO1.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPO1.CheckAlign = CType(resources.GetObject("CB_GPO1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO1.Dock = CType(resources.GetObject("CB_GPO1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPO1.Enabled = CType(resources.GetObject("CB_GPO1.Enabled"), Boolean)
        Me.CB_GPO1.FlatStyle = CType(resources.GetObject("CB_GPO1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPO1.Font = CType(resources.GetObject("CB_GPO1.Font"), System.Drawing.Font)
        Me.CB_GPO1.Image = CType(resources.GetObject("CB_GPO1.Image"), System.Drawing.Image)
        Me.CB_GPO1.ImageAlign = CType(resources.GetObject("CB_GPO1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO1.ImageIndex = CType(resources.GetObject("CB_GPO1.ImageIndex"), Integer)
        Me.CB_GPO1.ImeMode = CType(resources.GetObject("CB_GPO1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPO1.Location = CType(resources.GetObject("CB_GPO1.Location"), System.Drawing.Point)
        Me.CB_GPO1.Name = "CB_GPO1"
        Me.CB_GPO1.RightToLeft = CType(resources.GetObject("CB_GPO1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPO1.Size = CType(resources.GetObject("CB_GPO1.Size"), System.Drawing.Size)
        Me.CB_GPO1.TabIndex = CType(resources.GetObject("CB_GPO1.TabIndex"), Integer)
        Me.CB_GPO1.Text = resources.GetString("CB_GPO1.Text")
        Me.CB_GPO1.TextAlign = CType(resources.GetObject("CB_GPO1.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPO1.Visible = CType(resources.GetObject("CB_GPO1.Visible"), Boolean)
        '
        'LB_GPOM
        '
        Me.LB_GPOM.AccessibleDescription = CType(resources.GetObject("LB_GPOM.AccessibleDescription"), String)
        Me.LB_GPOM.AccessibleName = CType(resources.GetObject("LB_GPOM.AccessibleName"), String)
        Me.LB_GPOM.Anchor = CType(resources.GetObject("LB_GPOM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPOM.AutoSize = CType(resources.GetObject("LB_GPOM.AutoSize"), Boolean)
        Me.LB_GPOM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_GPOM.Dock = CType(resources.GetObject("LB_GPOM.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPOM.Enabled = CType(resources.GetObject("LB_GPOM.Enabled"), Boolean)
        Me.LB_GPOM.Font = CType(resources.GetObject("LB_GPOM.Font"), System.Drawing.Font)
        Me.LB_GPOM.Image = CType(resources.GetObject("LB_GPOM.Image"), System.Drawing.Image)
        Me.LB_GPOM.ImageAlign = CType(resources.GetObject("LB_GPOM.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPOM.ImageIndex = CType(resources.GetObject("LB_GPOM.ImageIndex"), Integer)
        Me.LB_GPOM.ImeMode = CType(resources.GetObject("LB_GPOM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPOM.Location = CType(resources.GetObject("LB_GPOM.Location"), System.Drawing.Point)
        Me.LB_GPOM.Name = "LB_GPOM"
        Me.LB_GPOM.RightToLeft = CType(resources.GetObject("LB_GPOM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPOM.Size = CType(resources.GetObject("LB_GPOM.Size"), System.Drawing.Size)
        Me.LB_GPOM.TabIndex = CType(resources.GetObject("LB_GPOM.TabIndex"), Integer)
        Me.LB_GPOM.Text = resources.GetString("LB_GPOM.Text")
        Me.LB_GPOM.TextAlign = CType(resources.GetObject("LB_GPOM.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPOM.Visible = CType(resources.GetObject("LB_GPOM.Visible"), Boolean)
        '
        'CB_GPOM2
        '
        Me.CB_GPOM2.AccessibleDescription = CType(resources.GetObject("CB_GPOM2.AccessibleDescription"), String)
        Me.CB_GPOM2.AccessibleName = CType(resources.GetObject("CB_GPOM2.AccessibleName"), String)
        Me.CB_GPOM2.Anchor = CType(resources.GetObject("CB_GPOM2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM2.Appearance = CType(resources.GetObject("CB_GPOM2.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM2.BackgroundImage = CType(resources.GetObject("CB_GPOM2.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM2.CheckAlign = CType(resources.GetObject("CB_GPOM2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM2.Dock = CType(resources.GetObject("CB_GPOM2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM2.Enabled = CType(resources.GetObject("CB_GPOM2.Enabled"), Boolean)
        Me.CB_GPOM2.FlatStyle = CType(resources.GetObject("CB_GPOM2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM2.Font = CType(resources.GetObject("CB_GPOM2.Font"), System.Drawing.Font)
        Me.CB_GPOM2.Image = CType(resources.GetObject("CB_GPOM2.Image"), System.Drawing.Image)
        Me.CB_GPOM2.ImageAlign = CType(resources.GetObject("CB_GPOM2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM2.ImageIndex = CType(resources.GetObject("CB_GPOM2.ImageIndex"), Integer)
        Me.CB_GPOM2.ImeMode = CType(resources.GetObject("CB_GPOM2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM2.Location = CType(resources.GetObject("CB_GPOM2.Location"), System.Drawing.Point)
        Me.CB_GPOM2.Name = "CB_GPOM2"
        Me.CB_GPOM2.RightToLeft = CType(resources.GetObject("CB_GPOM2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM2.Size = CType(resources.GetObject("CB_GPOM2.Size"), System.Drawing.Size)
        Me.CB_GPOM2.TabIndex = CType(resources.GetObject("CB_GPOM2.TabIndex"), Integer)
        Me.CB_GPOM2.Text = resources.GetString("CB_GPOM2.Text")
        Me.CB_GPOM2.TextAlign = CType(resources.GetObject("CB_GPOM2.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM2.Visible = CType(resources.GetObject("CB_GPOM2.Visible"), Boolean)
        '
        'CB_GPOM3
        '
        Me.CB_GPOM3.AccessibleDescription = CType(resources.GetObject("CB_GPOM3.AccessibleDescription"), String)
        Me.CB_GPOM3.AccessibleName = CType(resources.GetObject("CB_GPOM3.AccessibleName"), String)
        Me.CB_GPOM3.Anchor = CType(resources.GetObject("CB_GPOM3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM3.Appearance = CType(resources.GetObject("CB_GPOM3.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM3.BackgroundImage = CType(resources.GetObject("CB_GPOM3.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM3.CheckAlign = CType(resources.GetObject("CB_GPOM3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM3.Dock = CType(resources.GetObject("CB_GPOM3.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM3.Enabled = CType(resources.GetObject("CB_GPOM3.Enabled"), Boolean)
        Me.CB_GPOM3.FlatStyle = CType(resources.GetObject("CB_GPOM3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM3.Font = CType(resources.GetObject("CB_GPOM3.Font"), System.Drawing.Font)
        Me.CB_GPOM3.Image = CType(resources.GetObject("CB_GPOM3.Image"), System.Drawing.Image)
        Me.CB_GPOM3.ImageAlign = CType(resources.GetObject("CB_GPOM3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM3.ImageIndex = CType(resources.GetObject("CB_GPOM3.ImageIndex"), Integer)
        Me.CB_GPOM3.ImeMode = CType(resources.GetObject("CB_GPOM3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM3.Location = CType(resources.GetObject("CB_GPOM3.Location"), System.Drawing.Point)
        Me.CB_GPOM3.Name = "CB_GPOM3"
        Me.CB_GPOM3.RightToLeft = CType(resources.GetObject("CB_GPOM3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM3.Size = CType(resources.GetObject("CB_GPOM3.Size"), System.Drawing.Size)
        Me.CB_GPOM3.TabIndex = CType(resources.GetObject("CB_GPOM3.TabIndex"), Integer)
        Me.CB_GPOM3.Text = resources.GetString("CB_GPOM3.Text")
        Me.CB_GPOM3.TextAlign = CType(resources.GetObject("CB_GPOM3.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM3.Visible = CType(resources.GetObject("CB_GPOM3.Visible"), Boolean)
        '
        'CB_GPOM4
        '
        Me.CB_GPOM4.AccessibleDescription = CType(resources.GetObject("CB_GPOM4.AccessibleDescription"), String)
        Me.CB_GPOM4.AccessibleName = CType(resources.GetObject("CB_GPOM4.AccessibleName"), String)
        Me.CB_GPOM4.Anchor = CType(resources.GetObject("CB_GPOM4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM4.Appearance = CType(resources.GetObject("CB_GPOM4.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM4.BackgroundImage = CType(resources.GetObject("CB_GPOM4.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM4.CheckAlign = CType(resources.GetObject("CB_GPOM4.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM4.Dock = CType(resources.GetObject("CB_GPOM4.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM4.Enabled = CType(resources.GetObject("CB_GPOM4.Enabled"), Boolean)
        Me.CB_GPOM4.FlatStyle = CType(resources.GetObject("CB_GPOM4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM4.Font = CType(resources.GetObject("CB_GPOM4.Font"), System.Drawing.Font)
        Me.CB_GPOM4.Image = CType(resources.GetObject("CB_GPOM4.Image"), System.Drawing.Image)
        Me.CB_GPOM4.ImageAlign = CType(resources.GetObject("CB_GPOM4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM4.ImageIndex = CType(resources.GetObject("CB_GPOM4.ImageIndex"), Integer)
        Me.CB_GPOM4.ImeMode = CType(resources.GetObject("CB_GPOM4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM4.Location = CType(resources.GetObject("CB_GPOM4.Location"), System.Drawing.Point)
        Me.CB_GPOM4.Name = "CB_GPOM4"
        Me.CB_GPOM4.RightToLeft = CType(resources.GetObject("CB_GPOM4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM4.Size = CType(resources.GetObject("CB_GPOM4.Size"), System.Drawing.Size)
        Me.CB_GPOM4.TabIndex = CType(resources.GetObject("CB_GPOM4.TabIndex"), Integer)
        Me.CB_GPOM4.Text = resources.GetString("CB_GPOM4.Text")
        Me.CB_GPOM4.TextAlign = CType(resources.GetObject("CB_GPOM4.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM4.Visible = CType(resources.GetObject("CB_GPOM4.Visible"), Boolean)
        '
        'CB_GPOM5
        '
        Me.CB_GPOM5.AccessibleDescription = CType(resources.GetObject("CB_GPOM5.AccessibleDescription"), String)
        Me.CB_GPOM5.AccessibleName = CType(resources.GetObject("CB_GPOM5.AccessibleName"), String)
        Me.CB_GPOM5.Anchor = CType(resources.GetObject("CB_GPOM5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM5.Appearance = CType(resources.GetObject("CB_GPOM5.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM5.BackgroundImage = CType(resources.GetObject("CB_GPOM5.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM5.CheckAlign = CType(resources.GetObject("CB_GPOM5.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM5.Dock = CType(resources.GetObject("CB_GPOM5.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM5.Enabled = CType(resources.GetObject("CB_GPOM5.Enabled"), Boolean)
        Me.CB_GPOM5.FlatStyle = CType(resources.GetObject("CB_GPOM5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM5.Font = CType(resources.GetObject("CB_GPOM5.Font"), System.Drawing.Font)
        Me.CB_GPOM5.Image = CType(resources.GetObject("CB_GPOM5.Image"), System.Drawing.Image)
        Me.CB_GPOM5.ImageAlign = CType(resources.GetObject("CB_GPOM5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM5.ImageIndex = CType(resources.GetObject("CB_GPOM5.ImageIndex"), Integer)
        Me.CB_GPOM5.ImeMode = CType(resources.GetObject("CB_GPOM5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM5.Location = CType(resources.GetObject("CB_GPOM5.Location"), System.Drawing.Point)
        Me.CB_GPOM5.Name = "CB_GPOM5"
        Me.CB_GPOM5.RightToLeft = CType(resources.GetObject("CB_GPOM5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM5.Size = CType(resources.GetObject("CB_GPOM5.Size"), System.Drawing.Size)
        Me.CB_GPOM5.TabIndex = CType(resources.GetObject("CB_GPOM5.TabIndex"), Integer)
        Me.CB_GPOM5.Text = resources.GetString("CB_GPOM5.Text")
        Me.CB_GPOM5.TextAlign = CType(resources.GetObject("CB_GPOM5.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM5.Visible = CType(resources.GetObject("CB_GPOM5.Visible"), Boolean)
        '
        'CB_GPOM6
        '
        Me.CB_GPOM6.AccessibleDescription = CType(resources.GetObject("CB_GPOM6.AccessibleDescription"), String)
        Me.CB_GPOM6.AccessibleName = CType(resources.GetObject("CB_GPOM6.AccessibleName"), String)
        Me.CB_GPOM6.Anchor = CType(resources.GetObject("CB_GPOM6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM6.Appearance = CType(resources.GetObject("CB_GPOM6.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM6.BackgroundImage = CType(resources.GetObject("CB_GPOM6.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM6.CheckAlign = CType(resources.GetObject("CB_GPOM6.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM6.Dock = CType(resources.GetObject("CB_GPOM6.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM6.Enabled = CType(resources.GetObject("CB_GPOM6.Enabled"), Boolean)
        Me.CB_GPOM6.FlatStyle = CType(resources.GetObject("CB_GPOM6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM6.Font = CType(resources.GetObject("CB_GPOM6.Font"), System.Drawing.Font)
        Me.CB_GPOM6.Image = CType(resources.GetObject("CB_GPOM6.Image"), System.Drawing.Image)
        Me.CB_GPOM6.ImageAlign = CType(resources.GetObject("CB_GPOM6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM6.ImageIndex = CType(resources.GetObject("CB_GPOM6.ImageIndex"), Integer)
        Me.CB_GPOM6.ImeMode = CType(resources.GetObject("CB_GPOM6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM6.Location = CType(resources.GetObject("CB_GPOM6.Location"), System.Drawing.Point)
        Me.CB_GPOM6.Name = "CB_GPOM6"
        Me.CB_GPOM6.RightToLeft = CType(resources.GetObject("CB_GPOM6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM6.Size = CType(resources.GetObject("CB_GPOM6.Size"), System.Drawing.Size)
        Me.CB_GPOM6.TabIndex = CType(resources.GetObject("CB_GPOM6.TabIndex"), Integer)
        Me.CB_GPOM6.Text = resources.GetString("CB_GPOM6.Text")
        Me.CB_GPOM6.TextAlign = CType(resources.GetObject("CB_GPOM6.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM6.Visible = CType(resources.GetObject("CB_GPOM6.Visible"), Boolean)
        '
        'CB_GPOM7
        '
        Me.CB_GPOM7.AccessibleDescription = CType(resources.GetObject("CB_GPOM7.AccessibleDescription"), String)
        Me.CB_GPOM7.AccessibleName = CType(resources.GetObject("CB_GPOM7.AccessibleName"), String)
        Me.CB_GPOM7.Anchor = CType(resources.GetObject("CB_GPOM7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM7.Appearance = CType(resources.GetObject("CB_GPOM7.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM7.BackgroundImage = CType(resources.GetObject("CB_GPOM7.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM7.CheckAlign = CType(resources.GetObject("CB_GPOM7.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM7.Dock = CType(resources.GetObject("CB_GPOM7.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM7.Enabled = CType(resources.GetObject("CB_GPOM7.Enabled"), Boolean)
        Me.CB_GPOM7.FlatStyle = CType(resources.GetObject("CB_GPOM7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM7.Font = CType(resources.GetObject("CB_GPOM7.Font"), System.Drawing.Font)
        Me.CB_GPOM7.Image = CType(resources.GetObject("CB_GPOM7.Image"), System.Drawing.Image)
        Me.CB_GPOM7.ImageAlign = CType(resources.GetObject("CB_GPOM7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM7.ImageIndex = CType(resources.GetObject("CB_GPOM7.ImageIndex"), Integer)
        Me.CB_GPOM7.ImeMode = CType(resources.GetObject("CB_GPOM7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM7.Location = CType(resources.GetObject("CB_GPOM7.Location"), System.Drawing.Point)
        Me.CB_GPOM7.Name = "CB_GPOM7"
        Me.CB_GPOM7.RightToLeft = CType(resources.GetObject("CB_GPOM7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM7.Size = CType(resources.GetObject("CB_GPOM7.Size"), System.Drawing.Size)
        Me.CB_GPOM7.TabIndex = CType(resources.GetObject("CB_GPOM7.TabIndex"), Integer)
        Me.CB_GPOM7.Text = resources.GetString("CB_GPOM7.Text")
        Me.CB_GPOM7.TextAlign = CType(resources.GetObject("CB_GPOM7.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM7.Visible = CType(resources.GetObject("CB_GPOM7.Visible"), Boolean)
        '
        'CB_GPOM8
        '
        Me.CB_GPOM8.AccessibleDescription = CType(resources.GetObject("CB_GPOM8.AccessibleDescription"), String)
        Me.CB_GPOM8.AccessibleName = CType(resources.GetObject("CB_GPOM8.AccessibleName"), String)
        Me.CB_GPOM8.Anchor = CType(resources.GetObject("CB_GPOM8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM8.Appearance = CType(resources.GetObject("CB_GPOM8.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM8.BackgroundImage = CType(resources.GetObject("CB_GPOM8.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM8.CheckAlign = CType(resources.GetObject("CB_GPOM8.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM8.Dock = CType(resources.GetObject("CB_GPOM8.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM8.Enabled = CType(resources.GetObject("CB_GPOM8.Enabled"), Boolean)
        Me.CB_GPOM8.FlatStyle = CType(resources.GetObject("CB_GPOM8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM8.Font = CType(resources.GetObject("CB_GPOM8.Font"), System.Drawing.Font)
        Me.CB_GPOM8.Image = CType(resources.GetObject("CB_GPOM8.Image"), System.Drawing.Image)
        Me.CB_GPOM8.ImageAlign = CType(resources.GetObject("CB_GPOM8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM8.ImageIndex = CType(resources.GetObject("CB_GPOM8.ImageIndex"), Integer)
        Me.CB_GPOM8.ImeMode = CType(resources.GetObject("CB_GPOM8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM8.Location = CType(resources.GetObject("CB_GPOM8.Location"), System.Drawing.Point)
        Me.CB_GPOM8.Name = "CB_GPOM8"
        Me.CB_GPOM8.RightToLeft = CType(resources.GetObject("CB_GPOM8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM8.Size = CType(resources.GetObject("CB_GPOM8.Size"), System.Drawing.Size)
        Me.CB_GPOM8.TabIndex = CType(resources.GetObject("CB_GPOM8.TabIndex"), Integer)
        Me.CB_GPOM8.Text = resources.GetString("CB_GPOM8.Text")
        Me.CB_GPOM8.TextAlign = CType(resources.GetObject("CB_GPOM8.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM8.Visible = CType(resources.GetObject("CB_GPOM8.Visible"), Boolean)
        '
        'CB_GPOM1
        '
        Me.CB_GPOM1.AccessibleDescription = CType(resources.GetObject("CB_GPOM1.AccessibleDescription"), String)
        Me.CB_GPOM1.AccessibleName = CType(resources.GetObject("CB_GPOM1.AccessibleName"), String)
        Me.CB_GPOM1.Anchor = CType(resources.GetObject("CB_GPOM1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_GPOM1.Appearance = CType(resources.GetObject("CB_GPOM1.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_GPOM1.BackgroundImage = CType(resources.GetObject("CB_GPOM1.BackgroundImage"), System.Drawing.Image)
        Me.CB_GPOM1.CheckAlign = CType(resources.GetObject("CB_GPOM1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM1.Dock = CType(resources.GetObject("CB_GPOM1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_GPOM1.Enabled = CType(resources.GetObject("CB_GPOM1.Enabled"), Boolean)
        Me.CB_GPOM1.FlatStyle = CType(resources.GetObject("CB_GPOM1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_GPOM1.Font = CType(resources.GetObject("CB_GPOM1.Font"), System.Drawing.Font)
        Me.CB_GPOM1.Image = CType(resources.GetObject("CB_GPOM1.Image"), System.Drawing.Image)
        Me.CB_GPOM1.ImageAlign = CType(resources.GetObject("CB_GPOM1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM1.ImageIndex = CType(resources.GetObject("CB_GPOM1.ImageIndex"), Integer)
        Me.CB_GPOM1.ImeMode = CType(resources.GetObject("CB_GPOM1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_GPOM1.Location = CType(resources.GetObject("CB_GPOM1.Location"), System.Drawing.Point)
        Me.CB_GPOM1.Name = "CB_GPOM1"
        Me.CB_GPOM1.RightToLeft = CType(resources.GetObject("CB_GPOM1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_GPOM1.Size = CType(resources.GetObject("CB_GPOM1.Size"), System.Drawing.Size)
        Me.CB_GPOM1.TabIndex = CType(resources.GetObject("CB_GPOM1.TabIndex"), Integer)
        Me.CB_GPOM1.Text = resources.GetString("CB_GPOM1.Text")
        Me.CB_GPOM1.TextAlign = CType(resources.GetObject("CB_GPOM1.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_GPOM1.Visible = CType(resources.GetObject("CB_GPOM1.Visible"), Boolean)
        '
        'Label75
        '
        Me.Label75.AccessibleDescription = CType(resources.GetObject("Label75.AccessibleDescription"), String)
        Me.Label75.AccessibleName = CType(resources.GetObject("Label75.AccessibleName"), String)
        Me.Label75.Anchor = CType(resources.GetObject("Label75.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label75.AutoSize = CType(resources.GetObject("Label75.AutoSize"), Boolean)
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Dock = CType(resources.GetObject("Label75.Dock"), System.Windows.Forms.DockStyle)
        Me.Label75.Enabled = CType(resources.GetObject("Label75.Enabled"), Boolean)
        Me.Label75.Font = CType(resources.GetObject("Label75.Font"), System.Drawing.Font)
        Me.Label75.Image = CType(resources.GetObject("Label75.Image"), System.Drawing.Image)
        Me.Label75.ImageAlign = CType(resources.GetObject("Label75.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label75.ImageIndex = CType(resources.GetObject("Label75.ImageIndex"), Integer)
        Me.Label75.ImeMode = CType(resources.GetObject("Label75.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label75.Location = CType(resources.GetObject("Label75.Location"), System.Drawing.Point)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = CType(resources.GetObject("Label75.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label75.Size = CType(resources.GetObject("Label75.Size"), System.Drawing.Size)
        Me.Label75.TabIndex = CType(resources.GetObject("Label75.TabIndex"), Integer)
        Me.Label75.Text = resources.GetString("Label75.Text")
        Me.Label75.TextAlign = CType(resources.GetObject("Label75.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label75.Visible = CType(resources.GetObject("Label75.Visible"), Boolean)
        '
        'Label74
        '
        Me.Label74.AccessibleDescription = CType(resources.GetObject("Label74.AccessibleDescription"), String)
        Me.Label74.AccessibleName = CType(resources.GetObject("Label74.AccessibleName"), String)
        Me.Label74.Anchor = CType(resources.GetObject("Label74.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label74.AutoSize = CType(resources.GetObject("Label74.AutoSize"), Boolean)
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label74.Dock = CType(resources.GetObject("Label74.Dock"), System.Windows.Forms.DockStyle)
        Me.Label74.Enabled = CType(resources.GetObject("Label74.Enabled"), Boolean)
        Me.Label74.Font = CType(resources.GetObject("Label74.Font"), System.Drawing.Font)
        Me.Label74.Image = CType(resources.GetObject("Label74.Image"), System.Drawing.Image)
        Me.Label74.ImageAlign = CType(resources.GetObject("Label74.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label74.ImageIndex = CType(resources.GetObject("Label74.ImageIndex"), Integer)
        Me.Label74.ImeMode = CType(resources.GetObject("Label74.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label74.Location = CType(resources.GetObject("Label74.Location"), System.Drawing.Point)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = CType(resources.GetObject("Label74.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label74.Size = CType(resources.GetObject("Label74.Size"), System.Drawing.Size)
        Me.Label74.TabIndex = CType(resources.GetObject("Label74.TabIndex"), Integer)
        Me.Label74.Text = resources.GetString("Label74.Text")
        Me.Label74.TextAlign = CType(resources.GetObject("Label74.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label74.Visible = CType(resources.GetObject("Label74.Visible"), Boolean)
        '
        'Label73
        '
        Me.Label73.AccessibleDescription = CType(resources.GetObject("Label73.AccessibleDescription"), String)
        Me.Label73.AccessibleName = CType(resources.GetObject("Label73.AccessibleName"), String)
        Me.Label73.Anchor = CType(resources.GetObject("Label73.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label73.AutoSize = CType(resources.GetObject("Label73.AutoSize"), Boolean)
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label73.Dock = CType(resources.GetObject("Label73.Dock"), System.Windows.Forms.DockStyle)
        Me.Label73.Enabled = CType(resources.GetObject("Label73.Enabled"), Boolean)
        Me.Label73.Font = CType(resources.GetObject("Label73.Font"), System.Drawing.Font)
        Me.Label73.Image = CType(resources.GetObject("Label73.Image"), System.Drawing.Image)
        Me.Label73.ImageAlign = CType(resources.GetObject("Label73.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label73.ImageIndex = CType(resources.GetObject("Label73.ImageIndex"), Integer)
        Me.Label73.ImeMode = CType(resources.GetObject("Label73.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label73.Location = CType(resources.GetObject("Label73.Location"), System.Drawing.Point)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = CType(resources.GetObject("Label73.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label73.Size = CType(resources.GetObject("Label73.Size"), System.Drawing.Size)
        Me.Label73.TabIndex = CType(resources.GetObject("Label73.TabIndex"), Integer)
        Me.Label73.Text = resources.GetString("Label73.Text")
        Me.Label73.TextAlign = CType(resources.GetObject("Label73.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label73.Visible = CType(resources.GetObject("Label73.Visible"), Boolean)
        '
        'Label72
        '
        Me.Label72.AccessibleDescription = CType(resources.GetObject("Label72.AccessibleDescription"), String)
        Me.Label72.AccessibleName = CType(resources.GetObject("Label72.AccessibleName"), String)
        Me.Label72.Anchor = CType(resources.GetObject("Label72.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label72.AutoSize = CType(resources.GetObject("Label72.AutoSize"), Boolean)
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label72.Dock = CType(resources.GetObject("Label72.Dock"), System.Windows.Forms.DockStyle)
        Me.Label72.Enabled = CType(resources.GetObject("Label72.Enabled"), Boolean)
        Me.Label72.Font = CType(resources.GetObject("Label72.Font"), System.Drawing.Font)
        Me.Label72.Image = CType(resources.GetObject("Label72.Image"), System.Drawing.Image)
        Me.Label72.ImageAlign = CType(resources.GetObject("Label72.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label72.ImageIndex = CType(resources.GetObject("Label72.ImageIndex"), Integer)
        Me.Label72.ImeMode = CType(resources.GetObject("Label72.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label72.Location = CType(resources.GetObject("Label72.Location"), System.Drawing.Point)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = CType(resources.GetObject("Label72.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label72.Size = CType(resources.GetObject("Label72.Size"), System.Drawing.Size)
        Me.Label72.TabIndex = CType(resources.GetObject("Label72.TabIndex"), Integer)
        Me.Label72.Text = resources.GetString("Label72.Text")
        Me.Label72.TextAlign = CType(resources.GetObject("Label72.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label72.Visible = CType(resources.GetObject("Label72.Visible"), Boolean)
        '
        'Label71
        '
        Me.Label71.AccessibleDescription = CType(resources.GetObject("Label71.AccessibleDescription"), String)
        Me.Label71.AccessibleName = CType(resources.GetObject("Label71.AccessibleName"), String)
        Me.Label71.Anchor = CType(resources.GetObject("Label71.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = CType(resources.GetObject("Label71.AutoSize"), Boolean)
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.Dock = CType(resources.GetObject("Label71.Dock"), System.Windows.Forms.DockStyle)
        Me.Label71.Enabled = CType(resources.GetObject("Label71.Enabled"), Boolean)
        Me.Label71.Font = CType(resources.GetObject("Label71.Font"), System.Drawing.Font)
        Me.Label71.Image = CType(resources.GetObject("Label71.Image"), System.Drawing.Image)
        Me.Label71.ImageAlign = CType(resources.GetObject("Label71.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label71.ImageIndex = CType(resources.GetObject("Label71.ImageIndex"), Integer)
        Me.Label71.ImeMode = CType(resources.GetObject("Label71.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label71.Location = CType(resources.GetObject("Label71.Location"), System.Drawing.Point)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = CType(resources.GetObject("Label71.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label71.Size = CType(resources.GetObject("Label71.Size"), System.Drawing.Size)
        Me.Label71.TabIndex = CType(resources.GetObject("Label71.TabIndex"), Integer)
        Me.Label71.Text = resources.GetString("Label71.Text")
        Me.Label71.TextAlign = CType(resources.GetObject("Label71.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label71.Visible = CType(resources.GetObject("Label71.Visible"), Boolean)
        '
        'Label70
        '
        Me.Label70.AccessibleDescription = CType(resources.GetObject("Label70.AccessibleDescription"), String)
        Me.Label70.AccessibleName = CType(resources.GetObject("Label70.AccessibleName"), String)
        Me.Label70.Anchor = CType(resources.GetObject("Label70.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label70.AutoSize = CType(resources.GetObject("Label70.AutoSize"), Boolean)
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.Dock = CType(resources.GetObject("Label70.Dock"), System.Windows.Forms.DockStyle)
        Me.Label70.Enabled = CType(resources.GetObject("Label70.Enabled"), Boolean)
        Me.Label70.Font = CType(resources.GetObject("Label70.Font"), System.Drawing.Font)
        Me.Label70.Image = CType(resources.GetObject("Label70.Image"), System.Drawing.Image)
        Me.Label70.ImageAlign = CType(resources.GetObject("Label70.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label70.ImageIndex = CType(resources.GetObject("Label70.ImageIndex"), Integer)
        Me.Label70.ImeMode = CType(resources.GetObject("Label70.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label70.Location = CType(resources.GetObject("Label70.Location"), System.Drawing.Point)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = CType(resources.GetObject("Label70.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label70.Size = CType(resources.GetObject("Label70.Size"), System.Drawing.Size)
        Me.Label70.TabIndex = CType(resources.GetObject("Label70.TabIndex"), Integer)
        Me.Label70.Text = resources.GetString("Label70.Text")
        Me.Label70.TextAlign = CType(resources.GetObject("Label70.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label70.Visible = CType(resources.GetObject("Label70.Visible"), Boolean)
        '
        'Label69
        '
        Me.Label69.AccessibleDescription = CType(resources.GetObject("Label69.AccessibleDescription"), String)
        Me.Label69.AccessibleName = CType(resources.GetObject("Label69.AccessibleName"), String)
        Me.Label69.Anchor = CType(resources.GetObject("Label69.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = CType(resources.GetObject("Label69.AutoSize"), Boolean)
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label69.Dock = CType(resources.GetObject("Label69.Dock"), System.Windows.Forms.DockStyle)
        Me.Label69.Enabled = CType(resources.GetObject("Label69.Enabled"), Boolean)
        Me.Label69.Font = CType(resources.GetObject("Label69.Font"), System.Drawing.Font)
        Me.Label69.Image = CType(resources.GetObject("Label69.Image"), System.Drawing.Image)
        Me.Label69.ImageAlign = CType(resources.GetObject("Label69.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label69.ImageIndex = CType(resources.GetObject("Label69.ImageIndex"), Integer)
        Me.Label69.ImeMode = CType(resources.GetObject("Label69.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label69.Location = CType(resources.GetObject("Label69.Location"), System.Drawing.Point)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = CType(resources.GetObject("Label69.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label69.Size = CType(resources.GetObject("Label69.Size"), System.Drawing.Size)
        Me.Label69.TabIndex = CType(resources.GetObject("Label69.TabIndex"), Integer)
        Me.Label69.Text = resources.GetString("Label69.Text")
        Me.Label69.TextAlign = CType(resources.GetObject("Label69.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label69.Visible = CType(resources.GetObject("Label69.Visible"), Boolean)
        '
        'Label68
        '
        Me.Label68.AccessibleDescription = CType(resources.GetObject("Label68.AccessibleDescription"), String)
        Me.Label68.AccessibleName = CType(resources.GetObject("Label68.AccessibleName"), String)
        Me.Label68.Anchor = CType(resources.GetObject("Label68.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = CType(resources.GetObject("Label68.AutoSize"), Boolean)
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.Dock = CType(resources.GetObject("Label68.Dock"), System.Windows.Forms.DockStyle)
        Me.Label68.Enabled = CType(resources.GetObject("Label68.Enabled"), Boolean)
        Me.Label68.Font = CType(resources.GetObject("Label68.Font"), System.Drawing.Font)
        Me.Label68.Image = CType(resources.GetObject("Label68.Image"), System.Drawing.Image)
        Me.Label68.ImageAlign = CType(resources.GetObject("Label68.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label68.ImageIndex = CType(resources.GetObject("Label68.ImageIndex"), Integer)
        Me.Label68.ImeMode = CType(resources.GetObject("Label68.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label68.Location = CType(resources.GetObject("Label68.Location"), System.Drawing.Point)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = CType(resources.GetObject("Label68.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label68.Size = CType(resources.GetObject("Label68.Size"), System.Drawing.Size)
        Me.Label68.TabIndex = CType(resources.GetObject("Label68.TabIndex"), Integer)
        Me.Label68.Text = resources.GetString("Label68.Text")
        Me.Label68.TextAlign = CType(resources.GetObject("Label68.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label68.Visible = CType(resources.GetObject("Label68.Visible"), Boolean)
        '
        'Label67
        '
        Me.Label67.AccessibleDescription = CType(resources.GetObject("Label67.AccessibleDescription"), String)
        Me.Label67.AccessibleName = CType(resources.GetObject("Label67.AccessibleName"), String)
        Me.Label67.Anchor = CType(resources.GetObject("Label67.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label67.AutoSize = CType(resources.GetObject("Label67.AutoSize"), Boolean)
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Dock = CType(resources.GetObject("Label67.Dock"), System.Windows.Forms.DockStyle)
        Me.Label67.Enabled = CType(resources.GetObject("Label67.Enabled"), Boolean)
        Me.Label67.Font = CType(resources.GetObject("Label67.Font"), System.Drawing.Font)
        Me.Label67.Image = CType(resources.GetObject("Label67.Image"), System.Drawing.Image)
        Me.Label67.ImageAlign = CType(resources.GetObject("Label67.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label67.ImageIndex = CType(resources.GetObject("Label67.ImageIndex"), Integer)
        Me.Label67.ImeMode = CType(resources.GetObject("Label67.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label67.Location = CType(resources.GetObject("Label67.Location"), System.Drawing.Point)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = CType(resources.GetObject("Label67.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label67.Size = CType(resources.GetObject("Label67.Size"), System.Drawing.Size)
        Me.Label67.TabIndex = CType(resources.GetObject("Label67.TabIndex"), Integer)
        Me.Label67.Text = resources.GetString("Label67.Text")
        Me.Label67.TextAlign = CType(resources.GetObject("Label67.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label67.Visible = CType(resources.GetObject("Label67.Visible"), Boolean)
        '
        'Label66
        '
        Me.Label66.AccessibleDescription = CType(resources.GetObject("Label66.AccessibleDescription"), String)
        Me.Label66.AccessibleName = CType(resources.GetObject("Label66.AccessibleName"), String)
        Me.Label66.Anchor = CType(resources.GetObject("Label66.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label66.AutoSize = CType(resources.GetObject("Label66.AutoSize"), Boolean)
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Dock = CType(resources.GetObject("Label66.Dock"), System.Windows.Forms.DockStyle)
        Me.Label66.Enabled = CType(resources.GetObject("Label66.Enabled"), Boolean)
        Me.Label66.Font = CType(resources.GetObject("Label66.Font"), System.Drawing.Font)
        Me.Label66.Image = CType(resources.GetObject("Label66.Image"), System.Drawing.Image)
        Me.Label66.ImageAlign = CType(resources.GetObject("Label66.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label66.ImageIndex = CType(resources.GetObject("Label66.ImageIndex"), Integer)
        Me.Label66.ImeMode = CType(resources.GetObject("Label66.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label66.Location = CType(resources.GetObject("Label66.Location"), System.Drawing.Point)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = CType(resources.GetObject("Label66.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label66.Size = CType(resources.GetObject("Label66.Size"), System.Drawing.Size)
        Me.Label66.TabIndex = CType(resources.GetObject("Label66.TabIndex"), Integer)
        Me.Label66.Text = resources.GetString("Label66.Text")
        Me.Label66.TextAlign = CType(resources.GetObject("Label66.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label66.Visible = CType(resources.GetObject("Label66.Visible"), Boolean)
        '
        'LB_GPIN
        '
        Me.LB_GPIN.AccessibleDescription = CType(resources.GetObject("LB_GPIN.AccessibleDescription"), String)
        Me.LB_GPIN.AccessibleName = CType(resources.GetObject("LB_GPIN.AccessibleName"), String)
        Me.LB_GPIN.Anchor = CType(resources.GetObject("LB_GPIN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN.AutoSize = CType(resources.GetObject("LB_GPIN.AutoSize"), Boolean)
        Me.LB_GPIN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_GPIN.Dock = CType(resources.GetObject("LB_GPIN.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN.Enabled = CType(resources.GetObject("LB_GPIN.Enabled"), Boolean)
        Me.LB_GPIN.Font = CType(resources.GetObject("LB_GPIN.Font"), System.Drawing.Font)
        Me.LB_GPIN.Image = CType(resources.GetObject("LB_GPIN.Image"), System.Drawing.Image)
        Me.LB_GPIN.ImageAlign = CType(resources.GetObject("LB_GPIN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN.ImageIndex = CType(resources.GetObject("LB_GPIN.ImageIndex"), Integer)
        Me.LB_GPIN.ImeMode = CType(resources.GetObject("LB_GPIN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN.Location = CType(resources.GetObject("LB_GPIN.Location"), System.Drawing.Point)
        Me.LB_GPIN.Name = "LB_GPIN"
        Me.LB_GPIN.RightToLeft = CType(resources.GetObject("LB_GPIN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN.Size = CType(resources.GetObject("LB_GPIN.Size"), System.Drawing.Size)
        Me.LB_GPIN.TabIndex = CType(resources.GetObject("LB_GPIN.TabIndex"), Integer)
        Me.LB_GPIN.Text = resources.GetString("LB_GPIN.Text")
        Me.LB_GPIN.TextAlign = CType(resources.GetObject("LB_GPIN.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN.Visible = CType(resources.GetObject("LB_GPIN.Visible"), Boolean)
        '
        'LGPIN3
        '
        Me.LGPIN3.AccessibleDescription = CType(resources.GetObject("LGPIN3.AccessibleDescription"), String)
        Me.LGPIN3.AccessibleName = CType(resources.GetObject("LGPIN3.AccessibleName"), String)
        Me.LGPIN3.Anchor = CType(resources.GetObject("LGPIN3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN3.AutoSize = CType(resources.GetObject("LGPIN3.AutoSize"), Boolean)
        Me.LGPIN3.Dock = CType(resources.GetObject("LGPIN3.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN3.Enabled = CType(resources.GetObject("LGPIN3.Enabled"), Boolean)
        Me.LGPIN3.Font = CType(resources.GetObject("LGPIN3.Font"), System.Drawing.Font)
        Me.LGPIN3.Image = CType(resources.GetObject("LGPIN3.Image"), System.Drawing.Image)
        Me.LGPIN3.ImageAlign = CType(resources.GetObject("LGPIN3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN3.ImageIndex = CType(resources.GetObject("LGPIN3.ImageIndex"), Integer)
        Me.LGPIN3.ImeMode = CType(resources.GetObject("LGPIN3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN3.Location = CType(resources.GetObject("LGPIN3.Location"), System.Drawing.Point)
        Me.LGPIN3.Name = "LGPIN3"
        Me.LGPIN3.RightToLeft = CType(resources.GetObject("LGPIN3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN3.Size = CType(resources.GetObject("LGPIN3.Size"), System.Drawing.Size)
        Me.LGPIN3.TabIndex = CType(resources.GetObject("LGPIN3.TabIndex"), Integer)
        Me.LGPIN3.Text = resources.GetString("LGPIN3.Text")
        Me.LGPIN3.TextAlign = CType(resources.GetObject("LGPIN3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN3.Visible = CType(resources.GetObject("LGPIN3.Visible"), Boolean)
        '
        'LGPIN5
        '
        Me.LGPIN5.AccessibleDescription = CType(resources.GetObject("LGPIN5.AccessibleDescription"), String)
        Me.LGPIN5.AccessibleName = CType(resources.GetObject("LGPIN5.AccessibleName"), String)
        Me.LGPIN5.Anchor = CType(resources.GetObject("LGPIN5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN5.AutoSize = CType(resources.GetObject("LGPIN5.AutoSize"), Boolean)
        Me.LGPIN5.Dock = CType(resources.GetObject("LGPIN5.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN5.Enabled = CType(resources.GetObject("LGPIN5.Enabled"), Boolean)
        Me.LGPIN5.Font = CType(resources.GetObject("LGPIN5.Font"), System.Drawing.Font)
        Me.LGPIN5.Image = CType(resources.GetObject("LGPIN5.Image"), System.Drawing.Image)
        Me.LGPIN5.ImageAlign = CType(resources.GetObject("LGPIN5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN5.ImageIndex = CType(resources.GetObject("LGPIN5.ImageIndex"), Integer)
        Me.LGPIN5.ImeMode = CType(resources.GetObject("LGPIN5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN5.Location = CType(resources.GetObject("LGPIN5.Location"), System.Drawing.Point)
        Me.LGPIN5.Name = "LGPIN5"
        Me.LGPIN5.RightToLeft = CType(resources.GetObject("LGPIN5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN5.Size = CType(resources.GetObject("LGPIN5.Size"), System.Drawing.Size)
        Me.LGPIN5.TabIndex = CType(resources.GetObject("LGPIN5.TabIndex"), Integer)
        Me.LGPIN5.Text = resources.GetString("LGPIN5.Text")
        Me.LGPIN5.TextAlign = CType(resources.GetObject("LGPIN5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN5.Visible = CType(resources.GetObject("LGPIN5.Visible"), Boolean)
        '
        'LGPIN4
        '
        Me.LGPIN4.AccessibleDescription = CType(resources.GetObject("LGPIN4.AccessibleDescription"), String)
        Me.LGPIN4.AccessibleName = CType(resources.GetObject("LGPIN4.AccessibleName"), String)
        Me.LGPIN4.Anchor = CType(resources.GetObject("LGPIN4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN4.AutoSize = CType(resources.GetObject("LGPIN4.AutoSize"), Boolean)
        Me.LGPIN4.Dock = CType(resources.GetObject("LGPIN4.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN4.Enabled = CType(resources.GetObject("LGPIN4.Enabled"), Boolean)
        Me.LGPIN4.Font = CType(resources.GetObject("LGPIN4.Font"), System.Drawing.Font)
        Me.LGPIN4.Image = CType(resources.GetObject("LGPIN4.Image"), System.Drawing.Image)
        Me.LGPIN4.ImageAlign = CType(resources.GetObject("LGPIN4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN4.ImageIndex = CType(resources.GetObject("LGPIN4.ImageIndex"), Integer)
        Me.LGPIN4.ImeMode = CType(resources.GetObject("LGPIN4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN4.Location = CType(resources.GetObject("LGPIN4.Location"), System.Drawing.Point)
        Me.LGPIN4.Name = "LGPIN4"
        Me.LGPIN4.RightToLeft = CType(resources.GetObject("LGPIN4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN4.Size = CType(resources.GetObject("LGPIN4.Size"), System.Drawing.Size)
        Me.LGPIN4.TabIndex = CType(resources.GetObject("LGPIN4.TabIndex"), Integer)
        Me.LGPIN4.Text = resources.GetString("LGPIN4.Text")
        Me.LGPIN4.TextAlign = CType(resources.GetObject("LGPIN4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN4.Visible = CType(resources.GetObject("LGPIN4.Visible"), Boolean)
        '
        'LGPIN9
        '
        Me.LGPIN9.AccessibleDescription = CType(resources.GetObject("LGPIN9.AccessibleDescription"), String)
        Me.LGPIN9.AccessibleName = CType(resources.GetObject("LGPIN9.AccessibleName"), String)
        Me.LGPIN9.Anchor = CType(resources.GetObject("LGPIN9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN9.AutoSize = CType(resources.GetObject("LGPIN9.AutoSize"), Boolean)
        Me.LGPIN9.Dock = CType(resources.GetObject("LGPIN9.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN9.Enabled = CType(resources.GetObject("LGPIN9.Enabled"), Boolean)
        Me.LGPIN9.Font = CType(resources.GetObject("LGPIN9.Font"), System.Drawing.Font)
        Me.LGPIN9.Image = CType(resources.GetObject("LGPIN9.Image"), System.Drawing.Image)
        Me.LGPIN9.ImageAlign = CType(resources.GetObject("LGPIN9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN9.ImageIndex = CType(resources.GetObject("LGPIN9.ImageIndex"), Integer)
        Me.LGPIN9.ImeMode = CType(resources.GetObject("LGPIN9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN9.Location = CType(resources.GetObject("LGPIN9.Location"), System.Drawing.Point)
        Me.LGPIN9.Name = "LGPIN9"
        Me.LGPIN9.RightToLeft = CType(resources.GetObject("LGPIN9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN9.Size = CType(resources.GetObject("LGPIN9.Size"), System.Drawing.Size)
        Me.LGPIN9.TabIndex = CType(resources.GetObject("LGPIN9.TabIndex"), Integer)
        Me.LGPIN9.Text = resources.GetString("LGPIN9.Text")
        Me.LGPIN9.TextAlign = CType(resources.GetObject("LGPIN9.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN9.Visible = CType(resources.GetObject("LGPIN9.Visible"), Boolean)
        '
        'LGPIN8
        '
        Me.LGPIN8.AccessibleDescription = CType(resources.GetObject("LGPIN8.AccessibleDescription"), String)
        Me.LGPIN8.AccessibleName = CType(resources.GetObject("LGPIN8.AccessibleName"), String)
        Me.LGPIN8.Anchor = CType(resources.GetObject("LGPIN8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LGPIN8.AutoSize = CType(resources.GetObject("LGPIN8.AutoSize"), Boolean)
        Me.LGPIN8.Dock = CType(resources.GetObject("LGPIN8.Dock"), System.Windows.Forms.DockStyle)
        Me.LGPIN8.Enabled = CType(resources.GetObject("LGPIN8.Enabled"), Boolean)
        Me.LGPIN8.Font = CType(resources.GetObject("LGPIN8.Font"), System.Drawing.Font)
        Me.LGPIN8.Image = CType(resources.GetObject("LGPIN8.Image"), System.Drawing.Image)
        Me.LGPIN8.ImageAlign = CType(resources.GetObject("LGPIN8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN8.ImageIndex = CType(resources.GetObject("LGPIN8.ImageIndex"), Integer)
        Me.LGPIN8.ImeMode = CType(resources.GetObject("LGPIN8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LGPIN8.Location = CType(resources.GetObject("LGPIN8.Location"), System.Drawing.Point)
        Me.LGPIN8.Name = "LGPIN8"
        Me.LGPIN8.RightToLeft = CType(resources.GetObject("LGPIN8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LGPIN8.Size = CType(resources.GetObject("LGPIN8.Size"), System.Drawing.Size)
        Me.LGPIN8.TabIndex = CType(resources.GetObject("LGPIN8.TabIndex"), Integer)
        Me.LGPIN8.Text = resources.GetString("LGPIN8.Text")
        Me.LGPIN8.TextAlign = CType(resources.GetObject("LGPIN8.TextAlign"), System.Drawing.ContentAlignment)
        Me.LGPIN8.Visible = CType(resources.GetObject("LGPIN8.Visible"), Boolean)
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
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_GPIN1
        '
        Me.LB_GPIN1.AccessibleDescription = CType(resources.GetObject("LB_GPIN1.AccessibleDescription"), String)
        Me.LB_GPIN1.AccessibleName = CType(resources.GetObject("LB_GPIN1.AccessibleName"), String)
        Me.LB_GPIN1.Anchor = CType(resources.GetObject("LB_GPIN1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN1.AutoSize = CType(resources.GetObject("LB_GPIN1.AutoSize"), Boolean)
        Me.LB_GPIN1.Dock = CType(resources.GetObject("LB_GPIN1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN1.Enabled = CType(resources.GetObject("LB_GPIN1.Enabled"), Boolean)
        Me.LB_GPIN1.Font = CType(resources.GetObject("LB_GPIN1.Font"), System.Drawing.Font)
        Me.LB_GPIN1.Image = CType(resources.GetObject("LB_GPIN1.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN1.ImageAlign = CType(resources.GetObject("LB_GPIN1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN1.ImageIndex = CType(resources.GetObject("LB_GPIN1.ImageIndex"), Integer)
        Me.LB_GPIN1.ImageList = Me.MyImageList
        Me.LB_GPIN1.ImeMode = CType(resources.GetObject("LB_GPIN1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN1.Location = CType(resources.GetObject("LB_GPIN1.Location"), System.Drawing.Point)
        Me.LB_GPIN1.Name = "LB_GPIN1"
        Me.LB_GPIN1.RightToLeft = CType(resources.GetObject("LB_GPIN1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN1.Size = CType(resources.GetObject("LB_GPIN1.Size"), System.Drawing.Size)
        Me.LB_GPIN1.TabIndex = CType(resources.GetObject("LB_GPIN1.TabIndex"), Integer)
        Me.LB_GPIN1.Tag = "GPIN_Lampe"
        Me.LB_GPIN1.Text = resources.GetString("LB_GPIN1.Text")
        Me.LB_GPIN1.TextAlign = CType(resources.GetObject("LB_GPIN1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN1.Visible = CType(resources.GetObject("LB_GPIN1.Visible"), Boolean)
        '
        'LB_GPIN2
        '
        Me.LB_GPIN2.AccessibleDescription = CType(resources.GetObject("LB_GPIN2.AccessibleDescription"), String)
        Me.LB_GPIN2.AccessibleName = CType(resources.GetObject("LB_GPIN2.AccessibleName"), String)
        Me.LB_GPIN2.Anchor = CType(resources.GetObject("LB_GPIN2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN2.AutoSize = CType(resources.GetObject("LB_GPIN2.AutoSize"), Boolean)
        Me.LB_GPIN2.Dock = CType(resources.GetObject("LB_GPIN2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN2.Enabled = CType(resources.GetObject("LB_GPIN2.Enabled"), Boolean)
        Me.LB_GPIN2.Font = CType(resources.GetObject("LB_GPIN2.Font"), System.Drawing.Font)
        Me.LB_GPIN2.Image = CType(resources.GetObject("LB_GPIN2.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN2.ImageAlign = CType(resources.GetObject("LB_GPIN2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN2.ImageIndex = CType(resources.GetObject("LB_GPIN2.ImageIndex"), Integer)
        Me.LB_GPIN2.ImageList = Me.MyImageList
        Me.LB_GPIN2.ImeMode = CType(resources.GetObject("LB_GPIN2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN2.Location = CType(resources.GetObject("LB_GPIN2.Location"), System.Drawing.Point)
        Me.LB_GPIN2.Name = "LB_GPIN2"
        Me.LB_GPIN2.RightToLeft = CType(resources.GetObject("LB_GPIN2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN2.Size = CType(resources.GetObject("LB_GPIN2.Size"), System.Drawing.Size)
        Me.LB_GPIN2.TabIndex = CType(resources.GetObject("LB_GPIN2.TabIndex"), Integer)
        Me.LB_GPIN2.Tag = "GPIN_Lampe"
        Me.LB_GPIN2.Text = resources.GetString("LB_GPIN2.Text")
        Me.LB_GPIN2.TextAlign = CType(resources.GetObject("LB_GPIN2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN2.Visible = CType(resources.GetObject("LB_GPIN2.Visible"), Boolean)
        '
        'LB_GPIN3
        '
        Me.LB_GPIN3.AccessibleDescription = CType(resources.GetObject("LB_GPIN3.AccessibleDescription"), String)
        Me.LB_GPIN3.AccessibleName = CType(resources.GetObject("LB_GPIN3.AccessibleName"), String)
        Me.LB_GPIN3.Anchor = CType(resources.GetObject("LB_GPIN3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN3.AutoSize = CType(resources.GetObject("LB_GPIN3.AutoSize"), Boolean)
        Me.LB_GPIN3.Dock = CType(resources.GetObject("LB_GPIN3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN3.Enabled = CType(resources.GetObject("LB_GPIN3.Enabled"), Boolean)
        Me.LB_GPIN3.Font = CType(resources.GetObject("LB_GPIN3.Font"), System.Drawing.Font)
        Me.LB_GPIN3.Image = CType(resources.GetObject("LB_GPIN3.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN3.ImageAlign = CType(resources.GetObject("LB_GPIN3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN3.ImageIndex = CType(resources.GetObject("LB_GPIN3.ImageIndex"), Integer)
        Me.LB_GPIN3.ImageList = Me.MyImageList
        Me.LB_GPIN3.ImeMode = CType(resources.GetObject("LB_GPIN3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN3.Location = CType(resources.GetObject("LB_GPIN3.Location"), System.Drawing.Point)
        Me.LB_GPIN3.Name = "LB_GPIN3"
        Me.LB_GPIN3.RightToLeft = CType(resources.GetObject("LB_GPIN3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN3.Size = CType(resources.GetObject("LB_GPIN3.Size"), System.Drawing.Size)
        Me.LB_GPIN3.TabIndex = CType(resources.GetObject("LB_GPIN3.TabIndex"), Integer)
        Me.LB_GPIN3.Tag = "GPIN_Lampe"
        Me.LB_GPIN3.Text = resources.GetString("LB_GPIN3.Text")
        Me.LB_GPIN3.TextAlign = CType(resources.GetObject("LB_GPIN3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN3.Visible = CType(resources.GetObject("LB_GPIN3.Visible"), Boolean)
        '
        'LB_GPIN4
        '
        Me.LB_GPIN4.AccessibleDescription = CType(resources.GetObject("LB_GPIN4.AccessibleDescription"), String)
        Me.LB_GPIN4.AccessibleName = CType(resources.GetObject("LB_GPIN4.AccessibleName"), String)
        Me.LB_GPIN4.Anchor = CType(resources.GetObject("LB_GPIN4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN4.AutoSize = CType(resources.GetObject("LB_GPIN4.AutoSize"), Boolean)
        Me.LB_GPIN4.Dock = CType(resources.GetObject("LB_GPIN4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN4.Enabled = CType(resources.GetObject("LB_GPIN4.Enabled"), Boolean)
        Me.LB_GPIN4.Font = CType(resources.GetObject("LB_GPIN4.Font"), System.Drawing.Font)
        Me.LB_GPIN4.Image = CType(resources.GetObject("LB_GPIN4.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN4.ImageAlign = CType(resources.GetObject("LB_GPIN4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN4.ImageIndex = CType(resources.GetObject("LB_GPIN4.ImageIndex"), Integer)
        Me.LB_GPIN4.ImageList = Me.MyImageList
        Me.LB_GPIN4.ImeMode = CType(resources.GetObject("LB_GPIN4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN4.Location = CType(resources.GetObject("LB_GPIN4.Location"), System.Drawing.Point)
        Me.LB_GPIN4.Name = "LB_GPIN4"
        Me.LB_GPIN4.RightToLeft = CType(resources.GetObject("LB_GPIN4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN4.Size = CType(resources.GetObject("LB_GPIN4.Size"), System.Drawing.Size)
        Me.LB_GPIN4.TabIndex = CType(resources.GetObject("LB_GPIN4.TabIndex"), Integer)
        Me.LB_GPIN4.Tag = "GPIN_Lampe"
        Me.LB_GPIN4.Text = resources.GetString("LB_GPIN4.Text")
        Me.LB_GPIN4.TextAlign = CType(resources.GetObject("LB_GPIN4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN4.Visible = CType(resources.GetObject("LB_GPIN4.Visible"), Boolean)
        '
        'LB_GPIN6
        '
        Me.LB_GPIN6.AccessibleDescription = CType(resources.GetObject("LB_GPIN6.AccessibleDescription"), String)
        Me.LB_GPIN6.AccessibleName = CType(resources.GetObject("LB_GPIN6.AccessibleName"), String)
        Me.LB_GPIN6.Anchor = CType(resources.GetObject("LB_GPIN6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN6.AutoSize = CType(resources.GetObject("LB_GPIN6.AutoSize"), Boolean)
        Me.LB_GPIN6.Dock = CType(resources.GetObject("LB_GPIN6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN6.Enabled = CType(resources.GetObject("LB_GPIN6.Enabled"), Boolean)
        Me.LB_GPIN6.Font = CType(resources.GetObject("LB_GPIN6.Font"), System.Drawing.Font)
        Me.LB_GPIN6.Image = CType(resources.GetObject("LB_GPIN6.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN6.ImageAlign = CType(resources.GetObject("LB_GPIN6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN6.ImageIndex = CType(resources.GetObject("LB_GPIN6.ImageIndex"), Integer)
        Me.LB_GPIN6.ImageList = Me.MyImageList
        Me.LB_GPIN6.ImeMode = CType(resources.GetObject("LB_GPIN6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN6.Location = CType(resources.GetObject("LB_GPIN6.Location"), System.Drawing.Point)
        Me.LB_GPIN6.Name = "LB_GPIN6"
        Me.LB_GPIN6.RightToLeft = CType(resources.GetObject("LB_GPIN6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN6.Size = CType(resources.GetObject("LB_GPIN6.Size"), System.Drawing.Size)
        Me.LB_GPIN6.TabIndex = CType(resources.GetObject("LB_GPIN6.TabIndex"), Integer)
        Me.LB_GPIN6.Tag = "GPIN_Lampe"
        Me.LB_GPIN6.Text = resources.GetString("LB_GPIN6.Text")
        Me.LB_GPIN6.TextAlign = CType(resources.GetObject("LB_GPIN6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN6.Visible = CType(resources.GetObject("LB_GPIN6.Visible"), Boolean)
        '
        'LB_GPIN5
        '
        Me.LB_GPIN5.AccessibleDescription = CType(resources.GetObject("LB_GPIN5.AccessibleDescription"), String)
        Me.LB_GPIN5.AccessibleName = CType(resources.GetObject("LB_GPIN5.AccessibleName"), String)
        Me.LB_GPIN5.Anchor = CType(resources.GetObject("LB_GPIN5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN5.AutoSize = CType(resources.GetObject("LB_GPIN5.AutoSize"), Boolean)
        Me.LB_GPIN5.Dock = CType(resources.GetObject("LB_GPIN5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN5.Enabled = CType(resources.GetObject("LB_GPIN5.Enabled"), Boolean)
        Me.LB_GPIN5.Font = CType(resources.GetObject("LB_GPIN5.Font"), System.Drawing.Font)
        Me.LB_GPIN5.Image = CType(resources.GetObject("LB_GPIN5.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN5.ImageAlign = CType(resources.GetObject("LB_GPIN5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN5.ImageIndex = CType(resources.GetObject("LB_GPIN5.ImageIndex"), Integer)
        Me.LB_GPIN5.ImageList = Me.MyImageList
        Me.LB_GPIN5.ImeMode = CType(resources.GetObject("LB_GPIN5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN5.Location = CType(resources.GetObject("LB_GPIN5.Location"), System.Drawing.Point)
        Me.LB_GPIN5.Name = "LB_GPIN5"
        Me.LB_GPIN5.RightToLeft = CType(resources.GetObject("LB_GPIN5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN5.Size = CType(resources.GetObject("LB_GPIN5.Size"), System.Drawing.Size)
        Me.LB_GPIN5.TabIndex = CType(resources.GetObject("LB_GPIN5.TabIndex"), Integer)
        Me.LB_GPIN5.Tag = "GPIN_Lampe"
        Me.LB_GPIN5.Text = resources.GetString("LB_GPIN5.Text")
        Me.LB_GPIN5.TextAlign = CType(resources.GetObject("LB_GPIN5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN5.Visible = CType(resources.GetObject("LB_GPIN5.Visible"), Boolean)
        '
        'LB_GPIN9
        '
        Me.LB_GPIN9.AccessibleDescription = CType(resources.GetObject("LB_GPIN9.AccessibleDescription"), String)
        Me.LB_GPIN9.AccessibleName = CType(resources.GetObject("LB_GPIN9.AccessibleName"), String)
        Me.LB_GPIN9.Anchor = CType(resources.GetObject("LB_GPIN9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN9.AutoSize = CType(resources.GetObject("LB_GPIN9.AutoSize"), Boolean)
        Me.LB_GPIN9.Dock = CType(resources.GetObject("LB_GPIN9.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN9.Enabled = CType(resources.GetObject("LB_GPIN9.Enabled"), Boolean)
        Me.LB_GPIN9.Font = CType(resources.GetObject("LB_GPIN9.Font"), System.Drawing.Font)
        Me.LB_GPIN9.Image = CType(resources.GetObject("LB_GPIN9.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN9.ImageAlign = CType(resources.GetObject("LB_GPIN9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN9.ImageIndex = CType(resources.GetObject("LB_GPIN9.ImageIndex"), Integer)
        Me.LB_GPIN9.ImageList = Me.MyImageList
        Me.LB_GPIN9.ImeMode = CType(resources.GetObject("LB_GPIN9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN9.Location = CType(resources.GetObject("LB_GPIN9.Location"), System.Drawing.Point)
        Me.LB_GPIN9.Name = "LB_GPIN9"
        Me.LB_GPIN9.RightToLeft = CType(resources.GetObject("LB_GPIN9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN9.Size = CType(resources.GetObject("LB_GPIN9.Size"), System.Drawing.Size)
        Me.LB_GPIN9.TabIndex = CType(resources.GetObject("LB_GPIN9.TabIndex"), Integer)
        Me.LB_GPIN9.Tag = "GPIN_Lampe"
        Me.LB_GPIN9.Text = resources.GetString("LB_GPIN9.Text")
        Me.LB_GPIN9.TextAlign = CType(resources.GetObject("LB_GPIN9.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN9.Visible = CType(resources.GetObject("LB_GPIN9.Visible"), Boolean)
        '
        'LB_GPIN10
        '
        Me.LB_GPIN10.AccessibleDescription = CType(resources.GetObject("LB_GPIN10.AccessibleDescription"), String)
        Me.LB_GPIN10.AccessibleName = CType(resources.GetObject("LB_GPIN10.AccessibleName"), String)
        Me.LB_GPIN10.Anchor = CType(resources.GetObject("LB_GPIN10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN10.AutoSize = CType(resources.GetObject("LB_GPIN10.AutoSize"), Boolean)
        Me.LB_GPIN10.Dock = CType(resources.GetObject("LB_GPIN10.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN10.Enabled = CType(resources.GetObject("LB_GPIN10.Enabled"), Boolean)
        Me.LB_GPIN10.Font = CType(resources.GetObject("LB_GPIN10.Font"), System.Drawing.Font)
        Me.LB_GPIN10.Image = CType(resources.GetObject("LB_GPIN10.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN10.ImageAlign = CType(resources.GetObject("LB_GPIN10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN10.ImageIndex = CType(resources.GetObject("LB_GPIN10.ImageIndex"), Integer)
        Me.LB_GPIN10.ImageList = Me.MyImageList
        Me.LB_GPIN10.ImeMode = CType(resources.GetObject("LB_GPIN10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN10.Location = CType(resources.GetObject("LB_GPIN10.Location"), System.Drawing.Point)
        Me.LB_GPIN10.Name = "LB_GPIN10"
        Me.LB_GPIN10.RightToLeft = CType(resources.GetObject("LB_GPIN10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN10.Size = CType(resources.GetObject("LB_GPIN10.Size"), System.Drawing.Size)
        Me.LB_GPIN10.TabIndex = CType(resources.GetObject("LB_GPIN10.TabIndex"), Integer)
        Me.LB_GPIN10.Tag = "GPIN_Lampe"
        Me.LB_GPIN10.Text = resources.GetString("LB_GPIN10.Text")
        Me.LB_GPIN10.TextAlign = CType(resources.GetObject("LB_GPIN10.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN10.Visible = CType(resources.GetObject("LB_GPIN10.Visible"), Boolean)
        '
        'LB_GPIN7
        '
        Me.LB_GPIN7.AccessibleDescription = CType(resources.GetObject("LB_GPIN7.AccessibleDescription"), String)
        Me.LB_GPIN7.AccessibleName = CType(resources.GetObject("LB_GPIN7.AccessibleName"), String)
        Me.LB_GPIN7.Anchor = CType(resources.GetObject("LB_GPIN7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN7.AutoSize = CType(resources.GetObject("LB_GPIN7.AutoSize"), Boolean)
        Me.LB_GPIN7.Dock = CType(resources.GetObject("LB_GPIN7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN7.Enabled = CType(resources.GetObject("LB_GPIN7.Enabled"), Boolean)
        Me.LB_GPIN7.Font = CType(resources.GetObject("LB_GPIN7.Font"), System.Drawing.Font)
        Me.LB_GPIN7.Image = CType(resources.GetObject("LB_GPIN7.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN7.ImageAlign = CType(resources.GetObject("LB_GPIN7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN7.ImageIndex = CType(resources.GetObject("LB_GPIN7.ImageIndex"), Integer)
        Me.LB_GPIN7.ImageList = Me.MyImageList
        Me.LB_GPIN7.ImeMode = CType(resources.GetObject("LB_GPIN7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN7.Location = CType(resources.GetObject("LB_GPIN7.Location"), System.Drawing.Point)
        Me.LB_GPIN7.Name = "LB_GPIN7"
        Me.LB_GPIN7.RightToLeft = CType(resources.GetObject("LB_GPIN7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN7.Size = CType(resources.GetObject("LB_GPIN7.Size"), System.Drawing.Size)
        Me.LB_GPIN7.TabIndex = CType(resources.GetObject("LB_GPIN7.TabIndex"), Integer)
        Me.LB_GPIN7.Tag = "GPIN_Lampe"
        Me.LB_GPIN7.Text = resources.GetString("LB_GPIN7.Text")
        Me.LB_GPIN7.TextAlign = CType(resources.GetObject("LB_GPIN7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN7.Visible = CType(resources.GetObject("LB_GPIN7.Visible"), Boolean)
        '
        'LB_GPIN8
        '
        Me.LB_GPIN8.AccessibleDescription = CType(resources.GetObject("LB_GPIN8.AccessibleDescription"), String)
        Me.LB_GPIN8.AccessibleName = CType(resources.GetObject("LB_GPIN8.AccessibleName"), String)
        Me.LB_GPIN8.Anchor = CType(resources.GetObject("LB_GPIN8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPIN8.AutoSize = CType(resources.GetObject("LB_GPIN8.AutoSize"), Boolean)
        Me.LB_GPIN8.Dock = CType(resources.GetObject("LB_GPIN8.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPIN8.Enabled = CType(resources.GetObject("LB_GPIN8.Enabled"), Boolean)
        Me.LB_GPIN8.Font = CType(resources.GetObject("LB_GPIN8.Font"), System.Drawing.Font)
        Me.LB_GPIN8.Image = CType(resources.GetObject("LB_GPIN8.Image"), System.Drawing.Bitmap)
        Me.LB_GPIN8.ImageAlign = CType(resources.GetObject("LB_GPIN8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN8.ImageIndex = CType(resources.GetObject("LB_GPIN8.ImageIndex"), Integer)
        Me.LB_GPIN8.ImageList = Me.MyImageList
        Me.LB_GPIN8.ImeMode = CType(resources.GetObject("LB_GPIN8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPIN8.Location = CType(resources.GetObject("LB_GPIN8.Location"), System.Drawing.Point)
        Me.LB_GPIN8.Name = "LB_GPIN8"
        Me.LB_GPIN8.RightToLeft = CType(resources.GetObject("LB_GPIN8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPIN8.Size = CType(resources.GetObject("LB_GPIN8.Size"), System.Drawing.Size)
        Me.LB_GPIN8.TabIndex = CType(resources.GetObject("LB_GPIN8.TabIndex"), Integer)
        Me.LB_GPIN8.Tag = "GPIN_Lampe"
        Me.LB_GPIN8.Text = resources.GetString("LB_GPIN8.Text")
        Me.LB_GPIN8.TextAlign = CType(resources.GetObject("LB_GPIN8.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPIN8.Visible = CType(resources.GetObject("LB_GPIN8.Visible"), Boolean)
        '
        'LB_GPO2
        '
        Me.LB_GPO2.AccessibleDescription = CType(resources.GetObject("LB_GPO2.AccessibleDescription"), String)
        Me.LB_GPO2.AccessibleName = CType(resources.GetObject("LB_GPO2.AccessibleName"), String)
        Me.LB_GPO2.Anchor = CType(resources.GetObject("LB_GPO2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO2.AutoSize = CType(resources.GetObject("LB_GPO2.AutoSize"), Boolean)
        Me.LB_GPO2.Dock = CType(resources.GetObject("LB_GPO2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO2.Enabled = CType(resources.GetObject("LB_GPO2.Enabled"), Boolean)
        Me.LB_GPO2.Font = CType(resources.GetObject("LB_GPO2.Font"), System.Drawing.Font)
        Me.LB_GPO2.Image = CType(resources.GetObject("LB_GPO2.Image"), System.Drawing.Bitmap)
        Me.LB_GPO2.ImageAlign = CType(resources.GetObject("LB_GPO2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO2.ImageIndex = CType(resources.GetObject("LB_GPO2.ImageIndex"), Integer)
        Me.LB_GPO2.ImageList = Me.MyImageList
        Me.LB_GPO2.ImeMode = CType(resources.GetObject("LB_GPO2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO2.Location = CType(resources.GetObject("LB_GPO2.Location"), System.Drawing.Point)
        Me.LB_GPO2.Name = "LB_GPO2"
        Me.LB_GPO2.RightToLeft = CType(resources.GetObject("LB_GPO2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO2.Size = CType(resources.GetObject("LB_GPO2.Size"), System.Drawing.Size)
        Me.LB_GPO2.TabIndex = CType(resources.GetObject("LB_GPO2.TabIndex"), Integer)
        Me.LB_GPO2.Tag = "GPO_Lampe"
        Me.LB_GPO2.Text = resources.GetString("LB_GPO2.Text")
        Me.LB_GPO2.TextAlign = CType(resources.GetObject("LB_GPO2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO2.Visible = CType(resources.GetObject("LB_GPO2.Visible"), Boolean)
        '
        'LB_GPO6
        '
        Me.LB_GPO6.AccessibleDescription = CType(resources.GetObject("LB_GPO6.AccessibleDescription"), String)
        Me.LB_GPO6.AccessibleName = CType(resources.GetObject("LB_GPO6.AccessibleName"), String)
        Me.LB_GPO6.Anchor = CType(resources.GetObject("LB_GPO6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO6.AutoSize = CType(resources.GetObject("LB_GPO6.AutoSize"), Boolean)
        Me.LB_GPO6.Dock = CType(resources.GetObject("LB_GPO6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO6.Enabled = CType(resources.GetObject("LB_GPO6.Enabled"), Boolean)
        Me.LB_GPO6.Font = CType(resources.GetObject("LB_GPO6.Font"), System.Drawing.Font)
        Me.LB_GPO6.Image = CType(resources.GetObject("LB_GPO6.Image"), System.Drawing.Bitmap)
        Me.LB_GPO6.ImageAlign = CType(resources.GetObject("LB_GPO6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO6.ImageIndex = CType(resources.GetObject("LB_GPO6.ImageIndex"), Integer)
        Me.LB_GPO6.ImageList = Me.MyImageList
        Me.LB_GPO6.ImeMode = CType(resources.GetObject("LB_GPO6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO6.Location = CType(resources.GetObject("LB_GPO6.Location"), System.Drawing.Point)
        Me.LB_GPO6.Name = "LB_GPO6"
        Me.LB_GPO6.RightToLeft = CType(resources.GetObject("LB_GPO6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO6.Size = CType(resources.GetObject("LB_GPO6.Size"), System.Drawing.Size)
        Me.LB_GPO6.TabIndex = CType(resources.GetObject("LB_GPO6.TabIndex"), Integer)
        Me.LB_GPO6.Tag = "GPO_Lampe"
        Me.LB_GPO6.Text = resources.GetString("LB_GPO6.Text")
        Me.LB_GPO6.TextAlign = CType(resources.GetObject("LB_GPO6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO6.Visible = CType(resources.GetObject("LB_GPO6.Visible"), Boolean)
        '
        'LB_GPO9
        '
        Me.LB_GPO9.AccessibleDescription = CType(resources.GetObject("LB_GPO9.AccessibleDescription"), String)
        Me.LB_GPO9.AccessibleName = CType(resources.GetObject("LB_GPO9.AccessibleName"), String)
        Me.LB_GPO9.Anchor = CType(resources.GetObject("LB_GPO9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO9.AutoSize = CType(resources.GetObject("LB_GPO9.AutoSize"), Boolean)
        Me.LB_GPO9.Dock = CType(resources.GetObject("LB_GPO9.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO9.Enabled = CType(resources.GetObject("LB_GPO9.Enabled"), Boolean)
        Me.LB_GPO9.Font = CType(resources.GetObject("LB_GPO9.Font"), System.Drawing.Font)
        Me.LB_GPO9.Image = CType(resources.GetObject("LB_GPO9.Image"), System.Drawing.Bitmap)
        Me.LB_GPO9.ImageAlign = CType(resources.GetObject("LB_GPO9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO9.ImageIndex = CType(resources.GetObject("LB_GPO9.ImageIndex"), Integer)
        Me.LB_GPO9.ImageList = Me.MyImageList
        Me.LB_GPO9.ImeMode = CType(resources.GetObject("LB_GPO9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO9.Location = CType(resources.GetObject("LB_GPO9.Location"), System.Drawing.Point)
        Me.LB_GPO9.Name = "LB_GPO9"
        Me.LB_GPO9.RightToLeft = CType(resources.GetObject("LB_GPO9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO9.Size = CType(resources.GetObject("LB_GPO9.Size"), System.Drawing.Size)
        Me.LB_GPO9.TabIndex = CType(resources.GetObject("LB_GPO9.TabIndex"), Integer)
        Me.LB_GPO9.Tag = "GPO_Lampe"
        Me.LB_GPO9.Text = resources.GetString("LB_GPO9.Text")
        Me.LB_GPO9.TextAlign = CType(resources.GetObject("LB_GPO9.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO9.Visible = CType(resources.GetObject("LB_GPO9.Visible"), Boolean)
        '
        'LB_GPO1
        '
        Me.LB_GPO1.AccessibleDescription = CType(resources.GetObject("LB_GPO1.AccessibleDescription"), String)
        Me.LB_GPO1.AccessibleName = CType(resources.GetObject("LB_GPO1.AccessibleName"), String)
        Me.LB_GPO1.Anchor = CType(resources.GetObject("LB_GPO1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO1.AutoSize = CType(resources.GetObject("LB_GPO1.AutoSize"), Boolean)
        Me.LB_GPO1.Dock = CType(resources.GetObject("LB_GPO1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO1.Enabled = CType(resources.GetObject("LB_GPO1.Enabled"), Boolean)
        Me.LB_GPO1.Font = CType(resources.GetObject("LB_GPO1.Font"), System.Drawing.Font)
        Me.LB_GPO1.Image = CType(resources.GetObject("LB_GPO1.Image"), System.Drawing.Bitmap)
        Me.LB_GPO1.ImageAlign = CType(resources.GetObject("LB_GPO1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO1.ImageIndex = CType(resources.GetObject("LB_GPO1.ImageIndex"), Integer)
        Me.LB_GPO1.ImageList = Me.MyImageList
        Me.LB_GPO1.ImeMode = CType(resources.GetObject("LB_GPO1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO1.Location = CType(resources.GetObject("LB_GPO1.Location"), System.Drawing.Point)
        Me.LB_GPO1.Name = "LB_GPO1"
        Me.LB_GPO1.RightToLeft = CType(resources.GetObject("LB_GPO1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO1.Size = CType(resources.GetObject("LB_GPO1.Size"), System.Drawing.Size)
        Me.LB_GPO1.TabIndex = CType(resources.GetObject("LB_GPO1.TabIndex"), Integer)
        Me.LB_GPO1.Tag = "GPO_Lampe"
        Me.LB_GPO1.Text = resources.GetString("LB_GPO1.Text")
        Me.LB_GPO1.TextAlign = CType(resources.GetObject("LB_GPO1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO1.Visible = CType(resources.GetObject("LB_GPO1.Visible"), Boolean)
        '
        'LB_GPO4
        '
        Me.LB_GPO4.AccessibleDescription = CType(resources.GetObject("LB_GPO4.AccessibleDescription"), String)
        Me.LB_GPO4.AccessibleName = CType(resources.GetObject("LB_GPO4.AccessibleName"), String)
        Me.LB_GPO4.Anchor = CType(resources.GetObject("LB_GPO4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO4.AutoSize = CType(resources.GetObject("LB_GPO4.AutoSize"), Boolean)
        Me.LB_GPO4.Dock = CType(resources.GetObject("LB_GPO4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO4.Enabled = CType(resources.GetObject("LB_GPO4.Enabled"), Boolean)
        Me.LB_GPO4.Font = CType(resources.GetObject("LB_GPO4.Font"), System.Drawing.Font)
        Me.LB_GPO4.Image = CType(resources.GetObject("LB_GPO4.Image"), System.Drawing.Bitmap)
        Me.LB_GPO4.ImageAlign = CType(resources.GetObject("LB_GPO4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO4.ImageIndex = CType(resources.GetObject("LB_GPO4.ImageIndex"), Integer)
        Me.LB_GPO4.ImageList = Me.MyImageList
        Me.LB_GPO4.ImeMode = CType(resources.GetObject("LB_GPO4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO4.Location = CType(resources.GetObject("LB_GPO4.Location"), System.Drawing.Point)
        Me.LB_GPO4.Name = "LB_GPO4"
        Me.LB_GPO4.RightToLeft = CType(resources.GetObject("LB_GPO4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO4.Size = CType(resources.GetObject("LB_GPO4.Size"), System.Drawing.Size)
        Me.LB_GPO4.TabIndex = CType(resources.GetObject("LB_GPO4.TabIndex"), Integer)
        Me.LB_GPO4.Tag = "GPO_Lampe"
        Me.LB_GPO4.Text = resources.GetString("LB_GPO4.Text")
        Me.LB_GPO4.TextAlign = CType(resources.GetObject("LB_GPO4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO4.Visible = CType(resources.GetObject("LB_GPO4.Visible"), Boolean)
        '
        'LB_GPO5
        '
        Me.LB_GPO5.AccessibleDescription = CType(resources.GetObject("LB_GPO5.AccessibleDescription"), String)
        Me.LB_GPO5.AccessibleName = CType(resources.GetObject("LB_GPO5.AccessibleName"), String)
        Me.LB_GPO5.Anchor = CType(resources.GetObject("LB_GPO5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO5.AutoSize = CType(resources.GetObject("LB_GPO5.AutoSize"), Boolean)
        Me.LB_GPO5.Dock = CType(resources.GetObject("LB_GPO5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO5.Enabled = CType(resources.GetObject("LB_GPO5.Enabled"), Boolean)
        Me.LB_GPO5.Font = CType(resources.GetObject("LB_GPO5.Font"), System.Drawing.Font)
        Me.LB_GPO5.Image = CType(resources.GetObject("LB_GPO5.Image"), System.Drawing.Bitmap)
        Me.LB_GPO5.ImageAlign = CType(resources.GetObject("LB_GPO5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO5.ImageIndex = CType(resources.GetObject("LB_GPO5.ImageIndex"), Integer)
        Me.LB_GPO5.ImageList = Me.MyImageList
        Me.LB_GPO5.ImeMode = CType(resources.GetObject("LB_GPO5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO5.Location = CType(resources.GetObject("LB_GPO5.Location"), System.Drawing.Point)
        Me.LB_GPO5.Name = "LB_GPO5"
        Me.LB_GPO5.RightToLeft = CType(resources.GetObject("LB_GPO5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO5.Size = CType(resources.GetObject("LB_GPO5.Size"), System.Drawing.Size)
        Me.LB_GPO5.TabIndex = CType(resources.GetObject("LB_GPO5.TabIndex"), Integer)
        Me.LB_GPO5.Tag = "GPO_Lampe"
        Me.LB_GPO5.Text = resources.GetString("LB_GPO5.Text")
        Me.LB_GPO5.TextAlign = CType(resources.GetObject("LB_GPO5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO5.Visible = CType(resources.GetObject("LB_GPO5.Visible"), Boolean)
        '
        'LB_GPO8
        '
        Me.LB_GPO8.AccessibleDescription = CType(resources.GetObject("LB_GPO8.AccessibleDescription"), String)
        Me.LB_GPO8.AccessibleName = CType(resources.GetObject("LB_GPO8.AccessibleName"), String)
        Me.LB_GPO8.Anchor = CType(resources.GetObject("LB_GPO8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO8.AutoSize = CType(resources.GetObject("LB_GPO8.AutoSize"), Boolean)
        Me.LB_GPO8.Dock = CType(resources.GetObject("LB_GPO8.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO8.Enabled = CType(resources.GetObject("LB_GPO8.Enabled"), Boolean)
        Me.LB_GPO8.Font = CType(resources.GetObject("LB_GPO8.Font"), System.Drawing.Font)
        Me.LB_GPO8.Image = CType(resources.GetObject("LB_GPO8.Image"), System.Drawing.Bitmap)
        Me.LB_GPO8.ImageAlign = CType(resources.GetObject("LB_GPO8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO8.ImageIndex = CType(resources.GetObject("LB_GPO8.ImageIndex"), Integer)
        Me.LB_GPO8.ImageList = Me.MyImageList
        Me.LB_GPO8.ImeMode = CType(resources.GetObject("LB_GPO8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO8.Location = CType(resources.GetObject("LB_GPO8.Location"), System.Drawing.Point)
        Me.LB_GPO8.Name = "LB_GPO8"
        Me.LB_GPO8.RightToLeft = CType(resources.GetObject("LB_GPO8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO8.Size = CType(resources.GetObject("LB_GPO8.Size"), System.Drawing.Size)
        Me.LB_GPO8.TabIndex = CType(resources.GetObject("LB_GPO8.TabIndex"), Integer)
        Me.LB_GPO8.Tag = "GPO_Lampe"
        Me.LB_GPO8.Text = resources.GetString("LB_GPO8.Text")
        Me.LB_GPO8.TextAlign = CType(resources.GetObject("LB_GPO8.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO8.Visible = CType(resources.GetObject("LB_GPO8.Visible"), Boolean)
        '
        'LB_GPO7
        '
        Me.LB_GPO7.AccessibleDescription = CType(resources.GetObject("LB_GPO7.AccessibleDescription"), String)
        Me.LB_GPO7.AccessibleName = CType(resources.GetObject("LB_GPO7.AccessibleName"), String)
        Me.LB_GPO7.Anchor = CType(resources.GetObject("LB_GPO7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO7.AutoSize = CType(resources.GetObject("LB_GPO7.AutoSize"), Boolean)
        Me.LB_GPO7.Dock = CType(resources.GetObject("LB_GPO7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO7.Enabled = CType(resources.GetObject("LB_GPO7.Enabled"), Boolean)
        Me.LB_GPO7.Font = CType(resources.GetObject("LB_GPO7.Font"), System.Drawing.Font)
        Me.LB_GPO7.Image = CType(resources.GetObject("LB_GPO7.Image"), System.Drawing.Bitmap)
        Me.LB_GPO7.ImageAlign = CType(resources.GetObject("LB_GPO7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO7.ImageIndex = CType(resources.GetObject("LB_GPO7.ImageIndex"), Integer)
        Me.LB_GPO7.ImageList = Me.MyImageList
        Me.LB_GPO7.ImeMode = CType(resources.GetObject("LB_GPO7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO7.Location = CType(resources.GetObject("LB_GPO7.Location"), System.Drawing.Point)
        Me.LB_GPO7.Name = "LB_GPO7"
        Me.LB_GPO7.RightToLeft = CType(resources.GetObject("LB_GPO7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO7.Size = CType(resources.GetObject("LB_GPO7.Size"), System.Drawing.Size)
        Me.LB_GPO7.TabIndex = CType(resources.GetObject("LB_GPO7.TabIndex"), Integer)
        Me.LB_GPO7.Tag = "GPO_Lampe"
        Me.LB_GPO7.Text = resources.GetString("LB_GPO7.Text")
        Me.LB_GPO7.TextAlign = CType(resources.GetObject("LB_GPO7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO7.Visible = CType(resources.GetObject("LB_GPO7.Visible"), Boolean)
        '
        'LB_GPO3
        '
        Me.LB_GPO3.AccessibleDescription = CType(resources.GetObject("LB_GPO3.AccessibleDescription"), String)
        Me.LB_GPO3.AccessibleName = CType(resources.GetObject("LB_GPO3.AccessibleName"), String)
        Me.LB_GPO3.Anchor = CType(resources.GetObject("LB_GPO3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO3.AutoSize = CType(resources.GetObject("LB_GPO3.AutoSize"), Boolean)
        Me.LB_GPO3.Dock = CType(resources.GetObject("LB_GPO3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO3.Enabled = CType(resources.GetObject("LB_GPO3.Enabled"), Boolean)
        Me.LB_GPO3.Font = CType(resources.GetObject("LB_GPO3.Font"), System.Drawing.Font)
        Me.LB_GPO3.Image = CType(resources.GetObject("LB_GPO3.Image"), System.Drawing.Bitmap)
        Me.LB_GPO3.ImageAlign = CType(resources.GetObject("LB_GPO3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO3.ImageIndex = CType(resources.GetObject("LB_GPO3.ImageIndex"), Integer)
        Me.LB_GPO3.ImageList = Me.MyImageList
        Me.LB_GPO3.ImeMode = CType(resources.GetObject("LB_GPO3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO3.Location = CType(resources.GetObject("LB_GPO3.Location"), System.Drawing.Point)
        Me.LB_GPO3.Name = "LB_GPO3"
        Me.LB_GPO3.RightToLeft = CType(resources.GetObject("LB_GPO3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO3.Size = CType(resources.GetObject("LB_GPO3.Size"), System.Drawing.Size)
        Me.LB_GPO3.TabIndex = CType(resources.GetObject("LB_GPO3.TabIndex"), Integer)
        Me.LB_GPO3.Tag = "GPO_Lampe"
        Me.LB_GPO3.Text = resources.GetString("LB_GPO3.Text")
        Me.LB_GPO3.TextAlign = CType(resources.GetObject("LB_GPO3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO3.Visible = CType(resources.GetObject("LB_GPO3.Visible"), Boolean)
        '
        'LB_GPO10
        '
        Me.LB_GPO10.AccessibleDescription = CType(resources.GetObject("LB_GPO10.AccessibleDescription"), String)
        Me.LB_GPO10.AccessibleName = CType(resources.GetObject("LB_GPO10.AccessibleName"), String)
        Me.LB_GPO10.Anchor = CType(resources.GetObject("LB_GPO10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_GPO10.AutoSize = CType(resources.GetObject("LB_GPO10.AutoSize"), Boolean)
        Me.LB_GPO10.Dock = CType(resources.GetObject("LB_GPO10.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_GPO10.Enabled = CType(resources.GetObject("LB_GPO10.Enabled"), Boolean)
        Me.LB_GPO10.Font = CType(resources.GetObject("LB_GPO10.Font"), System.Drawing.Font)
        Me.LB_GPO10.Image = CType(resources.GetObject("LB_GPO10.Image"), System.Drawing.Bitmap)
        Me.LB_GPO10.ImageAlign = CType(resources.GetObject("LB_GPO10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO10.ImageIndex = CType(resources.GetObject("LB_GPO10.ImageIndex"), Integer)
        Me.LB_GPO10.ImageList = Me.MyImageList
        Me.LB_GPO10.ImeMode = CType(resources.GetObject("LB_GPO10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_GPO10.Location = CType(resources.GetObject("LB_GPO10.Location"), System.Drawing.Point)
        Me.LB_GPO10.Name = "LB_GPO10"
        Me.LB_GPO10.RightToLeft = CType(resources.GetObject("LB_GPO10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_GPO10.Size = CType(resources.GetObject("LB_GPO10.Size"), System.Drawing.Size)
        Me.LB_GPO10.TabIndex = CType(resources.GetObject("LB_GPO10.TabIndex"), Integer)
        Me.LB_GPO10.Tag = "GPO_Lampe"
        Me.LB_GPO10.Text = resources.GetString("LB_GPO10.Text")
        Me.LB_GPO10.TextAlign = CType(resources.GetObject("LB_GPO10.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_GPO10.Visible = CType(resources.GetObject("LB_GPO10.Visible"), Boolean)
        '
        'ParamIOGPInAndGPO
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_GPIN1, Me.LB_PageName, Me.LGPIN1, Me.LB_GPO, Me.CB_GPO2, Me.CB_GPO3, Me.CB_GPO4, Me.CB_GPO5, Me.CB_GPO6, Me.CB_GPO7, Me.CB_GPO8, Me.CB_GPO9, Me.CB_GPO10, Me.CB_GPO1, Me.LB_GPOM, Me.CB_GPOM2, Me.CB_GPOM3, Me.CB_GPOM4, Me.CB_GPOM5, Me.CB_GPOM6, Me.CB_GPOM7, Me.CB_GPOM8, Me.CB_GPOM1, Me.Label75, Me.Label74, Me.Label73, Me.Label72, Me.Label71, Me.Label70, Me.Label69, Me.Label68, Me.Label67, Me.Label66, Me.LB_GPIN, Me.LGPIN3, Me.LGPIN5, Me.LGPIN4, Me.LGPIN9, Me.LGPIN8, Me.CB_GPO_Manager, Me.BN_SAW, Me.L_OutRegister, Me.LB_GPIN2, Me.LB_GPIN3, Me.LB_GPIN4, Me.LB_GPIN6, Me.LB_GPIN5, Me.LB_GPIN9, Me.LB_GPIN10, Me.LB_GPIN7, Me.LB_GPIN8, Me.LB_GPO2, Me.LB_GPO6, Me.LB_GPO9, Me.LB_GPO1, Me.LB_GPO4, Me.LB_GPO5, Me.LB_GPO8, Me.LB_GPO7, Me.LB_GPO3, Me.LB_GPO10})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamGPIO"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
