Option Strict Off
Option Explicit On
Partial Class DialogFileTransfer
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Friend WithEvents FileSelect As System.Windows.Forms.Button
	Friend WithEvents KomentarText As System.Windows.Forms.TextBox
	Friend WithEvents BLoad As System.Windows.Forms.Button
	Friend WithEvents BStore As System.Windows.Forms.Button
	Friend WithEvents BClose As System.Windows.Forms.Button
	Friend WithEvents LPath As System.Windows.Forms.TextBox
	Friend WithEvents m_OwnTimer As System.Windows.Forms.Timer
	Friend WithEvents Static_Bemerkung As System.Windows.Forms.Label
	Friend WithEvents LB_DeviceTypeLabel As System.Windows.Forms.Label
	Friend WithEvents LB_DeviceType As System.Windows.Forms.Label
	Friend WithEvents L_MessageDisplay As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DialogFileTransfer))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.KomentarText = New System.Windows.Forms.TextBox()
        Me.BLoad = New System.Windows.Forms.Button()
        Me.BStore = New System.Windows.Forms.Button()
        Me.FileSelect = New System.Windows.Forms.Button()
        Me.BClose = New System.Windows.Forms.Button()
        Me.LPath = New System.Windows.Forms.TextBox()
        Me.m_OwnTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Static_Bemerkung = New System.Windows.Forms.Label()
        Me.L_MessageDisplay = New System.Windows.Forms.Label()
        Me.LB_DeviceTypeLabel = New System.Windows.Forms.Label()
        Me.LB_DeviceType = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = CType(resources.GetObject("ProgressBar1.AccessibleDescription"), String)
        Me.ProgressBar1.AccessibleName = CType(resources.GetObject("ProgressBar1.AccessibleName"), String)
        Me.ProgressBar1.Anchor = CType(resources.GetObject("ProgressBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackgroundImage = CType(resources.GetObject("ProgressBar1.BackgroundImage"), System.Drawing.Image)
        Me.ProgressBar1.Dock = CType(resources.GetObject("ProgressBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgressBar1.Enabled = CType(resources.GetObject("ProgressBar1.Enabled"), Boolean)
        Me.ProgressBar1.Font = CType(resources.GetObject("ProgressBar1.Font"), System.Drawing.Font)
        Me.ProgressBar1.ImeMode = CType(resources.GetObject("ProgressBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgressBar1.Location = CType(resources.GetObject("ProgressBar1.Location"), System.Drawing.Point)
        Me.ProgressBar1.Maximum = 2000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.RightToLeft = CType(resources.GetObject("ProgressBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgressBar1.Size = CType(resources.GetObject("ProgressBar1.Size"), System.Drawing.Size)
        Me.ProgressBar1.Step = 50
        Me.ProgressBar1.TabIndex = CType(resources.GetObject("ProgressBar1.TabIndex"), Integer)
        Me.ProgressBar1.Text = resources.GetString("ProgressBar1.Text")
        Me.ProgressBar1.Visible = CType(resources.GetObject("ProgressBar1.Visible"), Boolean)
        '
        'KomentarText
        '
        Me.KomentarText.AccessibleDescription = CType(resources.GetObject("KomentarText.AccessibleDescription"), String)
        Me.KomentarText.AccessibleName = CType(resources.GetObject("KomentarText.AccessibleName"), String)
        Me.KomentarText.Anchor = CType(resources.GetObject("KomentarText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.KomentarText.AutoSize = CType(resources.GetObject("KomentarText.AutoSize"), Boolean)
        Me.KomentarText.BackgroundImage = CType(resources.GetObject("KomentarText.BackgroundImage"), System.Drawing.Image)
        Me.KomentarText.Dock = CType(resources.GetObject("KomentarText.Dock"), System.Windows.Forms.DockStyle)
        Me.KomentarText.Enabled = CType(resources.GetObject("KomentarText.Enabled"), Boolean)
        Me.KomentarText.Font = CType(resources.GetObject("KomentarText.Font"), System.Drawing.Font)
        Me.KomentarText.ImeMode = CType(resources.GetObject("KomentarText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KomentarText.Location = CType(resources.GetObject("KomentarText.Location"), System.Drawing.Point)
        Me.KomentarText.MaxLength = CType(resources.GetObject("KomentarText.MaxLength"), Integer)
        Me.KomentarText.Multiline = CType(resources.GetObject("KomentarText.Multiline"), Boolean)
        Me.KomentarText.Name = "KomentarText"
        Me.KomentarText.PasswordChar = CType(resources.GetObject("KomentarText.PasswordChar"), Char)
        Me.KomentarText.RightToLeft = CType(resources.GetObject("KomentarText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.KomentarText.ScrollBars = CType(resources.GetObject("KomentarText.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.KomentarText.Size = CType(resources.GetObject("KomentarText.Size"), System.Drawing.Size)
        Me.KomentarText.TabIndex = CType(resources.GetObject("KomentarText.TabIndex"), Integer)
        Me.KomentarText.Text = resources.GetString("KomentarText.Text")
        Me.KomentarText.TextAlign = CType(resources.GetObject("KomentarText.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.KomentarText.Visible = CType(resources.GetObject("KomentarText.Visible"), Boolean)
        Me.KomentarText.WordWrap = CType(resources.GetObject("KomentarText.WordWrap"), Boolean)
        '
        'BLoad
        '
        Me.BLoad.AccessibleDescription = CType(resources.GetObject("BLoad.AccessibleDescription"), String)
        Me.BLoad.AccessibleName = CType(resources.GetObject("BLoad.AccessibleName"), String)
        Me.BLoad.Anchor = CType(resources.GetObject("BLoad.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BLoad.BackgroundImage = CType(resources.GetObject("BLoad.BackgroundImage"), System.Drawing.Image)
        Me.BLoad.Dock = CType(resources.GetObject("BLoad.Dock"), System.Windows.Forms.DockStyle)
        Me.BLoad.Enabled = CType(resources.GetObject("BLoad.Enabled"), Boolean)
        Me.BLoad.FlatStyle = CType(resources.GetObject("BLoad.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BLoad.Font = CType(resources.GetObject("BLoad.Font"), System.Drawing.Font)
        Me.BLoad.Image = CType(resources.GetObject("BLoad.Image"), System.Drawing.Image)
        Me.BLoad.ImageAlign = CType(resources.GetObject("BLoad.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BLoad.ImageIndex = CType(resources.GetObject("BLoad.ImageIndex"), Integer)
        Me.BLoad.ImeMode = CType(resources.GetObject("BLoad.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BLoad.Location = CType(resources.GetObject("BLoad.Location"), System.Drawing.Point)
        Me.BLoad.Name = "BLoad"
        Me.BLoad.RightToLeft = CType(resources.GetObject("BLoad.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BLoad.Size = CType(resources.GetObject("BLoad.Size"), System.Drawing.Size)
        Me.BLoad.TabIndex = CType(resources.GetObject("BLoad.TabIndex"), Integer)
        Me.BLoad.Text = resources.GetString("BLoad.Text")
        Me.BLoad.TextAlign = CType(resources.GetObject("BLoad.TextAlign"), System.Drawing.ContentAlignment)
        Me.BLoad.Visible = CType(resources.GetObject("BLoad.Visible"), Boolean)
        '
        'BStore
        '
        Me.BStore.AccessibleDescription = CType(resources.GetObject("BStore.AccessibleDescription"), String)
        Me.BStore.AccessibleName = CType(resources.GetObject("BStore.AccessibleName"), String)
        Me.BStore.Anchor = CType(resources.GetObject("BStore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BStore.BackgroundImage = CType(resources.GetObject("BStore.BackgroundImage"), System.Drawing.Image)
        Me.BStore.Dock = CType(resources.GetObject("BStore.Dock"), System.Windows.Forms.DockStyle)
        Me.BStore.Enabled = CType(resources.GetObject("BStore.Enabled"), Boolean)
        Me.BStore.FlatStyle = CType(resources.GetObject("BStore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BStore.Font = CType(resources.GetObject("BStore.Font"), System.Drawing.Font)
        Me.BStore.Image = CType(resources.GetObject("BStore.Image"), System.Drawing.Image)
        Me.BStore.ImageAlign = CType(resources.GetObject("BStore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BStore.ImageIndex = CType(resources.GetObject("BStore.ImageIndex"), Integer)
        Me.BStore.ImeMode = CType(resources.GetObject("BStore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BStore.Location = CType(resources.GetObject("BStore.Location"), System.Drawing.Point)
        Me.BStore.Name = "BStore"
        Me.BStore.RightToLeft = CType(resources.GetObject("BStore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BStore.Size = CType(resources.GetObject("BStore.Size"), System.Drawing.Size)
        Me.BStore.TabIndex = CType(resources.GetObject("BStore.TabIndex"), Integer)
        Me.BStore.Text = resources.GetString("BStore.Text")
        Me.BStore.TextAlign = CType(resources.GetObject("BStore.TextAlign"), System.Drawing.ContentAlignment)
        Me.BStore.Visible = CType(resources.GetObject("BStore.Visible"), Boolean)
        '
        'FileSelect
        '
        Me.FileSelect.AccessibleDescription = CType(resources.GetObject("FileSelect.AccessibleDescription"), String)
        Me.FileSelect.AccessibleName = CType(resources.GetObject("FileSelect.AccessibleName"), String)
        Me.FileSelect.Anchor = CType(resources.GetObject("FileSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FileSelect.BackgroundImage = CType(resources.GetObject("FileSelect.BackgroundImage"), System.Drawing.Image)
        Me.FileSelect.Dock = CType(resources.GetObject("FileSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.FileSelect.Enabled = CType(resources.GetObject("FileSelect.Enabled"), Boolean)
        Me.FileSelect.FlatStyle = CType(resources.GetObject("FileSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.FileSelect.Font = CType(resources.GetObject("FileSelect.Font"), System.Drawing.Font)
        Me.FileSelect.Image = CType(resources.GetObject("FileSelect.Image"), System.Drawing.Image)
        Me.FileSelect.ImageAlign = CType(resources.GetObject("FileSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.FileSelect.ImageIndex = CType(resources.GetObject("FileSelect.ImageIndex"), Integer)
        Me.FileSelect.ImeMode = CType(resources.GetObject("FileSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FileSelect.Location = CType(resources.GetObject("FileSelect.Location"), System.Drawing.Point)
        Me.FileSelect.Name = "FileSelect"
        Me.FileSelect.RightToLeft = CType(resources.GetObject("FileSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FileSelect.Size = CType(resources.GetObject("FileSelect.Size"), System.Drawing.Size)
        Me.FileSelect.TabIndex = CType(resources.GetObject("FileSelect.TabIndex"), Integer)
        Me.FileSelect.Text = resources.GetString("FileSelect.Text")
        Me.FileSelect.TextAlign = CType(resources.GetObject("FileSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.FileSelect.Visible = CType(resources.GetObject("FileSelect.Visible"), Boolean)
        '
        'BClose
        '
        Me.BClose.AccessibleDescription = CType(resources.GetObject("BClose.AccessibleDescription"), String)
        Me.BClose.AccessibleName = CType(resources.GetObject("BClose.AccessibleName"), String)
        Me.BClose.Anchor = CType(resources.GetObject("BClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BClose.BackgroundImage = CType(resources.GetObject("BClose.BackgroundImage"), System.Drawing.Image)
        Me.BClose.Dock = CType(resources.GetObject("BClose.Dock"), System.Windows.Forms.DockStyle)
        Me.BClose.Enabled = CType(resources.GetObject("BClose.Enabled"), Boolean)
        Me.BClose.FlatStyle = CType(resources.GetObject("BClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BClose.Font = CType(resources.GetObject("BClose.Font"), System.Drawing.Font)
        Me.BClose.Image = CType(resources.GetObject("BClose.Image"), System.Drawing.Image)
        Me.BClose.ImageAlign = CType(resources.GetObject("BClose.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BClose.ImageIndex = CType(resources.GetObject("BClose.ImageIndex"), Integer)
        Me.BClose.ImeMode = CType(resources.GetObject("BClose.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BClose.Location = CType(resources.GetObject("BClose.Location"), System.Drawing.Point)
        Me.BClose.Name = "BClose"
        Me.BClose.RightToLeft = CType(resources.GetObject("BClose.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BClose.Size = CType(resources.GetObject("BClose.Size"), System.Drawing.Size)
        Me.BClose.TabIndex = CType(resources.GetObject("BClose.TabIndex"), Integer)
        Me.BClose.Text = resources.GetString("BClose.Text")
        Me.BClose.TextAlign = CType(resources.GetObject("BClose.TextAlign"), System.Drawing.ContentAlignment)
        Me.BClose.Visible = CType(resources.GetObject("BClose.Visible"), Boolean)
        '
        'LPath
        '
        Me.LPath.AccessibleDescription = CType(resources.GetObject("LPath.AccessibleDescription"), String)
        Me.LPath.AccessibleName = CType(resources.GetObject("LPath.AccessibleName"), String)
        Me.LPath.Anchor = CType(resources.GetObject("LPath.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LPath.AutoSize = CType(resources.GetObject("LPath.AutoSize"), Boolean)
        Me.LPath.BackgroundImage = CType(resources.GetObject("LPath.BackgroundImage"), System.Drawing.Image)
        Me.LPath.Dock = CType(resources.GetObject("LPath.Dock"), System.Windows.Forms.DockStyle)
        Me.LPath.Enabled = CType(resources.GetObject("LPath.Enabled"), Boolean)
        Me.LPath.Font = CType(resources.GetObject("LPath.Font"), System.Drawing.Font)
        Me.LPath.ImeMode = CType(resources.GetObject("LPath.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LPath.Location = CType(resources.GetObject("LPath.Location"), System.Drawing.Point)
        Me.LPath.MaxLength = CType(resources.GetObject("LPath.MaxLength"), Integer)
        Me.LPath.Multiline = CType(resources.GetObject("LPath.Multiline"), Boolean)
        Me.LPath.Name = "LPath"
        Me.LPath.PasswordChar = CType(resources.GetObject("LPath.PasswordChar"), Char)
        Me.LPath.ReadOnly = True
        Me.LPath.RightToLeft = CType(resources.GetObject("LPath.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LPath.ScrollBars = CType(resources.GetObject("LPath.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.LPath.Size = CType(resources.GetObject("LPath.Size"), System.Drawing.Size)
        Me.LPath.TabIndex = CType(resources.GetObject("LPath.TabIndex"), Integer)
        Me.LPath.Text = resources.GetString("LPath.Text")
        Me.LPath.TextAlign = CType(resources.GetObject("LPath.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.LPath.Visible = CType(resources.GetObject("LPath.Visible"), Boolean)
        Me.LPath.WordWrap = CType(resources.GetObject("LPath.WordWrap"), Boolean)
        '
        'm_OwnTimer
        '
        '
        'Static_Bemerkung
        '
        Me.Static_Bemerkung.AccessibleDescription = CType(resources.GetObject("Static_Bemerkung.AccessibleDescription"), String)
        Me.Static_Bemerkung.AccessibleName = CType(resources.GetObject("Static_Bemerkung.AccessibleName"), String)
        Me.Static_Bemerkung.Anchor = CType(resources.GetObject("Static_Bemerkung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Static_Bemerkung.AutoSize = CType(resources.GetObject("Static_Bemerkung.AutoSize"), Boolean)
        Me.Static_Bemerkung.Dock = CType(resources.GetObject("Static_Bemerkung.Dock"), System.Windows.Forms.DockStyle)
        Me.Static_Bemerkung.Enabled = CType(resources.GetObject("Static_Bemerkung.Enabled"), Boolean)
        Me.Static_Bemerkung.Font = CType(resources.GetObject("Static_Bemerkung.Font"), System.Drawing.Font)
        Me.Static_Bemerkung.Image = CType(resources.GetObject("Static_Bemerkung.Image"), System.Drawing.Image)
        Me.Static_Bemerkung.ImageAlign = CType(resources.GetObject("Static_Bemerkung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Static_Bemerkung.ImageIndex = CType(resources.GetObject("Static_Bemerkung.ImageIndex"), Integer)
        Me.Static_Bemerkung.ImeMode = CType(resources.GetObject("Static_Bemerkung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Static_Bemerkung.Location = CType(resources.GetObject("Static_Bemerkung.Location"), System.Drawing.Point)
        Me.Static_Bemerkung.Name = "Static_Bemerkung"
        Me.Static_Bemerkung.RightToLeft = CType(resources.GetObject("Static_Bemerkung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Static_Bemerkung.Size = CType(resources.GetObject("Static_Bemerkung.Size"), System.Drawing.Size)
        Me.Static_Bemerkung.TabIndex = CType(resources.GetObject("Static_Bemerkung.TabIndex"), Integer)
        Me.Static_Bemerkung.Text = resources.GetString("Static_Bemerkung.Text")
        Me.Static_Bemerkung.TextAlign = CType(resources.GetObject("Static_Bemerkung.TextAlign"), System.Drawing.ContentAlignment)
        Me.Static_Bemerkung.Visible = CType(resources.GetObject("Static_Bemerkung.Visible"), Boolean)
        '
        'L_MessageDisplay
        '
        Me.L_MessageDisplay.AccessibleDescription = CType(resources.GetObject("L_MessageDisplay.AccessibleDescription"), String)
        Me.L_MessageDisplay.AccessibleName = CType(resources.GetObject("L_MessageDisplay.AccessibleName"), String)
        Me.L_MessageDisplay.Anchor = CType(resources.GetObject("L_MessageDisplay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_MessageDisplay.AutoSize = CType(resources.GetObject("L_MessageDisplay.AutoSize"), Boolean)
        Me.L_MessageDisplay.Dock = CType(resources.GetObject("L_MessageDisplay.Dock"), System.Windows.Forms.DockStyle)
        Me.L_MessageDisplay.Enabled = CType(resources.GetObject("L_MessageDisplay.Enabled"), Boolean)
        Me.L_MessageDisplay.Font = CType(resources.GetObject("L_MessageDisplay.Font"), System.Drawing.Font)
        Me.L_MessageDisplay.Image = CType(resources.GetObject("L_MessageDisplay.Image"), System.Drawing.Image)
        Me.L_MessageDisplay.ImageAlign = CType(resources.GetObject("L_MessageDisplay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_MessageDisplay.ImageIndex = CType(resources.GetObject("L_MessageDisplay.ImageIndex"), Integer)
        Me.L_MessageDisplay.ImeMode = CType(resources.GetObject("L_MessageDisplay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_MessageDisplay.Location = CType(resources.GetObject("L_MessageDisplay.Location"), System.Drawing.Point)
        Me.L_MessageDisplay.Name = "L_MessageDisplay"
        Me.L_MessageDisplay.RightToLeft = CType(resources.GetObject("L_MessageDisplay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_MessageDisplay.Size = CType(resources.GetObject("L_MessageDisplay.Size"), System.Drawing.Size)
        Me.L_MessageDisplay.TabIndex = CType(resources.GetObject("L_MessageDisplay.TabIndex"), Integer)
        Me.L_MessageDisplay.Text = resources.GetString("L_MessageDisplay.Text")
        Me.L_MessageDisplay.TextAlign = CType(resources.GetObject("L_MessageDisplay.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_MessageDisplay.Visible = CType(resources.GetObject("L_MessageDisplay.Visible"), Boolean)
        '
        'LB_DeviceTypeLabel
        '
        Me.LB_DeviceTypeLabel.AccessibleDescription = CType(resources.GetObject("LB_DeviceTypeLabel.AccessibleDescription"), String)
        Me.LB_DeviceTypeLabel.AccessibleName = CType(resources.GetObject("LB_DeviceTypeLabel.AccessibleName"), String)
        Me.LB_DeviceTypeLabel.Anchor = CType(resources.GetObject("LB_DeviceTypeLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DeviceTypeLabel.AutoSize = CType(resources.GetObject("LB_DeviceTypeLabel.AutoSize"), Boolean)
        Me.LB_DeviceTypeLabel.Dock = CType(resources.GetObject("LB_DeviceTypeLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DeviceTypeLabel.Enabled = CType(resources.GetObject("LB_DeviceTypeLabel.Enabled"), Boolean)
        Me.LB_DeviceTypeLabel.Font = CType(resources.GetObject("LB_DeviceTypeLabel.Font"), System.Drawing.Font)
        Me.LB_DeviceTypeLabel.Image = CType(resources.GetObject("LB_DeviceTypeLabel.Image"), System.Drawing.Image)
        Me.LB_DeviceTypeLabel.ImageAlign = CType(resources.GetObject("LB_DeviceTypeLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DeviceTypeLabel.ImageIndex = CType(resources.GetObject("LB_DeviceTypeLabel.ImageIndex"), Integer)
        Me.LB_DeviceTypeLabel.ImeMode = CType(resources.GetObject("LB_DeviceTypeLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DeviceTypeLabel.Location = CType(resources.GetObject("LB_DeviceTypeLabel.Location"), System.Drawing.Point)
        Me.LB_DeviceTypeLabel.Name = "LB_DeviceTypeLabel"
        Me.LB_DeviceTypeLabel.RightToLeft = CType(resources.GetObject("LB_DeviceTypeLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DeviceTypeLabel.Size = CType(resources.GetObject("LB_DeviceTypeLabel.Size"), System.Drawing.Size)
        Me.LB_DeviceTypeLabel.TabIndex = CType(resources.GetObject("LB_DeviceTypeLabel.TabIndex"), Integer)
        Me.LB_DeviceTypeLabel.Text = resources.GetString("LB_DeviceTypeLabel.Text")
        Me.LB_DeviceTypeLabel.TextAlign = CType(resources.GetObject("LB_DeviceTypeLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DeviceTypeLabel.Visible = CType(resources.GetObject("LB_DeviceTypeLabel.Visible"), Boolean)
        '
        'LB_DeviceType
        '
        Me.LB_DeviceType.AccessibleDescription = CType(resources.GetObject("LB_DeviceType.AccessibleDescription"), String)
        Me.LB_DeviceType.AccessibleName = CType(resources.GetObject("LB_DeviceType.AccessibleName"), String)
        Me.LB_DeviceType.Anchor = CType(resources.GetObject("LB_DeviceType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DeviceType.AutoSize = CType(resources.GetObject("LB_DeviceType.AutoSize"), Boolean)
        Me.LB_DeviceType.Dock = CType(resources.GetObject("LB_DeviceType.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DeviceType.Enabled = CType(resources.GetObject("LB_DeviceType.Enabled"), Boolean)
        Me.LB_DeviceType.Font = CType(resources.GetObject("LB_DeviceType.Font"), System.Drawing.Font)
        Me.LB_DeviceType.Image = CType(resources.GetObject("LB_DeviceType.Image"), System.Drawing.Image)
        Me.LB_DeviceType.ImageAlign = CType(resources.GetObject("LB_DeviceType.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DeviceType.ImageIndex = CType(resources.GetObject("LB_DeviceType.ImageIndex"), Integer)
        Me.LB_DeviceType.ImeMode = CType(resources.GetObject("LB_DeviceType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DeviceType.Location = CType(resources.GetObject("LB_DeviceType.Location"), System.Drawing.Point)
        Me.LB_DeviceType.Name = "LB_DeviceType"
        Me.LB_DeviceType.RightToLeft = CType(resources.GetObject("LB_DeviceType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DeviceType.Size = CType(resources.GetObject("LB_DeviceType.Size"), System.Drawing.Size)
        Me.LB_DeviceType.TabIndex = CType(resources.GetObject("LB_DeviceType.TabIndex"), Integer)
        Me.LB_DeviceType.Text = resources.GetString("LB_DeviceType.Text")
        Me.LB_DeviceType.TextAlign = CType(resources.GetObject("LB_DeviceType.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DeviceType.Visible = CType(resources.GetObject("LB_DeviceType.Visible"), Boolean)
        '
        'DialogFileTransfer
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_DeviceType, Me.LB_DeviceTypeLabel, Me.L_MessageDisplay, Me.Static_Bemerkung, Me.BClose, Me.FileSelect, Me.BStore, Me.BLoad, Me.KomentarText, Me.ProgressBar1, Me.LPath})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "DialogFileTransfer"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
