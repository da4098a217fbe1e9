Partial Class ParamEndDatFeedback
    Inherits ND30Cfg.C_ParamPage

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Type As System.Windows.Forms.GroupBox
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
    Friend WithEvents CB_Impulse As System.Windows.Forms.ComboBox
    Friend WithEvents L_Input1 As System.Windows.Forms.Label
    Friend WithEvents L_Input2 As System.Windows.Forms.Label
    Friend WithEvents GB_Setting As System.Windows.Forms.GroupBox
    Friend WithEvents L_ImplRot As System.Windows.Forms.Label
    Friend WithEvents BN_DefaultDevice As System.Windows.Forms.Button
    Friend WithEvents NUD_Bits As System.Windows.Forms.NumericUpDown
    Friend WithEvents RB_TypeRot As System.Windows.Forms.RadioButton
    Friend WithEvents TB_Input1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Input2 As System.Windows.Forms.TextBox
    Friend WithEvents MyContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents Item1 As System.Windows.Forms.MenuItem
    Friend WithEvents Item2 As System.Windows.Forms.MenuItem
    Friend WithEvents Item3 As System.Windows.Forms.MenuItem
    Friend WithEvents Item4 As System.Windows.Forms.MenuItem
    Friend WithEvents Line1 As System.Windows.Forms.MenuItem
    Friend WithEvents Item5 As System.Windows.Forms.MenuItem
    Friend WithEvents RB_TypeLin As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamEndDatFeedback))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Type = New System.Windows.Forms.GroupBox
        Me.RB_TypeLin = New System.Windows.Forms.RadioButton
        Me.RB_TypeRot = New System.Windows.Forms.RadioButton
        Me.GB_Setting = New System.Windows.Forms.GroupBox
        Me.TB_Input1 = New System.Windows.Forms.TextBox
        Me.L_Input1 = New System.Windows.Forms.Label
        Me.CB_Impulse = New System.Windows.Forms.ComboBox
        Me.L_ImplRot = New System.Windows.Forms.Label
        Me.L_Input2 = New System.Windows.Forms.Label
        Me.TB_Input2 = New System.Windows.Forms.TextBox
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.BN_DefaultDevice = New System.Windows.Forms.Button
        Me.NUD_Bits = New System.Windows.Forms.NumericUpDown
        Me.MyContextMenu = New System.Windows.Forms.ContextMenu
        Me.Item1 = New System.Windows.Forms.MenuItem
        Me.Item2 = New System.Windows.Forms.MenuItem
        Me.Item3 = New System.Windows.Forms.MenuItem
        Me.Item4 = New System.Windows.Forms.MenuItem
        Me.Line1 = New System.Windows.Forms.MenuItem
        Me.Item5 = New System.Windows.Forms.MenuItem
        Me.GB_Type.SuspendLayout()
        Me.GB_Setting.SuspendLayout()
        CType(Me.NUD_Bits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'GB_Type
        '
        Me.GB_Type.AccessibleDescription = CType(resources.GetObject("GB_Type.AccessibleDescription"), String)
        Me.GB_Type.AccessibleName = CType(resources.GetObject("GB_Type.AccessibleName"), String)
        Me.GB_Type.Anchor = CType(resources.GetObject("GB_Type.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Type.BackgroundImage = CType(resources.GetObject("GB_Type.BackgroundImage"), System.Drawing.Image)
        Me.GB_Type.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_TypeLin, Me.RB_TypeRot})
        Me.GB_Type.Dock = CType(resources.GetObject("GB_Type.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Type.Enabled = CType(resources.GetObject("GB_Type.Enabled"), Boolean)
        Me.GB_Type.Font = CType(resources.GetObject("GB_Type.Font"), System.Drawing.Font)
        Me.GB_Type.ImeMode = CType(resources.GetObject("GB_Type.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Type.Location = CType(resources.GetObject("GB_Type.Location"), System.Drawing.Point)
        Me.GB_Type.Name = "GB_Type"
        Me.GB_Type.RightToLeft = CType(resources.GetObject("GB_Type.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Type.Size = CType(resources.GetObject("GB_Type.Size"), System.Drawing.Size)
        Me.GB_Type.TabIndex = CType(resources.GetObject("GB_Type.TabIndex"), Integer)
        Me.GB_Type.TabStop = False
        Me.GB_Type.Text = resources.GetString("GB_Type.Text")
        Me.GB_Type.Visible = CType(resources.GetObject("GB_Type.Visible"), Boolean)
        '
        'RB_TypeLin
        '
        Me.RB_TypeLin.AccessibleDescription = CType(resources.GetObject("RB_TypeLin.AccessibleDescription"), String)
        Me.RB_TypeLin.AccessibleName = CType(resources.GetObject("RB_TypeLin.AccessibleName"), String)
        Me.RB_TypeLin.Anchor = CType(resources.GetObject("RB_TypeLin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_TypeLin.Appearance = CType(resources.GetObject("RB_TypeLin.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_TypeLin.BackgroundImage = CType(resources.GetObject("RB_TypeLin.BackgroundImage"), System.Drawing.Image)
        Me.RB_TypeLin.CheckAlign = CType(resources.GetObject("RB_TypeLin.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeLin.Dock = CType(resources.GetObject("RB_TypeLin.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_TypeLin.Enabled = CType(resources.GetObject("RB_TypeLin.Enabled"), Boolean)
        Me.RB_TypeLin.FlatStyle = CType(resources.GetObject("RB_TypeLin.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_TypeLin.Font = CType(resources.GetObject("RB_TypeLin.Font"), System.Drawing.Font)
        Me.RB_TypeLin.Image = CType(resources.GetObject("RB_TypeLin.Image"), System.Drawing.Image)
        Me.RB_TypeLin.ImageAlign = CType(resources.GetObject("RB_TypeLin.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeLin.ImageIndex = CType(resources.GetObject("RB_TypeLin.ImageIndex"), Integer)
        Me.RB_TypeLin.ImeMode = CType(resources.GetObject("RB_TypeLin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_TypeLin.Location = CType(resources.GetObject("RB_TypeLin.Location"), System.Drawing.Point)
        Me.RB_TypeLin.Name = "RB_TypeLin"
        Me.RB_TypeLin.RightToLeft = CType(resources.GetObject("RB_TypeLin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_TypeLin.Size = CType(resources.GetObject("RB_TypeLin.Size"), System.Drawing.Size)
        Me.RB_TypeLin.TabIndex = CType(resources.GetObject("RB_TypeLin.TabIndex"), Integer)
        Me.RB_TypeLin.Text = resources.GetString("RB_TypeLin.Text")
        Me.RB_TypeLin.TextAlign = CType(resources.GetObject("RB_TypeLin.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeLin.Visible = CType(resources.GetObject("RB_TypeLin.Visible"), Boolean)
        '
        'RB_TypeRot
        '
        Me.RB_TypeRot.AccessibleDescription = CType(resources.GetObject("RB_TypeRot.AccessibleDescription"), String)
        Me.RB_TypeRot.AccessibleName = CType(resources.GetObject("RB_TypeRot.AccessibleName"), String)
        Me.RB_TypeRot.Anchor = CType(resources.GetObject("RB_TypeRot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_TypeRot.Appearance = CType(resources.GetObject("RB_TypeRot.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_TypeRot.BackgroundImage = CType(resources.GetObject("RB_TypeRot.BackgroundImage"), System.Drawing.Image)
        Me.RB_TypeRot.CheckAlign = CType(resources.GetObject("RB_TypeRot.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeRot.Dock = CType(resources.GetObject("RB_TypeRot.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_TypeRot.Enabled = CType(resources.GetObject("RB_TypeRot.Enabled"), Boolean)
        Me.RB_TypeRot.FlatStyle = CType(resources.GetObject("RB_TypeRot.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_TypeRot.Font = CType(resources.GetObject("RB_TypeRot.Font"), System.Drawing.Font)
        Me.RB_TypeRot.Image = CType(resources.GetObject("RB_TypeRot.Image"), System.Drawing.Image)
        Me.RB_TypeRot.ImageAlign = CType(resources.GetObject("RB_TypeRot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeRot.ImageIndex = CType(resources.GetObject("RB_TypeRot.ImageIndex"), Integer)
        Me.RB_TypeRot.ImeMode = CType(resources.GetObject("RB_TypeRot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_TypeRot.Location = CType(resources.GetObject("RB_TypeRot.Location"), System.Drawing.Point)
        Me.RB_TypeRot.Name = "RB_TypeRot"
        Me.RB_TypeRot.RightToLeft = CType(resources.GetObject("RB_TypeRot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_TypeRot.Size = CType(resources.GetObject("RB_TypeRot.Size"), System.Drawing.Size)
        Me.RB_TypeRot.TabIndex = CType(resources.GetObject("RB_TypeRot.TabIndex"), Integer)
        Me.RB_TypeRot.Text = resources.GetString("RB_TypeRot.Text")
        Me.RB_TypeRot.TextAlign = CType(resources.GetObject("RB_TypeRot.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_TypeRot.Visible = CType(resources.GetObject("RB_TypeRot.Visible"), Boolean)
        '
        'GB_Setting
        '
        Me.GB_Setting.AccessibleDescription = CType(resources.GetObject("GB_Setting.AccessibleDescription"), String)
        Me.GB_Setting.AccessibleName = CType(resources.GetObject("GB_Setting.AccessibleName"), String)
        Me.GB_Setting.Anchor = CType(resources.GetObject("GB_Setting.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Setting.BackgroundImage = CType(resources.GetObject("GB_Setting.BackgroundImage"), System.Drawing.Image)
        Me.GB_Setting.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_Input1, Me.L_Input1, Me.CB_Impulse, Me.L_ImplRot, Me.L_Input2, Me.TB_Input2})
        Me.GB_Setting.Dock = CType(resources.GetObject("GB_Setting.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Setting.Enabled = CType(resources.GetObject("GB_Setting.Enabled"), Boolean)
        Me.GB_Setting.Font = CType(resources.GetObject("GB_Setting.Font"), System.Drawing.Font)
        Me.GB_Setting.ImeMode = CType(resources.GetObject("GB_Setting.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Setting.Location = CType(resources.GetObject("GB_Setting.Location"), System.Drawing.Point)
        Me.GB_Setting.Name = "GB_Setting"
        Me.GB_Setting.RightToLeft = CType(resources.GetObject("GB_Setting.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Setting.Size = CType(resources.GetObject("GB_Setting.Size"), System.Drawing.Size)
        Me.GB_Setting.TabIndex = CType(resources.GetObject("GB_Setting.TabIndex"), Integer)
        Me.GB_Setting.TabStop = False
        Me.GB_Setting.Text = resources.GetString("GB_Setting.Text")
        Me.GB_Setting.Visible = CType(resources.GetObject("GB_Setting.Visible"), Boolean)
        '
        'TB_Input1
        '
        Me.TB_Input1.AccessibleDescription = CType(resources.GetObject("TB_Input1.AccessibleDescription"), String)
        Me.TB_Input1.AccessibleName = CType(resources.GetObject("TB_Input1.AccessibleName"), String)
        Me.TB_Input1.Anchor = CType(resources.GetObject("TB_Input1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Input1.AutoSize = CType(resources.GetObject("TB_Input1.AutoSize"), Boolean)
        Me.TB_Input1.BackgroundImage = CType(resources.GetObject("TB_Input1.BackgroundImage"), System.Drawing.Image)
        Me.TB_Input1.Dock = CType(resources.GetObject("TB_Input1.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Input1.Enabled = CType(resources.GetObject("TB_Input1.Enabled"), Boolean)
        Me.TB_Input1.Font = CType(resources.GetObject("TB_Input1.Font"), System.Drawing.Font)
        Me.TB_Input1.ImeMode = CType(resources.GetObject("TB_Input1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Input1.Location = CType(resources.GetObject("TB_Input1.Location"), System.Drawing.Point)
        Me.TB_Input1.MaxLength = CType(resources.GetObject("TB_Input1.MaxLength"), Integer)
        Me.TB_Input1.Multiline = CType(resources.GetObject("TB_Input1.Multiline"), Boolean)
        Me.TB_Input1.Name = "TB_Input1"
        Me.TB_Input1.PasswordChar = CType(resources.GetObject("TB_Input1.PasswordChar"), Char)
        Me.TB_Input1.RightToLeft = CType(resources.GetObject("TB_Input1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Input1.ScrollBars = CType(resources.GetObject("TB_Input1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Input1.Size = CType(resources.GetObject("TB_Input1.Size"), System.Drawing.Size)
        Me.TB_Input1.TabIndex = CType(resources.GetObject("TB_Input1.TabIndex"), Integer)
        Me.TB_Input1.Tag = "1"
        Me.TB_Input1.Text = resources.GetString("TB_Input1.Text")
        Me.TB_Input1.TextAlign = CType(resources.GetObject("TB_Input1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Input1.Visible = CType(resources.GetObject("TB_Input1.Visible"), Boolean)
        Me.TB_Input1.WordWrap = CType(resources.GetObject("TB_Input1.WordWrap"), Boolean)
        '
        'L_Input1
        '
        Me.L_Input1.AccessibleDescription = CType(resources.GetObject("L_Input1.AccessibleDescription"), String)
        Me.L_Input1.AccessibleName = CType(resources.GetObject("L_Input1.AccessibleName"), String)
        Me.L_Input1.Anchor = CType(resources.GetObject("L_Input1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Input1.AutoSize = CType(resources.GetObject("L_Input1.AutoSize"), Boolean)
        Me.L_Input1.Dock = CType(resources.GetObject("L_Input1.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Input1.Enabled = CType(resources.GetObject("L_Input1.Enabled"), Boolean)
        Me.L_Input1.Font = CType(resources.GetObject("L_Input1.Font"), System.Drawing.Font)
        Me.L_Input1.Image = CType(resources.GetObject("L_Input1.Image"), System.Drawing.Image)
        Me.L_Input1.ImageAlign = CType(resources.GetObject("L_Input1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Input1.ImageIndex = CType(resources.GetObject("L_Input1.ImageIndex"), Integer)
        Me.L_Input1.ImeMode = CType(resources.GetObject("L_Input1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Input1.Location = CType(resources.GetObject("L_Input1.Location"), System.Drawing.Point)
        Me.L_Input1.Name = "L_Input1"
        Me.L_Input1.RightToLeft = CType(resources.GetObject("L_Input1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Input1.Size = CType(resources.GetObject("L_Input1.Size"), System.Drawing.Size)
        Me.L_Input1.TabIndex = CType(resources.GetObject("L_Input1.TabIndex"), Integer)
        Me.L_Input1.Text = resources.GetString("L_Input1.Text")
        Me.L_Input1.TextAlign = CType(resources.GetObject("L_Input1.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Input1.Visible = CType(resources.GetObject("L_Input1.Visible"), Boolean)
        '
        'CB_Impulse
        '
        Me.CB_Impulse.AccessibleDescription = CType(resources.GetObject("CB_Impulse.AccessibleDescription"), String)
        Me.CB_Impulse.AccessibleName = CType(resources.GetObject("CB_Impulse.AccessibleName"), String)
        Me.CB_Impulse.Anchor = CType(resources.GetObject("CB_Impulse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Impulse.BackgroundImage = CType(resources.GetObject("CB_Impulse.BackgroundImage"), System.Drawing.Image)
        Me.CB_Impulse.Dock = CType(resources.GetObject("CB_Impulse.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Impulse.Enabled = CType(resources.GetObject("CB_Impulse.Enabled"), Boolean)
        Me.CB_Impulse.Font = CType(resources.GetObject("CB_Impulse.Font"), System.Drawing.Font)
        Me.CB_Impulse.ImeMode = CType(resources.GetObject("CB_Impulse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Impulse.IntegralHeight = CType(resources.GetObject("CB_Impulse.IntegralHeight"), Boolean)
        Me.CB_Impulse.ItemHeight = CType(resources.GetObject("CB_Impulse.ItemHeight"), Integer)
        Me.CB_Impulse.Items.AddRange(New Object() {resources.GetString("CB_Impulse.Items.Items"), resources.GetString("CB_Impulse.Items.Items1"), resources.GetString("CB_Impulse.Items.Items2"), resources.GetString("CB_Impulse.Items.Items3"), resources.GetString("CB_Impulse.Items.Items4"), resources.GetString("CB_Impulse.Items.Items5"), resources.GetString("CB_Impulse.Items.Items6")})
        Me.CB_Impulse.Location = CType(resources.GetObject("CB_Impulse.Location"), System.Drawing.Point)
        Me.CB_Impulse.MaxDropDownItems = CType(resources.GetObject("CB_Impulse.MaxDropDownItems"), Integer)
        Me.CB_Impulse.MaxLength = CType(resources.GetObject("CB_Impulse.MaxLength"), Integer)
        Me.CB_Impulse.Name = "CB_Impulse"
        Me.CB_Impulse.RightToLeft = CType(resources.GetObject("CB_Impulse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Impulse.Size = CType(resources.GetObject("CB_Impulse.Size"), System.Drawing.Size)
        Me.CB_Impulse.TabIndex = CType(resources.GetObject("CB_Impulse.TabIndex"), Integer)
        Me.CB_Impulse.Text = resources.GetString("CB_Impulse.Text")
        Me.CB_Impulse.Visible = CType(resources.GetObject("CB_Impulse.Visible"), Boolean)
        '
        'L_ImplRot
        '
        Me.L_ImplRot.AccessibleDescription = CType(resources.GetObject("L_ImplRot.AccessibleDescription"), String)
        Me.L_ImplRot.AccessibleName = CType(resources.GetObject("L_ImplRot.AccessibleName"), String)
        Me.L_ImplRot.Anchor = CType(resources.GetObject("L_ImplRot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ImplRot.AutoSize = CType(resources.GetObject("L_ImplRot.AutoSize"), Boolean)
        Me.L_ImplRot.Dock = CType(resources.GetObject("L_ImplRot.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ImplRot.Enabled = CType(resources.GetObject("L_ImplRot.Enabled"), Boolean)
        Me.L_ImplRot.Font = CType(resources.GetObject("L_ImplRot.Font"), System.Drawing.Font)
        Me.L_ImplRot.Image = CType(resources.GetObject("L_ImplRot.Image"), System.Drawing.Image)
        Me.L_ImplRot.ImageAlign = CType(resources.GetObject("L_ImplRot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ImplRot.ImageIndex = CType(resources.GetObject("L_ImplRot.ImageIndex"), Integer)
        Me.L_ImplRot.ImeMode = CType(resources.GetObject("L_ImplRot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ImplRot.Location = CType(resources.GetObject("L_ImplRot.Location"), System.Drawing.Point)
        Me.L_ImplRot.Name = "L_ImplRot"
        Me.L_ImplRot.RightToLeft = CType(resources.GetObject("L_ImplRot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ImplRot.Size = CType(resources.GetObject("L_ImplRot.Size"), System.Drawing.Size)
        Me.L_ImplRot.TabIndex = CType(resources.GetObject("L_ImplRot.TabIndex"), Integer)
        Me.L_ImplRot.Text = resources.GetString("L_ImplRot.Text")
        Me.L_ImplRot.TextAlign = CType(resources.GetObject("L_ImplRot.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ImplRot.Visible = CType(resources.GetObject("L_ImplRot.Visible"), Boolean)
        '
        'L_Input2
        '
        Me.L_Input2.AccessibleDescription = CType(resources.GetObject("L_Input2.AccessibleDescription"), String)
        Me.L_Input2.AccessibleName = CType(resources.GetObject("L_Input2.AccessibleName"), String)
        Me.L_Input2.Anchor = CType(resources.GetObject("L_Input2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Input2.AutoSize = CType(resources.GetObject("L_Input2.AutoSize"), Boolean)
        Me.L_Input2.Dock = CType(resources.GetObject("L_Input2.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Input2.Enabled = CType(resources.GetObject("L_Input2.Enabled"), Boolean)
        Me.L_Input2.Font = CType(resources.GetObject("L_Input2.Font"), System.Drawing.Font)
        Me.L_Input2.Image = CType(resources.GetObject("L_Input2.Image"), System.Drawing.Image)
        Me.L_Input2.ImageAlign = CType(resources.GetObject("L_Input2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Input2.ImageIndex = CType(resources.GetObject("L_Input2.ImageIndex"), Integer)
        Me.L_Input2.ImeMode = CType(resources.GetObject("L_Input2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Input2.Location = CType(resources.GetObject("L_Input2.Location"), System.Drawing.Point)
        Me.L_Input2.Name = "L_Input2"
        Me.L_Input2.RightToLeft = CType(resources.GetObject("L_Input2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Input2.Size = CType(resources.GetObject("L_Input2.Size"), System.Drawing.Size)
        Me.L_Input2.TabIndex = CType(resources.GetObject("L_Input2.TabIndex"), Integer)
        Me.L_Input2.Text = resources.GetString("L_Input2.Text")
        Me.L_Input2.TextAlign = CType(resources.GetObject("L_Input2.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Input2.Visible = CType(resources.GetObject("L_Input2.Visible"), Boolean)
        '
        'TB_Input2
        '
        Me.TB_Input2.AccessibleDescription = CType(resources.GetObject("TB_Input2.AccessibleDescription"), String)
        Me.TB_Input2.AccessibleName = CType(resources.GetObject("TB_Input2.AccessibleName"), String)
        Me.TB_Input2.Anchor = CType(resources.GetObject("TB_Input2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Input2.AutoSize = CType(resources.GetObject("TB_Input2.AutoSize"), Boolean)
        Me.TB_Input2.BackgroundImage = CType(resources.GetObject("TB_Input2.BackgroundImage"), System.Drawing.Image)
        Me.TB_Input2.Dock = CType(resources.GetObject("TB_Input2.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Input2.Enabled = CType(resources.GetObject("TB_Input2.Enabled"), Boolean)
        Me.TB_Input2.Font = CType(resources.GetObject("TB_Input2.Font"), System.Drawing.Font)
        Me.TB_Input2.ImeMode = CType(resources.GetObject("TB_Input2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Input2.Location = CType(resources.GetObject("TB_Input2.Location"), System.Drawing.Point)
        Me.TB_Input2.MaxLength = CType(resources.GetObject("TB_Input2.MaxLength"), Integer)
        Me.TB_Input2.Multiline = CType(resources.GetObject("TB_Input2.Multiline"), Boolean)
        Me.TB_Input2.Name = "TB_Input2"
        Me.TB_Input2.PasswordChar = CType(resources.GetObject("TB_Input2.PasswordChar"), Char)
        Me.TB_Input2.RightToLeft = CType(resources.GetObject("TB_Input2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Input2.ScrollBars = CType(resources.GetObject("TB_Input2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Input2.Size = CType(resources.GetObject("TB_Input2.Size"), System.Drawing.Size)
        Me.TB_Input2.TabIndex = CType(resources.GetObject("TB_Input2.TabIndex"), Integer)
        Me.TB_Input2.Tag = "2"
        Me.TB_Input2.Text = resources.GetString("TB_Input2.Text")
        Me.TB_Input2.TextAlign = CType(resources.GetObject("TB_Input2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Input2.Visible = CType(resources.GetObject("TB_Input2.Visible"), Boolean)
        Me.TB_Input2.WordWrap = CType(resources.GetObject("TB_Input2.WordWrap"), Boolean)
        '
        'RTB_Note
        '
        Me.RTB_Note.AccessibleDescription = CType(resources.GetObject("RTB_Note.AccessibleDescription"), String)
        Me.RTB_Note.AccessibleName = CType(resources.GetObject("RTB_Note.AccessibleName"), String)
        Me.RTB_Note.Anchor = CType(resources.GetObject("RTB_Note.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RTB_Note.AutoSize = CType(resources.GetObject("RTB_Note.AutoSize"), Boolean)
        Me.RTB_Note.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Note.BackgroundImage = CType(resources.GetObject("RTB_Note.BackgroundImage"), System.Drawing.Image)
        Me.RTB_Note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_Note.BulletIndent = CType(resources.GetObject("RTB_Note.BulletIndent"), Integer)
        Me.RTB_Note.Dock = CType(resources.GetObject("RTB_Note.Dock"), System.Windows.Forms.DockStyle)
        Me.RTB_Note.Enabled = CType(resources.GetObject("RTB_Note.Enabled"), Boolean)
        Me.RTB_Note.Font = CType(resources.GetObject("RTB_Note.Font"), System.Drawing.Font)
        Me.RTB_Note.ImeMode = CType(resources.GetObject("RTB_Note.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Note.Location = CType(resources.GetObject("RTB_Note.Location"), System.Drawing.Point)
        Me.RTB_Note.MaxLength = CType(resources.GetObject("RTB_Note.MaxLength"), Integer)
        Me.RTB_Note.Multiline = CType(resources.GetObject("RTB_Note.Multiline"), Boolean)
        Me.RTB_Note.Name = "RTB_Note"
        Me.RTB_Note.ReadOnly = True
        Me.RTB_Note.RightMargin = CType(resources.GetObject("RTB_Note.RightMargin"), Integer)
        Me.RTB_Note.RightToLeft = CType(resources.GetObject("RTB_Note.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Note.ScrollBars = CType(resources.GetObject("RTB_Note.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Note.Size = CType(resources.GetObject("RTB_Note.Size"), System.Drawing.Size)
        Me.RTB_Note.TabIndex = CType(resources.GetObject("RTB_Note.TabIndex"), Integer)
        Me.RTB_Note.Text = resources.GetString("RTB_Note.Text")
        Me.RTB_Note.Visible = CType(resources.GetObject("RTB_Note.Visible"), Boolean)
        Me.RTB_Note.WordWrap = CType(resources.GetObject("RTB_Note.WordWrap"), Boolean)
        Me.RTB_Note.ZoomFactor = CType(resources.GetObject("RTB_Note.ZoomFactor"), Single)
        '
        'BN_DefaultDevice
        '
        Me.BN_DefaultDevice.AccessibleDescription = CType(resources.GetObject("BN_DefaultDevice.AccessibleDescription"), String)
        Me.BN_DefaultDevice.AccessibleName = CType(resources.GetObject("BN_DefaultDevice.AccessibleName"), String)
        Me.BN_DefaultDevice.Anchor = CType(resources.GetObject("BN_DefaultDevice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_DefaultDevice.BackgroundImage = CType(resources.GetObject("BN_DefaultDevice.BackgroundImage"), System.Drawing.Image)
        Me.BN_DefaultDevice.Dock = CType(resources.GetObject("BN_DefaultDevice.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_DefaultDevice.Enabled = CType(resources.GetObject("BN_DefaultDevice.Enabled"), Boolean)
        Me.BN_DefaultDevice.FlatStyle = CType(resources.GetObject("BN_DefaultDevice.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_DefaultDevice.Font = CType(resources.GetObject("BN_DefaultDevice.Font"), System.Drawing.Font)
        Me.BN_DefaultDevice.Image = CType(resources.GetObject("BN_DefaultDevice.Image"), System.Drawing.Image)
        Me.BN_DefaultDevice.ImageAlign = CType(resources.GetObject("BN_DefaultDevice.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_DefaultDevice.ImageIndex = CType(resources.GetObject("BN_DefaultDevice.ImageIndex"), Integer)
        Me.BN_DefaultDevice.ImeMode = CType(resources.GetObject("BN_DefaultDevice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_DefaultDevice.Location = CType(resources.GetObject("BN_DefaultDevice.Location"), System.Drawing.Point)
        Me.BN_DefaultDevice.Name = "BN_DefaultDevice"
        Me.BN_DefaultDevice.RightToLeft = CType(resources.GetObject("BN_DefaultDevice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_DefaultDevice.Size = CType(resources.GetObject("BN_DefaultDevice.Size"), System.Drawing.Size)
        Me.BN_DefaultDevice.TabIndex = CType(resources.GetObject("BN_DefaultDevice.TabIndex"), Integer)
        Me.BN_DefaultDevice.Text = resources.GetString("BN_DefaultDevice.Text")
        Me.BN_DefaultDevice.TextAlign = CType(resources.GetObject("BN_DefaultDevice.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_DefaultDevice.Visible = CType(resources.GetObject("BN_DefaultDevice.Visible"), Boolean)
        '
        'NUD_Bits
        '
        Me.NUD_Bits.AccessibleDescription = CType(resources.GetObject("NUD_Bits.AccessibleDescription"), String)
        Me.NUD_Bits.AccessibleName = CType(resources.GetObject("NUD_Bits.AccessibleName"), String)
        Me.NUD_Bits.Anchor = CType(resources.GetObject("NUD_Bits.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_Bits.Dock = CType(resources.GetObject("NUD_Bits.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_Bits.Enabled = CType(resources.GetObject("NUD_Bits.Enabled"), Boolean)
        Me.NUD_Bits.Font = CType(resources.GetObject("NUD_Bits.Font"), System.Drawing.Font)
        Me.NUD_Bits.ImeMode = CType(resources.GetObject("NUD_Bits.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_Bits.Location = CType(resources.GetObject("NUD_Bits.Location"), System.Drawing.Point)
        Me.NUD_Bits.Name = "NUD_Bits"
        Me.NUD_Bits.RightToLeft = CType(resources.GetObject("NUD_Bits.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_Bits.Size = CType(resources.GetObject("NUD_Bits.Size"), System.Drawing.Size)
        Me.NUD_Bits.TabIndex = CType(resources.GetObject("NUD_Bits.TabIndex"), Integer)
        Me.NUD_Bits.TextAlign = CType(resources.GetObject("NUD_Bits.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_Bits.ThousandsSeparator = CType(resources.GetObject("NUD_Bits.ThousandsSeparator"), Boolean)
        Me.NUD_Bits.UpDownAlign = CType(resources.GetObject("NUD_Bits.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_Bits.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUD_Bits.Visible = CType(resources.GetObject("NUD_Bits.Visible"), Boolean)
        '
        'MyContextMenu
        '
        Me.MyContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Item1, Me.Item2, Me.Item3, Me.Item4, Me.Line1, Me.Item5})
        Me.MyContextMenu.RightToLeft = CType(resources.GetObject("MyContextMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'Item1
        '
        Me.Item1.Enabled = CType(resources.GetObject("Item1.Enabled"), Boolean)
        Me.Item1.Index = 0
        Me.Item1.Shortcut = CType(resources.GetObject("Item1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Item1.ShowShortcut = CType(resources.GetObject("Item1.ShowShortcut"), Boolean)
        Me.Item1.Text = resources.GetString("Item1.Text")
        Me.Item1.Visible = CType(resources.GetObject("Item1.Visible"), Boolean)
        '
        'Item2
        '
        Me.Item2.Enabled = CType(resources.GetObject("Item2.Enabled"), Boolean)
        Me.Item2.Index = 1
        Me.Item2.Shortcut = CType(resources.GetObject("Item2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Item2.ShowShortcut = CType(resources.GetObject("Item2.ShowShortcut"), Boolean)
        Me.Item2.Text = resources.GetString("Item2.Text")
        Me.Item2.Visible = CType(resources.GetObject("Item2.Visible"), Boolean)
        '
        'Item3
        '
        Me.Item3.Enabled = CType(resources.GetObject("Item3.Enabled"), Boolean)
        Me.Item3.Index = 2
        Me.Item3.Shortcut = CType(resources.GetObject("Item3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Item3.ShowShortcut = CType(resources.GetObject("Item3.ShowShortcut"), Boolean)
        Me.Item3.Text = resources.GetString("Item3.Text")
        Me.Item3.Visible = CType(resources.GetObject("Item3.Visible"), Boolean)
        '
        'Item4
        '
        Me.Item4.Enabled = CType(resources.GetObject("Item4.Enabled"), Boolean)
        Me.Item4.Index = 3
        Me.Item4.Shortcut = CType(resources.GetObject("Item4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Item4.ShowShortcut = CType(resources.GetObject("Item4.ShowShortcut"), Boolean)
        Me.Item4.Text = resources.GetString("Item4.Text")
        Me.Item4.Visible = CType(resources.GetObject("Item4.Visible"), Boolean)
        '
        'Line1
        '
        Me.Line1.Enabled = CType(resources.GetObject("Line1.Enabled"), Boolean)
        Me.Line1.Index = 4
        Me.Line1.Shortcut = CType(resources.GetObject("Line1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Line1.ShowShortcut = CType(resources.GetObject("Line1.ShowShortcut"), Boolean)
        Me.Line1.Text = resources.GetString("Line1.Text")
        Me.Line1.Visible = CType(resources.GetObject("Line1.Visible"), Boolean)
        '
        'Item5
        '
        Me.Item5.Enabled = CType(resources.GetObject("Item5.Enabled"), Boolean)
        Me.Item5.Index = 5
        Me.Item5.Shortcut = CType(resources.GetObject("Item5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.Item5.ShowShortcut = CType(resources.GetObject("Item5.ShowShortcut"), Boolean)
        Me.Item5.Text = resources.GetString("Item5.Text")
        Me.Item5.Visible = CType(resources.GetObject("Item5.Visible"), Boolean)
        '
        'ParamEndDatFeedback
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RTB_Note, Me.GB_Setting, Me.GB_Type, Me.LB_PageName, Me.BN_DefaultDevice})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEDGeber"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Type.ResumeLayout(False)
        Me.GB_Setting.ResumeLayout(False)
        CType(Me.NUD_Bits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
