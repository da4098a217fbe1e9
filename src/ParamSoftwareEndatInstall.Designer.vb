<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamSoftwareEndatInstall
    Inherits ND30Cfg.C_ParamPage

    'Diese Klasse überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
    Friend WithEvents GB_Install As System.Windows.Forms.GroupBox
    Friend WithEvents BN_Install As System.Windows.Forms.Button
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents LB_InstalMsg As System.Windows.Forms.Label
    Friend WithEvents PB_Install As System.Windows.Forms.ProgressBar
    Friend WithEvents BN_Cancel As System.Windows.Forms.Button
    Friend WithEvents GB_EndatVer As System.Windows.Forms.GroupBox
    Friend WithEvents L_ENDATVers As System.Windows.Forms.Label
    Friend WithEvents LB_EndatSwVersion As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das
    'Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareEndatInstall))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.GB_Install = New System.Windows.Forms.GroupBox
        Me.BN_Install = New System.Windows.Forms.Button
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.LB_InstalMsg = New System.Windows.Forms.Label
        Me.PB_Install = New System.Windows.Forms.ProgressBar
        Me.BN_Cancel = New System.Windows.Forms.Button
        Me.GB_EndatVer = New System.Windows.Forms.GroupBox
        Me.LB_EndatSwVersion = New System.Windows.Forms.Label
        Me.L_ENDATVers = New System.Windows.Forms.Label
        Me.GB_Install.SuspendLayout()
        Me.GB_EndatVer.SuspendLayout()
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
        'GB_Install
        '
        Me.GB_Install.AccessibleDescription = CType(resources.GetObject("GB_Install.AccessibleDescription"), String)
        Me.GB_Install.AccessibleName = CType(resources.GetObject("GB_Install.AccessibleName"), String)
        Me.GB_Install.Anchor = CType(resources.GetObject("GB_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Install.BackgroundImage = CType(resources.GetObject("GB_Install.BackgroundImage"), System.Drawing.Image)
        Me.GB_Install.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Install, Me.CB_Activate, Me.LB_InstalMsg, Me.PB_Install, Me.BN_Cancel})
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
        'GB_EndatVer
        '
        Me.GB_EndatVer.AccessibleDescription = CType(resources.GetObject("GB_EndatVer.AccessibleDescription"), String)
        Me.GB_EndatVer.AccessibleName = CType(resources.GetObject("GB_EndatVer.AccessibleName"), String)
        Me.GB_EndatVer.Anchor = CType(resources.GetObject("GB_EndatVer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_EndatVer.BackgroundImage = CType(resources.GetObject("GB_EndatVer.BackgroundImage"), System.Drawing.Image)
        Me.GB_EndatVer.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_EndatSwVersion, Me.L_ENDATVers})
        Me.GB_EndatVer.Dock = CType(resources.GetObject("GB_EndatVer.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_EndatVer.Enabled = CType(resources.GetObject("GB_EndatVer.Enabled"), Boolean)
        Me.GB_EndatVer.Font = CType(resources.GetObject("GB_EndatVer.Font"), System.Drawing.Font)
        Me.GB_EndatVer.ImeMode = CType(resources.GetObject("GB_EndatVer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_EndatVer.Location = CType(resources.GetObject("GB_EndatVer.Location"), System.Drawing.Point)
        Me.GB_EndatVer.Name = "GB_EndatVer"
        Me.GB_EndatVer.RightToLeft = CType(resources.GetObject("GB_EndatVer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_EndatVer.Size = CType(resources.GetObject("GB_EndatVer.Size"), System.Drawing.Size)
        Me.GB_EndatVer.TabIndex = CType(resources.GetObject("GB_EndatVer.TabIndex"), Integer)
        Me.GB_EndatVer.TabStop = False
        Me.GB_EndatVer.Text = resources.GetString("GB_EndatVer.Text")
        Me.GB_EndatVer.Visible = CType(resources.GetObject("GB_EndatVer.Visible"), Boolean)
        '
        'LB_EndatSwVersion
        '
        Me.LB_EndatSwVersion.AccessibleDescription = CType(resources.GetObject("LB_EndatSwVersion.AccessibleDescription"), String)
        Me.LB_EndatSwVersion.AccessibleName = CType(resources.GetObject("LB_EndatSwVersion.AccessibleName"), String)
        Me.LB_EndatSwVersion.Anchor = CType(resources.GetObject("LB_EndatSwVersion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EndatSwVersion.AutoSize = CType(resources.GetObject("LB_EndatSwVersion.AutoSize"), Boolean)
        Me.LB_EndatSwVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EndatSwVersion.Dock = CType(resources.GetObject("LB_EndatSwVersion.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EndatSwVersion.Enabled = CType(resources.GetObject("LB_EndatSwVersion.Enabled"), Boolean)
        Me.LB_EndatSwVersion.Font = CType(resources.GetObject("LB_EndatSwVersion.Font"), System.Drawing.Font)
        Me.LB_EndatSwVersion.Image = CType(resources.GetObject("LB_EndatSwVersion.Image"), System.Drawing.Image)
        Me.LB_EndatSwVersion.ImageAlign = CType(resources.GetObject("LB_EndatSwVersion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EndatSwVersion.ImageIndex = CType(resources.GetObject("LB_EndatSwVersion.ImageIndex"), Integer)
        Me.LB_EndatSwVersion.ImeMode = CType(resources.GetObject("LB_EndatSwVersion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EndatSwVersion.Location = CType(resources.GetObject("LB_EndatSwVersion.Location"), System.Drawing.Point)
        Me.LB_EndatSwVersion.Name = "LB_EndatSwVersion"
        Me.LB_EndatSwVersion.RightToLeft = CType(resources.GetObject("LB_EndatSwVersion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EndatSwVersion.Size = CType(resources.GetObject("LB_EndatSwVersion.Size"), System.Drawing.Size)
        Me.LB_EndatSwVersion.TabIndex = CType(resources.GetObject("LB_EndatSwVersion.TabIndex"), Integer)
        Me.LB_EndatSwVersion.Text = resources.GetString("LB_EndatSwVersion.Text")
        Me.LB_EndatSwVersion.TextAlign = CType(resources.GetObject("LB_EndatSwVersion.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EndatSwVersion.Visible = CType(resources.GetObject("LB_EndatSwVersion.Visible"), Boolean)
        '
        'L_ENDATVers
        '
        Me.L_ENDATVers.AccessibleDescription = CType(resources.GetObject("L_ENDATVers.AccessibleDescription"), String)
        Me.L_ENDATVers.AccessibleName = CType(resources.GetObject("L_ENDATVers.AccessibleName"), String)
        Me.L_ENDATVers.Anchor = CType(resources.GetObject("L_ENDATVers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ENDATVers.AutoSize = CType(resources.GetObject("L_ENDATVers.AutoSize"), Boolean)
        Me.L_ENDATVers.Dock = CType(resources.GetObject("L_ENDATVers.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ENDATVers.Enabled = CType(resources.GetObject("L_ENDATVers.Enabled"), Boolean)
        Me.L_ENDATVers.Font = CType(resources.GetObject("L_ENDATVers.Font"), System.Drawing.Font)
        Me.L_ENDATVers.Image = CType(resources.GetObject("L_ENDATVers.Image"), System.Drawing.Image)
        Me.L_ENDATVers.ImageAlign = CType(resources.GetObject("L_ENDATVers.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ENDATVers.ImageIndex = CType(resources.GetObject("L_ENDATVers.ImageIndex"), Integer)
        Me.L_ENDATVers.ImeMode = CType(resources.GetObject("L_ENDATVers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ENDATVers.Location = CType(resources.GetObject("L_ENDATVers.Location"), System.Drawing.Point)
        Me.L_ENDATVers.Name = "L_ENDATVers"
        Me.L_ENDATVers.RightToLeft = CType(resources.GetObject("L_ENDATVers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ENDATVers.Size = CType(resources.GetObject("L_ENDATVers.Size"), System.Drawing.Size)
        Me.L_ENDATVers.TabIndex = CType(resources.GetObject("L_ENDATVers.TabIndex"), Integer)
        Me.L_ENDATVers.Text = resources.GetString("L_ENDATVers.Text")
        Me.L_ENDATVers.TextAlign = CType(resources.GetObject("L_ENDATVers.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ENDATVers.Visible = CType(resources.GetObject("L_ENDATVers.Visible"), Boolean)
        '
        'ParamEndat21
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_EndatVer, Me.RTB_Note, Me.GB_Install, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEndat21"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Install.ResumeLayout(False)
        Me.GB_EndatVer.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
