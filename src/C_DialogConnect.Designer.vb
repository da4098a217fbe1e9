Partial Class C_DialogConnect
#Region "Windows Form Designer generated code "
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(C_DialogConnect))
    Me.GB_ServerSetting = New System.Windows.Forms.GroupBox
    Me.Label19 = New System.Windows.Forms.Label
    Me.RB_ServerLocal = New System.Windows.Forms.RadioButton
    Me.Label18 = New System.Windows.Forms.Label
    Me.TB_IPAddr = New System.Windows.Forms.TextBox
    Me.RB_ServerNetwork = New System.Windows.Forms.RadioButton
    Me.BN_Reconnect = New System.Windows.Forms.Button
    Me.Label16 = New System.Windows.Forms.Label
    Me.Label13 = New System.Windows.Forms.Label
    Me.NUD_DriveAddr = New System.Windows.Forms.NumericUpDown
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label15 = New System.Windows.Forms.Label
    Me.CB_Port = New System.Windows.Forms.ComboBox
    Me.NUD_Refresh = New System.Windows.Forms.NumericUpDown
    Me.GB_NovobusConn = New System.Windows.Forms.GroupBox
    Me.BN_Ok = New System.Windows.Forms.Button
    Me.BN_Cancel = New System.Windows.Forms.Button
    Me.GB_ServerSetting.SuspendLayout()
    CType(Me.NUD_DriveAddr, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NUD_Refresh, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GB_NovobusConn.SuspendLayout()
    Me.SuspendLayout()
    '
    'GB_ServerSetting
    '
    Me.GB_ServerSetting.AccessibleDescription = CType(resources.GetObject("GB_ServerSetting.AccessibleDescription"), String)
    Me.GB_ServerSetting.AccessibleName = CType(resources.GetObject("GB_ServerSetting.AccessibleName"), String)
    Me.GB_ServerSetting.Anchor = CType(resources.GetObject("GB_ServerSetting.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_ServerSetting.BackgroundImage = CType(resources.GetObject("GB_ServerSetting.BackgroundImage"), System.Drawing.Image)
    Me.GB_ServerSetting.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label19, Me.RB_ServerLocal, Me.Label18, Me.TB_IPAddr, Me.RB_ServerNetwork})
    Me.GB_ServerSetting.Dock = CType(resources.GetObject("GB_ServerSetting.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_ServerSetting.Enabled = CType(resources.GetObject("GB_ServerSetting.Enabled"), Boolean)
    Me.GB_ServerSetting.Font = CType(resources.GetObject("GB_ServerSetting.Font"), System.Drawing.Font)
    Me.GB_ServerSetting.ImeMode = CType(resources.GetObject("GB_ServerSetting.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_ServerSetting.Location = CType(resources.GetObject("GB_ServerSetting.Location"), System.Drawing.Point)
    Me.GB_ServerSetting.Name = "GB_ServerSetting"
    Me.GB_ServerSetting.RightToLeft = CType(resources.GetObject("GB_ServerSetting.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_ServerSetting.Size = CType(resources.GetObject("GB_ServerSetting.Size"), System.Drawing.Size)
    Me.GB_ServerSetting.TabIndex = CType(resources.GetObject("GB_ServerSetting.TabIndex"), Integer)
    Me.GB_ServerSetting.TabStop = False
    Me.GB_ServerSetting.Text = resources.GetString("GB_ServerSetting.Text")
    Me.GB_ServerSetting.Visible = CType(resources.GetObject("GB_ServerSetting.Visible"), Boolean)
    '
    'Label19
    '
    Me.Label19.AccessibleDescription = CType(resources.GetObject("Label19.AccessibleDescription"), String)
    Me.Label19.AccessibleName = CType(resources.GetObject("Label19.AccessibleName"), String)
    Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
    Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
    Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
    Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
    Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
    Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
    Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
    Me.Label19.Name = "Label19"
    Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
    Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
    Me.Label19.Text = resources.GetString("Label19.Text")
    Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
    '
    'RB_ServerLocal
    '
    Me.RB_ServerLocal.AccessibleDescription = CType(resources.GetObject("RB_ServerLocal.AccessibleDescription"), String)
    Me.RB_ServerLocal.AccessibleName = CType(resources.GetObject("RB_ServerLocal.AccessibleName"), String)
    Me.RB_ServerLocal.Anchor = CType(resources.GetObject("RB_ServerLocal.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.RB_ServerLocal.Appearance = CType(resources.GetObject("RB_ServerLocal.Appearance"), System.Windows.Forms.Appearance)
    Me.RB_ServerLocal.BackgroundImage = CType(resources.GetObject("RB_ServerLocal.BackgroundImage"), System.Drawing.Image)
    Me.RB_ServerLocal.CheckAlign = CType(resources.GetObject("RB_ServerLocal.CheckAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerLocal.Checked = True
    Me.RB_ServerLocal.Dock = CType(resources.GetObject("RB_ServerLocal.Dock"), System.Windows.Forms.DockStyle)
    Me.RB_ServerLocal.Enabled = CType(resources.GetObject("RB_ServerLocal.Enabled"), Boolean)
    Me.RB_ServerLocal.FlatStyle = CType(resources.GetObject("RB_ServerLocal.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.RB_ServerLocal.Font = CType(resources.GetObject("RB_ServerLocal.Font"), System.Drawing.Font)
    Me.RB_ServerLocal.Image = CType(resources.GetObject("RB_ServerLocal.Image"), System.Drawing.Image)
    Me.RB_ServerLocal.ImageAlign = CType(resources.GetObject("RB_ServerLocal.ImageAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerLocal.ImageIndex = CType(resources.GetObject("RB_ServerLocal.ImageIndex"), Integer)
    Me.RB_ServerLocal.ImeMode = CType(resources.GetObject("RB_ServerLocal.ImeMode"), System.Windows.Forms.ImeMode)
    Me.RB_ServerLocal.Location = CType(resources.GetObject("RB_ServerLocal.Location"), System.Drawing.Point)
    Me.RB_ServerLocal.Name = "RB_ServerLocal"
    Me.RB_ServerLocal.RightToLeft = CType(resources.GetObject("RB_ServerLocal.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.RB_ServerLocal.Size = CType(resources.GetObject("RB_ServerLocal.Size"), System.Drawing.Size)
    Me.RB_ServerLocal.TabIndex = CType(resources.GetObject("RB_ServerLocal.TabIndex"), Integer)
    Me.RB_ServerLocal.TabStop = True
    Me.RB_ServerLocal.Text = resources.GetString("RB_ServerLocal.Text")
    Me.RB_ServerLocal.TextAlign = CType(resources.GetObject("RB_ServerLocal.TextAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerLocal.Visible = CType(resources.GetObject("RB_ServerLocal.Visible"), Boolean)
    '
    'Label18
    '
    Me.Label18.AccessibleDescription = CType(resources.GetObject("Label18.AccessibleDescription"), String)
    Me.Label18.AccessibleName = CType(resources.GetObject("Label18.AccessibleName"), String)
    Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
    Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
    Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
    Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
    Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
    Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
    Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
    Me.Label18.Name = "Label18"
    Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
    Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
    Me.Label18.Text = resources.GetString("Label18.Text")
    Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
    '
    'TB_IPAddr
    '
    Me.TB_IPAddr.AccessibleDescription = CType(resources.GetObject("TB_IPAddr.AccessibleDescription"), String)
    Me.TB_IPAddr.AccessibleName = CType(resources.GetObject("TB_IPAddr.AccessibleName"), String)
    Me.TB_IPAddr.Anchor = CType(resources.GetObject("TB_IPAddr.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.TB_IPAddr.AutoSize = CType(resources.GetObject("TB_IPAddr.AutoSize"), Boolean)
    Me.TB_IPAddr.BackgroundImage = CType(resources.GetObject("TB_IPAddr.BackgroundImage"), System.Drawing.Image)
    Me.TB_IPAddr.Dock = CType(resources.GetObject("TB_IPAddr.Dock"), System.Windows.Forms.DockStyle)
    Me.TB_IPAddr.Enabled = CType(resources.GetObject("TB_IPAddr.Enabled"), Boolean)
    Me.TB_IPAddr.Font = CType(resources.GetObject("TB_IPAddr.Font"), System.Drawing.Font)
    Me.TB_IPAddr.ImeMode = CType(resources.GetObject("TB_IPAddr.ImeMode"), System.Windows.Forms.ImeMode)
    Me.TB_IPAddr.Location = CType(resources.GetObject("TB_IPAddr.Location"), System.Drawing.Point)
    Me.TB_IPAddr.MaxLength = CType(resources.GetObject("TB_IPAddr.MaxLength"), Integer)
    Me.TB_IPAddr.Multiline = CType(resources.GetObject("TB_IPAddr.Multiline"), Boolean)
    Me.TB_IPAddr.Name = "TB_IPAddr"
    Me.TB_IPAddr.PasswordChar = CType(resources.GetObject("TB_IPAddr.PasswordChar"), Char)
    Me.TB_IPAddr.RightToLeft = CType(resources.GetObject("TB_IPAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.TB_IPAddr.ScrollBars = CType(resources.GetObject("TB_IPAddr.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.TB_IPAddr.Size = CType(resources.GetObject("TB_IPAddr.Size"), System.Drawing.Size)
    Me.TB_IPAddr.TabIndex = CType(resources.GetObject("TB_IPAddr.TabIndex"), Integer)
    Me.TB_IPAddr.Text = resources.GetString("TB_IPAddr.Text")
    Me.TB_IPAddr.TextAlign = CType(resources.GetObject("TB_IPAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.TB_IPAddr.Visible = CType(resources.GetObject("TB_IPAddr.Visible"), Boolean)
    Me.TB_IPAddr.WordWrap = CType(resources.GetObject("TB_IPAddr.WordWrap"), Boolean)
    '
    'RB_ServerNetwork
    '
    Me.RB_ServerNetwork.AccessibleDescription = CType(resources.GetObject("RB_ServerNetwork.AccessibleDescription"), String)
    Me.RB_ServerNetwork.AccessibleName = CType(resources.GetObject("RB_ServerNetwork.AccessibleName"), String)
    Me.RB_ServerNetwork.Anchor = CType(resources.GetObject("RB_ServerNetwork.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.RB_ServerNetwork.Appearance = CType(resources.GetObject("RB_ServerNetwork.Appearance"), System.Windows.Forms.Appearance)
    Me.RB_ServerNetwork.BackgroundImage = CType(resources.GetObject("RB_ServerNetwork.BackgroundImage"), System.Drawing.Image)
    Me.RB_ServerNetwork.CheckAlign = CType(resources.GetObject("RB_ServerNetwork.CheckAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerNetwork.Dock = CType(resources.GetObject("RB_ServerNetwork.Dock"), System.Windows.Forms.DockStyle)
    Me.RB_ServerNetwork.Enabled = CType(resources.GetObject("RB_ServerNetwork.Enabled"), Boolean)
    Me.RB_ServerNetwork.FlatStyle = CType(resources.GetObject("RB_ServerNetwork.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.RB_ServerNetwork.Font = CType(resources.GetObject("RB_ServerNetwork.Font"), System.Drawing.Font)
    Me.RB_ServerNetwork.Image = CType(resources.GetObject("RB_ServerNetwork.Image"), System.Drawing.Image)
    Me.RB_ServerNetwork.ImageAlign = CType(resources.GetObject("RB_ServerNetwork.ImageAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerNetwork.ImageIndex = CType(resources.GetObject("RB_ServerNetwork.ImageIndex"), Integer)
    Me.RB_ServerNetwork.ImeMode = CType(resources.GetObject("RB_ServerNetwork.ImeMode"), System.Windows.Forms.ImeMode)
    Me.RB_ServerNetwork.Location = CType(resources.GetObject("RB_ServerNetwork.Location"), System.Drawing.Point)
    Me.RB_ServerNetwork.Name = "RB_ServerNetwork"
    Me.RB_ServerNetwork.RightToLeft = CType(resources.GetObject("RB_ServerNetwork.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.RB_ServerNetwork.Size = CType(resources.GetObject("RB_ServerNetwork.Size"), System.Drawing.Size)
    Me.RB_ServerNetwork.TabIndex = CType(resources.GetObject("RB_ServerNetwork.TabIndex"), Integer)
    Me.RB_ServerNetwork.Text = resources.GetString("RB_ServerNetwork.Text")
    Me.RB_ServerNetwork.TextAlign = CType(resources.GetObject("RB_ServerNetwork.TextAlign"), System.Drawing.ContentAlignment)
    Me.RB_ServerNetwork.Visible = CType(resources.GetObject("RB_ServerNetwork.Visible"), Boolean)
    '
    'BN_Reconnect
    '
    Me.BN_Reconnect.AccessibleDescription = CType(resources.GetObject("BN_Reconnect.AccessibleDescription"), String)
    Me.BN_Reconnect.AccessibleName = CType(resources.GetObject("BN_Reconnect.AccessibleName"), String)
    Me.BN_Reconnect.Anchor = CType(resources.GetObject("BN_Reconnect.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.BN_Reconnect.BackgroundImage = CType(resources.GetObject("BN_Reconnect.BackgroundImage"), System.Drawing.Image)
    Me.BN_Reconnect.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.BN_Reconnect.Dock = CType(resources.GetObject("BN_Reconnect.Dock"), System.Windows.Forms.DockStyle)
    Me.BN_Reconnect.Enabled = CType(resources.GetObject("BN_Reconnect.Enabled"), Boolean)
    Me.BN_Reconnect.FlatStyle = CType(resources.GetObject("BN_Reconnect.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.BN_Reconnect.Font = CType(resources.GetObject("BN_Reconnect.Font"), System.Drawing.Font)
    Me.BN_Reconnect.Image = CType(resources.GetObject("BN_Reconnect.Image"), System.Drawing.Image)
    Me.BN_Reconnect.ImageAlign = CType(resources.GetObject("BN_Reconnect.ImageAlign"), System.Drawing.ContentAlignment)
    Me.BN_Reconnect.ImageIndex = CType(resources.GetObject("BN_Reconnect.ImageIndex"), Integer)
    Me.BN_Reconnect.ImeMode = CType(resources.GetObject("BN_Reconnect.ImeMode"), System.Windows.Forms.ImeMode)
    Me.BN_Reconnect.Location = CType(resources.GetObject("BN_Reconnect.Location"), System.Drawing.Point)
    Me.BN_Reconnect.Name = "BN_Reconnect"
    Me.BN_Reconnect.RightToLeft = CType(resources.GetObject("BN_Reconnect.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.BN_Reconnect.Size = CType(resources.GetObject("BN_Reconnect.Size"), System.Drawing.Size)
    Me.BN_Reconnect.TabIndex = CType(resources.GetObject("BN_Reconnect.TabIndex"), Integer)
    Me.BN_Reconnect.Text = resources.GetString("BN_Reconnect.Text")
    Me.BN_Reconnect.TextAlign = CType(resources.GetObject("BN_Reconnect.TextAlign"), System.Drawing.ContentAlignment)
    Me.BN_Reconnect.Visible = CType(resources.GetObject("BN_Reconnect.Visible"), Boolean)
    '
    'Label16
    '
    Me.Label16.AccessibleDescription = CType(resources.GetObject("Label16.AccessibleDescription"), String)
    Me.Label16.AccessibleName = CType(resources.GetObject("Label16.AccessibleName"), String)
    Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
    Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
    Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
    Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
    Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
    Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
    Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
    Me.Label16.Name = "Label16"
    Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
    Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
    Me.Label16.Text = resources.GetString("Label16.Text")
    Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
    '
    'Label13
    '
    Me.Label13.AccessibleDescription = CType(resources.GetObject("Label13.AccessibleDescription"), String)
    Me.Label13.AccessibleName = CType(resources.GetObject("Label13.AccessibleName"), String)
    Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
    Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
    Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
    Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
    Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
    Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
    Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
    Me.Label13.Name = "Label13"
    Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
    Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
    Me.Label13.Text = resources.GetString("Label13.Text")
    Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
    '
    'NUD_DriveAddr
    '
    Me.NUD_DriveAddr.AccessibleDescription = CType(resources.GetObject("NUD_DriveAddr.AccessibleDescription"), String)
    Me.NUD_DriveAddr.AccessibleName = CType(resources.GetObject("NUD_DriveAddr.AccessibleName"), String)
    Me.NUD_DriveAddr.Anchor = CType(resources.GetObject("NUD_DriveAddr.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.NUD_DriveAddr.Dock = CType(resources.GetObject("NUD_DriveAddr.Dock"), System.Windows.Forms.DockStyle)
    Me.NUD_DriveAddr.Enabled = CType(resources.GetObject("NUD_DriveAddr.Enabled"), Boolean)
    Me.NUD_DriveAddr.Font = CType(resources.GetObject("NUD_DriveAddr.Font"), System.Drawing.Font)
    Me.NUD_DriveAddr.ImeMode = CType(resources.GetObject("NUD_DriveAddr.ImeMode"), System.Windows.Forms.ImeMode)
    Me.NUD_DriveAddr.Location = CType(resources.GetObject("NUD_DriveAddr.Location"), System.Drawing.Point)
    Me.NUD_DriveAddr.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
    Me.NUD_DriveAddr.Name = "NUD_DriveAddr"
    Me.NUD_DriveAddr.RightToLeft = CType(resources.GetObject("NUD_DriveAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.NUD_DriveAddr.Size = CType(resources.GetObject("NUD_DriveAddr.Size"), System.Drawing.Size)
    Me.NUD_DriveAddr.TabIndex = CType(resources.GetObject("NUD_DriveAddr.TabIndex"), Integer)
    Me.NUD_DriveAddr.TextAlign = CType(resources.GetObject("NUD_DriveAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.NUD_DriveAddr.ThousandsSeparator = CType(resources.GetObject("NUD_DriveAddr.ThousandsSeparator"), Boolean)
    Me.NUD_DriveAddr.UpDownAlign = CType(resources.GetObject("NUD_DriveAddr.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
    Me.NUD_DriveAddr.Visible = CType(resources.GetObject("NUD_DriveAddr.Visible"), Boolean)
    '
    'Label17
    '
    Me.Label17.AccessibleDescription = CType(resources.GetObject("Label17.AccessibleDescription"), String)
    Me.Label17.AccessibleName = CType(resources.GetObject("Label17.AccessibleName"), String)
    Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
    Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
    Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
    Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
    Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
    Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
    Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
    Me.Label17.Name = "Label17"
    Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
    Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
    Me.Label17.Text = resources.GetString("Label17.Text")
    Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
    '
    'Label15
    '
    Me.Label15.AccessibleDescription = CType(resources.GetObject("Label15.AccessibleDescription"), String)
    Me.Label15.AccessibleName = CType(resources.GetObject("Label15.AccessibleName"), String)
    Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
    Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
    Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
    Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
    Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
    Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
    Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
    Me.Label15.Name = "Label15"
    Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
    Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
    Me.Label15.Text = resources.GetString("Label15.Text")
    Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
    Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
    '
    'CB_Port
    '
    Me.CB_Port.AccessibleDescription = CType(resources.GetObject("CB_Port.AccessibleDescription"), String)
    Me.CB_Port.AccessibleName = CType(resources.GetObject("CB_Port.AccessibleName"), String)
    Me.CB_Port.Anchor = CType(resources.GetObject("CB_Port.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_Port.BackgroundImage = CType(resources.GetObject("CB_Port.BackgroundImage"), System.Drawing.Image)
    Me.CB_Port.Dock = CType(resources.GetObject("CB_Port.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_Port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.CB_Port.Enabled = CType(resources.GetObject("CB_Port.Enabled"), Boolean)
    Me.CB_Port.Font = CType(resources.GetObject("CB_Port.Font"), System.Drawing.Font)
    Me.CB_Port.ImeMode = CType(resources.GetObject("CB_Port.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_Port.IntegralHeight = CType(resources.GetObject("CB_Port.IntegralHeight"), Boolean)
    Me.CB_Port.ItemHeight = CType(resources.GetObject("CB_Port.ItemHeight"), Integer)
    Me.CB_Port.Items.AddRange(New Object() {resources.GetString("CB_Port.Items.Items"), resources.GetString("CB_Port.Items.Items1")})
    Me.CB_Port.Location = CType(resources.GetObject("CB_Port.Location"), System.Drawing.Point)
    Me.CB_Port.MaxDropDownItems = CType(resources.GetObject("CB_Port.MaxDropDownItems"), Integer)
    Me.CB_Port.MaxLength = CType(resources.GetObject("CB_Port.MaxLength"), Integer)
    Me.CB_Port.Name = "CB_Port"
    Me.CB_Port.RightToLeft = CType(resources.GetObject("CB_Port.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_Port.Size = CType(resources.GetObject("CB_Port.Size"), System.Drawing.Size)
    Me.CB_Port.TabIndex = CType(resources.GetObject("CB_Port.TabIndex"), Integer)
    Me.CB_Port.Text = resources.GetString("CB_Port.Text")
    Me.CB_Port.Visible = CType(resources.GetObject("CB_Port.Visible"), Boolean)
    '
    'NUD_Refresh
    '
    Me.NUD_Refresh.AccessibleDescription = CType(resources.GetObject("NUD_Refresh.AccessibleDescription"), String)
    Me.NUD_Refresh.AccessibleName = CType(resources.GetObject("NUD_Refresh.AccessibleName"), String)
    Me.NUD_Refresh.Anchor = CType(resources.GetObject("NUD_Refresh.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.NUD_Refresh.Dock = CType(resources.GetObject("NUD_Refresh.Dock"), System.Windows.Forms.DockStyle)
    Me.NUD_Refresh.Enabled = CType(resources.GetObject("NUD_Refresh.Enabled"), Boolean)
    Me.NUD_Refresh.Font = CType(resources.GetObject("NUD_Refresh.Font"), System.Drawing.Font)
    Me.NUD_Refresh.ImeMode = CType(resources.GetObject("NUD_Refresh.ImeMode"), System.Windows.Forms.ImeMode)
    Me.NUD_Refresh.Increment = New Decimal(New Integer() {50, 0, 0, 0})
    Me.NUD_Refresh.Location = CType(resources.GetObject("NUD_Refresh.Location"), System.Drawing.Point)
    Me.NUD_Refresh.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
    Me.NUD_Refresh.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
    Me.NUD_Refresh.Name = "NUD_Refresh"
    Me.NUD_Refresh.RightToLeft = CType(resources.GetObject("NUD_Refresh.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.NUD_Refresh.Size = CType(resources.GetObject("NUD_Refresh.Size"), System.Drawing.Size)
    Me.NUD_Refresh.TabIndex = CType(resources.GetObject("NUD_Refresh.TabIndex"), Integer)
    Me.NUD_Refresh.TextAlign = CType(resources.GetObject("NUD_Refresh.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.NUD_Refresh.ThousandsSeparator = CType(resources.GetObject("NUD_Refresh.ThousandsSeparator"), Boolean)
    Me.NUD_Refresh.UpDownAlign = CType(resources.GetObject("NUD_Refresh.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
    Me.NUD_Refresh.Value = New Decimal(New Integer() {100, 0, 0, 0})
    Me.NUD_Refresh.Visible = CType(resources.GetObject("NUD_Refresh.Visible"), Boolean)
    '
    'GB_NovobusConn
    '
    Me.GB_NovobusConn.AccessibleDescription = CType(resources.GetObject("GB_NovobusConn.AccessibleDescription"), String)
    Me.GB_NovobusConn.AccessibleName = CType(resources.GetObject("GB_NovobusConn.AccessibleName"), String)
    Me.GB_NovobusConn.Anchor = CType(resources.GetObject("GB_NovobusConn.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_NovobusConn.BackgroundImage = CType(resources.GetObject("GB_NovobusConn.BackgroundImage"), System.Drawing.Image)
    Me.GB_NovobusConn.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label16, Me.Label13, Me.NUD_DriveAddr, Me.Label17, Me.Label15, Me.CB_Port, Me.NUD_Refresh})
    Me.GB_NovobusConn.Dock = CType(resources.GetObject("GB_NovobusConn.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_NovobusConn.Enabled = CType(resources.GetObject("GB_NovobusConn.Enabled"), Boolean)
    Me.GB_NovobusConn.Font = CType(resources.GetObject("GB_NovobusConn.Font"), System.Drawing.Font)
    Me.GB_NovobusConn.ImeMode = CType(resources.GetObject("GB_NovobusConn.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_NovobusConn.Location = CType(resources.GetObject("GB_NovobusConn.Location"), System.Drawing.Point)
    Me.GB_NovobusConn.Name = "GB_NovobusConn"
    Me.GB_NovobusConn.RightToLeft = CType(resources.GetObject("GB_NovobusConn.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_NovobusConn.Size = CType(resources.GetObject("GB_NovobusConn.Size"), System.Drawing.Size)
    Me.GB_NovobusConn.TabIndex = CType(resources.GetObject("GB_NovobusConn.TabIndex"), Integer)
    Me.GB_NovobusConn.TabStop = False
    Me.GB_NovobusConn.Text = resources.GetString("GB_NovobusConn.Text")
    Me.GB_NovobusConn.Visible = CType(resources.GetObject("GB_NovobusConn.Visible"), Boolean)
    '
    'BN_Ok
    '
    Me.BN_Ok.AccessibleDescription = CType(resources.GetObject("BN_Ok.AccessibleDescription"), String)
    Me.BN_Ok.AccessibleName = CType(resources.GetObject("BN_Ok.AccessibleName"), String)
    Me.BN_Ok.Anchor = CType(resources.GetObject("BN_Ok.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.BN_Ok.BackgroundImage = CType(resources.GetObject("BN_Ok.BackgroundImage"), System.Drawing.Image)
    Me.BN_Ok.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.BN_Ok.Dock = CType(resources.GetObject("BN_Ok.Dock"), System.Windows.Forms.DockStyle)
    Me.BN_Ok.Enabled = CType(resources.GetObject("BN_Ok.Enabled"), Boolean)
    Me.BN_Ok.FlatStyle = CType(resources.GetObject("BN_Ok.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.BN_Ok.Font = CType(resources.GetObject("BN_Ok.Font"), System.Drawing.Font)
    Me.BN_Ok.Image = CType(resources.GetObject("BN_Ok.Image"), System.Drawing.Image)
    Me.BN_Ok.ImageAlign = CType(resources.GetObject("BN_Ok.ImageAlign"), System.Drawing.ContentAlignment)
    Me.BN_Ok.ImageIndex = CType(resources.GetObject("BN_Ok.ImageIndex"), Integer)
    Me.BN_Ok.ImeMode = CType(resources.GetObject("BN_Ok.ImeMode"), System.Windows.Forms.ImeMode)
    Me.BN_Ok.Location = CType(resources.GetObject("BN_Ok.Location"), System.Drawing.Point)
    Me.BN_Ok.Name = "BN_Ok"
    Me.BN_Ok.RightToLeft = CType(resources.GetObject("BN_Ok.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.BN_Ok.Size = CType(resources.GetObject("BN_Ok.Size"), System.Drawing.Size)
    Me.BN_Ok.TabIndex = CType(resources.GetObject("BN_Ok.TabIndex"), Integer)
    Me.BN_Ok.Text = resources.GetString("BN_Ok.Text")
    Me.BN_Ok.TextAlign = CType(resources.GetObject("BN_Ok.TextAlign"), System.Drawing.ContentAlignment)
    Me.BN_Ok.Visible = CType(resources.GetObject("BN_Ok.Visible"), Boolean)
    '
    'BN_Cancel
    '
    Me.BN_Cancel.AccessibleDescription = CType(resources.GetObject("BN_Cancel.AccessibleDescription"), String)
    Me.BN_Cancel.AccessibleName = CType(resources.GetObject("BN_Cancel.AccessibleName"), String)
    Me.BN_Cancel.Anchor = CType(resources.GetObject("BN_Cancel.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.BN_Cancel.BackgroundImage = CType(resources.GetObject("BN_Cancel.BackgroundImage"), System.Drawing.Image)
    Me.BN_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.BN_Cancel.Dock = CType(resources.GetObject("BN_Cancel.Dock"), System.Windows.Forms.DockStyle)
    Me.BN_Cancel.Enabled = CType(resources.GetObject("BN_Cancel.Enabled"), Boolean)
    Me.BN_Cancel.FlatStyle = CType(resources.GetObject("BN_Cancel.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.BN_Cancel.Font = CType(resources.GetObject("BN_Cancel.Font"), System.Drawing.Font)
    Me.BN_Cancel.Image = CType(resources.GetObject("BN_Cancel.Image"), System.Drawing.Image)
    Me.BN_Cancel.ImageAlign = CType(resources.GetObject("BN_Cancel.ImageAlign"), System.Drawing.ContentAlignment)
    Me.BN_Cancel.ImageIndex = CType(resources.GetObject("BN_Cancel.ImageIndex"), Integer)
    Me.BN_Cancel.ImeMode = CType(resources.GetObject("BN_Cancel.ImeMode"), System.Windows.Forms.ImeMode)
    Me.BN_Cancel.Location = CType(resources.GetObject("BN_Cancel.Location"), System.Drawing.Point)
    Me.BN_Cancel.Name = "BN_Cancel"
    Me.BN_Cancel.RightToLeft = CType(resources.GetObject("BN_Cancel.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.BN_Cancel.Size = CType(resources.GetObject("BN_Cancel.Size"), System.Drawing.Size)
    Me.BN_Cancel.TabIndex = CType(resources.GetObject("BN_Cancel.TabIndex"), Integer)
    Me.BN_Cancel.Text = resources.GetString("BN_Cancel.Text")
    Me.BN_Cancel.TextAlign = CType(resources.GetObject("BN_Cancel.TextAlign"), System.Drawing.ContentAlignment)
    Me.BN_Cancel.Visible = CType(resources.GetObject("BN_Cancel.Visible"), Boolean)
    '
    'C_DialogConnect
    '
    Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
    Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
    Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
    Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Ok, Me.GB_NovobusConn, Me.GB_ServerSetting, Me.BN_Cancel, Me.BN_Reconnect})
    Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximizeBox = False
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "C_DialogConnect"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
    Me.GB_ServerSetting.ResumeLayout(False)
    CType(Me.NUD_DriveAddr, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NUD_Refresh, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GB_NovobusConn.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
#End Region

  'Form overrides dispose to clean up the component list.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  Friend WithEvents GB_ServerSetting As System.Windows.Forms.GroupBox
  Friend WithEvents Label19 As System.Windows.Forms.Label
  Friend WithEvents RB_ServerLocal As System.Windows.Forms.RadioButton
  Friend WithEvents Label18 As System.Windows.Forms.Label
  Friend WithEvents TB_IPAddr As System.Windows.Forms.TextBox
  Friend WithEvents BN_Reconnect As System.Windows.Forms.Button
  Friend WithEvents Label16 As System.Windows.Forms.Label
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents NUD_DriveAddr As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents Label15 As System.Windows.Forms.Label
  Friend WithEvents CB_Port As System.Windows.Forms.ComboBox
  Friend WithEvents GB_NovobusConn As System.Windows.Forms.GroupBox
  Friend WithEvents BN_Ok As System.Windows.Forms.Button
  Friend WithEvents NUD_Refresh As System.Windows.Forms.NumericUpDown
  Friend WithEvents RB_ServerNetwork As System.Windows.Forms.RadioButton
  Friend WithEvents BN_Cancel As System.Windows.Forms.Button
End Class
