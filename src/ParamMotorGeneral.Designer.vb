Partial Public Class ParamMotorGeneral
    Inherits C_ParamPage

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PhiPO As System.Windows.Forms.Label
    Friend WithEvents TB_PhiPO As System.Windows.Forms.TrackBar
    Friend WithEvents PB_Autojustage As System.Windows.Forms.ProgressBar
    Friend WithEvents BN_Autojustage As System.Windows.Forms.Button
    Friend WithEvents NUD_PoleZahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents MyTimer As System.Windows.Forms.Timer
    Friend WithEvents RTB_Voraussetzung As System.Windows.Forms.RichTextBox
    Friend WithEvents RTB_Achtung As System.Windows.Forms.RichTextBox
    Friend WithEvents GB_Polzahl As System.Windows.Forms.GroupBox
    Friend WithEvents GB_PhiPO As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorGeneral))
        Me.LB_PhiPO = New System.Windows.Forms.Label
        Me.TB_PhiPO = New System.Windows.Forms.TrackBar
        Me.NUD_PoleZahl = New System.Windows.Forms.NumericUpDown
        Me.PB_Autojustage = New System.Windows.Forms.ProgressBar
        Me.BN_Autojustage = New System.Windows.Forms.Button
        Me.MyTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RTB_Voraussetzung = New System.Windows.Forms.RichTextBox
        Me.RTB_Achtung = New System.Windows.Forms.RichTextBox
        Me.GB_Polzahl = New System.Windows.Forms.GroupBox
        Me.GB_PhiPO = New System.Windows.Forms.GroupBox
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_PhiPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_PoleZahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Polzahl.SuspendLayout()
        Me.GB_PhiPO.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_PhiPO
        '
        Me.LB_PhiPO.AccessibleDescription = CType(resources.GetObject("LB_PhiPO.AccessibleDescription"), String)
        Me.LB_PhiPO.AccessibleName = CType(resources.GetObject("LB_PhiPO.AccessibleName"), String)
        Me.LB_PhiPO.Anchor = CType(resources.GetObject("LB_PhiPO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PhiPO.AutoSize = CType(resources.GetObject("LB_PhiPO.AutoSize"), Boolean)
        Me.LB_PhiPO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_PhiPO.Dock = CType(resources.GetObject("LB_PhiPO.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PhiPO.Enabled = CType(resources.GetObject("LB_PhiPO.Enabled"), Boolean)
        Me.LB_PhiPO.Font = CType(resources.GetObject("LB_PhiPO.Font"), System.Drawing.Font)
        Me.LB_PhiPO.Image = CType(resources.GetObject("LB_PhiPO.Image"), System.Drawing.Image)
        Me.LB_PhiPO.ImageAlign = CType(resources.GetObject("LB_PhiPO.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PhiPO.ImageIndex = CType(resources.GetObject("LB_PhiPO.ImageIndex"), Integer)
        Me.LB_PhiPO.ImeMode = CType(resources.GetObject("LB_PhiPO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PhiPO.Location = CType(resources.GetObject("LB_PhiPO.Location"), System.Drawing.Point)
        Me.LB_PhiPO.Name = "LB_PhiPO"
        Me.LB_PhiPO.RightToLeft = CType(resources.GetObject("LB_PhiPO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PhiPO.Size = CType(resources.GetObject("LB_PhiPO.Size"), System.Drawing.Size)
        Me.LB_PhiPO.TabIndex = CType(resources.GetObject("LB_PhiPO.TabIndex"), Integer)
        Me.LB_PhiPO.Text = resources.GetString("LB_PhiPO.Text")
        Me.LB_PhiPO.TextAlign = CType(resources.GetObject("LB_PhiPO.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PhiPO.Visible = CType(resources.GetObject("LB_PhiPO.Visible"), Boolean)
        '
        'TB_PhiPO
        '
        Me.TB_PhiPO.AccessibleDescription = CType(resources.GetObject("TB_PhiPO.AccessibleDescription"), String)
        Me.TB_PhiPO.AccessibleName = CType(resources.GetObject("TB_PhiPO.AccessibleName"), String)
        Me.TB_PhiPO.Anchor = CType(resources.GetObject("TB_PhiPO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_PhiPO.BackgroundImage = CType(resources.GetObject("TB_PhiPO.BackgroundImage"), System.Drawing.Image)
        Me.TB_PhiPO.Dock = CType(resources.GetObject("TB_PhiPO.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_PhiPO.Enabled = CType(resources.GetObject("TB_PhiPO.Enabled"), Boolean)
        Me.TB_PhiPO.Font = CType(resources.GetObject("TB_PhiPO.Font"), System.Drawing.Font)
        Me.TB_PhiPO.ImeMode = CType(resources.GetObject("TB_PhiPO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_PhiPO.LargeChange = 32
        Me.TB_PhiPO.Location = CType(resources.GetObject("TB_PhiPO.Location"), System.Drawing.Point)
        Me.TB_PhiPO.Maximum = 4096
        Me.TB_PhiPO.Name = "TB_PhiPO"
        Me.TB_PhiPO.Orientation = CType(resources.GetObject("TB_PhiPO.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_PhiPO.RightToLeft = CType(resources.GetObject("TB_PhiPO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_PhiPO.Size = CType(resources.GetObject("TB_PhiPO.Size"), System.Drawing.Size)
        Me.TB_PhiPO.TabIndex = CType(resources.GetObject("TB_PhiPO.TabIndex"), Integer)
        Me.TB_PhiPO.Text = resources.GetString("TB_PhiPO.Text")
        Me.TB_PhiPO.TickFrequency = 512
        Me.TB_PhiPO.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_PhiPO.Visible = CType(resources.GetObject("TB_PhiPO.Visible"), Boolean)
        '
        'NUD_PoleZahl
        '
        Me.NUD_PoleZahl.AccessibleDescription = CType(resources.GetObject("NUD_PoleZahl.AccessibleDescription"), String)
        Me.NUD_PoleZahl.AccessibleName = CType(resources.GetObject("NUD_PoleZahl.AccessibleName"), String)
        Me.NUD_PoleZahl.Anchor = CType(resources.GetObject("NUD_PoleZahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_PoleZahl.Dock = CType(resources.GetObject("NUD_PoleZahl.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_PoleZahl.Enabled = CType(resources.GetObject("NUD_PoleZahl.Enabled"), Boolean)
        Me.NUD_PoleZahl.Font = CType(resources.GetObject("NUD_PoleZahl.Font"), System.Drawing.Font)
        Me.NUD_PoleZahl.ImeMode = CType(resources.GetObject("NUD_PoleZahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_PoleZahl.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NUD_PoleZahl.Location = CType(resources.GetObject("NUD_PoleZahl.Location"), System.Drawing.Point)
        Me.NUD_PoleZahl.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_PoleZahl.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NUD_PoleZahl.Name = "NUD_PoleZahl"
        Me.NUD_PoleZahl.ReadOnly = True
        Me.NUD_PoleZahl.RightToLeft = CType(resources.GetObject("NUD_PoleZahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_PoleZahl.Size = CType(resources.GetObject("NUD_PoleZahl.Size"), System.Drawing.Size)
        Me.NUD_PoleZahl.TabIndex = CType(resources.GetObject("NUD_PoleZahl.TabIndex"), Integer)
        Me.NUD_PoleZahl.TextAlign = CType(resources.GetObject("NUD_PoleZahl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_PoleZahl.ThousandsSeparator = CType(resources.GetObject("NUD_PoleZahl.ThousandsSeparator"), Boolean)
        Me.NUD_PoleZahl.UpDownAlign = CType(resources.GetObject("NUD_PoleZahl.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_PoleZahl.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NUD_PoleZahl.Visible = CType(resources.GetObject("NUD_PoleZahl.Visible"), Boolean)
        '
        'PB_Autojustage
        '
        Me.PB_Autojustage.AccessibleDescription = CType(resources.GetObject("PB_Autojustage.AccessibleDescription"), String)
        Me.PB_Autojustage.AccessibleName = CType(resources.GetObject("PB_Autojustage.AccessibleName"), String)
        Me.PB_Autojustage.Anchor = CType(resources.GetObject("PB_Autojustage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Autojustage.BackgroundImage = CType(resources.GetObject("PB_Autojustage.BackgroundImage"), System.Drawing.Image)
        Me.PB_Autojustage.Dock = CType(resources.GetObject("PB_Autojustage.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Autojustage.Enabled = CType(resources.GetObject("PB_Autojustage.Enabled"), Boolean)
        Me.PB_Autojustage.Font = CType(resources.GetObject("PB_Autojustage.Font"), System.Drawing.Font)
        Me.PB_Autojustage.ImeMode = CType(resources.GetObject("PB_Autojustage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Autojustage.Location = CType(resources.GetObject("PB_Autojustage.Location"), System.Drawing.Point)
        Me.PB_Autojustage.Name = "PB_Autojustage"
        Me.PB_Autojustage.RightToLeft = CType(resources.GetObject("PB_Autojustage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Autojustage.Size = CType(resources.GetObject("PB_Autojustage.Size"), System.Drawing.Size)
        Me.PB_Autojustage.TabIndex = CType(resources.GetObject("PB_Autojustage.TabIndex"), Integer)
        Me.PB_Autojustage.Text = resources.GetString("PB_Autojustage.Text")
        Me.PB_Autojustage.Visible = CType(resources.GetObject("PB_Autojustage.Visible"), Boolean)
        '
        'BN_Autojustage
        '
        Me.BN_Autojustage.AccessibleDescription = CType(resources.GetObject("BN_Autojustage.AccessibleDescription"), String)
        Me.BN_Autojustage.AccessibleName = CType(resources.GetObject("BN_Autojustage.AccessibleName"), String)
        Me.BN_Autojustage.Anchor = CType(resources.GetObject("BN_Autojustage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Autojustage.BackgroundImage = CType(resources.GetObject("BN_Autojustage.BackgroundImage"), System.Drawing.Image)
        Me.BN_Autojustage.Dock = CType(resources.GetObject("BN_Autojustage.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Autojustage.Enabled = CType(resources.GetObject("BN_Autojustage.Enabled"), Boolean)
        Me.BN_Autojustage.FlatStyle = CType(resources.GetObject("BN_Autojustage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Autojustage.Font = CType(resources.GetObject("BN_Autojustage.Font"), System.Drawing.Font)
        Me.BN_Autojustage.Image = CType(resources.GetObject("BN_Autojustage.Image"), System.Drawing.Image)
        Me.BN_Autojustage.ImageAlign = CType(resources.GetObject("BN_Autojustage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Autojustage.ImageIndex = CType(resources.GetObject("BN_Autojustage.ImageIndex"), Integer)
        Me.BN_Autojustage.ImeMode = CType(resources.GetObject("BN_Autojustage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Autojustage.Location = CType(resources.GetObject("BN_Autojustage.Location"), System.Drawing.Point)
        Me.BN_Autojustage.Name = "BN_Autojustage"
        Me.BN_Autojustage.RightToLeft = CType(resources.GetObject("BN_Autojustage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Autojustage.Size = CType(resources.GetObject("BN_Autojustage.Size"), System.Drawing.Size)
        Me.BN_Autojustage.TabIndex = CType(resources.GetObject("BN_Autojustage.TabIndex"), Integer)
        Me.BN_Autojustage.Text = resources.GetString("BN_Autojustage.Text")
        Me.BN_Autojustage.TextAlign = CType(resources.GetObject("BN_Autojustage.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Autojustage.Visible = CType(resources.GetObject("BN_Autojustage.Visible"), Boolean)
        '
        'MyTimer
        '
        Me.MyTimer.Interval = 1000
        '
        'RTB_Voraussetzung
        '
        Me.RTB_Voraussetzung.AccessibleDescription = CType(resources.GetObject("RTB_Voraussetzung.AccessibleDescription"), String)
        Me.RTB_Voraussetzung.AccessibleName = CType(resources.GetObject("RTB_Voraussetzung.AccessibleName"), String)
        Me.RTB_Voraussetzung.Anchor = CType(resources.GetObject("RTB_Voraussetzung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RTB_Voraussetzung.AutoSize = CType(resources.GetObject("RTB_Voraussetzung.AutoSize"), Boolean)
        Me.RTB_Voraussetzung.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Voraussetzung.BackgroundImage = CType(resources.GetObject("RTB_Voraussetzung.BackgroundImage"), System.Drawing.Image)
        Me.RTB_Voraussetzung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTB_Voraussetzung.BulletIndent = CType(resources.GetObject("RTB_Voraussetzung.BulletIndent"), Integer)
        Me.RTB_Voraussetzung.Cursor = System.Windows.Forms.Cursors.Default
        Me.RTB_Voraussetzung.DetectUrls = False
        Me.RTB_Voraussetzung.Dock = CType(resources.GetObject("RTB_Voraussetzung.Dock"), System.Windows.Forms.DockStyle)
        Me.RTB_Voraussetzung.Enabled = CType(resources.GetObject("RTB_Voraussetzung.Enabled"), Boolean)
        Me.RTB_Voraussetzung.Font = CType(resources.GetObject("RTB_Voraussetzung.Font"), System.Drawing.Font)
        Me.RTB_Voraussetzung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RTB_Voraussetzung.ImeMode = CType(resources.GetObject("RTB_Voraussetzung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Voraussetzung.Location = CType(resources.GetObject("RTB_Voraussetzung.Location"), System.Drawing.Point)
        Me.RTB_Voraussetzung.MaxLength = CType(resources.GetObject("RTB_Voraussetzung.MaxLength"), Integer)
        Me.RTB_Voraussetzung.Multiline = CType(resources.GetObject("RTB_Voraussetzung.Multiline"), Boolean)
        Me.RTB_Voraussetzung.Name = "RTB_Voraussetzung"
        Me.RTB_Voraussetzung.ReadOnly = True
        Me.RTB_Voraussetzung.RightMargin = CType(resources.GetObject("RTB_Voraussetzung.RightMargin"), Integer)
        Me.RTB_Voraussetzung.RightToLeft = CType(resources.GetObject("RTB_Voraussetzung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Voraussetzung.ScrollBars = CType(resources.GetObject("RTB_Voraussetzung.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Voraussetzung.ShowSelectionMargin = True
        Me.RTB_Voraussetzung.Size = CType(resources.GetObject("RTB_Voraussetzung.Size"), System.Drawing.Size)
        Me.RTB_Voraussetzung.TabIndex = CType(resources.GetObject("RTB_Voraussetzung.TabIndex"), Integer)
        Me.RTB_Voraussetzung.TabStop = False
        Me.RTB_Voraussetzung.Text = resources.GetString("RTB_Voraussetzung.Text")
        Me.RTB_Voraussetzung.Visible = CType(resources.GetObject("RTB_Voraussetzung.Visible"), Boolean)
        Me.RTB_Voraussetzung.WordWrap = CType(resources.GetObject("RTB_Voraussetzung.WordWrap"), Boolean)
        Me.RTB_Voraussetzung.ZoomFactor = CType(resources.GetObject("RTB_Voraussetzung.ZoomFactor"), Single)
        '
        'RTB_Achtung
        '
        Me.RTB_Achtung.AccessibleDescription = CType(resources.GetObject("RTB_Achtung.AccessibleDescription"), String)
        Me.RTB_Achtung.AccessibleName = CType(resources.GetObject("RTB_Achtung.AccessibleName"), String)
        Me.RTB_Achtung.Anchor = CType(resources.GetObject("RTB_Achtung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RTB_Achtung.AutoSize = CType(resources.GetObject("RTB_Achtung.AutoSize"), Boolean)
        Me.RTB_Achtung.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Achtung.BackgroundImage = CType(resources.GetObject("RTB_Achtung.BackgroundImage"), System.Drawing.Image)
        Me.RTB_Achtung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_Achtung.BulletIndent = CType(resources.GetObject("RTB_Achtung.BulletIndent"), Integer)
        Me.RTB_Achtung.Cursor = System.Windows.Forms.Cursors.Default
        Me.RTB_Achtung.DetectUrls = False
        Me.RTB_Achtung.Dock = CType(resources.GetObject("RTB_Achtung.Dock"), System.Windows.Forms.DockStyle)
        Me.RTB_Achtung.Enabled = CType(resources.GetObject("RTB_Achtung.Enabled"), Boolean)
        Me.RTB_Achtung.Font = CType(resources.GetObject("RTB_Achtung.Font"), System.Drawing.Font)
        Me.RTB_Achtung.ForeColor = System.Drawing.Color.Red
        Me.RTB_Achtung.ImeMode = CType(resources.GetObject("RTB_Achtung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Achtung.Location = CType(resources.GetObject("RTB_Achtung.Location"), System.Drawing.Point)
        Me.RTB_Achtung.MaxLength = CType(resources.GetObject("RTB_Achtung.MaxLength"), Integer)
        Me.RTB_Achtung.Multiline = CType(resources.GetObject("RTB_Achtung.Multiline"), Boolean)
        Me.RTB_Achtung.Name = "RTB_Achtung"
        Me.RTB_Achtung.ReadOnly = True
        Me.RTB_Achtung.RightMargin = CType(resources.GetObject("RTB_Achtung.RightMargin"), Integer)
        Me.RTB_Achtung.RightToLeft = CType(resources.GetObject("RTB_Achtung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Achtung.ScrollBars = CType(resources.GetObject("RTB_Achtung.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Achtung.ShowSelectionMargin = True
        Me.RTB_Achtung.Size = CType(resources.GetObject("RTB_Achtung.Size"), System.Drawing.Size)
        Me.RTB_Achtung.TabIndex = CType(resources.GetObject("RTB_Achtung.TabIndex"), Integer)
        Me.RTB_Achtung.TabStop = False
        Me.RTB_Achtung.Text = resources.GetString("RTB_Achtung.Text")
        Me.RTB_Achtung.Visible = CType(resources.GetObject("RTB_Achtung.Visible"), Boolean)
        Me.RTB_Achtung.WordWrap = CType(resources.GetObject("RTB_Achtung.WordWrap"), Boolean)
        Me.RTB_Achtung.ZoomFactor = CType(resources.GetObject("RTB_Achtung.ZoomFactor"), Single)
        '
        'GB_Polzahl
        '
        Me.GB_Polzahl.AccessibleDescription = CType(resources.GetObject("GB_Polzahl.AccessibleDescription"), String)
        Me.GB_Polzahl.AccessibleName = CType(resources.GetObject("GB_Polzahl.AccessibleName"), String)
        Me.GB_Polzahl.Anchor = CType(resources.GetObject("GB_Polzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Polzahl.BackgroundImage = CType(resources.GetObject("GB_Polzahl.BackgroundImage"), System.Drawing.Image)
        Me.GB_Polzahl.Controls.AddRange(New System.Windows.Forms.Control() {Me.NUD_PoleZahl})
        Me.GB_Polzahl.Dock = CType(resources.GetObject("GB_Polzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Polzahl.Enabled = CType(resources.GetObject("GB_Polzahl.Enabled"), Boolean)
        Me.GB_Polzahl.Font = CType(resources.GetObject("GB_Polzahl.Font"), System.Drawing.Font)
        Me.GB_Polzahl.ImeMode = CType(resources.GetObject("GB_Polzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Polzahl.Location = CType(resources.GetObject("GB_Polzahl.Location"), System.Drawing.Point)
        Me.GB_Polzahl.Name = "GB_Polzahl"
        Me.GB_Polzahl.RightToLeft = CType(resources.GetObject("GB_Polzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Polzahl.Size = CType(resources.GetObject("GB_Polzahl.Size"), System.Drawing.Size)
        Me.GB_Polzahl.TabIndex = CType(resources.GetObject("GB_Polzahl.TabIndex"), Integer)
        Me.GB_Polzahl.TabStop = False
        Me.GB_Polzahl.Text = resources.GetString("GB_Polzahl.Text")
        Me.GB_Polzahl.Visible = CType(resources.GetObject("GB_Polzahl.Visible"), Boolean)
        '
        'GB_PhiPO
        '
        Me.GB_PhiPO.AccessibleDescription = CType(resources.GetObject("GB_PhiPO.AccessibleDescription"), String)
        Me.GB_PhiPO.AccessibleName = CType(resources.GetObject("GB_PhiPO.AccessibleName"), String)
        Me.GB_PhiPO.Anchor = CType(resources.GetObject("GB_PhiPO.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_PhiPO.BackgroundImage = CType(resources.GetObject("GB_PhiPO.BackgroundImage"), System.Drawing.Image)
        Me.GB_PhiPO.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PhiPO, Me.BN_Autojustage, Me.PB_Autojustage, Me.RTB_Voraussetzung, Me.RTB_Achtung, Me.TB_PhiPO})
        Me.GB_PhiPO.Dock = CType(resources.GetObject("GB_PhiPO.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_PhiPO.Enabled = CType(resources.GetObject("GB_PhiPO.Enabled"), Boolean)
        Me.GB_PhiPO.Font = CType(resources.GetObject("GB_PhiPO.Font"), System.Drawing.Font)
        Me.GB_PhiPO.ImeMode = CType(resources.GetObject("GB_PhiPO.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_PhiPO.Location = CType(resources.GetObject("GB_PhiPO.Location"), System.Drawing.Point)
        Me.GB_PhiPO.Name = "GB_PhiPO"
        Me.GB_PhiPO.RightToLeft = CType(resources.GetObject("GB_PhiPO.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_PhiPO.Size = CType(resources.GetObject("GB_PhiPO.Size"), System.Drawing.Size)
        Me.GB_PhiPO.TabIndex = CType(resources.GetObject("GB_PhiPO.TabIndex"), Integer)
        Me.GB_PhiPO.TabStop = False
        Me.GB_PhiPO.Text = resources.GetString("GB_PhiPO.Text")
        Me.GB_PhiPO.Visible = CType(resources.GetObject("GB_PhiPO.Visible"), Boolean)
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
        'ParamMotorGeneral
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Polzahl, Me.GB_PhiPO})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamMotor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_PhiPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_PoleZahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Polzahl.ResumeLayout(False)
        Me.GB_PhiPO.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
