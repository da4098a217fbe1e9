Partial Public Class ParamCANBusTPDO
    Inherits ND30Cfg.C_ParamPage

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusTPDO))
        Me.LB_Byte0 = New System.Windows.Forms.Label
        Me.LB_Byte1 = New System.Windows.Forms.Label
        Me.LB_Byte2 = New System.Windows.Forms.Label
        Me.LB_Byte3 = New System.Windows.Forms.Label
        Me.LB_Byte4 = New System.Windows.Forms.Label
        Me.LB_Byte5 = New System.Windows.Forms.Label
        Me.LB_Byte6 = New System.Windows.Forms.Label
        Me.LB_Byte7 = New System.Windows.Forms.Label
        Me.LB_AddrName0 = New System.Windows.Forms.Label
        Me.LB_AddrName1 = New System.Windows.Forms.Label
        Me.LB_AddrName2 = New System.Windows.Forms.Label
        Me.LB_AddrName3 = New System.Windows.Forms.Label
        Me.LB_AddrName4 = New System.Windows.Forms.Label
        Me.LB_AddrName5 = New System.Windows.Forms.Label
        Me.LB_AddrName6 = New System.Windows.Forms.Label
        Me.LB_AddrName7 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LB_PDTelegram = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LV_Register = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.CB_HighLow0 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow1 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow2 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow3 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow6 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow4 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow7 = New System.Windows.Forms.ComboBox
        Me.CB_HighLow5 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CB_SendIstTele = New System.Windows.Forms.CheckBox
        Me.NUD_TelegramLength = New System.Windows.Forms.NumericUpDown
        Me.L_TelegramLength = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.NUD_TelegramLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_Byte0
        '
        Me.LB_Byte0.AccessibleDescription = CType(resources.GetObject("LB_Byte0.AccessibleDescription"), String)
        Me.LB_Byte0.AccessibleName = CType(resources.GetObject("LB_Byte0.AccessibleName"), String)
        Me.LB_Byte0.AllowDrop = True
        Me.LB_Byte0.Anchor = CType(resources.GetObject("LB_Byte0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte0.AutoSize = CType(resources.GetObject("LB_Byte0.AutoSize"), Boolean)
        Me.LB_Byte0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte0.Dock = CType(resources.GetObject("LB_Byte0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte0.Enabled = CType(resources.GetObject("LB_Byte0.Enabled"), Boolean)
        Me.LB_Byte0.Font = CType(resources.GetObject("LB_Byte0.Font"), System.Drawing.Font)
        Me.LB_Byte0.Image = CType(resources.GetObject("LB_Byte0.Image"), System.Drawing.Image)
        Me.LB_Byte0.ImageAlign = CType(resources.GetObject("LB_Byte0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte0.ImageIndex = CType(resources.GetObject("LB_Byte0.ImageIndex"), Integer)
        Me.LB_Byte0.ImeMode = CType(resources.GetObject("LB_Byte0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte0.Location = CType(resources.GetObject("LB_Byte0.Location"), System.Drawing.Point)
        Me.LB_Byte0.Name = "LB_Byte0"
        Me.LB_Byte0.RightToLeft = CType(resources.GetObject("LB_Byte0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte0.Size = CType(resources.GetObject("LB_Byte0.Size"), System.Drawing.Size)
        Me.LB_Byte0.TabIndex = CType(resources.GetObject("LB_Byte0.TabIndex"), Integer)
        Me.LB_Byte0.Tag = "0"
        Me.LB_Byte0.Text = resources.GetString("LB_Byte0.Text")
        Me.LB_Byte0.TextAlign = CType(resources.GetObject("LB_Byte0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte0.Visible = CType(resources.GetObject("LB_Byte0.Visible"), Boolean)
        '
        'LB_Byte1
        '
        Me.LB_Byte1.AccessibleDescription = CType(resources.GetObject("LB_Byte1.AccessibleDescription"), String)
        Me.LB_Byte1.AccessibleName = CType(resources.GetObject("LB_Byte1.AccessibleName"), String)
        Me.LB_Byte1.AllowDrop = True
        Me.LB_Byte1.Anchor = CType(resources.GetObject("LB_Byte1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte1.AutoSize = CType(resources.GetObject("LB_Byte1.AutoSize"), Boolean)
        Me.LB_Byte1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte1.Dock = CType(resources.GetObject("LB_Byte1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte1.Enabled = CType(resources.GetObject("LB_Byte1.Enabled"), Boolean)
        Me.LB_Byte1.Font = CType(resources.GetObject("LB_Byte1.Font"), System.Drawing.Font)
        Me.LB_Byte1.Image = CType(resources.GetObject("LB_Byte1.Image"), System.Drawing.Image)
        Me.LB_Byte1.ImageAlign = CType(resources.GetObject("LB_Byte1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte1.ImageIndex = CType(resources.GetObject("LB_Byte1.ImageIndex"), Integer)
        Me.LB_Byte1.ImeMode = CType(resources.GetObject("LB_Byte1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte1.Location = CType(resources.GetObject("LB_Byte1.Location"), System.Drawing.Point)
        Me.LB_Byte1.Name = "LB_Byte1"
        Me.LB_Byte1.RightToLeft = CType(resources.GetObject("LB_Byte1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte1.Size = CType(resources.GetObject("LB_Byte1.Size"), System.Drawing.Size)
        Me.LB_Byte1.TabIndex = CType(resources.GetObject("LB_Byte1.TabIndex"), Integer)
        Me.LB_Byte1.Tag = "1"
        Me.LB_Byte1.Text = resources.GetString("LB_Byte1.Text")
        Me.LB_Byte1.TextAlign = CType(resources.GetObject("LB_Byte1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte1.Visible = CType(resources.GetObject("LB_Byte1.Visible"), Boolean)
        '
        'LB_Byte2
        '
        Me.LB_Byte2.AccessibleDescription = CType(resources.GetObject("LB_Byte2.AccessibleDescription"), String)
        Me.LB_Byte2.AccessibleName = CType(resources.GetObject("LB_Byte2.AccessibleName"), String)
        Me.LB_Byte2.AllowDrop = True
        Me.LB_Byte2.Anchor = CType(resources.GetObject("LB_Byte2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte2.AutoSize = CType(resources.GetObject("LB_Byte2.AutoSize"), Boolean)
        Me.LB_Byte2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte2.Dock = CType(resources.GetObject("LB_Byte2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte2.Enabled = CType(resources.GetObject("LB_Byte2.Enabled"), Boolean)
        Me.LB_Byte2.Font = CType(resources.GetObject("LB_Byte2.Font"), System.Drawing.Font)
        Me.LB_Byte2.Image = CType(resources.GetObject("LB_Byte2.Image"), System.Drawing.Image)
        Me.LB_Byte2.ImageAlign = CType(resources.GetObject("LB_Byte2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte2.ImageIndex = CType(resources.GetObject("LB_Byte2.ImageIndex"), Integer)
        Me.LB_Byte2.ImeMode = CType(resources.GetObject("LB_Byte2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte2.Location = CType(resources.GetObject("LB_Byte2.Location"), System.Drawing.Point)
        Me.LB_Byte2.Name = "LB_Byte2"
        Me.LB_Byte2.RightToLeft = CType(resources.GetObject("LB_Byte2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte2.Size = CType(resources.GetObject("LB_Byte2.Size"), System.Drawing.Size)
        Me.LB_Byte2.TabIndex = CType(resources.GetObject("LB_Byte2.TabIndex"), Integer)
        Me.LB_Byte2.Tag = "2"
        Me.LB_Byte2.Text = resources.GetString("LB_Byte2.Text")
        Me.LB_Byte2.TextAlign = CType(resources.GetObject("LB_Byte2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte2.Visible = CType(resources.GetObject("LB_Byte2.Visible"), Boolean)
        '
        'LB_Byte3
        '
        Me.LB_Byte3.AccessibleDescription = CType(resources.GetObject("LB_Byte3.AccessibleDescription"), String)
        Me.LB_Byte3.AccessibleName = CType(resources.GetObject("LB_Byte3.AccessibleName"), String)
        Me.LB_Byte3.AllowDrop = True
        Me.LB_Byte3.Anchor = CType(resources.GetObject("LB_Byte3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte3.AutoSize = CType(resources.GetObject("LB_Byte3.AutoSize"), Boolean)
        Me.LB_Byte3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte3.Dock = CType(resources.GetObject("LB_Byte3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte3.Enabled = CType(resources.GetObject("LB_Byte3.Enabled"), Boolean)
        Me.LB_Byte3.Font = CType(resources.GetObject("LB_Byte3.Font"), System.Drawing.Font)
        Me.LB_Byte3.Image = CType(resources.GetObject("LB_Byte3.Image"), System.Drawing.Image)
        Me.LB_Byte3.ImageAlign = CType(resources.GetObject("LB_Byte3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte3.ImageIndex = CType(resources.GetObject("LB_Byte3.ImageIndex"), Integer)
        Me.LB_Byte3.ImeMode = CType(resources.GetObject("LB_Byte3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte3.Location = CType(resources.GetObject("LB_Byte3.Location"), System.Drawing.Point)
        Me.LB_Byte3.Name = "LB_Byte3"
        Me.LB_Byte3.RightToLeft = CType(resources.GetObject("LB_Byte3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte3.Size = CType(resources.GetObject("LB_Byte3.Size"), System.Drawing.Size)
        Me.LB_Byte3.TabIndex = CType(resources.GetObject("LB_Byte3.TabIndex"), Integer)
        Me.LB_Byte3.Tag = "3"
        Me.LB_Byte3.Text = resources.GetString("LB_Byte3.Text")
        Me.LB_Byte3.TextAlign = CType(resources.GetObject("LB_Byte3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte3.Visible = CType(resources.GetObject("LB_Byte3.Visible"), Boolean)
        '
        'LB_Byte4
        '
        Me.LB_Byte4.AccessibleDescription = CType(resources.GetObject("LB_Byte4.AccessibleDescription"), String)
        Me.LB_Byte4.AccessibleName = CType(resources.GetObject("LB_Byte4.AccessibleName"), String)
        Me.LB_Byte4.AllowDrop = True
        Me.LB_Byte4.Anchor = CType(resources.GetObject("LB_Byte4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte4.AutoSize = CType(resources.GetObject("LB_Byte4.AutoSize"), Boolean)
        Me.LB_Byte4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte4.Dock = CType(resources.GetObject("LB_Byte4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte4.Enabled = CType(resources.GetObject("LB_Byte4.Enabled"), Boolean)
        Me.LB_Byte4.Font = CType(resources.GetObject("LB_Byte4.Font"), System.Drawing.Font)
        Me.LB_Byte4.Image = CType(resources.GetObject("LB_Byte4.Image"), System.Drawing.Image)
        Me.LB_Byte4.ImageAlign = CType(resources.GetObject("LB_Byte4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte4.ImageIndex = CType(resources.GetObject("LB_Byte4.ImageIndex"), Integer)
        Me.LB_Byte4.ImeMode = CType(resources.GetObject("LB_Byte4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte4.Location = CType(resources.GetObject("LB_Byte4.Location"), System.Drawing.Point)
        Me.LB_Byte4.Name = "LB_Byte4"
        Me.LB_Byte4.RightToLeft = CType(resources.GetObject("LB_Byte4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte4.Size = CType(resources.GetObject("LB_Byte4.Size"), System.Drawing.Size)
        Me.LB_Byte4.TabIndex = CType(resources.GetObject("LB_Byte4.TabIndex"), Integer)
        Me.LB_Byte4.Tag = "4"
        Me.LB_Byte4.Text = resources.GetString("LB_Byte4.Text")
        Me.LB_Byte4.TextAlign = CType(resources.GetObject("LB_Byte4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte4.Visible = CType(resources.GetObject("LB_Byte4.Visible"), Boolean)
        '
        'LB_Byte5
        '
        Me.LB_Byte5.AccessibleDescription = CType(resources.GetObject("LB_Byte5.AccessibleDescription"), String)
        Me.LB_Byte5.AccessibleName = CType(resources.GetObject("LB_Byte5.AccessibleName"), String)
        Me.LB_Byte5.AllowDrop = True
        Me.LB_Byte5.Anchor = CType(resources.GetObject("LB_Byte5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte5.AutoSize = CType(resources.GetObject("LB_Byte5.AutoSize"), Boolean)
        Me.LB_Byte5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte5.Dock = CType(resources.GetObject("LB_Byte5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte5.Enabled = CType(resources.GetObject("LB_Byte5.Enabled"), Boolean)
        Me.LB_Byte5.Font = CType(resources.GetObject("LB_Byte5.Font"), System.Drawing.Font)
        Me.LB_Byte5.Image = CType(resources.GetObject("LB_Byte5.Image"), System.Drawing.Image)
        Me.LB_Byte5.ImageAlign = CType(resources.GetObject("LB_Byte5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte5.ImageIndex = CType(resources.GetObject("LB_Byte5.ImageIndex"), Integer)
        Me.LB_Byte5.ImeMode = CType(resources.GetObject("LB_Byte5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte5.Location = CType(resources.GetObject("LB_Byte5.Location"), System.Drawing.Point)
        Me.LB_Byte5.Name = "LB_Byte5"
        Me.LB_Byte5.RightToLeft = CType(resources.GetObject("LB_Byte5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte5.Size = CType(resources.GetObject("LB_Byte5.Size"), System.Drawing.Size)
        Me.LB_Byte5.TabIndex = CType(resources.GetObject("LB_Byte5.TabIndex"), Integer)
        Me.LB_Byte5.Tag = "5"
        Me.LB_Byte5.Text = resources.GetString("LB_Byte5.Text")
        Me.LB_Byte5.TextAlign = CType(resources.GetObject("LB_Byte5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte5.Visible = CType(resources.GetObject("LB_Byte5.Visible"), Boolean)
        '
        'LB_Byte6
        '
        Me.LB_Byte6.AccessibleDescription = CType(resources.GetObject("LB_Byte6.AccessibleDescription"), String)
        Me.LB_Byte6.AccessibleName = CType(resources.GetObject("LB_Byte6.AccessibleName"), String)
        Me.LB_Byte6.AllowDrop = True
        Me.LB_Byte6.Anchor = CType(resources.GetObject("LB_Byte6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte6.AutoSize = CType(resources.GetObject("LB_Byte6.AutoSize"), Boolean)
        Me.LB_Byte6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte6.Dock = CType(resources.GetObject("LB_Byte6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte6.Enabled = CType(resources.GetObject("LB_Byte6.Enabled"), Boolean)
        Me.LB_Byte6.Font = CType(resources.GetObject("LB_Byte6.Font"), System.Drawing.Font)
        Me.LB_Byte6.Image = CType(resources.GetObject("LB_Byte6.Image"), System.Drawing.Image)
        Me.LB_Byte6.ImageAlign = CType(resources.GetObject("LB_Byte6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte6.ImageIndex = CType(resources.GetObject("LB_Byte6.ImageIndex"), Integer)
        Me.LB_Byte6.ImeMode = CType(resources.GetObject("LB_Byte6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte6.Location = CType(resources.GetObject("LB_Byte6.Location"), System.Drawing.Point)
        Me.LB_Byte6.Name = "LB_Byte6"
        Me.LB_Byte6.RightToLeft = CType(resources.GetObject("LB_Byte6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte6.Size = CType(resources.GetObject("LB_Byte6.Size"), System.Drawing.Size)
        Me.LB_Byte6.TabIndex = CType(resources.GetObject("LB_Byte6.TabIndex"), Integer)
        Me.LB_Byte6.Tag = "6"
        Me.LB_Byte6.Text = resources.GetString("LB_Byte6.Text")
        Me.LB_Byte6.TextAlign = CType(resources.GetObject("LB_Byte6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte6.Visible = CType(resources.GetObject("LB_Byte6.Visible"), Boolean)
        '
        'LB_Byte7
        '
        Me.LB_Byte7.AccessibleDescription = CType(resources.GetObject("LB_Byte7.AccessibleDescription"), String)
        Me.LB_Byte7.AccessibleName = CType(resources.GetObject("LB_Byte7.AccessibleName"), String)
        Me.LB_Byte7.AllowDrop = True
        Me.LB_Byte7.Anchor = CType(resources.GetObject("LB_Byte7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte7.AutoSize = CType(resources.GetObject("LB_Byte7.AutoSize"), Boolean)
        Me.LB_Byte7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte7.Dock = CType(resources.GetObject("LB_Byte7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte7.Enabled = CType(resources.GetObject("LB_Byte7.Enabled"), Boolean)
        Me.LB_Byte7.Font = CType(resources.GetObject("LB_Byte7.Font"), System.Drawing.Font)
        Me.LB_Byte7.Image = CType(resources.GetObject("LB_Byte7.Image"), System.Drawing.Image)
        Me.LB_Byte7.ImageAlign = CType(resources.GetObject("LB_Byte7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte7.ImageIndex = CType(resources.GetObject("LB_Byte7.ImageIndex"), Integer)
        Me.LB_Byte7.ImeMode = CType(resources.GetObject("LB_Byte7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte7.Location = CType(resources.GetObject("LB_Byte7.Location"), System.Drawing.Point)
        Me.LB_Byte7.Name = "LB_Byte7"
        Me.LB_Byte7.RightToLeft = CType(resources.GetObject("LB_Byte7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte7.Size = CType(resources.GetObject("LB_Byte7.Size"), System.Drawing.Size)
        Me.LB_Byte7.TabIndex = CType(resources.GetObject("LB_Byte7.TabIndex"), Integer)
        Me.LB_Byte7.Tag = "7"
        Me.LB_Byte7.Text = resources.GetString("LB_Byte7.Text")
        Me.LB_Byte7.TextAlign = CType(resources.GetObject("LB_Byte7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte7.Visible = CType(resources.GetObject("LB_Byte7.Visible"), Boolean)
        '
        'LB_AddrName0
        '
        Me.LB_AddrName0.AccessibleDescription = CType(resources.GetObject("LB_AddrName0.AccessibleDescription"), String)
        Me.LB_AddrName0.AccessibleName = CType(resources.GetObject("LB_AddrName0.AccessibleName"), String)
        Me.LB_AddrName0.Anchor = CType(resources.GetObject("LB_AddrName0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName0.AutoSize = CType(resources.GetObject("LB_AddrName0.AutoSize"), Boolean)
        Me.LB_AddrName0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName0.Dock = CType(resources.GetObject("LB_AddrName0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName0.Enabled = CType(resources.GetObject("LB_AddrName0.Enabled"), Boolean)
        Me.LB_AddrName0.Font = CType(resources.GetObject("LB_AddrName0.Font"), System.Drawing.Font)
        Me.LB_AddrName0.Image = CType(resources.GetObject("LB_AddrName0.Image"), System.Drawing.Image)
        Me.LB_AddrName0.ImageAlign = CType(resources.GetObject("LB_AddrName0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName0.ImageIndex = CType(resources.GetObject("LB_AddrName0.ImageIndex"), Integer)
        Me.LB_AddrName0.ImeMode = CType(resources.GetObject("LB_AddrName0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName0.Location = CType(resources.GetObject("LB_AddrName0.Location"), System.Drawing.Point)
        Me.LB_AddrName0.Name = "LB_AddrName0"
        Me.LB_AddrName0.RightToLeft = CType(resources.GetObject("LB_AddrName0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName0.Size = CType(resources.GetObject("LB_AddrName0.Size"), System.Drawing.Size)
        Me.LB_AddrName0.TabIndex = CType(resources.GetObject("LB_AddrName0.TabIndex"), Integer)
        Me.LB_AddrName0.Tag = "0"
        Me.LB_AddrName0.Text = resources.GetString("LB_AddrName0.Text")
        Me.LB_AddrName0.TextAlign = CType(resources.GetObject("LB_AddrName0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName0.Visible = CType(resources.GetObject("LB_AddrName0.Visible"), Boolean)
        '
        'LB_AddrName1
        '
        Me.LB_AddrName1.AccessibleDescription = CType(resources.GetObject("LB_AddrName1.AccessibleDescription"), String)
        Me.LB_AddrName1.AccessibleName = CType(resources.GetObject("LB_AddrName1.AccessibleName"), String)
        Me.LB_AddrName1.Anchor = CType(resources.GetObject("LB_AddrName1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName1.AutoSize = CType(resources.GetObject("LB_AddrName1.AutoSize"), Boolean)
        Me.LB_AddrName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName1.Dock = CType(resources.GetObject("LB_AddrName1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName1.Enabled = CType(resources.GetObject("LB_AddrName1.Enabled"), Boolean)
        Me.LB_AddrName1.Font = CType(resources.GetObject("LB_AddrName1.Font"), System.Drawing.Font)
        Me.LB_AddrName1.Image = CType(resources.GetObject("LB_AddrName1.Image"), System.Drawing.Image)
        Me.LB_AddrName1.ImageAlign = CType(resources.GetObject("LB_AddrName1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName1.ImageIndex = CType(resources.GetObject("LB_AddrName1.ImageIndex"), Integer)
        Me.LB_AddrName1.ImeMode = CType(resources.GetObject("LB_AddrName1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName1.Location = CType(resources.GetObject("LB_AddrName1.Location"), System.Drawing.Point)
        Me.LB_AddrName1.Name = "LB_AddrName1"
        Me.LB_AddrName1.RightToLeft = CType(resources.GetObject("LB_AddrName1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName1.Size = CType(resources.GetObject("LB_AddrName1.Size"), System.Drawing.Size)
        Me.LB_AddrName1.TabIndex = CType(resources.GetObject("LB_AddrName1.TabIndex"), Integer)
        Me.LB_AddrName1.Tag = "1"
        Me.LB_AddrName1.Text = resources.GetString("LB_AddrName1.Text")
        Me.LB_AddrName1.TextAlign = CType(resources.GetObject("LB_AddrName1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName1.Visible = CType(resources.GetObject("LB_AddrName1.Visible"), Boolean)
        '
        'LB_AddrName2
        '
        Me.LB_AddrName2.AccessibleDescription = CType(resources.GetObject("LB_AddrName2.AccessibleDescription"), String)
        Me.LB_AddrName2.AccessibleName = CType(resources.GetObject("LB_AddrName2.AccessibleName"), String)
        Me.LB_AddrName2.Anchor = CType(resources.GetObject("LB_AddrName2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName2.AutoSize = CType(resources.GetObject("LB_AddrName2.AutoSize"), Boolean)
        Me.LB_AddrName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName2.Dock = CType(resources.GetObject("LB_AddrName2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName2.Enabled = CType(resources.GetObject("LB_AddrName2.Enabled"), Boolean)
        Me.LB_AddrName2.Font = CType(resources.GetObject("LB_AddrName2.Font"), System.Drawing.Font)
        Me.LB_AddrName2.Image = CType(resources.GetObject("LB_AddrName2.Image"), System.Drawing.Image)
        Me.LB_AddrName2.ImageAlign = CType(resources.GetObject("LB_AddrName2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName2.ImageIndex = CType(resources.GetObject("LB_AddrName2.ImageIndex"), Integer)
        Me.LB_AddrName2.ImeMode = CType(resources.GetObject("LB_AddrName2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName2.Location = CType(resources.GetObject("LB_AddrName2.Location"), System.Drawing.Point)
        Me.LB_AddrName2.Name = "LB_AddrName2"
        Me.LB_AddrName2.RightToLeft = CType(resources.GetObject("LB_AddrName2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName2.Size = CType(resources.GetObject("LB_AddrName2.Size"), System.Drawing.Size)
        Me.LB_AddrName2.TabIndex = CType(resources.GetObject("LB_AddrName2.TabIndex"), Integer)
        Me.LB_AddrName2.Tag = "2"
        Me.LB_AddrName2.Text = resources.GetString("LB_AddrName2.Text")
        Me.LB_AddrName2.TextAlign = CType(resources.GetObject("LB_AddrName2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName2.Visible = CType(resources.GetObject("LB_AddrName2.Visible"), Boolean)
        '
        'LB_AddrName3
        '
        Me.LB_AddrName3.AccessibleDescription = CType(resources.GetObject("LB_AddrName3.AccessibleDescription"), String)
        Me.LB_AddrName3.AccessibleName = CType(resources.GetObject("LB_AddrName3.AccessibleName"), String)
        Me.LB_AddrName3.Anchor = CType(resources.GetObject("LB_AddrName3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName3.AutoSize = CType(resources.GetObject("LB_AddrName3.AutoSize"), Boolean)
        Me.LB_AddrName3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName3.Dock = CType(resources.GetObject("LB_AddrName3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName3.Enabled = CType(resources.GetObject("LB_AddrName3.Enabled"), Boolean)
        Me.LB_AddrName3.Font = CType(resources.GetObject("LB_AddrName3.Font"), System.Drawing.Font)
        Me.LB_AddrName3.Image = CType(resources.GetObject("LB_AddrName3.Image"), System.Drawing.Image)
        Me.LB_AddrName3.ImageAlign = CType(resources.GetObject("LB_AddrName3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName3.ImageIndex = CType(resources.GetObject("LB_AddrName3.ImageIndex"), Integer)
        Me.LB_AddrName3.ImeMode = CType(resources.GetObject("LB_AddrName3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName3.Location = CType(resources.GetObject("LB_AddrName3.Location"), System.Drawing.Point)
        Me.LB_AddrName3.Name = "LB_AddrName3"
        Me.LB_AddrName3.RightToLeft = CType(resources.GetObject("LB_AddrName3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName3.Size = CType(resources.GetObject("LB_AddrName3.Size"), System.Drawing.Size)
        Me.LB_AddrName3.TabIndex = CType(resources.GetObject("LB_AddrName3.TabIndex"), Integer)
        Me.LB_AddrName3.Tag = "3"
        Me.LB_AddrName3.Text = resources.GetString("LB_AddrName3.Text")
        Me.LB_AddrName3.TextAlign = CType(resources.GetObject("LB_AddrName3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName3.Visible = CType(resources.GetObject("LB_AddrName3.Visible"), Boolean)
        '
        'LB_AddrName4
        '
        Me.LB_AddrName4.AccessibleDescription = CType(resources.GetObject("LB_AddrName4.AccessibleDescription"), String)
        Me.LB_AddrName4.AccessibleName = CType(resources.GetObject("LB_AddrName4.AccessibleName"), String)
        Me.LB_AddrName4.Anchor = CType(resources.GetObject("LB_AddrName4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName4.AutoSize = CType(resources.GetObject("LB_AddrName4.AutoSize"), Boolean)
        Me.LB_AddrName4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName4.Dock = CType(resources.GetObject("LB_AddrName4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName4.Enabled = CType(resources.GetObject("LB_AddrName4.Enabled"), Boolean)
        Me.LB_AddrName4.Font = CType(resources.GetObject("LB_AddrName4.Font"), System.Drawing.Font)
        Me.LB_AddrName4.Image = CType(resources.GetObject("LB_AddrName4.Image"), System.Drawing.Image)
        Me.LB_AddrName4.ImageAlign = CType(resources.GetObject("LB_AddrName4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName4.ImageIndex = CType(resources.GetObject("LB_AddrName4.ImageIndex"), Integer)
        Me.LB_AddrName4.ImeMode = CType(resources.GetObject("LB_AddrName4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName4.Location = CType(resources.GetObject("LB_AddrName4.Location"), System.Drawing.Point)
        Me.LB_AddrName4.Name = "LB_AddrName4"
        Me.LB_AddrName4.RightToLeft = CType(resources.GetObject("LB_AddrName4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName4.Size = CType(resources.GetObject("LB_AddrName4.Size"), System.Drawing.Size)
        Me.LB_AddrName4.TabIndex = CType(resources.GetObject("LB_AddrName4.TabIndex"), Integer)
        Me.LB_AddrName4.Tag = "4"
        Me.LB_AddrName4.Text = resources.GetString("LB_AddrName4.Text")
        Me.LB_AddrName4.TextAlign = CType(resources.GetObject("LB_AddrName4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName4.Visible = CType(resources.GetObject("LB_AddrName4.Visible"), Boolean)
        '
        'LB_AddrName5
        '
        Me.LB_AddrName5.AccessibleDescription = CType(resources.GetObject("LB_AddrName5.AccessibleDescription"), String)
        Me.LB_AddrName5.AccessibleName = CType(resources.GetObject("LB_AddrName5.AccessibleName"), String)
        Me.LB_AddrName5.Anchor = CType(resources.GetObject("LB_AddrName5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName5.AutoSize = CType(resources.GetObject("LB_AddrName5.AutoSize"), Boolean)
        Me.LB_AddrName5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName5.Dock = CType(resources.GetObject("LB_AddrName5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName5.Enabled = CType(resources.GetObject("LB_AddrName5.Enabled"), Boolean)
        Me.LB_AddrName5.Font = CType(resources.GetObject("LB_AddrName5.Font"), System.Drawing.Font)
        Me.LB_AddrName5.Image = CType(resources.GetObject("LB_AddrName5.Image"), System.Drawing.Image)
        Me.LB_AddrName5.ImageAlign = CType(resources.GetObject("LB_AddrName5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName5.ImageIndex = CType(resources.GetObject("LB_AddrName5.ImageIndex"), Integer)
        Me.LB_AddrName5.ImeMode = CType(resources.GetObject("LB_AddrName5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName5.Location = CType(resources.GetObject("LB_AddrName5.Location"), System.Drawing.Point)
        Me.LB_AddrName5.Name = "LB_AddrName5"
        Me.LB_AddrName5.RightToLeft = CType(resources.GetObject("LB_AddrName5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName5.Size = CType(resources.GetObject("LB_AddrName5.Size"), System.Drawing.Size)
        Me.LB_AddrName5.TabIndex = CType(resources.GetObject("LB_AddrName5.TabIndex"), Integer)
        Me.LB_AddrName5.Tag = "5"
        Me.LB_AddrName5.Text = resources.GetString("LB_AddrName5.Text")
        Me.LB_AddrName5.TextAlign = CType(resources.GetObject("LB_AddrName5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName5.Visible = CType(resources.GetObject("LB_AddrName5.Visible"), Boolean)
        '
        'LB_AddrName6
        '
        Me.LB_AddrName6.AccessibleDescription = CType(resources.GetObject("LB_AddrName6.AccessibleDescription"), String)
        Me.LB_AddrName6.AccessibleName = CType(resources.GetObject("LB_AddrName6.AccessibleName"), String)
        Me.LB_AddrName6.Anchor = CType(resources.GetObject("LB_AddrName6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName6.AutoSize = CType(resources.GetObject("LB_AddrName6.AutoSize"), Boolean)
        Me.LB_AddrName6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName6.Dock = CType(resources.GetObject("LB_AddrName6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName6.Enabled = CType(resources.GetObject("LB_AddrName6.Enabled"), Boolean)
        Me.LB_AddrName6.Font = CType(resources.GetObject("LB_AddrName6.Font"), System.Drawing.Font)
        Me.LB_AddrName6.Image = CType(resources.GetObject("LB_AddrName6.Image"), System.Drawing.Image)
        Me.LB_AddrName6.ImageAlign = CType(resources.GetObject("LB_AddrName6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName6.ImageIndex = CType(resources.GetObject("LB_AddrName6.ImageIndex"), Integer)
        Me.LB_AddrName6.ImeMode = CType(resources.GetObject("LB_AddrName6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName6.Location = CType(resources.GetObject("LB_AddrName6.Location"), System.Drawing.Point)
        Me.LB_AddrName6.Name = "LB_AddrName6"
        Me.LB_AddrName6.RightToLeft = CType(resources.GetObject("LB_AddrName6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName6.Size = CType(resources.GetObject("LB_AddrName6.Size"), System.Drawing.Size)
        Me.LB_AddrName6.TabIndex = CType(resources.GetObject("LB_AddrName6.TabIndex"), Integer)
        Me.LB_AddrName6.Tag = "6"
        Me.LB_AddrName6.Text = resources.GetString("LB_AddrName6.Text")
        Me.LB_AddrName6.TextAlign = CType(resources.GetObject("LB_AddrName6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName6.Visible = CType(resources.GetObject("LB_AddrName6.Visible"), Boolean)
        '
        'LB_AddrName7
        '
        Me.LB_AddrName7.AccessibleDescription = CType(resources.GetObject("LB_AddrName7.AccessibleDescription"), String)
        Me.LB_AddrName7.AccessibleName = CType(resources.GetObject("LB_AddrName7.AccessibleName"), String)
        Me.LB_AddrName7.Anchor = CType(resources.GetObject("LB_AddrName7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AddrName7.AutoSize = CType(resources.GetObject("LB_AddrName7.AutoSize"), Boolean)
        Me.LB_AddrName7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AddrName7.Dock = CType(resources.GetObject("LB_AddrName7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AddrName7.Enabled = CType(resources.GetObject("LB_AddrName7.Enabled"), Boolean)
        Me.LB_AddrName7.Font = CType(resources.GetObject("LB_AddrName7.Font"), System.Drawing.Font)
        Me.LB_AddrName7.Image = CType(resources.GetObject("LB_AddrName7.Image"), System.Drawing.Image)
        Me.LB_AddrName7.ImageAlign = CType(resources.GetObject("LB_AddrName7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName7.ImageIndex = CType(resources.GetObject("LB_AddrName7.ImageIndex"), Integer)
        Me.LB_AddrName7.ImeMode = CType(resources.GetObject("LB_AddrName7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AddrName7.Location = CType(resources.GetObject("LB_AddrName7.Location"), System.Drawing.Point)
        Me.LB_AddrName7.Name = "LB_AddrName7"
        Me.LB_AddrName7.RightToLeft = CType(resources.GetObject("LB_AddrName7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AddrName7.Size = CType(resources.GetObject("LB_AddrName7.Size"), System.Drawing.Size)
        Me.LB_AddrName7.TabIndex = CType(resources.GetObject("LB_AddrName7.TabIndex"), Integer)
        Me.LB_AddrName7.Tag = "7"
        Me.LB_AddrName7.Text = resources.GetString("LB_AddrName7.Text")
        Me.LB_AddrName7.TextAlign = CType(resources.GetObject("LB_AddrName7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AddrName7.Visible = CType(resources.GetObject("LB_AddrName7.Visible"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = CType(resources.GetObject("Label20.AccessibleDescription"), String)
        Me.Label20.AccessibleName = CType(resources.GetObject("Label20.AccessibleName"), String)
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Tag = "-1"
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'LB_PDTelegram
        '
        Me.LB_PDTelegram.AccessibleDescription = CType(resources.GetObject("LB_PDTelegram.AccessibleDescription"), String)
        Me.LB_PDTelegram.AccessibleName = CType(resources.GetObject("LB_PDTelegram.AccessibleName"), String)
        Me.LB_PDTelegram.Anchor = CType(resources.GetObject("LB_PDTelegram.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PDTelegram.AutoSize = CType(resources.GetObject("LB_PDTelegram.AutoSize"), Boolean)
        Me.LB_PDTelegram.Dock = CType(resources.GetObject("LB_PDTelegram.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PDTelegram.Enabled = CType(resources.GetObject("LB_PDTelegram.Enabled"), Boolean)
        Me.LB_PDTelegram.Font = CType(resources.GetObject("LB_PDTelegram.Font"), System.Drawing.Font)
        Me.LB_PDTelegram.Image = CType(resources.GetObject("LB_PDTelegram.Image"), System.Drawing.Image)
        Me.LB_PDTelegram.ImageAlign = CType(resources.GetObject("LB_PDTelegram.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PDTelegram.ImageIndex = CType(resources.GetObject("LB_PDTelegram.ImageIndex"), Integer)
        Me.LB_PDTelegram.ImeMode = CType(resources.GetObject("LB_PDTelegram.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PDTelegram.Location = CType(resources.GetObject("LB_PDTelegram.Location"), System.Drawing.Point)
        Me.LB_PDTelegram.Name = "LB_PDTelegram"
        Me.LB_PDTelegram.RightToLeft = CType(resources.GetObject("LB_PDTelegram.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PDTelegram.Size = CType(resources.GetObject("LB_PDTelegram.Size"), System.Drawing.Size)
        Me.LB_PDTelegram.TabIndex = CType(resources.GetObject("LB_PDTelegram.TabIndex"), Integer)
        Me.LB_PDTelegram.Text = resources.GetString("LB_PDTelegram.Text")
        Me.LB_PDTelegram.TextAlign = CType(resources.GetObject("LB_PDTelegram.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PDTelegram.Visible = CType(resources.GetObject("LB_PDTelegram.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Tag = "-1"
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = CType(resources.GetObject("Label11.AccessibleDescription"), String)
        Me.Label11.AccessibleName = CType(resources.GetObject("Label11.AccessibleName"), String)
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Tag = "-1"
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'LV_Register
        '
        Me.LV_Register.AccessibleDescription = CType(resources.GetObject("LV_Register.AccessibleDescription"), String)
        Me.LV_Register.AccessibleName = CType(resources.GetObject("LV_Register.AccessibleName"), String)
        Me.LV_Register.Alignment = CType(resources.GetObject("LV_Register.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.LV_Register.Anchor = CType(resources.GetObject("LV_Register.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LV_Register.BackgroundImage = CType(resources.GetObject("LV_Register.BackgroundImage"), System.Drawing.Image)
        Me.LV_Register.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.LV_Register.Dock = CType(resources.GetObject("LV_Register.Dock"), System.Windows.Forms.DockStyle)
        Me.LV_Register.Enabled = CType(resources.GetObject("LV_Register.Enabled"), Boolean)
        Me.LV_Register.Font = CType(resources.GetObject("LV_Register.Font"), System.Drawing.Font)
        Me.LV_Register.FullRowSelect = True
        Me.LV_Register.GridLines = True
        Me.LV_Register.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.LV_Register.ImeMode = CType(resources.GetObject("LV_Register.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LV_Register.LabelWrap = CType(resources.GetObject("LV_Register.LabelWrap"), Boolean)
        Me.LV_Register.Location = CType(resources.GetObject("LV_Register.Location"), System.Drawing.Point)
        Me.LV_Register.MultiSelect = False
        Me.LV_Register.Name = "LV_Register"
        Me.LV_Register.RightToLeft = CType(resources.GetObject("LV_Register.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LV_Register.Size = CType(resources.GetObject("LV_Register.Size"), System.Drawing.Size)
        Me.LV_Register.TabIndex = CType(resources.GetObject("LV_Register.TabIndex"), Integer)
        Me.LV_Register.Text = resources.GetString("LV_Register.Text")
        Me.LV_Register.View = System.Windows.Forms.View.Details
        Me.LV_Register.Visible = CType(resources.GetObject("LV_Register.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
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
        'CB_HighLow0
        '
        Me.CB_HighLow0.AccessibleDescription = CType(resources.GetObject("CB_HighLow0.AccessibleDescription"), String)
        Me.CB_HighLow0.AccessibleName = CType(resources.GetObject("CB_HighLow0.AccessibleName"), String)
        Me.CB_HighLow0.Anchor = CType(resources.GetObject("CB_HighLow0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow0.BackgroundImage = CType(resources.GetObject("CB_HighLow0.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow0.Dock = CType(resources.GetObject("CB_HighLow0.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow0.Enabled = CType(resources.GetObject("CB_HighLow0.Enabled"), Boolean)
        Me.CB_HighLow0.Font = CType(resources.GetObject("CB_HighLow0.Font"), System.Drawing.Font)
        Me.CB_HighLow0.ImeMode = CType(resources.GetObject("CB_HighLow0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow0.IntegralHeight = CType(resources.GetObject("CB_HighLow0.IntegralHeight"), Boolean)
        Me.CB_HighLow0.ItemHeight = CType(resources.GetObject("CB_HighLow0.ItemHeight"), Integer)
        Me.CB_HighLow0.Items.AddRange(New Object() {resources.GetString("CB_HighLow0.Items.Items"), resources.GetString("CB_HighLow0.Items.Items1")})
        Me.CB_HighLow0.Location = CType(resources.GetObject("CB_HighLow0.Location"), System.Drawing.Point)
        Me.CB_HighLow0.MaxDropDownItems = CType(resources.GetObject("CB_HighLow0.MaxDropDownItems"), Integer)
        Me.CB_HighLow0.MaxLength = CType(resources.GetObject("CB_HighLow0.MaxLength"), Integer)
        Me.CB_HighLow0.Name = "CB_HighLow0"
        Me.CB_HighLow0.RightToLeft = CType(resources.GetObject("CB_HighLow0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow0.Size = CType(resources.GetObject("CB_HighLow0.Size"), System.Drawing.Size)
        Me.CB_HighLow0.TabIndex = CType(resources.GetObject("CB_HighLow0.TabIndex"), Integer)
        Me.CB_HighLow0.Tag = "0"
        Me.CB_HighLow0.Text = resources.GetString("CB_HighLow0.Text")
        Me.CB_HighLow0.Visible = CType(resources.GetObject("CB_HighLow0.Visible"), Boolean)
        '
        'CB_HighLow1
        '
        Me.CB_HighLow1.AccessibleDescription = CType(resources.GetObject("CB_HighLow1.AccessibleDescription"), String)
        Me.CB_HighLow1.AccessibleName = CType(resources.GetObject("CB_HighLow1.AccessibleName"), String)
        Me.CB_HighLow1.Anchor = CType(resources.GetObject("CB_HighLow1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow1.BackgroundImage = CType(resources.GetObject("CB_HighLow1.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow1.Dock = CType(resources.GetObject("CB_HighLow1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow1.Enabled = CType(resources.GetObject("CB_HighLow1.Enabled"), Boolean)
        Me.CB_HighLow1.Font = CType(resources.GetObject("CB_HighLow1.Font"), System.Drawing.Font)
        Me.CB_HighLow1.ImeMode = CType(resources.GetObject("CB_HighLow1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow1.IntegralHeight = CType(resources.GetObject("CB_HighLow1.IntegralHeight"), Boolean)
        Me.CB_HighLow1.ItemHeight = CType(resources.GetObject("CB_HighLow1.ItemHeight"), Integer)
        Me.CB_HighLow1.Items.AddRange(New Object() {resources.GetString("CB_HighLow1.Items.Items"), resources.GetString("CB_HighLow1.Items.Items1")})
        Me.CB_HighLow1.Location = CType(resources.GetObject("CB_HighLow1.Location"), System.Drawing.Point)
        Me.CB_HighLow1.MaxDropDownItems = CType(resources.GetObject("CB_HighLow1.MaxDropDownItems"), Integer)
        Me.CB_HighLow1.MaxLength = CType(resources.GetObject("CB_HighLow1.MaxLength"), Integer)
        Me.CB_HighLow1.Name = "CB_HighLow1"
        Me.CB_HighLow1.RightToLeft = CType(resources.GetObject("CB_HighLow1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow1.Size = CType(resources.GetObject("CB_HighLow1.Size"), System.Drawing.Size)
        Me.CB_HighLow1.TabIndex = CType(resources.GetObject("CB_HighLow1.TabIndex"), Integer)
        Me.CB_HighLow1.Tag = "1"
        Me.CB_HighLow1.Text = resources.GetString("CB_HighLow1.Text")
        Me.CB_HighLow1.Visible = CType(resources.GetObject("CB_HighLow1.Visible"), Boolean)
        '
        'CB_HighLow2
        '
        Me.CB_HighLow2.AccessibleDescription = CType(resources.GetObject("CB_HighLow2.AccessibleDescription"), String)
        Me.CB_HighLow2.AccessibleName = CType(resources.GetObject("CB_HighLow2.AccessibleName"), String)
        Me.CB_HighLow2.Anchor = CType(resources.GetObject("CB_HighLow2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow2.BackgroundImage = CType(resources.GetObject("CB_HighLow2.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow2.Dock = CType(resources.GetObject("CB_HighLow2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow2.Enabled = CType(resources.GetObject("CB_HighLow2.Enabled"), Boolean)
        Me.CB_HighLow2.Font = CType(resources.GetObject("CB_HighLow2.Font"), System.Drawing.Font)
        Me.CB_HighLow2.ImeMode = CType(resources.GetObject("CB_HighLow2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow2.IntegralHeight = CType(resources.GetObject("CB_HighLow2.IntegralHeight"), Boolean)
        Me.CB_HighLow2.ItemHeight = CType(resources.GetObject("CB_HighLow2.ItemHeight"), Integer)
        Me.CB_HighLow2.Items.AddRange(New Object() {resources.GetString("CB_HighLow2.Items.Items"), resources.GetString("CB_HighLow2.Items.Items1")})
        Me.CB_HighLow2.Location = CType(resources.GetObject("CB_HighLow2.Location"), System.Drawing.Point)
        Me.CB_HighLow2.MaxDropDownItems = CType(resources.GetObject("CB_HighLow2.MaxDropDownItems"), Integer)
        Me.CB_HighLow2.MaxLength = CType(resources.GetObject("CB_HighLow2.MaxLength"), Integer)
        Me.CB_HighLow2.Name = "CB_HighLow2"
        Me.CB_HighLow2.RightToLeft = CType(resources.GetObject("CB_HighLow2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow2.Size = CType(resources.GetObject("CB_HighLow2.Size"), System.Drawing.Size)
        Me.CB_HighLow2.TabIndex = CType(resources.GetObject("CB_HighLow2.TabIndex"), Integer)
        Me.CB_HighLow2.Tag = "2"
        Me.CB_HighLow2.Text = resources.GetString("CB_HighLow2.Text")
        Me.CB_HighLow2.Visible = CType(resources.GetObject("CB_HighLow2.Visible"), Boolean)
        '
        'CB_HighLow3
        '
        Me.CB_HighLow3.AccessibleDescription = CType(resources.GetObject("CB_HighLow3.AccessibleDescription"), String)
        Me.CB_HighLow3.AccessibleName = CType(resources.GetObject("CB_HighLow3.AccessibleName"), String)
        Me.CB_HighLow3.Anchor = CType(resources.GetObject("CB_HighLow3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow3.BackgroundImage = CType(resources.GetObject("CB_HighLow3.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow3.Dock = CType(resources.GetObject("CB_HighLow3.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow3.Enabled = CType(resources.GetObject("CB_HighLow3.Enabled"), Boolean)
        Me.CB_HighLow3.Font = CType(resources.GetObject("CB_HighLow3.Font"), System.Drawing.Font)
        Me.CB_HighLow3.ImeMode = CType(resources.GetObject("CB_HighLow3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow3.IntegralHeight = CType(resources.GetObject("CB_HighLow3.IntegralHeight"), Boolean)
        Me.CB_HighLow3.ItemHeight = CType(resources.GetObject("CB_HighLow3.ItemHeight"), Integer)
        Me.CB_HighLow3.Items.AddRange(New Object() {resources.GetString("CB_HighLow3.Items.Items"), resources.GetString("CB_HighLow3.Items.Items1")})
        Me.CB_HighLow3.Location = CType(resources.GetObject("CB_HighLow3.Location"), System.Drawing.Point)
        Me.CB_HighLow3.MaxDropDownItems = CType(resources.GetObject("CB_HighLow3.MaxDropDownItems"), Integer)
        Me.CB_HighLow3.MaxLength = CType(resources.GetObject("CB_HighLow3.MaxLength"), Integer)
        Me.CB_HighLow3.Name = "CB_HighLow3"
        Me.CB_HighLow3.RightToLeft = CType(resources.GetObject("CB_HighLow3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow3.Size = CType(resources.GetObject("CB_HighLow3.Size"), System.Drawing.Size)
        Me.CB_HighLow3.TabIndex = CType(resources.GetObject("CB_HighLow3.TabIndex"), Integer)
        Me.CB_HighLow3.Tag = "3"
        Me.CB_HighLow3.Text = resources.GetString("CB_HighLow3.Text")
        Me.CB_HighLow3.Visible = CType(resources.GetObject("CB_HighLow3.Visible"), Boolean)
        '
        'CB_HighLow6
        '
        Me.CB_HighLow6.AccessibleDescription = CType(resources.GetObject("CB_HighLow6.AccessibleDescription"), String)
        Me.CB_HighLow6.AccessibleName = CType(resources.GetObject("CB_HighLow6.AccessibleName"), String)
        Me.CB_HighLow6.Anchor = CType(resources.GetObject("CB_HighLow6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow6.BackgroundImage = CType(resources.GetObject("CB_HighLow6.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow6.Dock = CType(resources.GetObject("CB_HighLow6.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow6.Enabled = CType(resources.GetObject("CB_HighLow6.Enabled"), Boolean)
        Me.CB_HighLow6.Font = CType(resources.GetObject("CB_HighLow6.Font"), System.Drawing.Font)
        Me.CB_HighLow6.ImeMode = CType(resources.GetObject("CB_HighLow6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow6.IntegralHeight = CType(resources.GetObject("CB_HighLow6.IntegralHeight"), Boolean)
        Me.CB_HighLow6.ItemHeight = CType(resources.GetObject("CB_HighLow6.ItemHeight"), Integer)
        Me.CB_HighLow6.Items.AddRange(New Object() {resources.GetString("CB_HighLow6.Items.Items"), resources.GetString("CB_HighLow6.Items.Items1")})
        Me.CB_HighLow6.Location = CType(resources.GetObject("CB_HighLow6.Location"), System.Drawing.Point)
        Me.CB_HighLow6.MaxDropDownItems = CType(resources.GetObject("CB_HighLow6.MaxDropDownItems"), Integer)
        Me.CB_HighLow6.MaxLength = CType(resources.GetObject("CB_HighLow6.MaxLength"), Integer)
        Me.CB_HighLow6.Name = "CB_HighLow6"
        Me.CB_HighLow6.RightToLeft = CType(resources.GetObject("CB_HighLow6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow6.Size = CType(resources.GetObject("CB_HighLow6.Size"), System.Drawing.Size)
        Me.CB_HighLow6.TabIndex = CType(resources.GetObject("CB_HighLow6.TabIndex"), Integer)
        Me.CB_HighLow6.Tag = "6"
        Me.CB_HighLow6.Text = resources.GetString("CB_HighLow6.Text")
        Me.CB_HighLow6.Visible = CType(resources.GetObject("CB_HighLow6.Visible"), Boolean)
        '
        'CB_HighLow4
        '
        Me.CB_HighLow4.AccessibleDescription = CType(resources.GetObject("CB_HighLow4.AccessibleDescription"), String)
        Me.CB_HighLow4.AccessibleName = CType(resources.GetObject("CB_HighLow4.AccessibleName"), String)
        Me.CB_HighLow4.Anchor = CType(resources.GetObject("CB_HighLow4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow4.BackgroundImage = CType(resources.GetObject("CB_HighLow4.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow4.Dock = CType(resources.GetObject("CB_HighLow4.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow4.Enabled = CType(resources.GetObject("CB_HighLow4.Enabled"), Boolean)
        Me.CB_HighLow4.Font = CType(resources.GetObject("CB_HighLow4.Font"), System.Drawing.Font)
        Me.CB_HighLow4.ImeMode = CType(resources.GetObject("CB_HighLow4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow4.IntegralHeight = CType(resources.GetObject("CB_HighLow4.IntegralHeight"), Boolean)
        Me.CB_HighLow4.ItemHeight = CType(resources.GetObject("CB_HighLow4.ItemHeight"), Integer)
        Me.CB_HighLow4.Items.AddRange(New Object() {resources.GetString("CB_HighLow4.Items.Items"), resources.GetString("CB_HighLow4.Items.Items1")})
        Me.CB_HighLow4.Location = CType(resources.GetObject("CB_HighLow4.Location"), System.Drawing.Point)
        Me.CB_HighLow4.MaxDropDownItems = CType(resources.GetObject("CB_HighLow4.MaxDropDownItems"), Integer)
        Me.CB_HighLow4.MaxLength = CType(resources.GetObject("CB_HighLow4.MaxLength"), Integer)
        Me.CB_HighLow4.Name = "CB_HighLow4"
        Me.CB_HighLow4.RightToLeft = CType(resources.GetObject("CB_HighLow4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow4.Size = CType(resources.GetObject("CB_HighLow4.Size"), System.Drawing.Size)
        Me.CB_HighLow4.TabIndex = CType(resources.GetObject("CB_HighLow4.TabIndex"), Integer)
        Me.CB_HighLow4.Tag = "4"
        Me.CB_HighLow4.Text = resources.GetString("CB_HighLow4.Text")
        Me.CB_HighLow4.Visible = CType(resources.GetObject("CB_HighLow4.Visible"), Boolean)
        '
        'CB_HighLow7
        '
        Me.CB_HighLow7.AccessibleDescription = CType(resources.GetObject("CB_HighLow7.AccessibleDescription"), String)
        Me.CB_HighLow7.AccessibleName = CType(resources.GetObject("CB_HighLow7.AccessibleName"), String)
        Me.CB_HighLow7.Anchor = CType(resources.GetObject("CB_HighLow7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow7.BackgroundImage = CType(resources.GetObject("CB_HighLow7.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow7.Dock = CType(resources.GetObject("CB_HighLow7.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow7.Enabled = CType(resources.GetObject("CB_HighLow7.Enabled"), Boolean)
        Me.CB_HighLow7.Font = CType(resources.GetObject("CB_HighLow7.Font"), System.Drawing.Font)
        Me.CB_HighLow7.ImeMode = CType(resources.GetObject("CB_HighLow7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow7.IntegralHeight = CType(resources.GetObject("CB_HighLow7.IntegralHeight"), Boolean)
        Me.CB_HighLow7.ItemHeight = CType(resources.GetObject("CB_HighLow7.ItemHeight"), Integer)
        Me.CB_HighLow7.Items.AddRange(New Object() {resources.GetString("CB_HighLow7.Items.Items"), resources.GetString("CB_HighLow7.Items.Items1")})
        Me.CB_HighLow7.Location = CType(resources.GetObject("CB_HighLow7.Location"), System.Drawing.Point)
        Me.CB_HighLow7.MaxDropDownItems = CType(resources.GetObject("CB_HighLow7.MaxDropDownItems"), Integer)
        Me.CB_HighLow7.MaxLength = CType(resources.GetObject("CB_HighLow7.MaxLength"), Integer)
        Me.CB_HighLow7.Name = "CB_HighLow7"
        Me.CB_HighLow7.RightToLeft = CType(resources.GetObject("CB_HighLow7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow7.Size = CType(resources.GetObject("CB_HighLow7.Size"), System.Drawing.Size)
        Me.CB_HighLow7.TabIndex = CType(resources.GetObject("CB_HighLow7.TabIndex"), Integer)
        Me.CB_HighLow7.Tag = "7"
        Me.CB_HighLow7.Text = resources.GetString("CB_HighLow7.Text")
        Me.CB_HighLow7.Visible = CType(resources.GetObject("CB_HighLow7.Visible"), Boolean)
        '
        'CB_HighLow5
        '
        Me.CB_HighLow5.AccessibleDescription = CType(resources.GetObject("CB_HighLow5.AccessibleDescription"), String)
        Me.CB_HighLow5.AccessibleName = CType(resources.GetObject("CB_HighLow5.AccessibleName"), String)
        Me.CB_HighLow5.Anchor = CType(resources.GetObject("CB_HighLow5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_HighLow5.BackgroundImage = CType(resources.GetObject("CB_HighLow5.BackgroundImage"), System.Drawing.Image)
        Me.CB_HighLow5.Dock = CType(resources.GetObject("CB_HighLow5.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_HighLow5.Enabled = CType(resources.GetObject("CB_HighLow5.Enabled"), Boolean)
        Me.CB_HighLow5.Font = CType(resources.GetObject("CB_HighLow5.Font"), System.Drawing.Font)
        Me.CB_HighLow5.ImeMode = CType(resources.GetObject("CB_HighLow5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_HighLow5.IntegralHeight = CType(resources.GetObject("CB_HighLow5.IntegralHeight"), Boolean)
        Me.CB_HighLow5.ItemHeight = CType(resources.GetObject("CB_HighLow5.ItemHeight"), Integer)
        Me.CB_HighLow5.Items.AddRange(New Object() {resources.GetString("CB_HighLow5.Items.Items"), resources.GetString("CB_HighLow5.Items.Items1")})
        Me.CB_HighLow5.Location = CType(resources.GetObject("CB_HighLow5.Location"), System.Drawing.Point)
        Me.CB_HighLow5.MaxDropDownItems = CType(resources.GetObject("CB_HighLow5.MaxDropDownItems"), Integer)
        Me.CB_HighLow5.MaxLength = CType(resources.GetObject("CB_HighLow5.MaxLength"), Integer)
        Me.CB_HighLow5.Name = "CB_HighLow5"
        Me.CB_HighLow5.RightToLeft = CType(resources.GetObject("CB_HighLow5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_HighLow5.Size = CType(resources.GetObject("CB_HighLow5.Size"), System.Drawing.Size)
        Me.CB_HighLow5.TabIndex = CType(resources.GetObject("CB_HighLow5.TabIndex"), Integer)
        Me.CB_HighLow5.Tag = "5"
        Me.CB_HighLow5.Text = resources.GetString("CB_HighLow5.Text")
        Me.CB_HighLow5.Visible = CType(resources.GetObject("CB_HighLow5.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Tag = "-1"
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Tag = "-1"
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Tag = "-1"
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Tag = "-1"
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'CB_SendIstTele
        '
        Me.CB_SendIstTele.AccessibleDescription = CType(resources.GetObject("CB_SendIstTele.AccessibleDescription"), String)
        Me.CB_SendIstTele.AccessibleName = CType(resources.GetObject("CB_SendIstTele.AccessibleName"), String)
        Me.CB_SendIstTele.Anchor = CType(resources.GetObject("CB_SendIstTele.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_SendIstTele.Appearance = CType(resources.GetObject("CB_SendIstTele.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_SendIstTele.BackgroundImage = CType(resources.GetObject("CB_SendIstTele.BackgroundImage"), System.Drawing.Image)
        Me.CB_SendIstTele.CheckAlign = CType(resources.GetObject("CB_SendIstTele.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_SendIstTele.Dock = CType(resources.GetObject("CB_SendIstTele.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_SendIstTele.Enabled = CType(resources.GetObject("CB_SendIstTele.Enabled"), Boolean)
        Me.CB_SendIstTele.FlatStyle = CType(resources.GetObject("CB_SendIstTele.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_SendIstTele.Font = CType(resources.GetObject("CB_SendIstTele.Font"), System.Drawing.Font)
        Me.CB_SendIstTele.Image = CType(resources.GetObject("CB_SendIstTele.Image"), System.Drawing.Image)
        Me.CB_SendIstTele.ImageAlign = CType(resources.GetObject("CB_SendIstTele.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_SendIstTele.ImageIndex = CType(resources.GetObject("CB_SendIstTele.ImageIndex"), Integer)
        Me.CB_SendIstTele.ImeMode = CType(resources.GetObject("CB_SendIstTele.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_SendIstTele.Location = CType(resources.GetObject("CB_SendIstTele.Location"), System.Drawing.Point)
        Me.CB_SendIstTele.Name = "CB_SendIstTele"
        Me.CB_SendIstTele.RightToLeft = CType(resources.GetObject("CB_SendIstTele.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_SendIstTele.Size = CType(resources.GetObject("CB_SendIstTele.Size"), System.Drawing.Size)
        Me.CB_SendIstTele.TabIndex = CType(resources.GetObject("CB_SendIstTele.TabIndex"), Integer)
        Me.CB_SendIstTele.Text = resources.GetString("CB_SendIstTele.Text")
        Me.CB_SendIstTele.TextAlign = CType(resources.GetObject("CB_SendIstTele.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_SendIstTele.Visible = CType(resources.GetObject("CB_SendIstTele.Visible"), Boolean)
        '
        'NUD_TelegramLength
        '
        Me.NUD_TelegramLength.AccessibleDescription = CType(resources.GetObject("NUD_TelegramLength.AccessibleDescription"), String)
        Me.NUD_TelegramLength.AccessibleName = CType(resources.GetObject("NUD_TelegramLength.AccessibleName"), String)
        Me.NUD_TelegramLength.Anchor = CType(resources.GetObject("NUD_TelegramLength.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_TelegramLength.Dock = CType(resources.GetObject("NUD_TelegramLength.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_TelegramLength.Enabled = CType(resources.GetObject("NUD_TelegramLength.Enabled"), Boolean)
        Me.NUD_TelegramLength.Font = CType(resources.GetObject("NUD_TelegramLength.Font"), System.Drawing.Font)
        Me.NUD_TelegramLength.ImeMode = CType(resources.GetObject("NUD_TelegramLength.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_TelegramLength.Location = CType(resources.GetObject("NUD_TelegramLength.Location"), System.Drawing.Point)
        Me.NUD_TelegramLength.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUD_TelegramLength.Name = "NUD_TelegramLength"
        Me.NUD_TelegramLength.RightToLeft = CType(resources.GetObject("NUD_TelegramLength.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_TelegramLength.Size = CType(resources.GetObject("NUD_TelegramLength.Size"), System.Drawing.Size)
        Me.NUD_TelegramLength.TabIndex = CType(resources.GetObject("NUD_TelegramLength.TabIndex"), Integer)
        Me.NUD_TelegramLength.TextAlign = CType(resources.GetObject("NUD_TelegramLength.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_TelegramLength.ThousandsSeparator = CType(resources.GetObject("NUD_TelegramLength.ThousandsSeparator"), Boolean)
        Me.NUD_TelegramLength.UpDownAlign = CType(resources.GetObject("NUD_TelegramLength.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_TelegramLength.Visible = CType(resources.GetObject("NUD_TelegramLength.Visible"), Boolean)
        '
        'L_TelegramLength
        '
        Me.L_TelegramLength.AccessibleDescription = CType(resources.GetObject("L_TelegramLength.AccessibleDescription"), String)
        Me.L_TelegramLength.AccessibleName = CType(resources.GetObject("L_TelegramLength.AccessibleName"), String)
        Me.L_TelegramLength.Anchor = CType(resources.GetObject("L_TelegramLength.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_TelegramLength.AutoSize = CType(resources.GetObject("L_TelegramLength.AutoSize"), Boolean)
        Me.L_TelegramLength.Dock = CType(resources.GetObject("L_TelegramLength.Dock"), System.Windows.Forms.DockStyle)
        Me.L_TelegramLength.Enabled = CType(resources.GetObject("L_TelegramLength.Enabled"), Boolean)
        Me.L_TelegramLength.Font = CType(resources.GetObject("L_TelegramLength.Font"), System.Drawing.Font)
        Me.L_TelegramLength.Image = CType(resources.GetObject("L_TelegramLength.Image"), System.Drawing.Image)
        Me.L_TelegramLength.ImageAlign = CType(resources.GetObject("L_TelegramLength.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_TelegramLength.ImageIndex = CType(resources.GetObject("L_TelegramLength.ImageIndex"), Integer)
        Me.L_TelegramLength.ImeMode = CType(resources.GetObject("L_TelegramLength.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_TelegramLength.Location = CType(resources.GetObject("L_TelegramLength.Location"), System.Drawing.Point)
        Me.L_TelegramLength.Name = "L_TelegramLength"
        Me.L_TelegramLength.RightToLeft = CType(resources.GetObject("L_TelegramLength.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_TelegramLength.Size = CType(resources.GetObject("L_TelegramLength.Size"), System.Drawing.Size)
        Me.L_TelegramLength.TabIndex = CType(resources.GetObject("L_TelegramLength.TabIndex"), Integer)
        Me.L_TelegramLength.Text = resources.GetString("L_TelegramLength.Text")
        Me.L_TelegramLength.TextAlign = CType(resources.GetObject("L_TelegramLength.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_TelegramLength.Visible = CType(resources.GetObject("L_TelegramLength.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'ParamCANBusTPDO
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.L_TelegramLength, Me.NUD_TelegramLength, Me.CB_SendIstTele, Me.CB_HighLow0, Me.LB_Byte0, Me.LB_Byte1, Me.LB_Byte2, Me.LB_Byte3, Me.LB_Byte4, Me.LB_Byte5, Me.LB_Byte6, Me.LB_Byte7, Me.LB_AddrName0, Me.LB_AddrName1, Me.LB_AddrName2, Me.LB_AddrName3, Me.LB_AddrName4, Me.LB_AddrName5, Me.LB_AddrName6, Me.LB_AddrName7, Me.Label20, Me.Label9, Me.LB_PDTelegram, Me.Label10, Me.Label11, Me.LV_Register, Me.LB_PageName, Me.CB_HighLow1, Me.CB_HighLow2, Me.CB_HighLow3, Me.CB_HighLow6, Me.CB_HighLow4, Me.CB_HighLow7, Me.CB_HighLow5, Me.Label1, Me.Label2, Me.Label3, Me.Label4})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamCANNovIstTele"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.NUD_TelegramLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
