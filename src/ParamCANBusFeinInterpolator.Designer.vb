Partial Class ParamCANBusFeinInterpolator
    Inherits ND30Cfg.C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_Zyklus As System.Windows.Forms.Label
    Friend WithEvents LB_Ref As System.Windows.Forms.Label
    Friend WithEvents LB_Umdr As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents TB_CycleTime As System.Windows.Forms.TextBox
    Friend WithEvents GB_Input As System.Windows.Forms.GroupBox
    Friend WithEvents RB_InpRelative As System.Windows.Forms.RadioButton
    Friend WithEvents RB_InpAbsolute As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Output As System.Windows.Forms.GroupBox
    Friend WithEvents RB_OutRelative As System.Windows.Forms.RadioButton
    Friend WithEvents RB_OutAbsolute As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Resolution As System.Windows.Forms.GroupBox
    Friend WithEvents RB_12Bit As System.Windows.Forms.RadioButton
    Friend WithEvents RB_16Bit As System.Windows.Forms.RadioButton
    Friend WithEvents GB_ReferenceVal As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Sync As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PositionRef As System.Windows.Forms.Label
    Friend WithEvents LB_RotationRef As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusFeinInterpolator))
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.LB_Zyklus = New System.Windows.Forms.Label
        Me.LB_Ref = New System.Windows.Forms.Label
        Me.LB_Umdr = New System.Windows.Forms.Label
        Me.TB_CycleTime = New System.Windows.Forms.TextBox
        Me.GB_Input = New System.Windows.Forms.GroupBox
        Me.RB_InpRelative = New System.Windows.Forms.RadioButton
        Me.RB_InpAbsolute = New System.Windows.Forms.RadioButton
        Me.GB_Output = New System.Windows.Forms.GroupBox
        Me.RB_OutRelative = New System.Windows.Forms.RadioButton
        Me.RB_OutAbsolute = New System.Windows.Forms.RadioButton
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Resolution = New System.Windows.Forms.GroupBox
        Me.RB_12Bit = New System.Windows.Forms.RadioButton
        Me.RB_16Bit = New System.Windows.Forms.RadioButton
        Me.GB_ReferenceVal = New System.Windows.Forms.GroupBox
        Me.LB_PositionRef = New System.Windows.Forms.Label
        Me.LB_RotationRef = New System.Windows.Forms.Label
        Me.GB_Sync = New System.Windows.Forms.GroupBox
        Me.GB_Input.SuspendLayout()
        Me.GB_Output.SuspendLayout()
        Me.GB_Resolution.SuspendLayout()
        Me.GB_ReferenceVal.SuspendLayout()
        Me.GB_Sync.SuspendLayout()
        Me.SuspendLayout()
        '
        'CB_Activate
        '
        CB_Activate.AccessibleDescription = CType(resources.GetObject("CB_Activate.AccessibleDescription"), String)
        CB_Activate.AccessibleName = CType(resources.GetObject("CB_Activate.AccessibleName"), String)
        CB_Activate.Anchor = CType(resources.GetObject("CB_Activate.Anchor"), System.Windows.Forms.AnchorStyles)
        CB_Activate.Appearance = CType(resources.GetObject("CB_Activate.Appearance"), System.Windows.Forms.Appearance)
        CB_Activate.BackgroundImage = CType(resources.GetObject("CB_Activate.BackgroundImage"), System.Drawing.Image)
        CB_Activate.CheckAlign = CType(resources.GetObject("CB_Activate.CheckAlign"), System.Drawing.ContentAlignment)
        CB_Activate.Dock = CType(resources.GetObject("CB_Activate.Dock"), System.Windows.Forms.DockStyle)
        CB_Activate.Enabled = CType(resources.GetObject("CB_Activate.Enabled"), Boolean)
        CB_Activate.FlatStyle = CType(resources.GetObject("CB_Activate.FlatStyle"), System.Windows.Forms.FlatStyle)
        CB_Activate.Font = CType(resources.GetObject("CB_Activate.Font"), System.Drawing.Font)
        CB_Activate.Image = CType(resources.GetObject("CB_Activate.Image"), System.Drawing.Image)
        CB_Activate.ImageAlign = CType(resources.GetObject("CB_Activate.ImageAlign"), System.Drawing.ContentAlignment)
        CB_Activate.ImageIndex = CType(resources.GetObject("CB_Activate.ImageIndex"), Integer)
        CB_Activate.ImeMode = CType(resources.GetObject("CB_Activate.ImeMode"), System.Windows.Forms.ImeMode)
        CB_Activate.Location = CType(resources.GetObject("CB_Activate.Location"), System.Drawing.Point)
        CB_Activate.Name = "CB_Activate"
        CB_Activate.RightToLeft = CType(resources.GetObject("CB_Activate.RightToLeft"), System.Windows.Forms.RightToLeft)
        CB_Activate.Size = CType(resources.GetObject("CB_Activate.Size"), System.Drawing.Size)
        CB_Activate.TabIndex = CType(resources.GetObject("CB_Activate.TabIndex"), Integer)
        CB_Activate.Text = resources.GetString("CB_Activate.Text")
        CB_Activate.TextAlign = CType(resources.GetObject("CB_Activate.TextAlign"), System.Drawing.ContentAlignment)
        CB_Activate.Visible = CType(resources.GetObject("CB_Activate.Visible"), Boolean)
        '
        'LB_Zyklus
        '
        LB_Zyklus.AccessibleDescription = CType(resources.GetObject("LB_Zyklus.AccessibleDescription"), String)
        LB_Zyklus.AccessibleName = CType(resources.GetObject("LB_Zyklus.AccessibleName"), String)
        LB_Zyklus.Anchor = CType(resources.GetObject("LB_Zyklus.Anchor"), System.Windows.Forms.AnchorStyles)
        LB_Zyklus.AutoSize = CType(resources.GetObject("LB_Zyklus.AutoSize"), Boolean)
        LB_Zyklus.Dock = CType(resources.GetObject("LB_Zyklus.Dock"), System.Windows.Forms.DockStyle)
        LB_Zyklus.Enabled = CType(resources.GetObject("LB_Zyklus.Enabled"), Boolean)
        LB_Zyklus.Font = CType(resources.GetObject("LB_Zyklus.Font"), System.Drawing.Font)
        LB_Zyklus.Image = CType(resources.GetObject("LB_Zyklus.Image"), System.Drawing.Image)
        LB_Zyklus.ImageAlign = CType(resources.GetObject("LB_Zyklus.ImageAlign"), System.Drawing.ContentAlignment)
        LB_Zyklus.ImageIndex = CType(resources.GetObject("LB_Zyklus.ImageIndex"), Integer)
        LB_Zyklus.ImeMode = CType(resources.GetObject("LB_Zyklus.ImeMode"), System.Windows.Forms.ImeMode)
        LB_Zyklus.Location = CType(resources.GetObject("LB_Zyklus.Location"), System.Drawing.Point)
        LB_Zyklus.Name = "LB_Zyklus"
        LB_Zyklus.RightToLeft = CType(resources.GetObject("LB_Zyklus.RightToLeft"), System.Windows.Forms.RightToLeft)
        LB_Zyklus.Size = CType(resources.GetObject("LB_Zyklus.Size"), System.Drawing.Size)
        LB_Zyklus.TabIndex = CType(resources.GetObject("LB_Zyklus.TabIndex"), Integer)
        LB_Zyklus.Text = resources.GetString("LB_Zyklus.Text")
        LB_Zyklus.TextAlign = CType(resources.GetObject("LB_Zyklus.TextAlign"), System.Drawing.ContentAlignment)
        LB_Zyklus.Visible = CType(resources.GetObject("LB_Zyklus.Visible"), Boolean)
        '
        'LB_Ref
        '
        LB_Ref.AccessibleDescription = CType(resources.GetObject("LB_Ref.AccessibleDescription"), String)
        LB_Ref.AccessibleName = CType(resources.GetObject("LB_Ref.AccessibleName"), String)
        LB_Ref.Anchor = CType(resources.GetObject("LB_Ref.Anchor"), System.Windows.Forms.AnchorStyles)
        LB_Ref.AutoSize = CType(resources.GetObject("LB_Ref.AutoSize"), Boolean)
        LB_Ref.Dock = CType(resources.GetObject("LB_Ref.Dock"), System.Windows.Forms.DockStyle)
        LB_Ref.Enabled = CType(resources.GetObject("LB_Ref.Enabled"), Boolean)
        LB_Ref.Font = CType(resources.GetObject("LB_Ref.Font"), System.Drawing.Font)
        LB_Ref.Image = CType(resources.GetObject("LB_Ref.Image"), System.Drawing.Image)
        LB_Ref.ImageAlign = CType(resources.GetObject("LB_Ref.ImageAlign"), System.Drawing.ContentAlignment)
        LB_Ref.ImageIndex = CType(resources.GetObject("LB_Ref.ImageIndex"), Integer)
        LB_Ref.ImeMode = CType(resources.GetObject("LB_Ref.ImeMode"), System.Windows.Forms.ImeMode)
        LB_Ref.Location = CType(resources.GetObject("LB_Ref.Location"), System.Drawing.Point)
        LB_Ref.Name = "LB_Ref"
        LB_Ref.RightToLeft = CType(resources.GetObject("LB_Ref.RightToLeft"), System.Windows.Forms.RightToLeft)
        LB_Ref.Size = CType(resources.GetObject("LB_Ref.Size"), System.Drawing.Size)
        LB_Ref.TabIndex = CType(resources.GetObject("LB_Ref.TabIndex"), Integer)
        LB_Ref.Text = resources.GetString("LB_Ref.Text")
        LB_Ref.TextAlign = CType(resources.GetObject("LB_Ref.TextAlign"), System.Drawing.ContentAlignment)
        LB_Ref.Visible = CType(resources.GetObject("LB_Ref.Visible"), Boolean)
        '
        'LB_Umdr
        '
        LB_Umdr.AccessibleDescription = CType(resources.GetObject("LB_Umdr.AccessibleDescription"), String)
        LB_Umdr.AccessibleName = CType(resources.GetObject("LB_Umdr.AccessibleName"), String)
        LB_Umdr.Anchor = CType(resources.GetObject("LB_Umdr.Anchor"), System.Windows.Forms.AnchorStyles)
        LB_Umdr.AutoSize = CType(resources.GetObject("LB_Umdr.AutoSize"), Boolean)
        LB_Umdr.Dock = CType(resources.GetObject("LB_Umdr.Dock"), System.Windows.Forms.DockStyle)
        LB_Umdr.Enabled = CType(resources.GetObject("LB_Umdr.Enabled"), Boolean)
        LB_Umdr.Font = CType(resources.GetObject("LB_Umdr.Font"), System.Drawing.Font)
        LB_Umdr.Image = CType(resources.GetObject("LB_Umdr.Image"), System.Drawing.Image)
        LB_Umdr.ImageAlign = CType(resources.GetObject("LB_Umdr.ImageAlign"), System.Drawing.ContentAlignment)
        LB_Umdr.ImageIndex = CType(resources.GetObject("LB_Umdr.ImageIndex"), Integer)
        LB_Umdr.ImeMode = CType(resources.GetObject("LB_Umdr.ImeMode"), System.Windows.Forms.ImeMode)
        LB_Umdr.Location = CType(resources.GetObject("LB_Umdr.Location"), System.Drawing.Point)
        LB_Umdr.Name = "LB_Umdr"
        LB_Umdr.RightToLeft = CType(resources.GetObject("LB_Umdr.RightToLeft"), System.Windows.Forms.RightToLeft)
        LB_Umdr.Size = CType(resources.GetObject("LB_Umdr.Size"), System.Drawing.Size)
        LB_Umdr.TabIndex = CType(resources.GetObject("LB_Umdr.TabIndex"), Integer)
        LB_Umdr.Text = resources.GetString("LB_Umdr.Text")
        LB_Umdr.TextAlign = CType(resources.GetObject("LB_Umdr.TextAlign"), System.Drawing.ContentAlignment)
        LB_Umdr.Visible = CType(resources.GetObject("LB_Umdr.Visible"), Boolean)
        '
        'TB_CycleTime
        '
        TB_CycleTime.AccessibleDescription = CType(resources.GetObject("TB_CycleTime.AccessibleDescription"), String)
        TB_CycleTime.AccessibleName = CType(resources.GetObject("TB_CycleTime.AccessibleName"), String)
        TB_CycleTime.Anchor = CType(resources.GetObject("TB_CycleTime.Anchor"), System.Windows.Forms.AnchorStyles)
        TB_CycleTime.AutoSize = CType(resources.GetObject("TB_CycleTime.AutoSize"), Boolean)
        TB_CycleTime.BackgroundImage = CType(resources.GetObject("TB_CycleTime.BackgroundImage"), System.Drawing.Image)
        TB_CycleTime.Dock = CType(resources.GetObject("TB_CycleTime.Dock"), System.Windows.Forms.DockStyle)
        TB_CycleTime.Enabled = CType(resources.GetObject("TB_CycleTime.Enabled"), Boolean)
        TB_CycleTime.Font = CType(resources.GetObject("TB_CycleTime.Font"), System.Drawing.Font)
        TB_CycleTime.ImeMode = CType(resources.GetObject("TB_CycleTime.ImeMode"), System.Windows.Forms.ImeMode)
        TB_CycleTime.Location = CType(resources.GetObject("TB_CycleTime.Location"), System.Drawing.Point)
        TB_CycleTime.MaxLength = CType(resources.GetObject("TB_CycleTime.MaxLength"), Integer)
        TB_CycleTime.Multiline = CType(resources.GetObject("TB_CycleTime.Multiline"), Boolean)
        TB_CycleTime.Name = "TB_CycleTime"
        TB_CycleTime.PasswordChar = CType(resources.GetObject("TB_CycleTime.PasswordChar"), Char)
        TB_CycleTime.RightToLeft = CType(resources.GetObject("TB_CycleTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        TB_CycleTime.ScrollBars = CType(resources.GetObject("TB_CycleTime.ScrollBars"), System.Windows.Forms.ScrollBars)
        TB_CycleTime.Size = CType(resources.GetObject("TB_CycleTime.Size"), System.Drawing.Size)
        TB_CycleTime.TabIndex = CType(resources.GetObject("TB_CycleTime.TabIndex"), Integer)
        TB_CycleTime.Text = resources.GetString("TB_CycleTime.Text")
        TB_CycleTime.TextAlign = CType(resources.GetObject("TB_CycleTime.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        TB_CycleTime.Visible = CType(resources.GetObject("TB_CycleTime.Visible"), Boolean)
        TB_CycleTime.WordWrap = CType(resources.GetObject("TB_CycleTime.WordWrap"), Boolean)
        '
        'GB_Input
        '
        Me.GB_Input.AccessibleDescription = CType(resources.GetObject("GB_Input.AccessibleDescription"), String)
        Me.GB_Input.AccessibleName = CType(resources.GetObject("GB_Input.AccessibleName"), String)
        Me.GB_Input.Anchor = CType(resources.GetObject("GB_Input.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Input.BackgroundImage = CType(resources.GetObject("GB_Input.BackgroundImage"), System.Drawing.Image)
        Me.GB_Input.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_InpRelative, Me.RB_InpAbsolute})
        Me.GB_Input.Dock = CType(resources.GetObject("GB_Input.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Input.Enabled = CType(resources.GetObject("GB_Input.Enabled"), Boolean)
        Me.GB_Input.Font = CType(resources.GetObject("GB_Input.Font"), System.Drawing.Font)
        Me.GB_Input.ImeMode = CType(resources.GetObject("GB_Input.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Input.Location = CType(resources.GetObject("GB_Input.Location"), System.Drawing.Point)
        Me.GB_Input.Name = "GB_Input"
        Me.GB_Input.RightToLeft = CType(resources.GetObject("GB_Input.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Input.Size = CType(resources.GetObject("GB_Input.Size"), System.Drawing.Size)
        Me.GB_Input.TabIndex = CType(resources.GetObject("GB_Input.TabIndex"), Integer)
        Me.GB_Input.TabStop = False
        Me.GB_Input.Text = resources.GetString("GB_Input.Text")
        Me.GB_Input.Visible = CType(resources.GetObject("GB_Input.Visible"), Boolean)
        '
        'RB_InpRelative
        '
        Me.RB_InpRelative.AccessibleDescription = CType(resources.GetObject("RB_InpRelative.AccessibleDescription"), String)
        Me.RB_InpRelative.AccessibleName = CType(resources.GetObject("RB_InpRelative.AccessibleName"), String)
        Me.RB_InpRelative.Anchor = CType(resources.GetObject("RB_InpRelative.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_InpRelative.Appearance = CType(resources.GetObject("RB_InpRelative.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_InpRelative.BackgroundImage = CType(resources.GetObject("RB_InpRelative.BackgroundImage"), System.Drawing.Image)
        Me.RB_InpRelative.CheckAlign = CType(resources.GetObject("RB_InpRelative.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpRelative.Dock = CType(resources.GetObject("RB_InpRelative.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_InpRelative.Enabled = CType(resources.GetObject("RB_InpRelative.Enabled"), Boolean)
        Me.RB_InpRelative.FlatStyle = CType(resources.GetObject("RB_InpRelative.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_InpRelative.Font = CType(resources.GetObject("RB_InpRelative.Font"), System.Drawing.Font)
        Me.RB_InpRelative.Image = CType(resources.GetObject("RB_InpRelative.Image"), System.Drawing.Image)
        Me.RB_InpRelative.ImageAlign = CType(resources.GetObject("RB_InpRelative.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpRelative.ImageIndex = CType(resources.GetObject("RB_InpRelative.ImageIndex"), Integer)
        Me.RB_InpRelative.ImeMode = CType(resources.GetObject("RB_InpRelative.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_InpRelative.Location = CType(resources.GetObject("RB_InpRelative.Location"), System.Drawing.Point)
        Me.RB_InpRelative.Name = "RB_InpRelative"
        Me.RB_InpRelative.RightToLeft = CType(resources.GetObject("RB_InpRelative.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_InpRelative.Size = CType(resources.GetObject("RB_InpRelative.Size"), System.Drawing.Size)
        Me.RB_InpRelative.TabIndex = CType(resources.GetObject("RB_InpRelative.TabIndex"), Integer)
        Me.RB_InpRelative.Text = resources.GetString("RB_InpRelative.Text")
        Me.RB_InpRelative.TextAlign = CType(resources.GetObject("RB_InpRelative.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpRelative.Visible = CType(resources.GetObject("RB_InpRelative.Visible"), Boolean)
        '
        'RB_InpAbsolute
        '
        Me.RB_InpAbsolute.AccessibleDescription = CType(resources.GetObject("RB_InpAbsolute.AccessibleDescription"), String)
        Me.RB_InpAbsolute.AccessibleName = CType(resources.GetObject("RB_InpAbsolute.AccessibleName"), String)
        Me.RB_InpAbsolute.Anchor = CType(resources.GetObject("RB_InpAbsolute.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_InpAbsolute.Appearance = CType(resources.GetObject("RB_InpAbsolute.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_InpAbsolute.BackgroundImage = CType(resources.GetObject("RB_InpAbsolute.BackgroundImage"), System.Drawing.Image)
        Me.RB_InpAbsolute.CheckAlign = CType(resources.GetObject("RB_InpAbsolute.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpAbsolute.Dock = CType(resources.GetObject("RB_InpAbsolute.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_InpAbsolute.Enabled = CType(resources.GetObject("RB_InpAbsolute.Enabled"), Boolean)
        Me.RB_InpAbsolute.FlatStyle = CType(resources.GetObject("RB_InpAbsolute.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_InpAbsolute.Font = CType(resources.GetObject("RB_InpAbsolute.Font"), System.Drawing.Font)
        Me.RB_InpAbsolute.Image = CType(resources.GetObject("RB_InpAbsolute.Image"), System.Drawing.Image)
        Me.RB_InpAbsolute.ImageAlign = CType(resources.GetObject("RB_InpAbsolute.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpAbsolute.ImageIndex = CType(resources.GetObject("RB_InpAbsolute.ImageIndex"), Integer)
        Me.RB_InpAbsolute.ImeMode = CType(resources.GetObject("RB_InpAbsolute.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_InpAbsolute.Location = CType(resources.GetObject("RB_InpAbsolute.Location"), System.Drawing.Point)
        Me.RB_InpAbsolute.Name = "RB_InpAbsolute"
        Me.RB_InpAbsolute.RightToLeft = CType(resources.GetObject("RB_InpAbsolute.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_InpAbsolute.Size = CType(resources.GetObject("RB_InpAbsolute.Size"), System.Drawing.Size)
        Me.RB_InpAbsolute.TabIndex = CType(resources.GetObject("RB_InpAbsolute.TabIndex"), Integer)
        Me.RB_InpAbsolute.Text = resources.GetString("RB_InpAbsolute.Text")
        Me.RB_InpAbsolute.TextAlign = CType(resources.GetObject("RB_InpAbsolute.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_InpAbsolute.Visible = CType(resources.GetObject("RB_InpAbsolute.Visible"), Boolean)
        '
        'GB_Output
        '
        Me.GB_Output.AccessibleDescription = CType(resources.GetObject("GB_Output.AccessibleDescription"), String)
        Me.GB_Output.AccessibleName = CType(resources.GetObject("GB_Output.AccessibleName"), String)
        Me.GB_Output.Anchor = CType(resources.GetObject("GB_Output.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Output.BackgroundImage = CType(resources.GetObject("GB_Output.BackgroundImage"), System.Drawing.Image)
        Me.GB_Output.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_OutRelative, Me.RB_OutAbsolute})
        Me.GB_Output.Dock = CType(resources.GetObject("GB_Output.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Output.Enabled = CType(resources.GetObject("GB_Output.Enabled"), Boolean)
        Me.GB_Output.Font = CType(resources.GetObject("GB_Output.Font"), System.Drawing.Font)
        Me.GB_Output.ImeMode = CType(resources.GetObject("GB_Output.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Output.Location = CType(resources.GetObject("GB_Output.Location"), System.Drawing.Point)
        Me.GB_Output.Name = "GB_Output"
        Me.GB_Output.RightToLeft = CType(resources.GetObject("GB_Output.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Output.Size = CType(resources.GetObject("GB_Output.Size"), System.Drawing.Size)
        Me.GB_Output.TabIndex = CType(resources.GetObject("GB_Output.TabIndex"), Integer)
        Me.GB_Output.TabStop = False
        Me.GB_Output.Text = resources.GetString("GB_Output.Text")
        Me.GB_Output.Visible = CType(resources.GetObject("GB_Output.Visible"), Boolean)
        '
        'RB_OutRelative
        '
        Me.RB_OutRelative.AccessibleDescription = CType(resources.GetObject("RB_OutRelative.AccessibleDescription"), String)
        Me.RB_OutRelative.AccessibleName = CType(resources.GetObject("RB_OutRelative.AccessibleName"), String)
        Me.RB_OutRelative.Anchor = CType(resources.GetObject("RB_OutRelative.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_OutRelative.Appearance = CType(resources.GetObject("RB_OutRelative.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_OutRelative.BackgroundImage = CType(resources.GetObject("RB_OutRelative.BackgroundImage"), System.Drawing.Image)
        Me.RB_OutRelative.CheckAlign = CType(resources.GetObject("RB_OutRelative.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutRelative.Dock = CType(resources.GetObject("RB_OutRelative.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_OutRelative.Enabled = CType(resources.GetObject("RB_OutRelative.Enabled"), Boolean)
        Me.RB_OutRelative.FlatStyle = CType(resources.GetObject("RB_OutRelative.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_OutRelative.Font = CType(resources.GetObject("RB_OutRelative.Font"), System.Drawing.Font)
        Me.RB_OutRelative.Image = CType(resources.GetObject("RB_OutRelative.Image"), System.Drawing.Image)
        Me.RB_OutRelative.ImageAlign = CType(resources.GetObject("RB_OutRelative.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutRelative.ImageIndex = CType(resources.GetObject("RB_OutRelative.ImageIndex"), Integer)
        Me.RB_OutRelative.ImeMode = CType(resources.GetObject("RB_OutRelative.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_OutRelative.Location = CType(resources.GetObject("RB_OutRelative.Location"), System.Drawing.Point)
        Me.RB_OutRelative.Name = "RB_OutRelative"
        Me.RB_OutRelative.RightToLeft = CType(resources.GetObject("RB_OutRelative.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_OutRelative.Size = CType(resources.GetObject("RB_OutRelative.Size"), System.Drawing.Size)
        Me.RB_OutRelative.TabIndex = CType(resources.GetObject("RB_OutRelative.TabIndex"), Integer)
        Me.RB_OutRelative.Text = resources.GetString("RB_OutRelative.Text")
        Me.RB_OutRelative.TextAlign = CType(resources.GetObject("RB_OutRelative.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutRelative.Visible = CType(resources.GetObject("RB_OutRelative.Visible"), Boolean)
        '
        'RB_OutAbsolute
        '
        Me.RB_OutAbsolute.AccessibleDescription = CType(resources.GetObject("RB_OutAbsolute.AccessibleDescription"), String)
        Me.RB_OutAbsolute.AccessibleName = CType(resources.GetObject("RB_OutAbsolute.AccessibleName"), String)
        Me.RB_OutAbsolute.Anchor = CType(resources.GetObject("RB_OutAbsolute.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_OutAbsolute.Appearance = CType(resources.GetObject("RB_OutAbsolute.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_OutAbsolute.BackgroundImage = CType(resources.GetObject("RB_OutAbsolute.BackgroundImage"), System.Drawing.Image)
        Me.RB_OutAbsolute.CheckAlign = CType(resources.GetObject("RB_OutAbsolute.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutAbsolute.Dock = CType(resources.GetObject("RB_OutAbsolute.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_OutAbsolute.Enabled = CType(resources.GetObject("RB_OutAbsolute.Enabled"), Boolean)
        Me.RB_OutAbsolute.FlatStyle = CType(resources.GetObject("RB_OutAbsolute.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_OutAbsolute.Font = CType(resources.GetObject("RB_OutAbsolute.Font"), System.Drawing.Font)
        Me.RB_OutAbsolute.Image = CType(resources.GetObject("RB_OutAbsolute.Image"), System.Drawing.Image)
        Me.RB_OutAbsolute.ImageAlign = CType(resources.GetObject("RB_OutAbsolute.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutAbsolute.ImageIndex = CType(resources.GetObject("RB_OutAbsolute.ImageIndex"), Integer)
        Me.RB_OutAbsolute.ImeMode = CType(resources.GetObject("RB_OutAbsolute.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_OutAbsolute.Location = CType(resources.GetObject("RB_OutAbsolute.Location"), System.Drawing.Point)
        Me.RB_OutAbsolute.Name = "RB_OutAbsolute"
        Me.RB_OutAbsolute.RightToLeft = CType(resources.GetObject("RB_OutAbsolute.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_OutAbsolute.Size = CType(resources.GetObject("RB_OutAbsolute.Size"), System.Drawing.Size)
        Me.RB_OutAbsolute.TabIndex = CType(resources.GetObject("RB_OutAbsolute.TabIndex"), Integer)
        Me.RB_OutAbsolute.Text = resources.GetString("RB_OutAbsolute.Text")
        Me.RB_OutAbsolute.TextAlign = CType(resources.GetObject("RB_OutAbsolute.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_OutAbsolute.Visible = CType(resources.GetObject("RB_OutAbsolute.Visible"), Boolean)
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
        'GB_Resolution
        '
        Me.GB_Resolution.AccessibleDescription = CType(resources.GetObject("GB_Resolution.AccessibleDescription"), String)
        Me.GB_Resolution.AccessibleName = CType(resources.GetObject("GB_Resolution.AccessibleName"), String)
        Me.GB_Resolution.Anchor = CType(resources.GetObject("GB_Resolution.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Resolution.BackgroundImage = CType(resources.GetObject("GB_Resolution.BackgroundImage"), System.Drawing.Image)
        Me.GB_Resolution.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_12Bit, Me.RB_16Bit})
        Me.GB_Resolution.Dock = CType(resources.GetObject("GB_Resolution.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Resolution.Enabled = CType(resources.GetObject("GB_Resolution.Enabled"), Boolean)
        Me.GB_Resolution.Font = CType(resources.GetObject("GB_Resolution.Font"), System.Drawing.Font)
        Me.GB_Resolution.ImeMode = CType(resources.GetObject("GB_Resolution.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Resolution.Location = CType(resources.GetObject("GB_Resolution.Location"), System.Drawing.Point)
        Me.GB_Resolution.Name = "GB_Resolution"
        Me.GB_Resolution.RightToLeft = CType(resources.GetObject("GB_Resolution.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Resolution.Size = CType(resources.GetObject("GB_Resolution.Size"), System.Drawing.Size)
        Me.GB_Resolution.TabIndex = CType(resources.GetObject("GB_Resolution.TabIndex"), Integer)
        Me.GB_Resolution.TabStop = False
        Me.GB_Resolution.Text = resources.GetString("GB_Resolution.Text")
        Me.GB_Resolution.Visible = CType(resources.GetObject("GB_Resolution.Visible"), Boolean)
        '
        'RB_12Bit
        '
        Me.RB_12Bit.AccessibleDescription = CType(resources.GetObject("RB_12Bit.AccessibleDescription"), String)
        Me.RB_12Bit.AccessibleName = CType(resources.GetObject("RB_12Bit.AccessibleName"), String)
        Me.RB_12Bit.Anchor = CType(resources.GetObject("RB_12Bit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_12Bit.Appearance = CType(resources.GetObject("RB_12Bit.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_12Bit.BackgroundImage = CType(resources.GetObject("RB_12Bit.BackgroundImage"), System.Drawing.Image)
        Me.RB_12Bit.CheckAlign = CType(resources.GetObject("RB_12Bit.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_12Bit.Dock = CType(resources.GetObject("RB_12Bit.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_12Bit.Enabled = CType(resources.GetObject("RB_12Bit.Enabled"), Boolean)
        Me.RB_12Bit.FlatStyle = CType(resources.GetObject("RB_12Bit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_12Bit.Font = CType(resources.GetObject("RB_12Bit.Font"), System.Drawing.Font)
        Me.RB_12Bit.Image = CType(resources.GetObject("RB_12Bit.Image"), System.Drawing.Image)
        Me.RB_12Bit.ImageAlign = CType(resources.GetObject("RB_12Bit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_12Bit.ImageIndex = CType(resources.GetObject("RB_12Bit.ImageIndex"), Integer)
        Me.RB_12Bit.ImeMode = CType(resources.GetObject("RB_12Bit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_12Bit.Location = CType(resources.GetObject("RB_12Bit.Location"), System.Drawing.Point)
        Me.RB_12Bit.Name = "RB_12Bit"
        Me.RB_12Bit.RightToLeft = CType(resources.GetObject("RB_12Bit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_12Bit.Size = CType(resources.GetObject("RB_12Bit.Size"), System.Drawing.Size)
        Me.RB_12Bit.TabIndex = CType(resources.GetObject("RB_12Bit.TabIndex"), Integer)
        Me.RB_12Bit.Text = resources.GetString("RB_12Bit.Text")
        Me.RB_12Bit.TextAlign = CType(resources.GetObject("RB_12Bit.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_12Bit.Visible = CType(resources.GetObject("RB_12Bit.Visible"), Boolean)
        '
        'RB_16Bit
        '
        Me.RB_16Bit.AccessibleDescription = CType(resources.GetObject("RB_16Bit.AccessibleDescription"), String)
        Me.RB_16Bit.AccessibleName = CType(resources.GetObject("RB_16Bit.AccessibleName"), String)
        Me.RB_16Bit.Anchor = CType(resources.GetObject("RB_16Bit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_16Bit.Appearance = CType(resources.GetObject("RB_16Bit.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_16Bit.BackgroundImage = CType(resources.GetObject("RB_16Bit.BackgroundImage"), System.Drawing.Image)
        Me.RB_16Bit.CheckAlign = CType(resources.GetObject("RB_16Bit.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_16Bit.Dock = CType(resources.GetObject("RB_16Bit.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_16Bit.Enabled = CType(resources.GetObject("RB_16Bit.Enabled"), Boolean)
        Me.RB_16Bit.FlatStyle = CType(resources.GetObject("RB_16Bit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_16Bit.Font = CType(resources.GetObject("RB_16Bit.Font"), System.Drawing.Font)
        Me.RB_16Bit.Image = CType(resources.GetObject("RB_16Bit.Image"), System.Drawing.Image)
        Me.RB_16Bit.ImageAlign = CType(resources.GetObject("RB_16Bit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_16Bit.ImageIndex = CType(resources.GetObject("RB_16Bit.ImageIndex"), Integer)
        Me.RB_16Bit.ImeMode = CType(resources.GetObject("RB_16Bit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_16Bit.Location = CType(resources.GetObject("RB_16Bit.Location"), System.Drawing.Point)
        Me.RB_16Bit.Name = "RB_16Bit"
        Me.RB_16Bit.RightToLeft = CType(resources.GetObject("RB_16Bit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_16Bit.Size = CType(resources.GetObject("RB_16Bit.Size"), System.Drawing.Size)
        Me.RB_16Bit.TabIndex = CType(resources.GetObject("RB_16Bit.TabIndex"), Integer)
        Me.RB_16Bit.Text = resources.GetString("RB_16Bit.Text")
        Me.RB_16Bit.TextAlign = CType(resources.GetObject("RB_16Bit.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_16Bit.Visible = CType(resources.GetObject("RB_16Bit.Visible"), Boolean)
        '
        'GB_ReferenceVal
        '
        Me.GB_ReferenceVal.AccessibleDescription = CType(resources.GetObject("GB_ReferenceVal.AccessibleDescription"), String)
        Me.GB_ReferenceVal.AccessibleName = CType(resources.GetObject("GB_ReferenceVal.AccessibleName"), String)
        Me.GB_ReferenceVal.Anchor = CType(resources.GetObject("GB_ReferenceVal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ReferenceVal.BackgroundImage = CType(resources.GetObject("GB_ReferenceVal.BackgroundImage"), System.Drawing.Image)
        Me.GB_ReferenceVal.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Ref, Me.LB_Umdr, Me.LB_PositionRef, Me.LB_RotationRef})
        Me.GB_ReferenceVal.Dock = CType(resources.GetObject("GB_ReferenceVal.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ReferenceVal.Enabled = CType(resources.GetObject("GB_ReferenceVal.Enabled"), Boolean)
        Me.GB_ReferenceVal.Font = CType(resources.GetObject("GB_ReferenceVal.Font"), System.Drawing.Font)
        Me.GB_ReferenceVal.ImeMode = CType(resources.GetObject("GB_ReferenceVal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ReferenceVal.Location = CType(resources.GetObject("GB_ReferenceVal.Location"), System.Drawing.Point)
        Me.GB_ReferenceVal.Name = "GB_ReferenceVal"
        Me.GB_ReferenceVal.RightToLeft = CType(resources.GetObject("GB_ReferenceVal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ReferenceVal.Size = CType(resources.GetObject("GB_ReferenceVal.Size"), System.Drawing.Size)
        Me.GB_ReferenceVal.TabIndex = CType(resources.GetObject("GB_ReferenceVal.TabIndex"), Integer)
        Me.GB_ReferenceVal.TabStop = False
        Me.GB_ReferenceVal.Text = resources.GetString("GB_ReferenceVal.Text")
        Me.GB_ReferenceVal.Visible = CType(resources.GetObject("GB_ReferenceVal.Visible"), Boolean)
        '
        'LB_PositionRef
        '
        Me.LB_PositionRef.AccessibleDescription = CType(resources.GetObject("LB_PositionRef.AccessibleDescription"), String)
        Me.LB_PositionRef.AccessibleName = CType(resources.GetObject("LB_PositionRef.AccessibleName"), String)
        Me.LB_PositionRef.Anchor = CType(resources.GetObject("LB_PositionRef.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PositionRef.AutoSize = CType(resources.GetObject("LB_PositionRef.AutoSize"), Boolean)
        Me.LB_PositionRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_PositionRef.Dock = CType(resources.GetObject("LB_PositionRef.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PositionRef.Enabled = CType(resources.GetObject("LB_PositionRef.Enabled"), Boolean)
        Me.LB_PositionRef.Font = CType(resources.GetObject("LB_PositionRef.Font"), System.Drawing.Font)
        Me.LB_PositionRef.Image = CType(resources.GetObject("LB_PositionRef.Image"), System.Drawing.Image)
        Me.LB_PositionRef.ImageAlign = CType(resources.GetObject("LB_PositionRef.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PositionRef.ImageIndex = CType(resources.GetObject("LB_PositionRef.ImageIndex"), Integer)
        Me.LB_PositionRef.ImeMode = CType(resources.GetObject("LB_PositionRef.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PositionRef.Location = CType(resources.GetObject("LB_PositionRef.Location"), System.Drawing.Point)
        Me.LB_PositionRef.Name = "LB_PositionRef"
        Me.LB_PositionRef.RightToLeft = CType(resources.GetObject("LB_PositionRef.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PositionRef.Size = CType(resources.GetObject("LB_PositionRef.Size"), System.Drawing.Size)
        Me.LB_PositionRef.TabIndex = CType(resources.GetObject("LB_PositionRef.TabIndex"), Integer)
        Me.LB_PositionRef.Text = resources.GetString("LB_PositionRef.Text")
        Me.LB_PositionRef.TextAlign = CType(resources.GetObject("LB_PositionRef.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PositionRef.Visible = CType(resources.GetObject("LB_PositionRef.Visible"), Boolean)
        '
        'LB_RotationRef
        '
        Me.LB_RotationRef.AccessibleDescription = CType(resources.GetObject("LB_RotationRef.AccessibleDescription"), String)
        Me.LB_RotationRef.AccessibleName = CType(resources.GetObject("LB_RotationRef.AccessibleName"), String)
        Me.LB_RotationRef.Anchor = CType(resources.GetObject("LB_RotationRef.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_RotationRef.AutoSize = CType(resources.GetObject("LB_RotationRef.AutoSize"), Boolean)
        Me.LB_RotationRef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_RotationRef.Dock = CType(resources.GetObject("LB_RotationRef.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_RotationRef.Enabled = CType(resources.GetObject("LB_RotationRef.Enabled"), Boolean)
        Me.LB_RotationRef.Font = CType(resources.GetObject("LB_RotationRef.Font"), System.Drawing.Font)
        Me.LB_RotationRef.Image = CType(resources.GetObject("LB_RotationRef.Image"), System.Drawing.Image)
        Me.LB_RotationRef.ImageAlign = CType(resources.GetObject("LB_RotationRef.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_RotationRef.ImageIndex = CType(resources.GetObject("LB_RotationRef.ImageIndex"), Integer)
        Me.LB_RotationRef.ImeMode = CType(resources.GetObject("LB_RotationRef.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_RotationRef.Location = CType(resources.GetObject("LB_RotationRef.Location"), System.Drawing.Point)
        Me.LB_RotationRef.Name = "LB_RotationRef"
        Me.LB_RotationRef.RightToLeft = CType(resources.GetObject("LB_RotationRef.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_RotationRef.Size = CType(resources.GetObject("LB_RotationRef.Size"), System.Drawing.Size)
        Me.LB_RotationRef.TabIndex = CType(resources.GetObject("LB_RotationRef.TabIndex"), Integer)
        Me.LB_RotationRef.Text = resources.GetString("LB_RotationRef.Text")
        Me.LB_RotationRef.TextAlign = CType(resources.GetObject("LB_RotationRef.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_RotationRef.Visible = CType(resources.GetObject("LB_RotationRef.Visible"), Boolean)
        '
        'GB_Sync
        '
        Me.GB_Sync.AccessibleDescription = CType(resources.GetObject("GB_Sync.AccessibleDescription"), String)
        Me.GB_Sync.AccessibleName = CType(resources.GetObject("GB_Sync.AccessibleName"), String)
        Me.GB_Sync.Anchor = CType(resources.GetObject("GB_Sync.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Sync.BackgroundImage = CType(resources.GetObject("GB_Sync.BackgroundImage"), System.Drawing.Image)
        Me.GB_Sync.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Zyklus, Me.TB_CycleTime})
        Me.GB_Sync.Dock = CType(resources.GetObject("GB_Sync.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Sync.Enabled = CType(resources.GetObject("GB_Sync.Enabled"), Boolean)
        Me.GB_Sync.Font = CType(resources.GetObject("GB_Sync.Font"), System.Drawing.Font)
        Me.GB_Sync.ImeMode = CType(resources.GetObject("GB_Sync.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Sync.Location = CType(resources.GetObject("GB_Sync.Location"), System.Drawing.Point)
        Me.GB_Sync.Name = "GB_Sync"
        Me.GB_Sync.RightToLeft = CType(resources.GetObject("GB_Sync.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Sync.Size = CType(resources.GetObject("GB_Sync.Size"), System.Drawing.Size)
        Me.GB_Sync.TabIndex = CType(resources.GetObject("GB_Sync.TabIndex"), Integer)
        Me.GB_Sync.TabStop = False
        Me.GB_Sync.Text = resources.GetString("GB_Sync.Text")
        Me.GB_Sync.Visible = CType(resources.GetObject("GB_Sync.Visible"), Boolean)
        '
        'ParamFeininterpolator
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Sync, Me.GB_ReferenceVal, Me.GB_Resolution, Me.LB_PageName, Me.GB_Output, Me.GB_Input, Me.CB_Activate})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamFeininterpolator"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Input.ResumeLayout(False)
        Me.GB_Output.ResumeLayout(False)
        Me.GB_Resolution.ResumeLayout(False)
        Me.GB_ReferenceVal.ResumeLayout(False)
        Me.GB_Sync.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
