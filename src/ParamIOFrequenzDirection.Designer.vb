Partial Class ParamIOFrequenzDirection
    Inherits C_ParamPage

    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamIOFrequenzDirection))
        Me.GB_Einstellung = New System.Windows.Forms.GroupBox
        Me.L_Impulszahl = New System.Windows.Forms.Label
        Me.CB_ClearOnN = New System.Windows.Forms.CheckBox
        Me.BN_FastDown = New System.Windows.Forms.Button
        Me.BN_FastUp = New System.Windows.Forms.Button
        Me.LB_Impulszahl = New System.Windows.Forms.TextBox
        Me.BN_Up = New System.Windows.Forms.Button
        Me.BN_Down = New System.Windows.Forms.Button
        Me.GB_Eingang = New System.Windows.Forms.GroupBox
        Me.LB_LampeB = New System.Windows.Forms.Label
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.L_SpikeA = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.L_SpikeB = New System.Windows.Forms.Label
        Me.L_SpikeAB = New System.Windows.Forms.Label
        Me.L_InputA = New System.Windows.Forms.Label
        Me.L_SpikeN = New System.Windows.Forms.Label
        Me.L_InputB = New System.Windows.Forms.Label
        Me.L_RODin = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.L_PlusMinus = New System.Windows.Forms.Label
        Me.LB_LampeN = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Einstellung.SuspendLayout()
        Me.GB_Eingang.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Einstellung
        '
        Me.GB_Einstellung.AccessibleDescription = CType(resources.GetObject("GB_Einstellung.AccessibleDescription"), String)
        Me.GB_Einstellung.AccessibleName = CType(resources.GetObject("GB_Einstellung.AccessibleName"), String)
        Me.GB_Einstellung.Anchor = CType(resources.GetObject("GB_Einstellung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Einstellung.BackgroundImage = CType(resources.GetObject("GB_Einstellung.BackgroundImage"), System.Drawing.Image)
        Me.GB_Einstellung.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_Impulszahl, Me.CB_ClearOnN, Me.BN_FastDown, Me.BN_FastUp, Me.LB_Impulszahl, Me.BN_Up, Me.BN_Down})
        Me.GB_Einstellung.Dock = CType(resources.GetObject("GB_Einstellung.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Einstellung.Enabled = CType(resources.GetObject("GB_Einstellung.Enabled"), Boolean)
        Me.GB_Einstellung.Font = CType(resources.GetObject("GB_Einstellung.Font"), System.Drawing.Font)
        Me.GB_Einstellung.ImeMode = CType(resources.GetObject("GB_Einstellung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Einstellung.Location = CType(resources.GetObject("GB_Einstellung.Location"), System.Drawing.Point)
        Me.GB_Einstellung.Name = "GB_Einstellung"
        Me.GB_Einstellung.RightToLeft = CType(resources.GetObject("GB_Einstellung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Einstellung.Size = CType(resources.GetObject("GB_Einstellung.Size"), System.Drawing.Size)
        Me.GB_Einstellung.TabIndex = CType(resources.GetObject("GB_Einstellung.TabIndex"), Integer)
        Me.GB_Einstellung.TabStop = False
        Me.GB_Einstellung.Text = resources.GetString("GB_Einstellung.Text")
        Me.GB_Einstellung.Visible = CType(resources.GetObject("GB_Einstellung.Visible"), Boolean)
        '
        'L_Impulszahl
        '
        Me.L_Impulszahl.AccessibleDescription = CType(resources.GetObject("L_Impulszahl.AccessibleDescription"), String)
        Me.L_Impulszahl.AccessibleName = CType(resources.GetObject("L_Impulszahl.AccessibleName"), String)
        Me.L_Impulszahl.Anchor = CType(resources.GetObject("L_Impulszahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Impulszahl.AutoSize = CType(resources.GetObject("L_Impulszahl.AutoSize"), Boolean)
        Me.L_Impulszahl.Dock = CType(resources.GetObject("L_Impulszahl.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Impulszahl.Enabled = CType(resources.GetObject("L_Impulszahl.Enabled"), Boolean)
        Me.L_Impulszahl.Font = CType(resources.GetObject("L_Impulszahl.Font"), System.Drawing.Font)
        Me.L_Impulszahl.Image = CType(resources.GetObject("L_Impulszahl.Image"), System.Drawing.Image)
        Me.L_Impulszahl.ImageAlign = CType(resources.GetObject("L_Impulszahl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Impulszahl.ImageIndex = CType(resources.GetObject("L_Impulszahl.ImageIndex"), Integer)
        Me.L_Impulszahl.ImeMode = CType(resources.GetObject("L_Impulszahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Impulszahl.Location = CType(resources.GetObject("L_Impulszahl.Location"), System.Drawing.Point)
        Me.L_Impulszahl.Name = "L_Impulszahl"
        Me.L_Impulszahl.RightToLeft = CType(resources.GetObject("L_Impulszahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Impulszahl.Size = CType(resources.GetObject("L_Impulszahl.Size"), System.Drawing.Size)
        Me.L_Impulszahl.TabIndex = CType(resources.GetObject("L_Impulszahl.TabIndex"), Integer)
        Me.L_Impulszahl.Text = resources.GetString("L_Impulszahl.Text")
        Me.L_Impulszahl.TextAlign = CType(resources.GetObject("L_Impulszahl.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Impulszahl.Visible = CType(resources.GetObject("L_Impulszahl.Visible"), Boolean)
        '
        'CB_ClearOnN
        '
        Me.CB_ClearOnN.AccessibleDescription = CType(resources.GetObject("CB_ClearOnN.AccessibleDescription"), String)
        Me.CB_ClearOnN.AccessibleName = CType(resources.GetObject("CB_ClearOnN.AccessibleName"), String)
        Me.CB_ClearOnN.Anchor = CType(resources.GetObject("CB_ClearOnN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ClearOnN.Appearance = CType(resources.GetObject("CB_ClearOnN.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ClearOnN.BackgroundImage = CType(resources.GetObject("CB_ClearOnN.BackgroundImage"), System.Drawing.Image)
        Me.CB_ClearOnN.CheckAlign = CType(resources.GetObject("CB_ClearOnN.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ClearOnN.Dock = CType(resources.GetObject("CB_ClearOnN.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ClearOnN.Enabled = CType(resources.GetObject("CB_ClearOnN.Enabled"), Boolean)
        Me.CB_ClearOnN.FlatStyle = CType(resources.GetObject("CB_ClearOnN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ClearOnN.Font = CType(resources.GetObject("CB_ClearOnN.Font"), System.Drawing.Font)
        Me.CB_ClearOnN.Image = CType(resources.GetObject("CB_ClearOnN.Image"), System.Drawing.Image)
        Me.CB_ClearOnN.ImageAlign = CType(resources.GetObject("CB_ClearOnN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ClearOnN.ImageIndex = CType(resources.GetObject("CB_ClearOnN.ImageIndex"), Integer)
        Me.CB_ClearOnN.ImeMode = CType(resources.GetObject("CB_ClearOnN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ClearOnN.Location = CType(resources.GetObject("CB_ClearOnN.Location"), System.Drawing.Point)
        Me.CB_ClearOnN.Name = "CB_ClearOnN"
        Me.CB_ClearOnN.RightToLeft = CType(resources.GetObject("CB_ClearOnN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ClearOnN.Size = CType(resources.GetObject("CB_ClearOnN.Size"), System.Drawing.Size)
        Me.CB_ClearOnN.TabIndex = CType(resources.GetObject("CB_ClearOnN.TabIndex"), Integer)
        Me.CB_ClearOnN.Text = resources.GetString("CB_ClearOnN.Text")
        Me.CB_ClearOnN.TextAlign = CType(resources.GetObject("CB_ClearOnN.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_ClearOnN.Visible = CType(resources.GetObject("CB_ClearOnN.Visible"), Boolean)
        '
        'BN_FastDown
        '
        Me.BN_FastDown.AccessibleDescription = CType(resources.GetObject("BN_FastDown.AccessibleDescription"), String)
        Me.BN_FastDown.AccessibleName = CType(resources.GetObject("BN_FastDown.AccessibleName"), String)
        Me.BN_FastDown.Anchor = CType(resources.GetObject("BN_FastDown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_FastDown.BackgroundImage = CType(resources.GetObject("BN_FastDown.BackgroundImage"), System.Drawing.Image)
        Me.BN_FastDown.Dock = CType(resources.GetObject("BN_FastDown.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_FastDown.Enabled = CType(resources.GetObject("BN_FastDown.Enabled"), Boolean)
        Me.BN_FastDown.FlatStyle = CType(resources.GetObject("BN_FastDown.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_FastDown.Font = CType(resources.GetObject("BN_FastDown.Font"), System.Drawing.Font)
        Me.BN_FastDown.Image = CType(resources.GetObject("BN_FastDown.Image"), System.Drawing.Image)
        Me.BN_FastDown.ImageAlign = CType(resources.GetObject("BN_FastDown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_FastDown.ImageIndex = CType(resources.GetObject("BN_FastDown.ImageIndex"), Integer)
        Me.BN_FastDown.ImeMode = CType(resources.GetObject("BN_FastDown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_FastDown.Location = CType(resources.GetObject("BN_FastDown.Location"), System.Drawing.Point)
        Me.BN_FastDown.Name = "BN_FastDown"
        Me.BN_FastDown.RightToLeft = CType(resources.GetObject("BN_FastDown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_FastDown.Size = CType(resources.GetObject("BN_FastDown.Size"), System.Drawing.Size)
        Me.BN_FastDown.TabIndex = CType(resources.GetObject("BN_FastDown.TabIndex"), Integer)
        Me.BN_FastDown.Text = resources.GetString("BN_FastDown.Text")
        Me.BN_FastDown.TextAlign = CType(resources.GetObject("BN_FastDown.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_FastDown.Visible = CType(resources.GetObject("BN_FastDown.Visible"), Boolean)
        '
        'BN_FastUp
        '
        Me.BN_FastUp.AccessibleDescription = CType(resources.GetObject("BN_FastUp.AccessibleDescription"), String)
        Me.BN_FastUp.AccessibleName = CType(resources.GetObject("BN_FastUp.AccessibleName"), String)
        Me.BN_FastUp.Anchor = CType(resources.GetObject("BN_FastUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_FastUp.BackgroundImage = CType(resources.GetObject("BN_FastUp.BackgroundImage"), System.Drawing.Image)
        Me.BN_FastUp.Dock = CType(resources.GetObject("BN_FastUp.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_FastUp.Enabled = CType(resources.GetObject("BN_FastUp.Enabled"), Boolean)
        Me.BN_FastUp.FlatStyle = CType(resources.GetObject("BN_FastUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_FastUp.Font = CType(resources.GetObject("BN_FastUp.Font"), System.Drawing.Font)
        Me.BN_FastUp.Image = CType(resources.GetObject("BN_FastUp.Image"), System.Drawing.Image)
        Me.BN_FastUp.ImageAlign = CType(resources.GetObject("BN_FastUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_FastUp.ImageIndex = CType(resources.GetObject("BN_FastUp.ImageIndex"), Integer)
        Me.BN_FastUp.ImeMode = CType(resources.GetObject("BN_FastUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_FastUp.Location = CType(resources.GetObject("BN_FastUp.Location"), System.Drawing.Point)
        Me.BN_FastUp.Name = "BN_FastUp"
        Me.BN_FastUp.RightToLeft = CType(resources.GetObject("BN_FastUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_FastUp.Size = CType(resources.GetObject("BN_FastUp.Size"), System.Drawing.Size)
        Me.BN_FastUp.TabIndex = CType(resources.GetObject("BN_FastUp.TabIndex"), Integer)
        Me.BN_FastUp.Text = resources.GetString("BN_FastUp.Text")
        Me.BN_FastUp.TextAlign = CType(resources.GetObject("BN_FastUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_FastUp.Visible = CType(resources.GetObject("BN_FastUp.Visible"), Boolean)
        '
        'LB_Impulszahl
        '
        Me.LB_Impulszahl.AccessibleDescription = CType(resources.GetObject("LB_Impulszahl.AccessibleDescription"), String)
        Me.LB_Impulszahl.AccessibleName = CType(resources.GetObject("LB_Impulszahl.AccessibleName"), String)
        Me.LB_Impulszahl.Anchor = CType(resources.GetObject("LB_Impulszahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Impulszahl.AutoSize = CType(resources.GetObject("LB_Impulszahl.AutoSize"), Boolean)
        Me.LB_Impulszahl.BackgroundImage = CType(resources.GetObject("LB_Impulszahl.BackgroundImage"), System.Drawing.Image)
        Me.LB_Impulszahl.Dock = CType(resources.GetObject("LB_Impulszahl.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Impulszahl.Enabled = CType(resources.GetObject("LB_Impulszahl.Enabled"), Boolean)
        Me.LB_Impulszahl.Font = CType(resources.GetObject("LB_Impulszahl.Font"), System.Drawing.Font)
        Me.LB_Impulszahl.ImeMode = CType(resources.GetObject("LB_Impulszahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Impulszahl.Location = CType(resources.GetObject("LB_Impulszahl.Location"), System.Drawing.Point)
        Me.LB_Impulszahl.MaxLength = CType(resources.GetObject("LB_Impulszahl.MaxLength"), Integer)
        Me.LB_Impulszahl.Multiline = CType(resources.GetObject("LB_Impulszahl.Multiline"), Boolean)
        Me.LB_Impulszahl.Name = "LB_Impulszahl"
        Me.LB_Impulszahl.PasswordChar = CType(resources.GetObject("LB_Impulszahl.PasswordChar"), Char)
        Me.LB_Impulszahl.ReadOnly = True
        Me.LB_Impulszahl.RightToLeft = CType(resources.GetObject("LB_Impulszahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Impulszahl.ScrollBars = CType(resources.GetObject("LB_Impulszahl.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.LB_Impulszahl.Size = CType(resources.GetObject("LB_Impulszahl.Size"), System.Drawing.Size)
        Me.LB_Impulszahl.TabIndex = CType(resources.GetObject("LB_Impulszahl.TabIndex"), Integer)
        Me.LB_Impulszahl.Text = resources.GetString("LB_Impulszahl.Text")
        Me.LB_Impulszahl.TextAlign = CType(resources.GetObject("LB_Impulszahl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.LB_Impulszahl.Visible = CType(resources.GetObject("LB_Impulszahl.Visible"), Boolean)
        Me.LB_Impulszahl.WordWrap = CType(resources.GetObject("LB_Impulszahl.WordWrap"), Boolean)
        '
        'BN_Up
        '
        Me.BN_Up.AccessibleDescription = CType(resources.GetObject("BN_Up.AccessibleDescription"), String)
        Me.BN_Up.AccessibleName = CType(resources.GetObject("BN_Up.AccessibleName"), String)
        Me.BN_Up.Anchor = CType(resources.GetObject("BN_Up.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Up.BackgroundImage = CType(resources.GetObject("BN_Up.BackgroundImage"), System.Drawing.Image)
        Me.BN_Up.Dock = CType(resources.GetObject("BN_Up.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Up.Enabled = CType(resources.GetObject("BN_Up.Enabled"), Boolean)
        Me.BN_Up.FlatStyle = CType(resources.GetObject("BN_Up.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Up.Font = CType(resources.GetObject("BN_Up.Font"), System.Drawing.Font)
        Me.BN_Up.Image = CType(resources.GetObject("BN_Up.Image"), System.Drawing.Image)
        Me.BN_Up.ImageAlign = CType(resources.GetObject("BN_Up.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Up.ImageIndex = CType(resources.GetObject("BN_Up.ImageIndex"), Integer)
        Me.BN_Up.ImeMode = CType(resources.GetObject("BN_Up.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Up.Location = CType(resources.GetObject("BN_Up.Location"), System.Drawing.Point)
        Me.BN_Up.Name = "BN_Up"
        Me.BN_Up.RightToLeft = CType(resources.GetObject("BN_Up.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Up.Size = CType(resources.GetObject("BN_Up.Size"), System.Drawing.Size)
        Me.BN_Up.TabIndex = CType(resources.GetObject("BN_Up.TabIndex"), Integer)
        Me.BN_Up.Text = resources.GetString("BN_Up.Text")
        Me.BN_Up.TextAlign = CType(resources.GetObject("BN_Up.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Up.Visible = CType(resources.GetObject("BN_Up.Visible"), Boolean)
        '
        'BN_Down
        '
        Me.BN_Down.AccessibleDescription = CType(resources.GetObject("BN_Down.AccessibleDescription"), String)
        Me.BN_Down.AccessibleName = CType(resources.GetObject("BN_Down.AccessibleName"), String)
        Me.BN_Down.Anchor = CType(resources.GetObject("BN_Down.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Down.BackgroundImage = CType(resources.GetObject("BN_Down.BackgroundImage"), System.Drawing.Image)
        Me.BN_Down.Dock = CType(resources.GetObject("BN_Down.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Down.Enabled = CType(resources.GetObject("BN_Down.Enabled"), Boolean)
        Me.BN_Down.FlatStyle = CType(resources.GetObject("BN_Down.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Down.Font = CType(resources.GetObject("BN_Down.Font"), System.Drawing.Font)
        Me.BN_Down.Image = CType(resources.GetObject("BN_Down.Image"), System.Drawing.Image)
        Me.BN_Down.ImageAlign = CType(resources.GetObject("BN_Down.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Down.ImageIndex = CType(resources.GetObject("BN_Down.ImageIndex"), Integer)
        Me.BN_Down.ImeMode = CType(resources.GetObject("BN_Down.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Down.Location = CType(resources.GetObject("BN_Down.Location"), System.Drawing.Point)
        Me.BN_Down.Name = "BN_Down"
        Me.BN_Down.RightToLeft = CType(resources.GetObject("BN_Down.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Down.Size = CType(resources.GetObject("BN_Down.Size"), System.Drawing.Size)
        Me.BN_Down.TabIndex = CType(resources.GetObject("BN_Down.TabIndex"), Integer)
        Me.BN_Down.Text = resources.GetString("BN_Down.Text")
        Me.BN_Down.TextAlign = CType(resources.GetObject("BN_Down.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Down.Visible = CType(resources.GetObject("BN_Down.Visible"), Boolean)
        '
        'GB_Eingang
        '
        Me.GB_Eingang.AccessibleDescription = CType(resources.GetObject("GB_Eingang.AccessibleDescription"), String)
        Me.GB_Eingang.AccessibleName = CType(resources.GetObject("GB_Eingang.AccessibleName"), String)
        Me.GB_Eingang.Anchor = CType(resources.GetObject("GB_Eingang.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Eingang.BackgroundImage = CType(resources.GetObject("GB_Eingang.BackgroundImage"), System.Drawing.Image)
        Me.GB_Eingang.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LampeB, Me.L_SpikeA, Me.Label2, Me.L_SpikeB, Me.L_SpikeAB, Me.L_InputA, Me.L_SpikeN, Me.L_InputB, Me.L_RODin, Me.Label1, Me.L_PlusMinus, Me.LB_LampeN})
        Me.GB_Eingang.Dock = CType(resources.GetObject("GB_Eingang.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Eingang.Enabled = CType(resources.GetObject("GB_Eingang.Enabled"), Boolean)
        Me.GB_Eingang.Font = CType(resources.GetObject("GB_Eingang.Font"), System.Drawing.Font)
        Me.GB_Eingang.ImeMode = CType(resources.GetObject("GB_Eingang.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Eingang.Location = CType(resources.GetObject("GB_Eingang.Location"), System.Drawing.Point)
        Me.GB_Eingang.Name = "GB_Eingang"
        Me.GB_Eingang.RightToLeft = CType(resources.GetObject("GB_Eingang.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Eingang.Size = CType(resources.GetObject("GB_Eingang.Size"), System.Drawing.Size)
        Me.GB_Eingang.TabIndex = CType(resources.GetObject("GB_Eingang.TabIndex"), Integer)
        Me.GB_Eingang.TabStop = False
        Me.GB_Eingang.Text = resources.GetString("GB_Eingang.Text")
        Me.GB_Eingang.Visible = CType(resources.GetObject("GB_Eingang.Visible"), Boolean)
        '
        'LB_LampeB
        '
        Me.LB_LampeB.AccessibleDescription = CType(resources.GetObject("LB_LampeB.AccessibleDescription"), String)
        Me.LB_LampeB.AccessibleName = CType(resources.GetObject("LB_LampeB.AccessibleName"), String)
        Me.LB_LampeB.Anchor = CType(resources.GetObject("LB_LampeB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeB.AutoSize = CType(resources.GetObject("LB_LampeB.AutoSize"), Boolean)
        Me.LB_LampeB.Dock = CType(resources.GetObject("LB_LampeB.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeB.Enabled = CType(resources.GetObject("LB_LampeB.Enabled"), Boolean)
        Me.LB_LampeB.Font = CType(resources.GetObject("LB_LampeB.Font"), System.Drawing.Font)
        Me.LB_LampeB.Image = CType(CType(resources.GetObject("LB_LampeB.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeB.ImageAlign = CType(resources.GetObject("LB_LampeB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeB.ImageIndex = CType(resources.GetObject("LB_LampeB.ImageIndex"), Integer)
        Me.LB_LampeB.ImageList = Me.MyImageList
        Me.LB_LampeB.ImeMode = CType(resources.GetObject("LB_LampeB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeB.Location = CType(resources.GetObject("LB_LampeB.Location"), System.Drawing.Point)
        Me.LB_LampeB.Name = "LB_LampeB"
        Me.LB_LampeB.RightToLeft = CType(resources.GetObject("LB_LampeB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeB.Size = CType(resources.GetObject("LB_LampeB.Size"), System.Drawing.Size)
        Me.LB_LampeB.TabIndex = CType(resources.GetObject("LB_LampeB.TabIndex"), Integer)
        Me.LB_LampeB.Text = resources.GetString("LB_LampeB.Text")
        Me.LB_LampeB.TextAlign = CType(resources.GetObject("LB_LampeB.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeB.Visible = CType(resources.GetObject("LB_LampeB.Visible"), Boolean)
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'L_SpikeA
        '
        Me.L_SpikeA.AccessibleDescription = CType(resources.GetObject("L_SpikeA.AccessibleDescription"), String)
        Me.L_SpikeA.AccessibleName = CType(resources.GetObject("L_SpikeA.AccessibleName"), String)
        Me.L_SpikeA.Anchor = CType(resources.GetObject("L_SpikeA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpikeA.AutoSize = CType(resources.GetObject("L_SpikeA.AutoSize"), Boolean)
        Me.L_SpikeA.Dock = CType(resources.GetObject("L_SpikeA.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpikeA.Enabled = CType(resources.GetObject("L_SpikeA.Enabled"), Boolean)
        Me.L_SpikeA.Font = CType(resources.GetObject("L_SpikeA.Font"), System.Drawing.Font)
        Me.L_SpikeA.ForeColor = System.Drawing.Color.Red
        Me.L_SpikeA.Image = CType(resources.GetObject("L_SpikeA.Image"), System.Drawing.Image)
        Me.L_SpikeA.ImageAlign = CType(resources.GetObject("L_SpikeA.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeA.ImageIndex = CType(resources.GetObject("L_SpikeA.ImageIndex"), Integer)
        Me.L_SpikeA.ImeMode = CType(resources.GetObject("L_SpikeA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpikeA.Location = CType(resources.GetObject("L_SpikeA.Location"), System.Drawing.Point)
        Me.L_SpikeA.Name = "L_SpikeA"
        Me.L_SpikeA.RightToLeft = CType(resources.GetObject("L_SpikeA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpikeA.Size = CType(resources.GetObject("L_SpikeA.Size"), System.Drawing.Size)
        Me.L_SpikeA.TabIndex = CType(resources.GetObject("L_SpikeA.TabIndex"), Integer)
        Me.L_SpikeA.Text = resources.GetString("L_SpikeA.Text")
        Me.L_SpikeA.TextAlign = CType(resources.GetObject("L_SpikeA.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeA.Visible = CType(resources.GetObject("L_SpikeA.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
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
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'L_SpikeB
        '
        Me.L_SpikeB.AccessibleDescription = CType(resources.GetObject("L_SpikeB.AccessibleDescription"), String)
        Me.L_SpikeB.AccessibleName = CType(resources.GetObject("L_SpikeB.AccessibleName"), String)
        Me.L_SpikeB.Anchor = CType(resources.GetObject("L_SpikeB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpikeB.AutoSize = CType(resources.GetObject("L_SpikeB.AutoSize"), Boolean)
        Me.L_SpikeB.Dock = CType(resources.GetObject("L_SpikeB.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpikeB.Enabled = CType(resources.GetObject("L_SpikeB.Enabled"), Boolean)
        Me.L_SpikeB.Font = CType(resources.GetObject("L_SpikeB.Font"), System.Drawing.Font)
        Me.L_SpikeB.ForeColor = System.Drawing.Color.Red
        Me.L_SpikeB.Image = CType(resources.GetObject("L_SpikeB.Image"), System.Drawing.Image)
        Me.L_SpikeB.ImageAlign = CType(resources.GetObject("L_SpikeB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeB.ImageIndex = CType(resources.GetObject("L_SpikeB.ImageIndex"), Integer)
        Me.L_SpikeB.ImeMode = CType(resources.GetObject("L_SpikeB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpikeB.Location = CType(resources.GetObject("L_SpikeB.Location"), System.Drawing.Point)
        Me.L_SpikeB.Name = "L_SpikeB"
        Me.L_SpikeB.RightToLeft = CType(resources.GetObject("L_SpikeB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpikeB.Size = CType(resources.GetObject("L_SpikeB.Size"), System.Drawing.Size)
        Me.L_SpikeB.TabIndex = CType(resources.GetObject("L_SpikeB.TabIndex"), Integer)
        Me.L_SpikeB.Text = resources.GetString("L_SpikeB.Text")
        Me.L_SpikeB.TextAlign = CType(resources.GetObject("L_SpikeB.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeB.Visible = CType(resources.GetObject("L_SpikeB.Visible"), Boolean)
        '
        'L_SpikeAB
        '
        Me.L_SpikeAB.AccessibleDescription = CType(resources.GetObject("L_SpikeAB.AccessibleDescription"), String)
        Me.L_SpikeAB.AccessibleName = CType(resources.GetObject("L_SpikeAB.AccessibleName"), String)
        Me.L_SpikeAB.Anchor = CType(resources.GetObject("L_SpikeAB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpikeAB.AutoSize = CType(resources.GetObject("L_SpikeAB.AutoSize"), Boolean)
        Me.L_SpikeAB.Dock = CType(resources.GetObject("L_SpikeAB.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpikeAB.Enabled = CType(resources.GetObject("L_SpikeAB.Enabled"), Boolean)
        Me.L_SpikeAB.Font = CType(resources.GetObject("L_SpikeAB.Font"), System.Drawing.Font)
        Me.L_SpikeAB.ForeColor = System.Drawing.Color.Red
        Me.L_SpikeAB.Image = CType(resources.GetObject("L_SpikeAB.Image"), System.Drawing.Image)
        Me.L_SpikeAB.ImageAlign = CType(resources.GetObject("L_SpikeAB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeAB.ImageIndex = CType(resources.GetObject("L_SpikeAB.ImageIndex"), Integer)
        Me.L_SpikeAB.ImeMode = CType(resources.GetObject("L_SpikeAB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpikeAB.Location = CType(resources.GetObject("L_SpikeAB.Location"), System.Drawing.Point)
        Me.L_SpikeAB.Name = "L_SpikeAB"
        Me.L_SpikeAB.RightToLeft = CType(resources.GetObject("L_SpikeAB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpikeAB.Size = CType(resources.GetObject("L_SpikeAB.Size"), System.Drawing.Size)
        Me.L_SpikeAB.TabIndex = CType(resources.GetObject("L_SpikeAB.TabIndex"), Integer)
        Me.L_SpikeAB.Text = resources.GetString("L_SpikeAB.Text")
        Me.L_SpikeAB.TextAlign = CType(resources.GetObject("L_SpikeAB.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeAB.Visible = CType(resources.GetObject("L_SpikeAB.Visible"), Boolean)
        '
        'L_InputA
        '
        Me.L_InputA.AccessibleDescription = CType(resources.GetObject("L_InputA.AccessibleDescription"), String)
        Me.L_InputA.AccessibleName = CType(resources.GetObject("L_InputA.AccessibleName"), String)
        Me.L_InputA.Anchor = CType(resources.GetObject("L_InputA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_InputA.AutoSize = CType(resources.GetObject("L_InputA.AutoSize"), Boolean)
        Me.L_InputA.Dock = CType(resources.GetObject("L_InputA.Dock"), System.Windows.Forms.DockStyle)
        Me.L_InputA.Enabled = CType(resources.GetObject("L_InputA.Enabled"), Boolean)
        Me.L_InputA.Font = CType(resources.GetObject("L_InputA.Font"), System.Drawing.Font)
        Me.L_InputA.Image = CType(resources.GetObject("L_InputA.Image"), System.Drawing.Image)
        Me.L_InputA.ImageAlign = CType(resources.GetObject("L_InputA.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_InputA.ImageIndex = CType(resources.GetObject("L_InputA.ImageIndex"), Integer)
        Me.L_InputA.ImeMode = CType(resources.GetObject("L_InputA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_InputA.Location = CType(resources.GetObject("L_InputA.Location"), System.Drawing.Point)
        Me.L_InputA.Name = "L_InputA"
        Me.L_InputA.RightToLeft = CType(resources.GetObject("L_InputA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_InputA.Size = CType(resources.GetObject("L_InputA.Size"), System.Drawing.Size)
        Me.L_InputA.TabIndex = CType(resources.GetObject("L_InputA.TabIndex"), Integer)
        Me.L_InputA.Text = resources.GetString("L_InputA.Text")
        Me.L_InputA.TextAlign = CType(resources.GetObject("L_InputA.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_InputA.Visible = CType(resources.GetObject("L_InputA.Visible"), Boolean)
        '
        'L_SpikeN
        '
        Me.L_SpikeN.AccessibleDescription = CType(resources.GetObject("L_SpikeN.AccessibleDescription"), String)
        Me.L_SpikeN.AccessibleName = CType(resources.GetObject("L_SpikeN.AccessibleName"), String)
        Me.L_SpikeN.Anchor = CType(resources.GetObject("L_SpikeN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpikeN.AutoSize = CType(resources.GetObject("L_SpikeN.AutoSize"), Boolean)
        Me.L_SpikeN.Dock = CType(resources.GetObject("L_SpikeN.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpikeN.Enabled = CType(resources.GetObject("L_SpikeN.Enabled"), Boolean)
        Me.L_SpikeN.Font = CType(resources.GetObject("L_SpikeN.Font"), System.Drawing.Font)
        Me.L_SpikeN.ForeColor = System.Drawing.Color.Red
        Me.L_SpikeN.Image = CType(resources.GetObject("L_SpikeN.Image"), System.Drawing.Image)
        Me.L_SpikeN.ImageAlign = CType(resources.GetObject("L_SpikeN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeN.ImageIndex = CType(resources.GetObject("L_SpikeN.ImageIndex"), Integer)
        Me.L_SpikeN.ImeMode = CType(resources.GetObject("L_SpikeN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpikeN.Location = CType(resources.GetObject("L_SpikeN.Location"), System.Drawing.Point)
        Me.L_SpikeN.Name = "L_SpikeN"
        Me.L_SpikeN.RightToLeft = CType(resources.GetObject("L_SpikeN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpikeN.Size = CType(resources.GetObject("L_SpikeN.Size"), System.Drawing.Size)
        Me.L_SpikeN.TabIndex = CType(resources.GetObject("L_SpikeN.TabIndex"), Integer)
        Me.L_SpikeN.Text = resources.GetString("L_SpikeN.Text")
        Me.L_SpikeN.TextAlign = CType(resources.GetObject("L_SpikeN.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpikeN.Visible = CType(resources.GetObject("L_SpikeN.Visible"), Boolean)
        '
        'L_InputB
        '
        Me.L_InputB.AccessibleDescription = CType(resources.GetObject("L_InputB.AccessibleDescription"), String)
        Me.L_InputB.AccessibleName = CType(resources.GetObject("L_InputB.AccessibleName"), String)
        Me.L_InputB.Anchor = CType(resources.GetObject("L_InputB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_InputB.AutoSize = CType(resources.GetObject("L_InputB.AutoSize"), Boolean)
        Me.L_InputB.Dock = CType(resources.GetObject("L_InputB.Dock"), System.Windows.Forms.DockStyle)
        Me.L_InputB.Enabled = CType(resources.GetObject("L_InputB.Enabled"), Boolean)
        Me.L_InputB.Font = CType(resources.GetObject("L_InputB.Font"), System.Drawing.Font)
        Me.L_InputB.Image = CType(resources.GetObject("L_InputB.Image"), System.Drawing.Image)
        Me.L_InputB.ImageAlign = CType(resources.GetObject("L_InputB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_InputB.ImageIndex = CType(resources.GetObject("L_InputB.ImageIndex"), Integer)
        Me.L_InputB.ImeMode = CType(resources.GetObject("L_InputB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_InputB.Location = CType(resources.GetObject("L_InputB.Location"), System.Drawing.Point)
        Me.L_InputB.Name = "L_InputB"
        Me.L_InputB.RightToLeft = CType(resources.GetObject("L_InputB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_InputB.Size = CType(resources.GetObject("L_InputB.Size"), System.Drawing.Size)
        Me.L_InputB.TabIndex = CType(resources.GetObject("L_InputB.TabIndex"), Integer)
        Me.L_InputB.Text = resources.GetString("L_InputB.Text")
        Me.L_InputB.TextAlign = CType(resources.GetObject("L_InputB.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_InputB.Visible = CType(resources.GetObject("L_InputB.Visible"), Boolean)
        '
        'L_RODin
        '
        Me.L_RODin.AccessibleDescription = CType(resources.GetObject("L_RODin.AccessibleDescription"), String)
        Me.L_RODin.AccessibleName = CType(resources.GetObject("L_RODin.AccessibleName"), String)
        Me.L_RODin.Anchor = CType(resources.GetObject("L_RODin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_RODin.AutoSize = CType(resources.GetObject("L_RODin.AutoSize"), Boolean)
        Me.L_RODin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_RODin.Dock = CType(resources.GetObject("L_RODin.Dock"), System.Windows.Forms.DockStyle)
        Me.L_RODin.Enabled = CType(resources.GetObject("L_RODin.Enabled"), Boolean)
        Me.L_RODin.Font = CType(resources.GetObject("L_RODin.Font"), System.Drawing.Font)
        Me.L_RODin.Image = CType(resources.GetObject("L_RODin.Image"), System.Drawing.Image)
        Me.L_RODin.ImageAlign = CType(resources.GetObject("L_RODin.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_RODin.ImageIndex = CType(resources.GetObject("L_RODin.ImageIndex"), Integer)
        Me.L_RODin.ImeMode = CType(resources.GetObject("L_RODin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_RODin.Location = CType(resources.GetObject("L_RODin.Location"), System.Drawing.Point)
        Me.L_RODin.Name = "L_RODin"
        Me.L_RODin.RightToLeft = CType(resources.GetObject("L_RODin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_RODin.Size = CType(resources.GetObject("L_RODin.Size"), System.Drawing.Size)
        Me.L_RODin.TabIndex = CType(resources.GetObject("L_RODin.TabIndex"), Integer)
        Me.L_RODin.Text = resources.GetString("L_RODin.Text")
        Me.L_RODin.TextAlign = CType(resources.GetObject("L_RODin.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_RODin.Visible = CType(resources.GetObject("L_RODin.Visible"), Boolean)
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
        'L_PlusMinus
        '
        Me.L_PlusMinus.AccessibleDescription = CType(resources.GetObject("L_PlusMinus.AccessibleDescription"), String)
        Me.L_PlusMinus.AccessibleName = CType(resources.GetObject("L_PlusMinus.AccessibleName"), String)
        Me.L_PlusMinus.Anchor = CType(resources.GetObject("L_PlusMinus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_PlusMinus.AutoSize = CType(resources.GetObject("L_PlusMinus.AutoSize"), Boolean)
        Me.L_PlusMinus.Dock = CType(resources.GetObject("L_PlusMinus.Dock"), System.Windows.Forms.DockStyle)
        Me.L_PlusMinus.Enabled = CType(resources.GetObject("L_PlusMinus.Enabled"), Boolean)
        Me.L_PlusMinus.Font = CType(resources.GetObject("L_PlusMinus.Font"), System.Drawing.Font)
        Me.L_PlusMinus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.L_PlusMinus.Image = CType(resources.GetObject("L_PlusMinus.Image"), System.Drawing.Image)
        Me.L_PlusMinus.ImageAlign = CType(resources.GetObject("L_PlusMinus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_PlusMinus.ImageIndex = CType(resources.GetObject("L_PlusMinus.ImageIndex"), Integer)
        Me.L_PlusMinus.ImeMode = CType(resources.GetObject("L_PlusMinus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_PlusMinus.Location = CType(resources.GetObject("L_PlusMinus.Location"), System.Drawing.Point)
        Me.L_PlusMinus.Name = "L_PlusMinus"
        Me.L_PlusMinus.RightToLeft = CType(resources.GetObject("L_PlusMinus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_PlusMinus.Size = CType(resources.GetObject("L_PlusMinus.Size"), System.Drawing.Size)
        Me.L_PlusMinus.TabIndex = CType(resources.GetObject("L_PlusMinus.TabIndex"), Integer)
        Me.L_PlusMinus.Text = resources.GetString("L_PlusMinus.Text")
        Me.L_PlusMinus.TextAlign = CType(resources.GetObject("L_PlusMinus.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_PlusMinus.Visible = CType(resources.GetObject("L_PlusMinus.Visible"), Boolean)
        '
        'LB_LampeN
        '
        Me.LB_LampeN.AccessibleDescription = CType(resources.GetObject("LB_LampeN.AccessibleDescription"), String)
        Me.LB_LampeN.AccessibleName = CType(resources.GetObject("LB_LampeN.AccessibleName"), String)
        Me.LB_LampeN.Anchor = CType(resources.GetObject("LB_LampeN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeN.AutoSize = CType(resources.GetObject("LB_LampeN.AutoSize"), Boolean)
        Me.LB_LampeN.Dock = CType(resources.GetObject("LB_LampeN.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeN.Enabled = CType(resources.GetObject("LB_LampeN.Enabled"), Boolean)
        Me.LB_LampeN.Font = CType(resources.GetObject("LB_LampeN.Font"), System.Drawing.Font)
        Me.LB_LampeN.Image = CType(CType(resources.GetObject("LB_LampeN.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeN.ImageAlign = CType(resources.GetObject("LB_LampeN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeN.ImageIndex = CType(resources.GetObject("LB_LampeN.ImageIndex"), Integer)
        Me.LB_LampeN.ImageList = Me.MyImageList
        Me.LB_LampeN.ImeMode = CType(resources.GetObject("LB_LampeN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeN.Location = CType(resources.GetObject("LB_LampeN.Location"), System.Drawing.Point)
        Me.LB_LampeN.Name = "LB_LampeN"
        Me.LB_LampeN.RightToLeft = CType(resources.GetObject("LB_LampeN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeN.Size = CType(resources.GetObject("LB_LampeN.Size"), System.Drawing.Size)
        Me.LB_LampeN.TabIndex = CType(resources.GetObject("LB_LampeN.TabIndex"), Integer)
        Me.LB_LampeN.Text = resources.GetString("LB_LampeN.Text")
        Me.LB_LampeN.TextAlign = CType(resources.GetObject("LB_LampeN.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeN.Visible = CType(resources.GetObject("LB_LampeN.Visible"), Boolean)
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
        'ParamFreqRichtung
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Einstellung, Me.GB_Eingang})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamFreqRichtung"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Einstellung.ResumeLayout(False)
        Me.GB_Eingang.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB_Einstellung As System.Windows.Forms.GroupBox
    Friend WithEvents CB_ClearOnN As System.Windows.Forms.CheckBox
    Friend WithEvents BN_FastDown As System.Windows.Forms.Button
    Friend WithEvents BN_FastUp As System.Windows.Forms.Button
    Friend WithEvents LB_Impulszahl As System.Windows.Forms.TextBox
    Friend WithEvents BN_Up As System.Windows.Forms.Button
    Friend WithEvents BN_Down As System.Windows.Forms.Button
    Friend WithEvents GB_Eingang As System.Windows.Forms.GroupBox
    Friend WithEvents L_SpikeA As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_SpikeB As System.Windows.Forms.Label
    Friend WithEvents L_SpikeAB As System.Windows.Forms.Label
    Friend WithEvents L_InputA As System.Windows.Forms.Label
    Friend WithEvents L_SpikeN As System.Windows.Forms.Label
    Friend WithEvents L_InputB As System.Windows.Forms.Label
    Friend WithEvents L_RODin As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_PlusMinus As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_LampeB As System.Windows.Forms.Label
    Friend WithEvents LB_LampeN As System.Windows.Forms.Label
    Friend WithEvents L_Impulszahl As System.Windows.Forms.Label

End Class
