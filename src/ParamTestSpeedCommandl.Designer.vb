Partial Public Class ParamTestSpeedCommandl
    Inherits C_ParamPage

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestSpeedCommandl))
        Me.TB_SpeedInput = New System.Windows.Forms.TrackBar
        Me.L_Speed = New System.Windows.Forms.Label
        Me.CB_Reverse = New System.Windows.Forms.CheckBox
        Me.GB_SpeedTest = New System.Windows.Forms.GroupBox
        Me.RB_DirP = New System.Windows.Forms.RadioButton
        Me.RB_DirN = New System.Windows.Forms.RadioButton
        Me.LB_Direction = New System.Windows.Forms.Label
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.L_SpeedUnit = New System.Windows.Forms.Label
        Me.BN_TippenP = New System.Windows.Forms.Button
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Tippen = New System.Windows.Forms.GroupBox
        Me.TB_TippenSpeed = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BN_TippenN = New System.Windows.Forms.Button
        Me.GB_Reversing = New System.Windows.Forms.GroupBox
        CType(Me.TB_SpeedInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_SpeedTest.SuspendLayout()
        Me.GB_Tippen.SuspendLayout()
        Me.GB_Reversing.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_SpeedInput
        '
        Me.TB_SpeedInput.AccessibleDescription = CType(resources.GetObject("TB_SpeedInput.AccessibleDescription"), String)
        Me.TB_SpeedInput.AccessibleName = CType(resources.GetObject("TB_SpeedInput.AccessibleName"), String)
        Me.TB_SpeedInput.Anchor = CType(resources.GetObject("TB_SpeedInput.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_SpeedInput.BackgroundImage = CType(resources.GetObject("TB_SpeedInput.BackgroundImage"), System.Drawing.Image)
        Me.TB_SpeedInput.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SpeedInput.Dock = CType(resources.GetObject("TB_SpeedInput.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_SpeedInput.Enabled = CType(resources.GetObject("TB_SpeedInput.Enabled"), Boolean)
        Me.TB_SpeedInput.Font = CType(resources.GetObject("TB_SpeedInput.Font"), System.Drawing.Font)
        Me.TB_SpeedInput.ImeMode = CType(resources.GetObject("TB_SpeedInput.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_SpeedInput.LargeChange = 2048
        Me.TB_SpeedInput.Location = CType(resources.GetObject("TB_SpeedInput.Location"), System.Drawing.Point)
        Me.TB_SpeedInput.Maximum = 32767
        Me.TB_SpeedInput.Name = "TB_SpeedInput"
        Me.TB_SpeedInput.Orientation = CType(resources.GetObject("TB_SpeedInput.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_SpeedInput.RightToLeft = CType(resources.GetObject("TB_SpeedInput.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_SpeedInput.Size = CType(resources.GetObject("TB_SpeedInput.Size"), System.Drawing.Size)
        Me.TB_SpeedInput.SmallChange = 512
        Me.TB_SpeedInput.TabIndex = CType(resources.GetObject("TB_SpeedInput.TabIndex"), Integer)
        Me.TB_SpeedInput.Text = resources.GetString("TB_SpeedInput.Text")
        Me.TB_SpeedInput.TickFrequency = 1024
        Me.TB_SpeedInput.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_SpeedInput.Visible = CType(resources.GetObject("TB_SpeedInput.Visible"), Boolean)
        '
        'L_Speed
        '
        Me.L_Speed.AccessibleDescription = CType(resources.GetObject("L_Speed.AccessibleDescription"), String)
        Me.L_Speed.AccessibleName = CType(resources.GetObject("L_Speed.AccessibleName"), String)
        Me.L_Speed.Anchor = CType(resources.GetObject("L_Speed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Speed.AutoSize = CType(resources.GetObject("L_Speed.AutoSize"), Boolean)
        Me.L_Speed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Speed.Dock = CType(resources.GetObject("L_Speed.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Speed.Enabled = CType(resources.GetObject("L_Speed.Enabled"), Boolean)
        Me.L_Speed.Font = CType(resources.GetObject("L_Speed.Font"), System.Drawing.Font)
        Me.L_Speed.Image = CType(resources.GetObject("L_Speed.Image"), System.Drawing.Image)
        Me.L_Speed.ImageAlign = CType(resources.GetObject("L_Speed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Speed.ImageIndex = CType(resources.GetObject("L_Speed.ImageIndex"), Integer)
        Me.L_Speed.ImeMode = CType(resources.GetObject("L_Speed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Speed.Location = CType(resources.GetObject("L_Speed.Location"), System.Drawing.Point)
        Me.L_Speed.Name = "L_Speed"
        Me.L_Speed.RightToLeft = CType(resources.GetObject("L_Speed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Speed.Size = CType(resources.GetObject("L_Speed.Size"), System.Drawing.Size)
        Me.L_Speed.TabIndex = CType(resources.GetObject("L_Speed.TabIndex"), Integer)
        Me.L_Speed.Text = resources.GetString("L_Speed.Text")
        Me.L_Speed.TextAlign = CType(resources.GetObject("L_Speed.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Speed.Visible = CType(resources.GetObject("L_Speed.Visible"), Boolean)
        '
        'CB_Reverse
        '
        Me.CB_Reverse.AccessibleDescription = CType(resources.GetObject("CB_Reverse.AccessibleDescription"), String)
        Me.CB_Reverse.AccessibleName = CType(resources.GetObject("CB_Reverse.AccessibleName"), String)
        Me.CB_Reverse.Anchor = CType(resources.GetObject("CB_Reverse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Reverse.Appearance = CType(resources.GetObject("CB_Reverse.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Reverse.BackgroundImage = CType(resources.GetObject("CB_Reverse.BackgroundImage"), System.Drawing.Image)
        Me.CB_Reverse.CheckAlign = CType(resources.GetObject("CB_Reverse.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reverse.Dock = CType(resources.GetObject("CB_Reverse.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Reverse.Enabled = CType(resources.GetObject("CB_Reverse.Enabled"), Boolean)
        Me.CB_Reverse.FlatStyle = CType(resources.GetObject("CB_Reverse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Reverse.Font = CType(resources.GetObject("CB_Reverse.Font"), System.Drawing.Font)
        Me.CB_Reverse.Image = CType(resources.GetObject("CB_Reverse.Image"), System.Drawing.Bitmap)
        Me.CB_Reverse.ImageAlign = CType(resources.GetObject("CB_Reverse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reverse.ImageIndex = CType(resources.GetObject("CB_Reverse.ImageIndex"), Integer)
        Me.CB_Reverse.ImeMode = CType(resources.GetObject("CB_Reverse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Reverse.Location = CType(resources.GetObject("CB_Reverse.Location"), System.Drawing.Point)
        Me.CB_Reverse.Name = "CB_Reverse"
        Me.CB_Reverse.RightToLeft = CType(resources.GetObject("CB_Reverse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Reverse.Size = CType(resources.GetObject("CB_Reverse.Size"), System.Drawing.Size)
        Me.CB_Reverse.TabIndex = CType(resources.GetObject("CB_Reverse.TabIndex"), Integer)
        Me.CB_Reverse.Text = resources.GetString("CB_Reverse.Text")
        Me.CB_Reverse.TextAlign = CType(resources.GetObject("CB_Reverse.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reverse.Visible = CType(resources.GetObject("CB_Reverse.Visible"), Boolean)
        '
        'GB_SpeedTest
        '
        Me.GB_SpeedTest.AccessibleDescription = CType(resources.GetObject("GB_SpeedTest.AccessibleDescription"), String)
        Me.GB_SpeedTest.AccessibleName = CType(resources.GetObject("GB_SpeedTest.AccessibleName"), String)
        Me.GB_SpeedTest.Anchor = CType(resources.GetObject("GB_SpeedTest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_SpeedTest.BackgroundImage = CType(resources.GetObject("GB_SpeedTest.BackgroundImage"), System.Drawing.Image)
        Me.GB_SpeedTest.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_DirP, Me.RB_DirN, Me.LB_Direction, Me.L_SpeedUnit, Me.L_Speed, Me.TB_SpeedInput})
        Me.GB_SpeedTest.Dock = CType(resources.GetObject("GB_SpeedTest.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_SpeedTest.Enabled = CType(resources.GetObject("GB_SpeedTest.Enabled"), Boolean)
        Me.GB_SpeedTest.Font = CType(resources.GetObject("GB_SpeedTest.Font"), System.Drawing.Font)
        Me.GB_SpeedTest.ImeMode = CType(resources.GetObject("GB_SpeedTest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_SpeedTest.Location = CType(resources.GetObject("GB_SpeedTest.Location"), System.Drawing.Point)
        Me.GB_SpeedTest.Name = "GB_SpeedTest"
        Me.GB_SpeedTest.RightToLeft = CType(resources.GetObject("GB_SpeedTest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_SpeedTest.Size = CType(resources.GetObject("GB_SpeedTest.Size"), System.Drawing.Size)
        Me.GB_SpeedTest.TabIndex = CType(resources.GetObject("GB_SpeedTest.TabIndex"), Integer)
        Me.GB_SpeedTest.TabStop = False
        Me.GB_SpeedTest.Text = resources.GetString("GB_SpeedTest.Text")
        Me.GB_SpeedTest.Visible = CType(resources.GetObject("GB_SpeedTest.Visible"), Boolean)
        '
        'RB_DirP
        '
        Me.RB_DirP.AccessibleDescription = CType(resources.GetObject("RB_DirP.AccessibleDescription"), String)
        Me.RB_DirP.AccessibleName = CType(resources.GetObject("RB_DirP.AccessibleName"), String)
        Me.RB_DirP.Anchor = CType(resources.GetObject("RB_DirP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DirP.Appearance = CType(resources.GetObject("RB_DirP.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DirP.BackgroundImage = CType(resources.GetObject("RB_DirP.BackgroundImage"), System.Drawing.Image)
        Me.RB_DirP.CheckAlign = CType(resources.GetObject("RB_DirP.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirP.Checked = True
        Me.RB_DirP.Dock = CType(resources.GetObject("RB_DirP.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DirP.Enabled = CType(resources.GetObject("RB_DirP.Enabled"), Boolean)
        Me.RB_DirP.FlatStyle = CType(resources.GetObject("RB_DirP.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DirP.Font = CType(resources.GetObject("RB_DirP.Font"), System.Drawing.Font)
        Me.RB_DirP.Image = CType(resources.GetObject("RB_DirP.Image"), System.Drawing.Image)
        Me.RB_DirP.ImageAlign = CType(resources.GetObject("RB_DirP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirP.ImageIndex = CType(resources.GetObject("RB_DirP.ImageIndex"), Integer)
        Me.RB_DirP.ImeMode = CType(resources.GetObject("RB_DirP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DirP.Location = CType(resources.GetObject("RB_DirP.Location"), System.Drawing.Point)
        Me.RB_DirP.Name = "RB_DirP"
        Me.RB_DirP.RightToLeft = CType(resources.GetObject("RB_DirP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DirP.Size = CType(resources.GetObject("RB_DirP.Size"), System.Drawing.Size)
        Me.RB_DirP.TabIndex = CType(resources.GetObject("RB_DirP.TabIndex"), Integer)
        Me.RB_DirP.TabStop = True
        Me.RB_DirP.Text = resources.GetString("RB_DirP.Text")
        Me.RB_DirP.TextAlign = CType(resources.GetObject("RB_DirP.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirP.Visible = CType(resources.GetObject("RB_DirP.Visible"), Boolean)
        '
        'RB_DirN
        '
        Me.RB_DirN.AccessibleDescription = CType(resources.GetObject("RB_DirN.AccessibleDescription"), String)
        Me.RB_DirN.AccessibleName = CType(resources.GetObject("RB_DirN.AccessibleName"), String)
        Me.RB_DirN.Anchor = CType(resources.GetObject("RB_DirN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DirN.Appearance = CType(resources.GetObject("RB_DirN.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DirN.BackgroundImage = CType(resources.GetObject("RB_DirN.BackgroundImage"), System.Drawing.Image)
        Me.RB_DirN.CheckAlign = CType(resources.GetObject("RB_DirN.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirN.Dock = CType(resources.GetObject("RB_DirN.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DirN.Enabled = CType(resources.GetObject("RB_DirN.Enabled"), Boolean)
        Me.RB_DirN.FlatStyle = CType(resources.GetObject("RB_DirN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DirN.Font = CType(resources.GetObject("RB_DirN.Font"), System.Drawing.Font)
        Me.RB_DirN.Image = CType(resources.GetObject("RB_DirN.Image"), System.Drawing.Image)
        Me.RB_DirN.ImageAlign = CType(resources.GetObject("RB_DirN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirN.ImageIndex = CType(resources.GetObject("RB_DirN.ImageIndex"), Integer)
        Me.RB_DirN.ImeMode = CType(resources.GetObject("RB_DirN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DirN.Location = CType(resources.GetObject("RB_DirN.Location"), System.Drawing.Point)
        Me.RB_DirN.Name = "RB_DirN"
        Me.RB_DirN.RightToLeft = CType(resources.GetObject("RB_DirN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DirN.Size = CType(resources.GetObject("RB_DirN.Size"), System.Drawing.Size)
        Me.RB_DirN.TabIndex = CType(resources.GetObject("RB_DirN.TabIndex"), Integer)
        Me.RB_DirN.Text = resources.GetString("RB_DirN.Text")
        Me.RB_DirN.TextAlign = CType(resources.GetObject("RB_DirN.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DirN.Visible = CType(resources.GetObject("RB_DirN.Visible"), Boolean)
        '
        'LB_Direction
        '
        Me.LB_Direction.AccessibleDescription = CType(resources.GetObject("LB_Direction.AccessibleDescription"), String)
        Me.LB_Direction.AccessibleName = CType(resources.GetObject("LB_Direction.AccessibleName"), String)
        Me.LB_Direction.Anchor = CType(resources.GetObject("LB_Direction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Direction.AutoSize = CType(resources.GetObject("LB_Direction.AutoSize"), Boolean)
        Me.LB_Direction.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Direction.Dock = CType(resources.GetObject("LB_Direction.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Direction.Enabled = CType(resources.GetObject("LB_Direction.Enabled"), Boolean)
        Me.LB_Direction.Font = CType(resources.GetObject("LB_Direction.Font"), System.Drawing.Font)
        Me.LB_Direction.Image = CType(resources.GetObject("LB_Direction.Image"), System.Drawing.Bitmap)
        Me.LB_Direction.ImageAlign = CType(resources.GetObject("LB_Direction.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Direction.ImageIndex = CType(resources.GetObject("LB_Direction.ImageIndex"), Integer)
        Me.LB_Direction.ImageList = Me.MyImageList
        Me.LB_Direction.ImeMode = CType(resources.GetObject("LB_Direction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Direction.Location = CType(resources.GetObject("LB_Direction.Location"), System.Drawing.Point)
        Me.LB_Direction.Name = "LB_Direction"
        Me.LB_Direction.RightToLeft = CType(resources.GetObject("LB_Direction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Direction.Size = CType(resources.GetObject("LB_Direction.Size"), System.Drawing.Size)
        Me.LB_Direction.TabIndex = CType(resources.GetObject("LB_Direction.TabIndex"), Integer)
        Me.LB_Direction.Text = resources.GetString("LB_Direction.Text")
        Me.LB_Direction.TextAlign = CType(resources.GetObject("LB_Direction.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Direction.Visible = CType(resources.GetObject("LB_Direction.Visible"), Boolean)
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'L_SpeedUnit
        '
        Me.L_SpeedUnit.AccessibleDescription = CType(resources.GetObject("L_SpeedUnit.AccessibleDescription"), String)
        Me.L_SpeedUnit.AccessibleName = CType(resources.GetObject("L_SpeedUnit.AccessibleName"), String)
        Me.L_SpeedUnit.Anchor = CType(resources.GetObject("L_SpeedUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpeedUnit.AutoSize = CType(resources.GetObject("L_SpeedUnit.AutoSize"), Boolean)
        Me.L_SpeedUnit.Dock = CType(resources.GetObject("L_SpeedUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpeedUnit.Enabled = CType(resources.GetObject("L_SpeedUnit.Enabled"), Boolean)
        Me.L_SpeedUnit.Font = CType(resources.GetObject("L_SpeedUnit.Font"), System.Drawing.Font)
        Me.L_SpeedUnit.Image = CType(resources.GetObject("L_SpeedUnit.Image"), System.Drawing.Image)
        Me.L_SpeedUnit.ImageAlign = CType(resources.GetObject("L_SpeedUnit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpeedUnit.ImageIndex = CType(resources.GetObject("L_SpeedUnit.ImageIndex"), Integer)
        Me.L_SpeedUnit.ImeMode = CType(resources.GetObject("L_SpeedUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpeedUnit.Location = CType(resources.GetObject("L_SpeedUnit.Location"), System.Drawing.Point)
        Me.L_SpeedUnit.Name = "L_SpeedUnit"
        Me.L_SpeedUnit.RightToLeft = CType(resources.GetObject("L_SpeedUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpeedUnit.Size = CType(resources.GetObject("L_SpeedUnit.Size"), System.Drawing.Size)
        Me.L_SpeedUnit.TabIndex = CType(resources.GetObject("L_SpeedUnit.TabIndex"), Integer)
        Me.L_SpeedUnit.Text = resources.GetString("L_SpeedUnit.Text")
        Me.L_SpeedUnit.TextAlign = CType(resources.GetObject("L_SpeedUnit.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpeedUnit.Visible = CType(resources.GetObject("L_SpeedUnit.Visible"), Boolean)
        '
        'BN_TippenP
        '
        Me.BN_TippenP.AccessibleDescription = CType(resources.GetObject("BN_TippenP.AccessibleDescription"), String)
        Me.BN_TippenP.AccessibleName = CType(resources.GetObject("BN_TippenP.AccessibleName"), String)
        Me.BN_TippenP.Anchor = CType(resources.GetObject("BN_TippenP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_TippenP.BackgroundImage = CType(resources.GetObject("BN_TippenP.BackgroundImage"), System.Drawing.Image)
        Me.BN_TippenP.Dock = CType(resources.GetObject("BN_TippenP.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_TippenP.Enabled = CType(resources.GetObject("BN_TippenP.Enabled"), Boolean)
        Me.BN_TippenP.FlatStyle = CType(resources.GetObject("BN_TippenP.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_TippenP.Font = CType(resources.GetObject("BN_TippenP.Font"), System.Drawing.Font)
        Me.BN_TippenP.Image = CType(resources.GetObject("BN_TippenP.Image"), System.Drawing.Image)
        Me.BN_TippenP.ImageAlign = CType(resources.GetObject("BN_TippenP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_TippenP.ImageIndex = CType(resources.GetObject("BN_TippenP.ImageIndex"), Integer)
        Me.BN_TippenP.ImeMode = CType(resources.GetObject("BN_TippenP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_TippenP.Location = CType(resources.GetObject("BN_TippenP.Location"), System.Drawing.Point)
        Me.BN_TippenP.Name = "BN_TippenP"
        Me.BN_TippenP.RightToLeft = CType(resources.GetObject("BN_TippenP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_TippenP.Size = CType(resources.GetObject("BN_TippenP.Size"), System.Drawing.Size)
        Me.BN_TippenP.TabIndex = CType(resources.GetObject("BN_TippenP.TabIndex"), Integer)
        Me.BN_TippenP.Text = resources.GetString("BN_TippenP.Text")
        Me.BN_TippenP.TextAlign = CType(resources.GetObject("BN_TippenP.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_TippenP.Visible = CType(resources.GetObject("BN_TippenP.Visible"), Boolean)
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
        Me.RTB_Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RTB_Note.ImeMode = CType(resources.GetObject("RTB_Note.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Note.Location = CType(resources.GetObject("RTB_Note.Location"), System.Drawing.Point)
        Me.RTB_Note.MaxLength = CType(resources.GetObject("RTB_Note.MaxLength"), Integer)
        Me.RTB_Note.Multiline = CType(resources.GetObject("RTB_Note.Multiline"), Boolean)
        Me.RTB_Note.Name = "RTB_Note"
        Me.RTB_Note.ReadOnly = True
        Me.RTB_Note.RightMargin = CType(resources.GetObject("RTB_Note.RightMargin"), Integer)
        Me.RTB_Note.RightToLeft = CType(resources.GetObject("RTB_Note.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Note.ScrollBars = CType(resources.GetObject("RTB_Note.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Note.ShowSelectionMargin = True
        Me.RTB_Note.Size = CType(resources.GetObject("RTB_Note.Size"), System.Drawing.Size)
        Me.RTB_Note.TabIndex = CType(resources.GetObject("RTB_Note.TabIndex"), Integer)
        Me.RTB_Note.Text = resources.GetString("RTB_Note.Text")
        Me.RTB_Note.Visible = CType(resources.GetObject("RTB_Note.Visible"), Boolean)
        Me.RTB_Note.WordWrap = CType(resources.GetObject("RTB_Note.WordWrap"), Boolean)
        Me.RTB_Note.ZoomFactor = CType(resources.GetObject("RTB_Note.ZoomFactor"), Single)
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
        'GB_Tippen
        '
        Me.GB_Tippen.AccessibleDescription = CType(resources.GetObject("GB_Tippen.AccessibleDescription"), String)
        Me.GB_Tippen.AccessibleName = CType(resources.GetObject("GB_Tippen.AccessibleName"), String)
        Me.GB_Tippen.Anchor = CType(resources.GetObject("GB_Tippen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Tippen.BackgroundImage = CType(resources.GetObject("GB_Tippen.BackgroundImage"), System.Drawing.Image)
        Me.GB_Tippen.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_TippenSpeed, Me.Label1, Me.BN_TippenP, Me.BN_TippenN})
        Me.GB_Tippen.Dock = CType(resources.GetObject("GB_Tippen.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Tippen.Enabled = CType(resources.GetObject("GB_Tippen.Enabled"), Boolean)
        Me.GB_Tippen.Font = CType(resources.GetObject("GB_Tippen.Font"), System.Drawing.Font)
        Me.GB_Tippen.ImeMode = CType(resources.GetObject("GB_Tippen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Tippen.Location = CType(resources.GetObject("GB_Tippen.Location"), System.Drawing.Point)
        Me.GB_Tippen.Name = "GB_Tippen"
        Me.GB_Tippen.RightToLeft = CType(resources.GetObject("GB_Tippen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Tippen.Size = CType(resources.GetObject("GB_Tippen.Size"), System.Drawing.Size)
        Me.GB_Tippen.TabIndex = CType(resources.GetObject("GB_Tippen.TabIndex"), Integer)
        Me.GB_Tippen.TabStop = False
        Me.GB_Tippen.Text = resources.GetString("GB_Tippen.Text")
        Me.GB_Tippen.Visible = CType(resources.GetObject("GB_Tippen.Visible"), Boolean)
        '
        'TB_TippenSpeed
        '
        Me.TB_TippenSpeed.AccessibleDescription = CType(resources.GetObject("TB_TippenSpeed.AccessibleDescription"), String)
        Me.TB_TippenSpeed.AccessibleName = CType(resources.GetObject("TB_TippenSpeed.AccessibleName"), String)
        Me.TB_TippenSpeed.Anchor = CType(resources.GetObject("TB_TippenSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_TippenSpeed.AutoSize = CType(resources.GetObject("TB_TippenSpeed.AutoSize"), Boolean)
        Me.TB_TippenSpeed.BackgroundImage = CType(resources.GetObject("TB_TippenSpeed.BackgroundImage"), System.Drawing.Image)
        Me.TB_TippenSpeed.Dock = CType(resources.GetObject("TB_TippenSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_TippenSpeed.Enabled = CType(resources.GetObject("TB_TippenSpeed.Enabled"), Boolean)
        Me.TB_TippenSpeed.Font = CType(resources.GetObject("TB_TippenSpeed.Font"), System.Drawing.Font)
        Me.TB_TippenSpeed.ImeMode = CType(resources.GetObject("TB_TippenSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_TippenSpeed.Location = CType(resources.GetObject("TB_TippenSpeed.Location"), System.Drawing.Point)
        Me.TB_TippenSpeed.MaxLength = CType(resources.GetObject("TB_TippenSpeed.MaxLength"), Integer)
        Me.TB_TippenSpeed.Multiline = CType(resources.GetObject("TB_TippenSpeed.Multiline"), Boolean)
        Me.TB_TippenSpeed.Name = "TB_TippenSpeed"
        Me.TB_TippenSpeed.PasswordChar = CType(resources.GetObject("TB_TippenSpeed.PasswordChar"), Char)
        Me.TB_TippenSpeed.RightToLeft = CType(resources.GetObject("TB_TippenSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_TippenSpeed.ScrollBars = CType(resources.GetObject("TB_TippenSpeed.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_TippenSpeed.Size = CType(resources.GetObject("TB_TippenSpeed.Size"), System.Drawing.Size)
        Me.TB_TippenSpeed.TabIndex = CType(resources.GetObject("TB_TippenSpeed.TabIndex"), Integer)
        Me.TB_TippenSpeed.Text = resources.GetString("TB_TippenSpeed.Text")
        Me.TB_TippenSpeed.TextAlign = CType(resources.GetObject("TB_TippenSpeed.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_TippenSpeed.Visible = CType(resources.GetObject("TB_TippenSpeed.Visible"), Boolean)
        Me.TB_TippenSpeed.WordWrap = CType(resources.GetObject("TB_TippenSpeed.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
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
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'BN_TippenN
        '
        Me.BN_TippenN.AccessibleDescription = CType(resources.GetObject("BN_TippenN.AccessibleDescription"), String)
        Me.BN_TippenN.AccessibleName = CType(resources.GetObject("BN_TippenN.AccessibleName"), String)
        Me.BN_TippenN.Anchor = CType(resources.GetObject("BN_TippenN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_TippenN.BackgroundImage = CType(resources.GetObject("BN_TippenN.BackgroundImage"), System.Drawing.Image)
        Me.BN_TippenN.Dock = CType(resources.GetObject("BN_TippenN.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_TippenN.Enabled = CType(resources.GetObject("BN_TippenN.Enabled"), Boolean)
        Me.BN_TippenN.FlatStyle = CType(resources.GetObject("BN_TippenN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_TippenN.Font = CType(resources.GetObject("BN_TippenN.Font"), System.Drawing.Font)
        Me.BN_TippenN.Image = CType(resources.GetObject("BN_TippenN.Image"), System.Drawing.Image)
        Me.BN_TippenN.ImageAlign = CType(resources.GetObject("BN_TippenN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_TippenN.ImageIndex = CType(resources.GetObject("BN_TippenN.ImageIndex"), Integer)
        Me.BN_TippenN.ImeMode = CType(resources.GetObject("BN_TippenN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_TippenN.Location = CType(resources.GetObject("BN_TippenN.Location"), System.Drawing.Point)
        Me.BN_TippenN.Name = "BN_TippenN"
        Me.BN_TippenN.RightToLeft = CType(resources.GetObject("BN_TippenN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_TippenN.Size = CType(resources.GetObject("BN_TippenN.Size"), System.Drawing.Size)
        Me.BN_TippenN.TabIndex = CType(resources.GetObject("BN_TippenN.TabIndex"), Integer)
        Me.BN_TippenN.Text = resources.GetString("BN_TippenN.Text")
        Me.BN_TippenN.TextAlign = CType(resources.GetObject("BN_TippenN.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_TippenN.Visible = CType(resources.GetObject("BN_TippenN.Visible"), Boolean)
        '
        'GB_Reversing
        '
        Me.GB_Reversing.AccessibleDescription = CType(resources.GetObject("GB_Reversing.AccessibleDescription"), String)
        Me.GB_Reversing.AccessibleName = CType(resources.GetObject("GB_Reversing.AccessibleName"), String)
        Me.GB_Reversing.Anchor = CType(resources.GetObject("GB_Reversing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Reversing.BackgroundImage = CType(resources.GetObject("GB_Reversing.BackgroundImage"), System.Drawing.Image)
        Me.GB_Reversing.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Reverse})
        Me.GB_Reversing.Dock = CType(resources.GetObject("GB_Reversing.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Reversing.Enabled = CType(resources.GetObject("GB_Reversing.Enabled"), Boolean)
        Me.GB_Reversing.Font = CType(resources.GetObject("GB_Reversing.Font"), System.Drawing.Font)
        Me.GB_Reversing.ImeMode = CType(resources.GetObject("GB_Reversing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Reversing.Location = CType(resources.GetObject("GB_Reversing.Location"), System.Drawing.Point)
        Me.GB_Reversing.Name = "GB_Reversing"
        Me.GB_Reversing.RightToLeft = CType(resources.GetObject("GB_Reversing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Reversing.Size = CType(resources.GetObject("GB_Reversing.Size"), System.Drawing.Size)
        Me.GB_Reversing.TabIndex = CType(resources.GetObject("GB_Reversing.TabIndex"), Integer)
        Me.GB_Reversing.TabStop = False
        Me.GB_Reversing.Text = resources.GetString("GB_Reversing.Text")
        Me.GB_Reversing.Visible = CType(resources.GetObject("GB_Reversing.Visible"), Boolean)
        '
        'ParamTestDrehzahl
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Reversing, Me.GB_Tippen, Me.RTB_Note, Me.GB_SpeedTest, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamTestDrehzahl"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_SpeedInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_SpeedTest.ResumeLayout(False)
        Me.GB_Tippen.ResumeLayout(False)
        Me.GB_Reversing.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    'Form überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TB_SpeedInput As System.Windows.Forms.TrackBar
    Friend WithEvents L_Speed As System.Windows.Forms.Label
    Friend WithEvents CB_Reverse As System.Windows.Forms.CheckBox
    Friend WithEvents GB_SpeedTest As System.Windows.Forms.GroupBox
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
    Friend WithEvents L_SpeedUnit As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents GB_Tippen As System.Windows.Forms.GroupBox
    Friend WithEvents TB_TippenSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_Direction As System.Windows.Forms.Label
    Friend WithEvents BN_TippenP As System.Windows.Forms.Button
    Friend WithEvents RB_DirP As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DirN As System.Windows.Forms.RadioButton
    Friend WithEvents BN_TippenN As System.Windows.Forms.Button
    Friend WithEvents GB_Reversing As System.Windows.Forms.GroupBox

End Class
