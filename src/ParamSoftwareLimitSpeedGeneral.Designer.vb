Partial Class ParamSoftwareLimitSpeedGeneral
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareLimitSpeedGeneral))
        Me.GB_Install = New System.Windows.Forms.GroupBox
        Me.BN_Install = New System.Windows.Forms.Button
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.BN_Save = New System.Windows.Forms.Button
        Me.LB_InstalMsg = New System.Windows.Forms.Label
        Me.PB_Install = New System.Windows.Forms.ProgressBar
        Me.BN_Cancel = New System.Windows.Forms.Button
        Me.BN_Load = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Teach = New System.Windows.Forms.GroupBox
        Me.TB_UZKmax24v = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BN_HighVoltage = New System.Windows.Forms.Button
        Me.BN_LowVoltage = New System.Windows.Forms.Button
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.GB_Install.SuspendLayout()
        Me.GB_Teach.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Install
        '
        Me.GB_Install.AccessibleDescription = CType(resources.GetObject("GB_Install.AccessibleDescription"), String)
        Me.GB_Install.AccessibleName = CType(resources.GetObject("GB_Install.AccessibleName"), String)
        Me.GB_Install.Anchor = CType(resources.GetObject("GB_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Install.BackgroundImage = CType(resources.GetObject("GB_Install.BackgroundImage"), System.Drawing.Image)
        Me.GB_Install.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Install, Me.CB_Activate, Me.BN_Save, Me.LB_InstalMsg, Me.PB_Install, Me.BN_Cancel, Me.BN_Load})
        Me.GB_Install.Dock = CType(resources.GetObject("GB_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Install.Enabled = CType(resources.GetObject("GB_Install.Enabled"), Boolean)
        Me.GB_Install.Font = CType(resources.GetObject("GB_Install.Font"), System.Drawing.Font)
        Me.GB_Install.ImeMode = CType(resources.GetObject("GB_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Install.Location = CType(resources.GetObject("GB_Install.Location"), System.Drawing.Point)
        Me.GB_Install.Name = "GB_Install"
        Me.GB_Install.RightToLeft = CType(resources.GetObject("GB_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Install.Size = CType(resources.GetObject("GB_Install.Size"), System.Drawing.Size)
        Me.GB_Install.TabIndex = CType(resources.GetObject("GB_Install.TabIndex"), Integer)
        Me.GB_Install.TabStop = False
        Me.GB_Install.Text = resources.GetString("GB_Install.Text")
        Me.GB_Install.Visible = CType(resources.GetObject("GB_Install.Visible"), Boolean)
        '
        'BN_Install
        '
        Me.BN_Install.AccessibleDescription = CType(resources.GetObject("BN_Install.AccessibleDescription"), String)
        Me.BN_Install.AccessibleName = CType(resources.GetObject("BN_Install.AccessibleName"), String)
        Me.BN_Install.Anchor = CType(resources.GetObject("BN_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Install.BackgroundImage = CType(resources.GetObject("BN_Install.BackgroundImage"), System.Drawing.Image)
        Me.BN_Install.Dock = CType(resources.GetObject("BN_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Install.Enabled = CType(resources.GetObject("BN_Install.Enabled"), Boolean)
        Me.BN_Install.FlatStyle = CType(resources.GetObject("BN_Install.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Install.Font = CType(resources.GetObject("BN_Install.Font"), System.Drawing.Font)
        Me.BN_Install.Image = CType(resources.GetObject("BN_Install.Image"), System.Drawing.Image)
        Me.BN_Install.ImageAlign = CType(resources.GetObject("BN_Install.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Install.ImageIndex = CType(resources.GetObject("BN_Install.ImageIndex"), Integer)
        Me.BN_Install.ImeMode = CType(resources.GetObject("BN_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Install.Location = CType(resources.GetObject("BN_Install.Location"), System.Drawing.Point)
        Me.BN_Install.Name = "BN_Install"
        Me.BN_Install.RightToLeft = CType(resources.GetObject("BN_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Install.Size = CType(resources.GetObject("BN_Install.Size"), System.Drawing.Size)
        Me.BN_Install.TabIndex = CType(resources.GetObject("BN_Install.TabIndex"), Integer)
        Me.BN_Install.Text = resources.GetString("BN_Install.Text")
        Me.BN_Install.TextAlign = CType(resources.GetObject("BN_Install.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Install.Visible = CType(resources.GetObject("BN_Install.Visible"), Boolean)
        '
        'CB_Activate
        '
        Me.CB_Activate.AccessibleDescription = CType(resources.GetObject("CB_Activate.AccessibleDescription"), String)
        Me.CB_Activate.AccessibleName = CType(resources.GetObject("CB_Activate.AccessibleName"), String)
        Me.CB_Activate.Anchor = CType(resources.GetObject("CB_Activate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Activate.Appearance = CType(resources.GetObject("CB_Activate.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Activate.BackgroundImage = CType(resources.GetObject("CB_Activate.BackgroundImage"), System.Drawing.Image)
        Me.CB_Activate.CheckAlign = CType(resources.GetObject("CB_Activate.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Dock = CType(resources.GetObject("CB_Activate.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Activate.Enabled = CType(resources.GetObject("CB_Activate.Enabled"), Boolean)
        Me.CB_Activate.FlatStyle = CType(resources.GetObject("CB_Activate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Activate.Font = CType(resources.GetObject("CB_Activate.Font"), System.Drawing.Font)
        Me.CB_Activate.Image = CType(resources.GetObject("CB_Activate.Image"), System.Drawing.Image)
        Me.CB_Activate.ImageAlign = CType(resources.GetObject("CB_Activate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.ImageIndex = CType(resources.GetObject("CB_Activate.ImageIndex"), Integer)
        Me.CB_Activate.ImeMode = CType(resources.GetObject("CB_Activate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Activate.Location = CType(resources.GetObject("CB_Activate.Location"), System.Drawing.Point)
        Me.CB_Activate.Name = "CB_Activate"
        Me.CB_Activate.RightToLeft = CType(resources.GetObject("CB_Activate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Activate.Size = CType(resources.GetObject("CB_Activate.Size"), System.Drawing.Size)
        Me.CB_Activate.TabIndex = CType(resources.GetObject("CB_Activate.TabIndex"), Integer)
        Me.CB_Activate.Text = resources.GetString("CB_Activate.Text")
        Me.CB_Activate.TextAlign = CType(resources.GetObject("CB_Activate.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Visible = CType(resources.GetObject("CB_Activate.Visible"), Boolean)
        '
        'BN_Save
        '
        Me.BN_Save.AccessibleDescription = CType(resources.GetObject("BN_Save.AccessibleDescription"), String)
        Me.BN_Save.AccessibleName = CType(resources.GetObject("BN_Save.AccessibleName"), String)
        Me.BN_Save.Anchor = CType(resources.GetObject("BN_Save.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Save.BackgroundImage = CType(resources.GetObject("BN_Save.BackgroundImage"), System.Drawing.Image)
        Me.BN_Save.Dock = CType(resources.GetObject("BN_Save.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Save.Enabled = CType(resources.GetObject("BN_Save.Enabled"), Boolean)
        Me.BN_Save.FlatStyle = CType(resources.GetObject("BN_Save.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Save.Font = CType(resources.GetObject("BN_Save.Font"), System.Drawing.Font)
        Me.BN_Save.Image = CType(resources.GetObject("BN_Save.Image"), System.Drawing.Image)
        Me.BN_Save.ImageAlign = CType(resources.GetObject("BN_Save.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.ImageIndex = CType(resources.GetObject("BN_Save.ImageIndex"), Integer)
        Me.BN_Save.ImeMode = CType(resources.GetObject("BN_Save.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Save.Location = CType(resources.GetObject("BN_Save.Location"), System.Drawing.Point)
        Me.BN_Save.Name = "BN_Save"
        Me.BN_Save.RightToLeft = CType(resources.GetObject("BN_Save.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Save.Size = CType(resources.GetObject("BN_Save.Size"), System.Drawing.Size)
        Me.BN_Save.TabIndex = CType(resources.GetObject("BN_Save.TabIndex"), Integer)
        Me.BN_Save.Text = resources.GetString("BN_Save.Text")
        Me.BN_Save.TextAlign = CType(resources.GetObject("BN_Save.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.Visible = CType(resources.GetObject("BN_Save.Visible"), Boolean)
        '
        'LB_InstalMsg
        '
        Me.LB_InstalMsg.AccessibleDescription = CType(resources.GetObject("LB_InstalMsg.AccessibleDescription"), String)
        Me.LB_InstalMsg.AccessibleName = CType(resources.GetObject("LB_InstalMsg.AccessibleName"), String)
        Me.LB_InstalMsg.Anchor = CType(resources.GetObject("LB_InstalMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_InstalMsg.AutoSize = CType(resources.GetObject("LB_InstalMsg.AutoSize"), Boolean)
        Me.LB_InstalMsg.Dock = CType(resources.GetObject("LB_InstalMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_InstalMsg.Enabled = CType(resources.GetObject("LB_InstalMsg.Enabled"), Boolean)
        Me.LB_InstalMsg.Font = CType(resources.GetObject("LB_InstalMsg.Font"), System.Drawing.Font)
        Me.LB_InstalMsg.Image = CType(resources.GetObject("LB_InstalMsg.Image"), System.Drawing.Image)
        Me.LB_InstalMsg.ImageAlign = CType(resources.GetObject("LB_InstalMsg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_InstalMsg.ImageIndex = CType(resources.GetObject("LB_InstalMsg.ImageIndex"), Integer)
        Me.LB_InstalMsg.ImeMode = CType(resources.GetObject("LB_InstalMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_InstalMsg.Location = CType(resources.GetObject("LB_InstalMsg.Location"), System.Drawing.Point)
        Me.LB_InstalMsg.Name = "LB_InstalMsg"
        Me.LB_InstalMsg.RightToLeft = CType(resources.GetObject("LB_InstalMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_InstalMsg.Size = CType(resources.GetObject("LB_InstalMsg.Size"), System.Drawing.Size)
        Me.LB_InstalMsg.TabIndex = CType(resources.GetObject("LB_InstalMsg.TabIndex"), Integer)
        Me.LB_InstalMsg.Text = resources.GetString("LB_InstalMsg.Text")
        Me.LB_InstalMsg.TextAlign = CType(resources.GetObject("LB_InstalMsg.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_InstalMsg.Visible = CType(resources.GetObject("LB_InstalMsg.Visible"), Boolean)
        '
        'PB_Install
        '
        Me.PB_Install.AccessibleDescription = CType(resources.GetObject("PB_Install.AccessibleDescription"), String)
        Me.PB_Install.AccessibleName = CType(resources.GetObject("PB_Install.AccessibleName"), String)
        Me.PB_Install.Anchor = CType(resources.GetObject("PB_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Install.BackgroundImage = CType(resources.GetObject("PB_Install.BackgroundImage"), System.Drawing.Image)
        Me.PB_Install.Dock = CType(resources.GetObject("PB_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Install.Enabled = CType(resources.GetObject("PB_Install.Enabled"), Boolean)
        Me.PB_Install.Font = CType(resources.GetObject("PB_Install.Font"), System.Drawing.Font)
        Me.PB_Install.ImeMode = CType(resources.GetObject("PB_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Install.Location = CType(resources.GetObject("PB_Install.Location"), System.Drawing.Point)
        Me.PB_Install.Name = "PB_Install"
        Me.PB_Install.RightToLeft = CType(resources.GetObject("PB_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Install.Size = CType(resources.GetObject("PB_Install.Size"), System.Drawing.Size)
        Me.PB_Install.TabIndex = CType(resources.GetObject("PB_Install.TabIndex"), Integer)
        Me.PB_Install.Text = resources.GetString("PB_Install.Text")
        Me.PB_Install.Visible = CType(resources.GetObject("PB_Install.Visible"), Boolean)
        '
        'BN_Cancel
        '
        Me.BN_Cancel.AccessibleDescription = CType(resources.GetObject("BN_Cancel.AccessibleDescription"), String)
        Me.BN_Cancel.AccessibleName = CType(resources.GetObject("BN_Cancel.AccessibleName"), String)
        Me.BN_Cancel.Anchor = CType(resources.GetObject("BN_Cancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Cancel.BackgroundImage = CType(resources.GetObject("BN_Cancel.BackgroundImage"), System.Drawing.Image)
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
        'BN_Load
        '
        Me.BN_Load.AccessibleDescription = CType(resources.GetObject("BN_Load.AccessibleDescription"), String)
        Me.BN_Load.AccessibleName = CType(resources.GetObject("BN_Load.AccessibleName"), String)
        Me.BN_Load.Anchor = CType(resources.GetObject("BN_Load.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Load.BackgroundImage = CType(resources.GetObject("BN_Load.BackgroundImage"), System.Drawing.Image)
        Me.BN_Load.Dock = CType(resources.GetObject("BN_Load.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Load.Enabled = CType(resources.GetObject("BN_Load.Enabled"), Boolean)
        Me.BN_Load.FlatStyle = CType(resources.GetObject("BN_Load.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Load.Font = CType(resources.GetObject("BN_Load.Font"), System.Drawing.Font)
        Me.BN_Load.Image = CType(resources.GetObject("BN_Load.Image"), System.Drawing.Image)
        Me.BN_Load.ImageAlign = CType(resources.GetObject("BN_Load.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.ImageIndex = CType(resources.GetObject("BN_Load.ImageIndex"), Integer)
        Me.BN_Load.ImeMode = CType(resources.GetObject("BN_Load.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Load.Location = CType(resources.GetObject("BN_Load.Location"), System.Drawing.Point)
        Me.BN_Load.Name = "BN_Load"
        Me.BN_Load.RightToLeft = CType(resources.GetObject("BN_Load.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Load.Size = CType(resources.GetObject("BN_Load.Size"), System.Drawing.Size)
        Me.BN_Load.TabIndex = CType(resources.GetObject("BN_Load.TabIndex"), Integer)
        Me.BN_Load.Text = resources.GetString("BN_Load.Text")
        Me.BN_Load.TextAlign = CType(resources.GetObject("BN_Load.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.Visible = CType(resources.GetObject("BN_Load.Visible"), Boolean)
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = resources.GetString("OpenFileDialog.Filter")
        Me.OpenFileDialog.Title = resources.GetString("OpenFileDialog.Title")
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = resources.GetString("SaveFileDialog.Filter")
        Me.SaveFileDialog.Title = resources.GetString("SaveFileDialog.Title")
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
        'GB_Teach
        '
        Me.GB_Teach.AccessibleDescription = CType(resources.GetObject("GB_Teach.AccessibleDescription"), String)
        Me.GB_Teach.AccessibleName = CType(resources.GetObject("GB_Teach.AccessibleName"), String)
        Me.GB_Teach.Anchor = CType(resources.GetObject("GB_Teach.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Teach.BackgroundImage = CType(resources.GetObject("GB_Teach.BackgroundImage"), System.Drawing.Image)
        Me.GB_Teach.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_UZKmax24v, Me.Label3, Me.Label2, Me.Label1, Me.BN_HighVoltage, Me.BN_LowVoltage})
        Me.GB_Teach.Dock = CType(resources.GetObject("GB_Teach.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Teach.Enabled = CType(resources.GetObject("GB_Teach.Enabled"), Boolean)
        Me.GB_Teach.Font = CType(resources.GetObject("GB_Teach.Font"), System.Drawing.Font)
        Me.GB_Teach.ImeMode = CType(resources.GetObject("GB_Teach.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Teach.Location = CType(resources.GetObject("GB_Teach.Location"), System.Drawing.Point)
        Me.GB_Teach.Name = "GB_Teach"
        Me.GB_Teach.RightToLeft = CType(resources.GetObject("GB_Teach.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Teach.Size = CType(resources.GetObject("GB_Teach.Size"), System.Drawing.Size)
        Me.GB_Teach.TabIndex = CType(resources.GetObject("GB_Teach.TabIndex"), Integer)
        Me.GB_Teach.TabStop = False
        Me.GB_Teach.Text = resources.GetString("GB_Teach.Text")
        Me.GB_Teach.Visible = CType(resources.GetObject("GB_Teach.Visible"), Boolean)
        '
        'TB_UZKmax24v
        '
        Me.TB_UZKmax24v.AccessibleDescription = CType(resources.GetObject("TB_UZKmax24v.AccessibleDescription"), String)
        Me.TB_UZKmax24v.AccessibleName = CType(resources.GetObject("TB_UZKmax24v.AccessibleName"), String)
        Me.TB_UZKmax24v.Anchor = CType(resources.GetObject("TB_UZKmax24v.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_UZKmax24v.AutoSize = CType(resources.GetObject("TB_UZKmax24v.AutoSize"), Boolean)
        Me.TB_UZKmax24v.BackgroundImage = CType(resources.GetObject("TB_UZKmax24v.BackgroundImage"), System.Drawing.Image)
        Me.TB_UZKmax24v.Dock = CType(resources.GetObject("TB_UZKmax24v.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_UZKmax24v.Enabled = CType(resources.GetObject("TB_UZKmax24v.Enabled"), Boolean)
        Me.TB_UZKmax24v.Font = CType(resources.GetObject("TB_UZKmax24v.Font"), System.Drawing.Font)
        Me.TB_UZKmax24v.ImeMode = CType(resources.GetObject("TB_UZKmax24v.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_UZKmax24v.Location = CType(resources.GetObject("TB_UZKmax24v.Location"), System.Drawing.Point)
        Me.TB_UZKmax24v.MaxLength = CType(resources.GetObject("TB_UZKmax24v.MaxLength"), Integer)
        Me.TB_UZKmax24v.Multiline = CType(resources.GetObject("TB_UZKmax24v.Multiline"), Boolean)
        Me.TB_UZKmax24v.Name = "TB_UZKmax24v"
        Me.TB_UZKmax24v.PasswordChar = CType(resources.GetObject("TB_UZKmax24v.PasswordChar"), Char)
        Me.TB_UZKmax24v.RightToLeft = CType(resources.GetObject("TB_UZKmax24v.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_UZKmax24v.ScrollBars = CType(resources.GetObject("TB_UZKmax24v.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_UZKmax24v.Size = CType(resources.GetObject("TB_UZKmax24v.Size"), System.Drawing.Size)
        Me.TB_UZKmax24v.TabIndex = CType(resources.GetObject("TB_UZKmax24v.TabIndex"), Integer)
        Me.TB_UZKmax24v.Text = resources.GetString("TB_UZKmax24v.Text")
        Me.TB_UZKmax24v.TextAlign = CType(resources.GetObject("TB_UZKmax24v.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_UZKmax24v.Visible = CType(resources.GetObject("TB_UZKmax24v.Visible"), Boolean)
        Me.TB_UZKmax24v.WordWrap = CType(resources.GetObject("TB_UZKmax24v.WordWrap"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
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
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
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
        'BN_HighVoltage
        '
        Me.BN_HighVoltage.AccessibleDescription = CType(resources.GetObject("BN_HighVoltage.AccessibleDescription"), String)
        Me.BN_HighVoltage.AccessibleName = CType(resources.GetObject("BN_HighVoltage.AccessibleName"), String)
        Me.BN_HighVoltage.Anchor = CType(resources.GetObject("BN_HighVoltage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_HighVoltage.BackgroundImage = CType(resources.GetObject("BN_HighVoltage.BackgroundImage"), System.Drawing.Image)
        Me.BN_HighVoltage.Dock = CType(resources.GetObject("BN_HighVoltage.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_HighVoltage.Enabled = CType(resources.GetObject("BN_HighVoltage.Enabled"), Boolean)
        Me.BN_HighVoltage.FlatStyle = CType(resources.GetObject("BN_HighVoltage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_HighVoltage.Font = CType(resources.GetObject("BN_HighVoltage.Font"), System.Drawing.Font)
        Me.BN_HighVoltage.Image = CType(resources.GetObject("BN_HighVoltage.Image"), System.Drawing.Image)
        Me.BN_HighVoltage.ImageAlign = CType(resources.GetObject("BN_HighVoltage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_HighVoltage.ImageIndex = CType(resources.GetObject("BN_HighVoltage.ImageIndex"), Integer)
        Me.BN_HighVoltage.ImeMode = CType(resources.GetObject("BN_HighVoltage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_HighVoltage.Location = CType(resources.GetObject("BN_HighVoltage.Location"), System.Drawing.Point)
        Me.BN_HighVoltage.Name = "BN_HighVoltage"
        Me.BN_HighVoltage.RightToLeft = CType(resources.GetObject("BN_HighVoltage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_HighVoltage.Size = CType(resources.GetObject("BN_HighVoltage.Size"), System.Drawing.Size)
        Me.BN_HighVoltage.TabIndex = CType(resources.GetObject("BN_HighVoltage.TabIndex"), Integer)
        Me.BN_HighVoltage.Text = resources.GetString("BN_HighVoltage.Text")
        Me.BN_HighVoltage.TextAlign = CType(resources.GetObject("BN_HighVoltage.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_HighVoltage.Visible = CType(resources.GetObject("BN_HighVoltage.Visible"), Boolean)
        '
        'BN_LowVoltage
        '
        Me.BN_LowVoltage.AccessibleDescription = CType(resources.GetObject("BN_LowVoltage.AccessibleDescription"), String)
        Me.BN_LowVoltage.AccessibleName = CType(resources.GetObject("BN_LowVoltage.AccessibleName"), String)
        Me.BN_LowVoltage.Anchor = CType(resources.GetObject("BN_LowVoltage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_LowVoltage.BackgroundImage = CType(resources.GetObject("BN_LowVoltage.BackgroundImage"), System.Drawing.Image)
        Me.BN_LowVoltage.Dock = CType(resources.GetObject("BN_LowVoltage.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_LowVoltage.Enabled = CType(resources.GetObject("BN_LowVoltage.Enabled"), Boolean)
        Me.BN_LowVoltage.FlatStyle = CType(resources.GetObject("BN_LowVoltage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_LowVoltage.Font = CType(resources.GetObject("BN_LowVoltage.Font"), System.Drawing.Font)
        Me.BN_LowVoltage.Image = CType(resources.GetObject("BN_LowVoltage.Image"), System.Drawing.Image)
        Me.BN_LowVoltage.ImageAlign = CType(resources.GetObject("BN_LowVoltage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_LowVoltage.ImageIndex = CType(resources.GetObject("BN_LowVoltage.ImageIndex"), Integer)
        Me.BN_LowVoltage.ImeMode = CType(resources.GetObject("BN_LowVoltage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_LowVoltage.Location = CType(resources.GetObject("BN_LowVoltage.Location"), System.Drawing.Point)
        Me.BN_LowVoltage.Name = "BN_LowVoltage"
        Me.BN_LowVoltage.RightToLeft = CType(resources.GetObject("BN_LowVoltage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_LowVoltage.Size = CType(resources.GetObject("BN_LowVoltage.Size"), System.Drawing.Size)
        Me.BN_LowVoltage.TabIndex = CType(resources.GetObject("BN_LowVoltage.TabIndex"), Integer)
        Me.BN_LowVoltage.Text = resources.GetString("BN_LowVoltage.Text")
        Me.BN_LowVoltage.TextAlign = CType(resources.GetObject("BN_LowVoltage.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_LowVoltage.Visible = CType(resources.GetObject("BN_LowVoltage.Visible"), Boolean)
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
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
        'ParamSoftwareLimitSpeedGeneral
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RTB_Note, Me.GB_Teach, Me.LB_PageName, Me.GB_Install})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamReducedVoltage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Install.ResumeLayout(False)
        Me.GB_Teach.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB_Install As System.Windows.Forms.GroupBox
    Friend WithEvents BN_Install As System.Windows.Forms.Button
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents PB_Install As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BN_Cancel As System.Windows.Forms.Button
    Friend WithEvents LB_InstalMsg As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents BN_Save As System.Windows.Forms.Button
    Friend WithEvents GB_Teach As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BN_HighVoltage As System.Windows.Forms.Button
    Friend WithEvents BN_LowVoltage As System.Windows.Forms.Button
    Friend WithEvents BN_Load As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_UZKmax24v As System.Windows.Forms.TextBox
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
End Class
