Partial Class ParamCANBusPDO
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Überwachung As System.Windows.Forms.GroupBox
    Friend WithEvents TB_TimeID As System.Windows.Forms.TextBox
    Friend WithEvents TB_MasterID As System.Windows.Forms.TextBox
    Friend WithEvents TB_SlaveID As System.Windows.Forms.TextBox
    Friend WithEvents TB_Timeout As System.Windows.Forms.TextBox
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GB_CANID As System.Windows.Forms.GroupBox
    Friend WithEvents GB_SpecialMode As System.Windows.Forms.GroupBox
    Friend WithEvents CB_SpecialMode As System.Windows.Forms.CheckBox
    Friend WithEvents L_TimeID As System.Windows.Forms.Label
    Friend WithEvents L_MasterID As System.Windows.Forms.Label
    Friend WithEvents L_SlaveID As System.Windows.Forms.Label
    Friend WithEvents L_Timeout As System.Windows.Forms.Label
    'Hinweis: Die folgende Prozedur kann mit dem Windows Form-Designer geaendert werden.  
    'Das Bearbeiten mit dem Code-Editor ist nicht moeglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusPDO))
        Me.GB_CANID = New System.Windows.Forms.GroupBox
        Me.TB_TimeID = New System.Windows.Forms.TextBox
        Me.L_MasterID = New System.Windows.Forms.Label
        Me.L_SlaveID = New System.Windows.Forms.Label
        Me.L_TimeID = New System.Windows.Forms.Label
        Me.TB_MasterID = New System.Windows.Forms.TextBox
        Me.TB_SlaveID = New System.Windows.Forms.TextBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Überwachung = New System.Windows.Forms.GroupBox
        Me.TB_Timeout = New System.Windows.Forms.TextBox
        Me.L_Timeout = New System.Windows.Forms.Label
        Me.GB_SpecialMode = New System.Windows.Forms.GroupBox
        Me.CB_SpecialMode = New System.Windows.Forms.CheckBox
        Me.GB_CANID.SuspendLayout()
        Me.GB_Überwachung.SuspendLayout()
        Me.GB_SpecialMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_CANID
        '
        Me.GB_CANID.AccessibleDescription = CType(resources.GetObject("GB_CANID.AccessibleDescription"), String)
        Me.GB_CANID.AccessibleName = CType(resources.GetObject("GB_CANID.AccessibleName"), String)
        Me.GB_CANID.Anchor = CType(resources.GetObject("GB_CANID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CANID.BackgroundImage = CType(resources.GetObject("GB_CANID.BackgroundImage"), System.Drawing.Image)
        Me.GB_CANID.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_TimeID, Me.L_MasterID, Me.L_SlaveID, Me.L_TimeID, Me.TB_MasterID, Me.TB_SlaveID})
        Me.GB_CANID.Dock = CType(resources.GetObject("GB_CANID.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CANID.Enabled = CType(resources.GetObject("GB_CANID.Enabled"), Boolean)
        Me.GB_CANID.Font = CType(resources.GetObject("GB_CANID.Font"), System.Drawing.Font)
        Me.GB_CANID.ImeMode = CType(resources.GetObject("GB_CANID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CANID.Location = CType(resources.GetObject("GB_CANID.Location"), System.Drawing.Point)
        Me.GB_CANID.Name = "GB_CANID"
        Me.GB_CANID.RightToLeft = CType(resources.GetObject("GB_CANID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CANID.Size = CType(resources.GetObject("GB_CANID.Size"), System.Drawing.Size)
        Me.GB_CANID.TabIndex = CType(resources.GetObject("GB_CANID.TabIndex"), Integer)
        Me.GB_CANID.TabStop = False
        Me.GB_CANID.Text = resources.GetString("GB_CANID.Text")
        Me.GB_CANID.Visible = CType(resources.GetObject("GB_CANID.Visible"), Boolean)
        '
        'TB_TimeID
        '
        Me.TB_TimeID.AccessibleDescription = CType(resources.GetObject("TB_TimeID.AccessibleDescription"), String)
        Me.TB_TimeID.AccessibleName = CType(resources.GetObject("TB_TimeID.AccessibleName"), String)
        Me.TB_TimeID.Anchor = CType(resources.GetObject("TB_TimeID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_TimeID.AutoSize = CType(resources.GetObject("TB_TimeID.AutoSize"), Boolean)
        Me.TB_TimeID.BackgroundImage = CType(resources.GetObject("TB_TimeID.BackgroundImage"), System.Drawing.Image)
        Me.TB_TimeID.Dock = CType(resources.GetObject("TB_TimeID.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_TimeID.Enabled = CType(resources.GetObject("TB_TimeID.Enabled"), Boolean)
        Me.TB_TimeID.Font = CType(resources.GetObject("TB_TimeID.Font"), System.Drawing.Font)
        Me.TB_TimeID.ImeMode = CType(resources.GetObject("TB_TimeID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_TimeID.Location = CType(resources.GetObject("TB_TimeID.Location"), System.Drawing.Point)
        Me.TB_TimeID.MaxLength = CType(resources.GetObject("TB_TimeID.MaxLength"), Integer)
        Me.TB_TimeID.Multiline = CType(resources.GetObject("TB_TimeID.Multiline"), Boolean)
        Me.TB_TimeID.Name = "TB_TimeID"
        Me.TB_TimeID.PasswordChar = CType(resources.GetObject("TB_TimeID.PasswordChar"), Char)
        Me.TB_TimeID.RightToLeft = CType(resources.GetObject("TB_TimeID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_TimeID.ScrollBars = CType(resources.GetObject("TB_TimeID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_TimeID.Size = CType(resources.GetObject("TB_TimeID.Size"), System.Drawing.Size)
        Me.TB_TimeID.TabIndex = CType(resources.GetObject("TB_TimeID.TabIndex"), Integer)
        Me.TB_TimeID.Text = resources.GetString("TB_TimeID.Text")
        Me.TB_TimeID.TextAlign = CType(resources.GetObject("TB_TimeID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_TimeID.Visible = CType(resources.GetObject("TB_TimeID.Visible"), Boolean)
        Me.TB_TimeID.WordWrap = CType(resources.GetObject("TB_TimeID.WordWrap"), Boolean)
        '
        'L_MasterID
        '
        Me.L_MasterID.AccessibleDescription = CType(resources.GetObject("L_MasterID.AccessibleDescription"), String)
        Me.L_MasterID.AccessibleName = CType(resources.GetObject("L_MasterID.AccessibleName"), String)
        Me.L_MasterID.Anchor = CType(resources.GetObject("L_MasterID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_MasterID.AutoSize = CType(resources.GetObject("L_MasterID.AutoSize"), Boolean)
        Me.L_MasterID.Dock = CType(resources.GetObject("L_MasterID.Dock"), System.Windows.Forms.DockStyle)
        Me.L_MasterID.Enabled = CType(resources.GetObject("L_MasterID.Enabled"), Boolean)
        Me.L_MasterID.Font = CType(resources.GetObject("L_MasterID.Font"), System.Drawing.Font)
        Me.L_MasterID.Image = CType(resources.GetObject("L_MasterID.Image"), System.Drawing.Image)
        Me.L_MasterID.ImageAlign = CType(resources.GetObject("L_MasterID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_MasterID.ImageIndex = CType(resources.GetObject("L_MasterID.ImageIndex"), Integer)
        Me.L_MasterID.ImeMode = CType(resources.GetObject("L_MasterID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_MasterID.Location = CType(resources.GetObject("L_MasterID.Location"), System.Drawing.Point)
        Me.L_MasterID.Name = "L_MasterID"
        Me.L_MasterID.RightToLeft = CType(resources.GetObject("L_MasterID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_MasterID.Size = CType(resources.GetObject("L_MasterID.Size"), System.Drawing.Size)
        Me.L_MasterID.TabIndex = CType(resources.GetObject("L_MasterID.TabIndex"), Integer)
        Me.L_MasterID.Text = resources.GetString("L_MasterID.Text")
        Me.L_MasterID.TextAlign = CType(resources.GetObject("L_MasterID.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_MasterID.Visible = CType(resources.GetObject("L_MasterID.Visible"), Boolean)
        '
        'L_SlaveID
        '
        Me.L_SlaveID.AccessibleDescription = CType(resources.GetObject("L_SlaveID.AccessibleDescription"), String)
        Me.L_SlaveID.AccessibleName = CType(resources.GetObject("L_SlaveID.AccessibleName"), String)
        Me.L_SlaveID.Anchor = CType(resources.GetObject("L_SlaveID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SlaveID.AutoSize = CType(resources.GetObject("L_SlaveID.AutoSize"), Boolean)
        Me.L_SlaveID.Dock = CType(resources.GetObject("L_SlaveID.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SlaveID.Enabled = CType(resources.GetObject("L_SlaveID.Enabled"), Boolean)
        Me.L_SlaveID.Font = CType(resources.GetObject("L_SlaveID.Font"), System.Drawing.Font)
        Me.L_SlaveID.Image = CType(resources.GetObject("L_SlaveID.Image"), System.Drawing.Image)
        Me.L_SlaveID.ImageAlign = CType(resources.GetObject("L_SlaveID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SlaveID.ImageIndex = CType(resources.GetObject("L_SlaveID.ImageIndex"), Integer)
        Me.L_SlaveID.ImeMode = CType(resources.GetObject("L_SlaveID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SlaveID.Location = CType(resources.GetObject("L_SlaveID.Location"), System.Drawing.Point)
        Me.L_SlaveID.Name = "L_SlaveID"
        Me.L_SlaveID.RightToLeft = CType(resources.GetObject("L_SlaveID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SlaveID.Size = CType(resources.GetObject("L_SlaveID.Size"), System.Drawing.Size)
        Me.L_SlaveID.TabIndex = CType(resources.GetObject("L_SlaveID.TabIndex"), Integer)
        Me.L_SlaveID.Text = resources.GetString("L_SlaveID.Text")
        Me.L_SlaveID.TextAlign = CType(resources.GetObject("L_SlaveID.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SlaveID.Visible = CType(resources.GetObject("L_SlaveID.Visible"), Boolean)
        '
        'L_TimeID
        '
        Me.L_TimeID.AccessibleDescription = CType(resources.GetObject("L_TimeID.AccessibleDescription"), String)
        Me.L_TimeID.AccessibleName = CType(resources.GetObject("L_TimeID.AccessibleName"), String)
        Me.L_TimeID.Anchor = CType(resources.GetObject("L_TimeID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_TimeID.AutoSize = CType(resources.GetObject("L_TimeID.AutoSize"), Boolean)
        Me.L_TimeID.Dock = CType(resources.GetObject("L_TimeID.Dock"), System.Windows.Forms.DockStyle)
        Me.L_TimeID.Enabled = CType(resources.GetObject("L_TimeID.Enabled"), Boolean)
        Me.L_TimeID.Font = CType(resources.GetObject("L_TimeID.Font"), System.Drawing.Font)
        Me.L_TimeID.Image = CType(resources.GetObject("L_TimeID.Image"), System.Drawing.Image)
        Me.L_TimeID.ImageAlign = CType(resources.GetObject("L_TimeID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_TimeID.ImageIndex = CType(resources.GetObject("L_TimeID.ImageIndex"), Integer)
        Me.L_TimeID.ImeMode = CType(resources.GetObject("L_TimeID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_TimeID.Location = CType(resources.GetObject("L_TimeID.Location"), System.Drawing.Point)
        Me.L_TimeID.Name = "L_TimeID"
        Me.L_TimeID.RightToLeft = CType(resources.GetObject("L_TimeID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_TimeID.Size = CType(resources.GetObject("L_TimeID.Size"), System.Drawing.Size)
        Me.L_TimeID.TabIndex = CType(resources.GetObject("L_TimeID.TabIndex"), Integer)
        Me.L_TimeID.Text = resources.GetString("L_TimeID.Text")
        Me.L_TimeID.TextAlign = CType(resources.GetObject("L_TimeID.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_TimeID.Visible = CType(resources.GetObject("L_TimeID.Visible"), Boolean)
        '
        'TB_MasterID
        '
        Me.TB_MasterID.AccessibleDescription = CType(resources.GetObject("TB_MasterID.AccessibleDescription"), String)
        Me.TB_MasterID.AccessibleName = CType(resources.GetObject("TB_MasterID.AccessibleName"), String)
        Me.TB_MasterID.Anchor = CType(resources.GetObject("TB_MasterID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_MasterID.AutoSize = CType(resources.GetObject("TB_MasterID.AutoSize"), Boolean)
        Me.TB_MasterID.BackgroundImage = CType(resources.GetObject("TB_MasterID.BackgroundImage"), System.Drawing.Image)
        Me.TB_MasterID.Dock = CType(resources.GetObject("TB_MasterID.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_MasterID.Enabled = CType(resources.GetObject("TB_MasterID.Enabled"), Boolean)
        Me.TB_MasterID.Font = CType(resources.GetObject("TB_MasterID.Font"), System.Drawing.Font)
        Me.TB_MasterID.ImeMode = CType(resources.GetObject("TB_MasterID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_MasterID.Location = CType(resources.GetObject("TB_MasterID.Location"), System.Drawing.Point)
        Me.TB_MasterID.MaxLength = CType(resources.GetObject("TB_MasterID.MaxLength"), Integer)
        Me.TB_MasterID.Multiline = CType(resources.GetObject("TB_MasterID.Multiline"), Boolean)
        Me.TB_MasterID.Name = "TB_MasterID"
        Me.TB_MasterID.PasswordChar = CType(resources.GetObject("TB_MasterID.PasswordChar"), Char)
        Me.TB_MasterID.RightToLeft = CType(resources.GetObject("TB_MasterID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_MasterID.ScrollBars = CType(resources.GetObject("TB_MasterID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_MasterID.Size = CType(resources.GetObject("TB_MasterID.Size"), System.Drawing.Size)
        Me.TB_MasterID.TabIndex = CType(resources.GetObject("TB_MasterID.TabIndex"), Integer)
        Me.TB_MasterID.Text = resources.GetString("TB_MasterID.Text")
        Me.TB_MasterID.TextAlign = CType(resources.GetObject("TB_MasterID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_MasterID.Visible = CType(resources.GetObject("TB_MasterID.Visible"), Boolean)
        Me.TB_MasterID.WordWrap = CType(resources.GetObject("TB_MasterID.WordWrap"), Boolean)
        '
        'TB_SlaveID
        '
        Me.TB_SlaveID.AccessibleDescription = CType(resources.GetObject("TB_SlaveID.AccessibleDescription"), String)
        Me.TB_SlaveID.AccessibleName = CType(resources.GetObject("TB_SlaveID.AccessibleName"), String)
        Me.TB_SlaveID.Anchor = CType(resources.GetObject("TB_SlaveID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_SlaveID.AutoSize = CType(resources.GetObject("TB_SlaveID.AutoSize"), Boolean)
        Me.TB_SlaveID.BackgroundImage = CType(resources.GetObject("TB_SlaveID.BackgroundImage"), System.Drawing.Image)
        Me.TB_SlaveID.Dock = CType(resources.GetObject("TB_SlaveID.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_SlaveID.Enabled = CType(resources.GetObject("TB_SlaveID.Enabled"), Boolean)
        Me.TB_SlaveID.Font = CType(resources.GetObject("TB_SlaveID.Font"), System.Drawing.Font)
        Me.TB_SlaveID.ImeMode = CType(resources.GetObject("TB_SlaveID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_SlaveID.Location = CType(resources.GetObject("TB_SlaveID.Location"), System.Drawing.Point)
        Me.TB_SlaveID.MaxLength = CType(resources.GetObject("TB_SlaveID.MaxLength"), Integer)
        Me.TB_SlaveID.Multiline = CType(resources.GetObject("TB_SlaveID.Multiline"), Boolean)
        Me.TB_SlaveID.Name = "TB_SlaveID"
        Me.TB_SlaveID.PasswordChar = CType(resources.GetObject("TB_SlaveID.PasswordChar"), Char)
        Me.TB_SlaveID.RightToLeft = CType(resources.GetObject("TB_SlaveID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_SlaveID.ScrollBars = CType(resources.GetObject("TB_SlaveID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_SlaveID.Size = CType(resources.GetObject("TB_SlaveID.Size"), System.Drawing.Size)
        Me.TB_SlaveID.TabIndex = CType(resources.GetObject("TB_SlaveID.TabIndex"), Integer)
        Me.TB_SlaveID.Text = resources.GetString("TB_SlaveID.Text")
        Me.TB_SlaveID.TextAlign = CType(resources.GetObject("TB_SlaveID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_SlaveID.Visible = CType(resources.GetObject("TB_SlaveID.Visible"), Boolean)
        Me.TB_SlaveID.WordWrap = CType(resources.GetObject("TB_SlaveID.WordWrap"), Boolean)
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
        'GB_Überwachung
        '
        Me.GB_Überwachung.AccessibleDescription = CType(resources.GetObject("GB_Überwachung.AccessibleDescription"), String)
        Me.GB_Überwachung.AccessibleName = CType(resources.GetObject("GB_Überwachung.AccessibleName"), String)
        Me.GB_Überwachung.Anchor = CType(resources.GetObject("GB_Überwachung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Überwachung.BackgroundImage = CType(resources.GetObject("GB_Überwachung.BackgroundImage"), System.Drawing.Image)
        Me.GB_Überwachung.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_Timeout, Me.L_Timeout})
        Me.GB_Überwachung.Dock = CType(resources.GetObject("GB_Überwachung.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Überwachung.Enabled = CType(resources.GetObject("GB_Überwachung.Enabled"), Boolean)
        Me.GB_Überwachung.Font = CType(resources.GetObject("GB_Überwachung.Font"), System.Drawing.Font)
        Me.GB_Überwachung.ImeMode = CType(resources.GetObject("GB_Überwachung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Überwachung.Location = CType(resources.GetObject("GB_Überwachung.Location"), System.Drawing.Point)
        Me.GB_Überwachung.Name = "GB_Überwachung"
        Me.GB_Überwachung.RightToLeft = CType(resources.GetObject("GB_Überwachung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Überwachung.Size = CType(resources.GetObject("GB_Überwachung.Size"), System.Drawing.Size)
        Me.GB_Überwachung.TabIndex = CType(resources.GetObject("GB_Überwachung.TabIndex"), Integer)
        Me.GB_Überwachung.TabStop = False
        Me.GB_Überwachung.Text = resources.GetString("GB_Überwachung.Text")
        Me.GB_Überwachung.Visible = CType(resources.GetObject("GB_Überwachung.Visible"), Boolean)
        '
        'TB_Timeout
        '
        Me.TB_Timeout.AccessibleDescription = CType(resources.GetObject("TB_Timeout.AccessibleDescription"), String)
        Me.TB_Timeout.AccessibleName = CType(resources.GetObject("TB_Timeout.AccessibleName"), String)
        Me.TB_Timeout.Anchor = CType(resources.GetObject("TB_Timeout.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Timeout.AutoSize = CType(resources.GetObject("TB_Timeout.AutoSize"), Boolean)
        Me.TB_Timeout.BackgroundImage = CType(resources.GetObject("TB_Timeout.BackgroundImage"), System.Drawing.Image)
        Me.TB_Timeout.Dock = CType(resources.GetObject("TB_Timeout.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Timeout.Enabled = CType(resources.GetObject("TB_Timeout.Enabled"), Boolean)
        Me.TB_Timeout.Font = CType(resources.GetObject("TB_Timeout.Font"), System.Drawing.Font)
        Me.TB_Timeout.ImeMode = CType(resources.GetObject("TB_Timeout.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Timeout.Location = CType(resources.GetObject("TB_Timeout.Location"), System.Drawing.Point)
        Me.TB_Timeout.MaxLength = CType(resources.GetObject("TB_Timeout.MaxLength"), Integer)
        Me.TB_Timeout.Multiline = CType(resources.GetObject("TB_Timeout.Multiline"), Boolean)
        Me.TB_Timeout.Name = "TB_Timeout"
        Me.TB_Timeout.PasswordChar = CType(resources.GetObject("TB_Timeout.PasswordChar"), Char)
        Me.TB_Timeout.RightToLeft = CType(resources.GetObject("TB_Timeout.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Timeout.ScrollBars = CType(resources.GetObject("TB_Timeout.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Timeout.Size = CType(resources.GetObject("TB_Timeout.Size"), System.Drawing.Size)
        Me.TB_Timeout.TabIndex = CType(resources.GetObject("TB_Timeout.TabIndex"), Integer)
        Me.TB_Timeout.Text = resources.GetString("TB_Timeout.Text")
        Me.TB_Timeout.TextAlign = CType(resources.GetObject("TB_Timeout.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Timeout.Visible = CType(resources.GetObject("TB_Timeout.Visible"), Boolean)
        Me.TB_Timeout.WordWrap = CType(resources.GetObject("TB_Timeout.WordWrap"), Boolean)
        '
        'L_Timeout
        '
        Me.L_Timeout.AccessibleDescription = CType(resources.GetObject("L_Timeout.AccessibleDescription"), String)
        Me.L_Timeout.AccessibleName = CType(resources.GetObject("L_Timeout.AccessibleName"), String)
        Me.L_Timeout.Anchor = CType(resources.GetObject("L_Timeout.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Timeout.AutoSize = CType(resources.GetObject("L_Timeout.AutoSize"), Boolean)
        Me.L_Timeout.Dock = CType(resources.GetObject("L_Timeout.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Timeout.Enabled = CType(resources.GetObject("L_Timeout.Enabled"), Boolean)
        Me.L_Timeout.Font = CType(resources.GetObject("L_Timeout.Font"), System.Drawing.Font)
        Me.L_Timeout.Image = CType(resources.GetObject("L_Timeout.Image"), System.Drawing.Image)
        Me.L_Timeout.ImageAlign = CType(resources.GetObject("L_Timeout.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Timeout.ImageIndex = CType(resources.GetObject("L_Timeout.ImageIndex"), Integer)
        Me.L_Timeout.ImeMode = CType(resources.GetObject("L_Timeout.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Timeout.Location = CType(resources.GetObject("L_Timeout.Location"), System.Drawing.Point)
        Me.L_Timeout.Name = "L_Timeout"
        Me.L_Timeout.RightToLeft = CType(resources.GetObject("L_Timeout.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Timeout.Size = CType(resources.GetObject("L_Timeout.Size"), System.Drawing.Size)
        Me.L_Timeout.TabIndex = CType(resources.GetObject("L_Timeout.TabIndex"), Integer)
        Me.L_Timeout.Text = resources.GetString("L_Timeout.Text")
        Me.L_Timeout.TextAlign = CType(resources.GetObject("L_Timeout.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Timeout.Visible = CType(resources.GetObject("L_Timeout.Visible"), Boolean)
        '
        'GB_SpecialMode
        '
        Me.GB_SpecialMode.AccessibleDescription = CType(resources.GetObject("GB_SpecialMode.AccessibleDescription"), String)
        Me.GB_SpecialMode.AccessibleName = CType(resources.GetObject("GB_SpecialMode.AccessibleName"), String)
        Me.GB_SpecialMode.Anchor = CType(resources.GetObject("GB_SpecialMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_SpecialMode.BackgroundImage = CType(resources.GetObject("GB_SpecialMode.BackgroundImage"), System.Drawing.Image)
        Me.GB_SpecialMode.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_SpecialMode})
        Me.GB_SpecialMode.Dock = CType(resources.GetObject("GB_SpecialMode.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_SpecialMode.Enabled = CType(resources.GetObject("GB_SpecialMode.Enabled"), Boolean)
        Me.GB_SpecialMode.Font = CType(resources.GetObject("GB_SpecialMode.Font"), System.Drawing.Font)
        Me.GB_SpecialMode.ImeMode = CType(resources.GetObject("GB_SpecialMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_SpecialMode.Location = CType(resources.GetObject("GB_SpecialMode.Location"), System.Drawing.Point)
        Me.GB_SpecialMode.Name = "GB_SpecialMode"
        Me.GB_SpecialMode.RightToLeft = CType(resources.GetObject("GB_SpecialMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_SpecialMode.Size = CType(resources.GetObject("GB_SpecialMode.Size"), System.Drawing.Size)
        Me.GB_SpecialMode.TabIndex = CType(resources.GetObject("GB_SpecialMode.TabIndex"), Integer)
        Me.GB_SpecialMode.TabStop = False
        Me.GB_SpecialMode.Text = resources.GetString("GB_SpecialMode.Text")
        Me.GB_SpecialMode.Visible = CType(resources.GetObject("GB_SpecialMode.Visible"), Boolean)
        '
        'CB_SpecialMode
        '
        Me.CB_SpecialMode.AccessibleDescription = CType(resources.GetObject("CB_SpecialMode.AccessibleDescription"), String)
        Me.CB_SpecialMode.AccessibleName = CType(resources.GetObject("CB_SpecialMode.AccessibleName"), String)
        Me.CB_SpecialMode.Anchor = CType(resources.GetObject("CB_SpecialMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_SpecialMode.Appearance = CType(resources.GetObject("CB_SpecialMode.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_SpecialMode.BackgroundImage = CType(resources.GetObject("CB_SpecialMode.BackgroundImage"), System.Drawing.Image)
        Me.CB_SpecialMode.CheckAlign = CType(resources.GetObject("CB_SpecialMode.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpecialMode.Dock = CType(resources.GetObject("CB_SpecialMode.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_SpecialMode.Enabled = CType(resources.GetObject("CB_SpecialMode.Enabled"), Boolean)
        Me.CB_SpecialMode.FlatStyle = CType(resources.GetObject("CB_SpecialMode.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_SpecialMode.Font = CType(resources.GetObject("CB_SpecialMode.Font"), System.Drawing.Font)
        Me.CB_SpecialMode.Image = CType(resources.GetObject("CB_SpecialMode.Image"), System.Drawing.Image)
        Me.CB_SpecialMode.ImageAlign = CType(resources.GetObject("CB_SpecialMode.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpecialMode.ImageIndex = CType(resources.GetObject("CB_SpecialMode.ImageIndex"), Integer)
        Me.CB_SpecialMode.ImeMode = CType(resources.GetObject("CB_SpecialMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_SpecialMode.Location = CType(resources.GetObject("CB_SpecialMode.Location"), System.Drawing.Point)
        Me.CB_SpecialMode.Name = "CB_SpecialMode"
        Me.CB_SpecialMode.RightToLeft = CType(resources.GetObject("CB_SpecialMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_SpecialMode.Size = CType(resources.GetObject("CB_SpecialMode.Size"), System.Drawing.Size)
        Me.CB_SpecialMode.TabIndex = CType(resources.GetObject("CB_SpecialMode.TabIndex"), Integer)
        Me.CB_SpecialMode.Text = resources.GetString("CB_SpecialMode.Text")
        Me.CB_SpecialMode.TextAlign = CType(resources.GetObject("CB_SpecialMode.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpecialMode.Visible = CType(resources.GetObject("CB_SpecialMode.Visible"), Boolean)
        '
        'ParamCanNovProcDaten
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_SpecialMode, Me.GB_Überwachung, Me.LB_PageName, Me.GB_CANID})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamCanNovProcDaten"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_CANID.ResumeLayout(False)
        Me.GB_Überwachung.ResumeLayout(False)
        Me.GB_SpecialMode.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
