Partial Class ParamSoftwareProgramPointer
    Inherits ND30Cfg.C_ParamPage

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents GB_PgrPointer As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents DUD_Bank As System.Windows.Forms.DomainUpDown
    Friend WithEvents CB_Frg102us As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Frg512usA As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Frg512us As System.Windows.Forms.ComboBox
    Friend WithEvents CB_FrgSPS As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Frg512usB As System.Windows.Forms.ComboBox
    Friend WithEvents CB_FrgInit As System.Windows.Forms.ComboBox
    Friend WithEvents L_Frg102us As System.Windows.Forms.Label
    Friend WithEvents L_Bank As System.Windows.Forms.Label
    Friend WithEvents L_Frg512us As System.Windows.Forms.Label
    Friend WithEvents L_Frg512usA As System.Windows.Forms.Label
    Friend WithEvents L_Frg512usB As System.Windows.Forms.Label
    Friend WithEvents L_FrgSPS As System.Windows.Forms.Label
    Friend WithEvents L_FrgInit As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareProgramPointer))
        Me.GB_PgrPointer = New System.Windows.Forms.GroupBox
        Me.CB_Frg102us = New System.Windows.Forms.ComboBox
        Me.L_Frg102us = New System.Windows.Forms.Label
        Me.DUD_Bank = New System.Windows.Forms.DomainUpDown
        Me.L_Bank = New System.Windows.Forms.Label
        Me.L_Frg512us = New System.Windows.Forms.Label
        Me.L_Frg512usA = New System.Windows.Forms.Label
        Me.L_Frg512usB = New System.Windows.Forms.Label
        Me.L_FrgSPS = New System.Windows.Forms.Label
        Me.L_FrgInit = New System.Windows.Forms.Label
        Me.CB_Frg512usA = New System.Windows.Forms.ComboBox
        Me.CB_Frg512us = New System.Windows.Forms.ComboBox
        Me.CB_FrgSPS = New System.Windows.Forms.ComboBox
        Me.CB_Frg512usB = New System.Windows.Forms.ComboBox
        Me.CB_FrgInit = New System.Windows.Forms.ComboBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_PgrPointer.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_PgrPointer
        '
        Me.GB_PgrPointer.AccessibleDescription = CStr(resources.GetObject("GB_PgrPointer.AccessibleDescription"))
        Me.GB_PgrPointer.AccessibleName = CStr(resources.GetObject("GB_PgrPointer.AccessibleName"))
        Me.GB_PgrPointer.Anchor = CType(resources.GetObject("GB_PgrPointer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_PgrPointer.BackgroundImage = CType(resources.GetObject("GB_PgrPointer.BackgroundImage"), System.Drawing.Image)
        Me.GB_PgrPointer.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Frg102us, Me.L_Frg102us, Me.DUD_Bank, Me.L_Bank, Me.L_Frg512us, Me.L_Frg512usA, Me.L_Frg512usB, Me.L_FrgSPS, Me.L_FrgInit, Me.CB_Frg512usA, Me.CB_Frg512us, Me.CB_FrgSPS, Me.CB_Frg512usB, Me.CB_FrgInit})
        Me.GB_PgrPointer.Dock = CType(resources.GetObject("GB_PgrPointer.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_PgrPointer.Enabled = CType(resources.GetObject("GB_PgrPointer.Enabled"), Boolean)
        Me.GB_PgrPointer.Font = CType(resources.GetObject("GB_PgrPointer.Font"), System.Drawing.Font)
        Me.GB_PgrPointer.ImeMode = CType(resources.GetObject("GB_PgrPointer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_PgrPointer.Location = CType(resources.GetObject("GB_PgrPointer.Location"), System.Drawing.Point)
        Me.GB_PgrPointer.Name = "GB_PgrPointer"
        Me.GB_PgrPointer.RightToLeft = CType(resources.GetObject("GB_PgrPointer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_PgrPointer.Size = CType(resources.GetObject("GB_PgrPointer.Size"), System.Drawing.Size)
        Me.GB_PgrPointer.TabIndex = CType(resources.GetObject("GB_PgrPointer.TabIndex"), Integer)
        Me.GB_PgrPointer.TabStop = False
        Me.GB_PgrPointer.Text = resources.GetString("GB_PgrPointer.Text")
        Me.GB_PgrPointer.Visible = CType(resources.GetObject("GB_PgrPointer.Visible"), Boolean)
        '
        'CB_Frg102us
        '
        Me.CB_Frg102us.AccessibleDescription = CStr(resources.GetObject("CB_Frg102us.AccessibleDescription"))
        Me.CB_Frg102us.AccessibleName = CStr(resources.GetObject("CB_Frg102us.AccessibleName"))
        Me.CB_Frg102us.Anchor = CType(resources.GetObject("CB_Frg102us.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Frg102us.BackgroundImage = CType(resources.GetObject("CB_Frg102us.BackgroundImage"), System.Drawing.Image)
        Me.CB_Frg102us.Dock = CType(resources.GetObject("CB_Frg102us.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Frg102us.Enabled = CType(resources.GetObject("CB_Frg102us.Enabled"), Boolean)
        Me.CB_Frg102us.Font = CType(resources.GetObject("CB_Frg102us.Font"), System.Drawing.Font)
        Me.CB_Frg102us.ImeMode = CType(resources.GetObject("CB_Frg102us.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Frg102us.IntegralHeight = CType(resources.GetObject("CB_Frg102us.IntegralHeight"), Boolean)
        Me.CB_Frg102us.ItemHeight = CType(resources.GetObject("CB_Frg102us.ItemHeight"), Integer)
        Me.CB_Frg102us.Items.AddRange(New Object() {resources.GetString("CB_Frg102us.Items.Items"), resources.GetString("CB_Frg102us.Items.Items1")})
        Me.CB_Frg102us.Location = CType(resources.GetObject("CB_Frg102us.Location"), System.Drawing.Point)
        Me.CB_Frg102us.MaxDropDownItems = CType(resources.GetObject("CB_Frg102us.MaxDropDownItems"), Integer)
        Me.CB_Frg102us.MaxLength = CType(resources.GetObject("CB_Frg102us.MaxLength"), Integer)
        Me.CB_Frg102us.Name = "CB_Frg102us"
        Me.CB_Frg102us.RightToLeft = CType(resources.GetObject("CB_Frg102us.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Frg102us.Size = CType(resources.GetObject("CB_Frg102us.Size"), System.Drawing.Size)
        Me.CB_Frg102us.TabIndex = CType(resources.GetObject("CB_Frg102us.TabIndex"), Integer)
        Me.CB_Frg102us.Text = resources.GetString("CB_Frg102us.Text")
        Me.CB_Frg102us.Visible = CType(resources.GetObject("CB_Frg102us.Visible"), Boolean)
        '
        'L_Frg102us
        '
        Me.L_Frg102us.AccessibleDescription = CStr(resources.GetObject("L_Frg102us.AccessibleDescription"))
        Me.L_Frg102us.AccessibleName = CStr(resources.GetObject("L_Frg102us.AccessibleName"))
        Me.L_Frg102us.Anchor = CType(resources.GetObject("L_Frg102us.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Frg102us.AutoSize = CType(resources.GetObject("L_Frg102us.AutoSize"), Boolean)
        Me.L_Frg102us.Dock = CType(resources.GetObject("L_Frg102us.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Frg102us.Enabled = CType(resources.GetObject("L_Frg102us.Enabled"), Boolean)
        Me.L_Frg102us.Font = CType(resources.GetObject("L_Frg102us.Font"), System.Drawing.Font)
        Me.L_Frg102us.Image = CType(resources.GetObject("L_Frg102us.Image"), System.Drawing.Image)
        Me.L_Frg102us.ImageAlign = CType(resources.GetObject("L_Frg102us.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg102us.ImageIndex = CType(resources.GetObject("L_Frg102us.ImageIndex"), Integer)
        Me.L_Frg102us.ImeMode = CType(resources.GetObject("L_Frg102us.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Frg102us.Location = CType(resources.GetObject("L_Frg102us.Location"), System.Drawing.Point)
        Me.L_Frg102us.Name = "L_Frg102us"
        Me.L_Frg102us.RightToLeft = CType(resources.GetObject("L_Frg102us.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Frg102us.Size = CType(resources.GetObject("L_Frg102us.Size"), System.Drawing.Size)
        Me.L_Frg102us.TabIndex = CType(resources.GetObject("L_Frg102us.TabIndex"), Integer)
        Me.L_Frg102us.Text = resources.GetString("L_Frg102us.Text")
        Me.L_Frg102us.TextAlign = CType(resources.GetObject("L_Frg102us.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg102us.Visible = CType(resources.GetObject("L_Frg102us.Visible"), Boolean)
        '
        'DUD_Bank
        '
        Me.DUD_Bank.AccessibleDescription = CStr(resources.GetObject("DUD_Bank.AccessibleDescription"))
        Me.DUD_Bank.AccessibleName = CStr(resources.GetObject("DUD_Bank.AccessibleName"))
        Me.DUD_Bank.Anchor = CType(resources.GetObject("DUD_Bank.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DUD_Bank.Dock = CType(resources.GetObject("DUD_Bank.Dock"), System.Windows.Forms.DockStyle)
        Me.DUD_Bank.Enabled = CType(resources.GetObject("DUD_Bank.Enabled"), Boolean)
        Me.DUD_Bank.Font = CType(resources.GetObject("DUD_Bank.Font"), System.Drawing.Font)
        Me.DUD_Bank.ImeMode = CType(resources.GetObject("DUD_Bank.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items1"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items2"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items3"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items4"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items5"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items6"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items7"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items8"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items9"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items10"))
        Me.DUD_Bank.Items.Add(resources.GetString("DUD_Bank.Items.Items11"))
        Me.DUD_Bank.Location = CType(resources.GetObject("DUD_Bank.Location"), System.Drawing.Point)
        Me.DUD_Bank.Name = "DUD_Bank"
        Me.DUD_Bank.RightToLeft = CType(resources.GetObject("DUD_Bank.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DUD_Bank.Size = CType(resources.GetObject("DUD_Bank.Size"), System.Drawing.Size)
        Me.DUD_Bank.TabIndex = CType(resources.GetObject("DUD_Bank.TabIndex"), Integer)
        Me.DUD_Bank.Text = resources.GetString("DUD_Bank.Text")
        Me.DUD_Bank.TextAlign = CType(resources.GetObject("DUD_Bank.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DUD_Bank.UpDownAlign = CType(resources.GetObject("DUD_Bank.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.DUD_Bank.Visible = CType(resources.GetObject("DUD_Bank.Visible"), Boolean)
        Me.DUD_Bank.Wrap = CType(resources.GetObject("DUD_Bank.Wrap"), Boolean)
        '
        'L_Bank
        '
        Me.L_Bank.AccessibleDescription = CStr(resources.GetObject("L_Bank.AccessibleDescription"))
        Me.L_Bank.AccessibleName = CStr(resources.GetObject("L_Bank.AccessibleName"))
        Me.L_Bank.Anchor = CType(resources.GetObject("L_Bank.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Bank.AutoSize = CType(resources.GetObject("L_Bank.AutoSize"), Boolean)
        Me.L_Bank.Dock = CType(resources.GetObject("L_Bank.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Bank.Enabled = CType(resources.GetObject("L_Bank.Enabled"), Boolean)
        Me.L_Bank.Font = CType(resources.GetObject("L_Bank.Font"), System.Drawing.Font)
        Me.L_Bank.Image = CType(resources.GetObject("L_Bank.Image"), System.Drawing.Image)
        Me.L_Bank.ImageAlign = CType(resources.GetObject("L_Bank.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Bank.ImageIndex = CType(resources.GetObject("L_Bank.ImageIndex"), Integer)
        Me.L_Bank.ImeMode = CType(resources.GetObject("L_Bank.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Bank.Location = CType(resources.GetObject("L_Bank.Location"), System.Drawing.Point)
        Me.L_Bank.Name = "L_Bank"
        Me.L_Bank.RightToLeft = CType(resources.GetObject("L_Bank.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Bank.Size = CType(resources.GetObject("L_Bank.Size"), System.Drawing.Size)
        Me.L_Bank.TabIndex = CType(resources.GetObject("L_Bank.TabIndex"), Integer)
        Me.L_Bank.Text = resources.GetString("L_Bank.Text")
        Me.L_Bank.TextAlign = CType(resources.GetObject("L_Bank.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Bank.Visible = CType(resources.GetObject("L_Bank.Visible"), Boolean)
        '
        'L_Frg512us
        '
        Me.L_Frg512us.AccessibleDescription = CStr(resources.GetObject("L_Frg512us.AccessibleDescription"))
        Me.L_Frg512us.AccessibleName = CStr(resources.GetObject("L_Frg512us.AccessibleName"))
        Me.L_Frg512us.Anchor = CType(resources.GetObject("L_Frg512us.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Frg512us.AutoSize = CType(resources.GetObject("L_Frg512us.AutoSize"), Boolean)
        Me.L_Frg512us.Dock = CType(resources.GetObject("L_Frg512us.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Frg512us.Enabled = CType(resources.GetObject("L_Frg512us.Enabled"), Boolean)
        Me.L_Frg512us.Font = CType(resources.GetObject("L_Frg512us.Font"), System.Drawing.Font)
        Me.L_Frg512us.Image = CType(resources.GetObject("L_Frg512us.Image"), System.Drawing.Image)
        Me.L_Frg512us.ImageAlign = CType(resources.GetObject("L_Frg512us.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512us.ImageIndex = CType(resources.GetObject("L_Frg512us.ImageIndex"), Integer)
        Me.L_Frg512us.ImeMode = CType(resources.GetObject("L_Frg512us.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Frg512us.Location = CType(resources.GetObject("L_Frg512us.Location"), System.Drawing.Point)
        Me.L_Frg512us.Name = "L_Frg512us"
        Me.L_Frg512us.RightToLeft = CType(resources.GetObject("L_Frg512us.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Frg512us.Size = CType(resources.GetObject("L_Frg512us.Size"), System.Drawing.Size)
        Me.L_Frg512us.TabIndex = CType(resources.GetObject("L_Frg512us.TabIndex"), Integer)
        Me.L_Frg512us.Text = resources.GetString("L_Frg512us.Text")
        Me.L_Frg512us.TextAlign = CType(resources.GetObject("L_Frg512us.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512us.Visible = CType(resources.GetObject("L_Frg512us.Visible"), Boolean)
        '
        'L_Frg512usA
        '
        Me.L_Frg512usA.AccessibleDescription = CStr(resources.GetObject("L_Frg512usA.AccessibleDescription"))
        Me.L_Frg512usA.AccessibleName = CStr(resources.GetObject("L_Frg512usA.AccessibleName"))
        Me.L_Frg512usA.Anchor = CType(resources.GetObject("L_Frg512usA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Frg512usA.AutoSize = CType(resources.GetObject("L_Frg512usA.AutoSize"), Boolean)
        Me.L_Frg512usA.Dock = CType(resources.GetObject("L_Frg512usA.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Frg512usA.Enabled = CType(resources.GetObject("L_Frg512usA.Enabled"), Boolean)
        Me.L_Frg512usA.Font = CType(resources.GetObject("L_Frg512usA.Font"), System.Drawing.Font)
        Me.L_Frg512usA.Image = CType(resources.GetObject("L_Frg512usA.Image"), System.Drawing.Image)
        Me.L_Frg512usA.ImageAlign = CType(resources.GetObject("L_Frg512usA.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512usA.ImageIndex = CType(resources.GetObject("L_Frg512usA.ImageIndex"), Integer)
        Me.L_Frg512usA.ImeMode = CType(resources.GetObject("L_Frg512usA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Frg512usA.Location = CType(resources.GetObject("L_Frg512usA.Location"), System.Drawing.Point)
        Me.L_Frg512usA.Name = "L_Frg512usA"
        Me.L_Frg512usA.RightToLeft = CType(resources.GetObject("L_Frg512usA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Frg512usA.Size = CType(resources.GetObject("L_Frg512usA.Size"), System.Drawing.Size)
        Me.L_Frg512usA.TabIndex = CType(resources.GetObject("L_Frg512usA.TabIndex"), Integer)
        Me.L_Frg512usA.Text = resources.GetString("L_Frg512usA.Text")
        Me.L_Frg512usA.TextAlign = CType(resources.GetObject("L_Frg512usA.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512usA.Visible = CType(resources.GetObject("L_Frg512usA.Visible"), Boolean)
        '
        'L_Frg512usB
        '
        Me.L_Frg512usB.AccessibleDescription = CStr(resources.GetObject("L_Frg512usB.AccessibleDescription"))
        Me.L_Frg512usB.AccessibleName = CStr(resources.GetObject("L_Frg512usB.AccessibleName"))
        Me.L_Frg512usB.Anchor = CType(resources.GetObject("L_Frg512usB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Frg512usB.AutoSize = CType(resources.GetObject("L_Frg512usB.AutoSize"), Boolean)
        Me.L_Frg512usB.Dock = CType(resources.GetObject("L_Frg512usB.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Frg512usB.Enabled = CType(resources.GetObject("L_Frg512usB.Enabled"), Boolean)
        Me.L_Frg512usB.Font = CType(resources.GetObject("L_Frg512usB.Font"), System.Drawing.Font)
        Me.L_Frg512usB.Image = CType(resources.GetObject("L_Frg512usB.Image"), System.Drawing.Image)
        Me.L_Frg512usB.ImageAlign = CType(resources.GetObject("L_Frg512usB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512usB.ImageIndex = CType(resources.GetObject("L_Frg512usB.ImageIndex"), Integer)
        Me.L_Frg512usB.ImeMode = CType(resources.GetObject("L_Frg512usB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Frg512usB.Location = CType(resources.GetObject("L_Frg512usB.Location"), System.Drawing.Point)
        Me.L_Frg512usB.Name = "L_Frg512usB"
        Me.L_Frg512usB.RightToLeft = CType(resources.GetObject("L_Frg512usB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Frg512usB.Size = CType(resources.GetObject("L_Frg512usB.Size"), System.Drawing.Size)
        Me.L_Frg512usB.TabIndex = CType(resources.GetObject("L_Frg512usB.TabIndex"), Integer)
        Me.L_Frg512usB.Text = resources.GetString("L_Frg512usB.Text")
        Me.L_Frg512usB.TextAlign = CType(resources.GetObject("L_Frg512usB.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Frg512usB.Visible = CType(resources.GetObject("L_Frg512usB.Visible"), Boolean)
        '
        'L_FrgSPS
        '
        Me.L_FrgSPS.AccessibleDescription = CStr(resources.GetObject("L_FrgSPS.AccessibleDescription"))
        Me.L_FrgSPS.AccessibleName = CStr(resources.GetObject("L_FrgSPS.AccessibleName"))
        Me.L_FrgSPS.Anchor = CType(resources.GetObject("L_FrgSPS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_FrgSPS.AutoSize = CType(resources.GetObject("L_FrgSPS.AutoSize"), Boolean)
        Me.L_FrgSPS.Dock = CType(resources.GetObject("L_FrgSPS.Dock"), System.Windows.Forms.DockStyle)
        Me.L_FrgSPS.Enabled = CType(resources.GetObject("L_FrgSPS.Enabled"), Boolean)
        Me.L_FrgSPS.Font = CType(resources.GetObject("L_FrgSPS.Font"), System.Drawing.Font)
        Me.L_FrgSPS.Image = CType(resources.GetObject("L_FrgSPS.Image"), System.Drawing.Image)
        Me.L_FrgSPS.ImageAlign = CType(resources.GetObject("L_FrgSPS.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_FrgSPS.ImageIndex = CType(resources.GetObject("L_FrgSPS.ImageIndex"), Integer)
        Me.L_FrgSPS.ImeMode = CType(resources.GetObject("L_FrgSPS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_FrgSPS.Location = CType(resources.GetObject("L_FrgSPS.Location"), System.Drawing.Point)
        Me.L_FrgSPS.Name = "L_FrgSPS"
        Me.L_FrgSPS.RightToLeft = CType(resources.GetObject("L_FrgSPS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_FrgSPS.Size = CType(resources.GetObject("L_FrgSPS.Size"), System.Drawing.Size)
        Me.L_FrgSPS.TabIndex = CType(resources.GetObject("L_FrgSPS.TabIndex"), Integer)
        Me.L_FrgSPS.Text = resources.GetString("L_FrgSPS.Text")
        Me.L_FrgSPS.TextAlign = CType(resources.GetObject("L_FrgSPS.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_FrgSPS.Visible = CType(resources.GetObject("L_FrgSPS.Visible"), Boolean)
        '
        'L_FrgInit
        '
        Me.L_FrgInit.AccessibleDescription = CStr(resources.GetObject("L_FrgInit.AccessibleDescription"))
        Me.L_FrgInit.AccessibleName = CStr(resources.GetObject("L_FrgInit.AccessibleName"))
        Me.L_FrgInit.Anchor = CType(resources.GetObject("L_FrgInit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_FrgInit.AutoSize = CType(resources.GetObject("L_FrgInit.AutoSize"), Boolean)
        Me.L_FrgInit.Dock = CType(resources.GetObject("L_FrgInit.Dock"), System.Windows.Forms.DockStyle)
        Me.L_FrgInit.Enabled = CType(resources.GetObject("L_FrgInit.Enabled"), Boolean)
        Me.L_FrgInit.Font = CType(resources.GetObject("L_FrgInit.Font"), System.Drawing.Font)
        Me.L_FrgInit.Image = CType(resources.GetObject("L_FrgInit.Image"), System.Drawing.Image)
        Me.L_FrgInit.ImageAlign = CType(resources.GetObject("L_FrgInit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_FrgInit.ImageIndex = CType(resources.GetObject("L_FrgInit.ImageIndex"), Integer)
        Me.L_FrgInit.ImeMode = CType(resources.GetObject("L_FrgInit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_FrgInit.Location = CType(resources.GetObject("L_FrgInit.Location"), System.Drawing.Point)
        Me.L_FrgInit.Name = "L_FrgInit"
        Me.L_FrgInit.RightToLeft = CType(resources.GetObject("L_FrgInit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_FrgInit.Size = CType(resources.GetObject("L_FrgInit.Size"), System.Drawing.Size)
        Me.L_FrgInit.TabIndex = CType(resources.GetObject("L_FrgInit.TabIndex"), Integer)
        Me.L_FrgInit.Text = resources.GetString("L_FrgInit.Text")
        Me.L_FrgInit.TextAlign = CType(resources.GetObject("L_FrgInit.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_FrgInit.Visible = CType(resources.GetObject("L_FrgInit.Visible"), Boolean)
        '
        'CB_Frg512usA
        '
        Me.CB_Frg512usA.AccessibleDescription = CStr(resources.GetObject("CB_Frg512usA.AccessibleDescription"))
        Me.CB_Frg512usA.AccessibleName = CStr(resources.GetObject("CB_Frg512usA.AccessibleName"))
        Me.CB_Frg512usA.Anchor = CType(resources.GetObject("CB_Frg512usA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Frg512usA.BackgroundImage = CType(resources.GetObject("CB_Frg512usA.BackgroundImage"), System.Drawing.Image)
        Me.CB_Frg512usA.Dock = CType(resources.GetObject("CB_Frg512usA.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Frg512usA.Enabled = CType(resources.GetObject("CB_Frg512usA.Enabled"), Boolean)
        Me.CB_Frg512usA.Font = CType(resources.GetObject("CB_Frg512usA.Font"), System.Drawing.Font)
        Me.CB_Frg512usA.ImeMode = CType(resources.GetObject("CB_Frg512usA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Frg512usA.IntegralHeight = CType(resources.GetObject("CB_Frg512usA.IntegralHeight"), Boolean)
        Me.CB_Frg512usA.ItemHeight = CType(resources.GetObject("CB_Frg512usA.ItemHeight"), Integer)
        Me.CB_Frg512usA.Items.AddRange(New Object() {resources.GetString("CB_Frg512usA.Items.Items"), resources.GetString("CB_Frg512usA.Items.Items1"), resources.GetString("CB_Frg512usA.Items.Items2"), resources.GetString("CB_Frg512usA.Items.Items3")})
        Me.CB_Frg512usA.Location = CType(resources.GetObject("CB_Frg512usA.Location"), System.Drawing.Point)
        Me.CB_Frg512usA.MaxDropDownItems = CType(resources.GetObject("CB_Frg512usA.MaxDropDownItems"), Integer)
        Me.CB_Frg512usA.MaxLength = CType(resources.GetObject("CB_Frg512usA.MaxLength"), Integer)
        Me.CB_Frg512usA.Name = "CB_Frg512usA"
        Me.CB_Frg512usA.RightToLeft = CType(resources.GetObject("CB_Frg512usA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Frg512usA.Size = CType(resources.GetObject("CB_Frg512usA.Size"), System.Drawing.Size)
        Me.CB_Frg512usA.TabIndex = CType(resources.GetObject("CB_Frg512usA.TabIndex"), Integer)
        Me.CB_Frg512usA.Text = resources.GetString("CB_Frg512usA.Text")
        Me.CB_Frg512usA.Visible = CType(resources.GetObject("CB_Frg512usA.Visible"), Boolean)
        '
        'CB_Frg512us
        '
        Me.CB_Frg512us.AccessibleDescription = CStr(resources.GetObject("CB_Frg512us.AccessibleDescription"))
        Me.CB_Frg512us.AccessibleName = CStr(resources.GetObject("CB_Frg512us.AccessibleName"))
        Me.CB_Frg512us.Anchor = CType(resources.GetObject("CB_Frg512us.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Frg512us.BackgroundImage = CType(resources.GetObject("CB_Frg512us.BackgroundImage"), System.Drawing.Image)
        Me.CB_Frg512us.Dock = CType(resources.GetObject("CB_Frg512us.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Frg512us.Enabled = CType(resources.GetObject("CB_Frg512us.Enabled"), Boolean)
        Me.CB_Frg512us.Font = CType(resources.GetObject("CB_Frg512us.Font"), System.Drawing.Font)
        Me.CB_Frg512us.ImeMode = CType(resources.GetObject("CB_Frg512us.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Frg512us.IntegralHeight = CType(resources.GetObject("CB_Frg512us.IntegralHeight"), Boolean)
        Me.CB_Frg512us.ItemHeight = CType(resources.GetObject("CB_Frg512us.ItemHeight"), Integer)
        Me.CB_Frg512us.Items.AddRange(New Object() {resources.GetString("CB_Frg512us.Items.Items"), resources.GetString("CB_Frg512us.Items.Items1"), resources.GetString("CB_Frg512us.Items.Items2"), resources.GetString("CB_Frg512us.Items.Items3"), resources.GetString("CB_Frg512us.Items.Items4"), resources.GetString("CB_Frg512us.Items.Items5"), resources.GetString("CB_Frg512us.Items.Items6"), resources.GetString("CB_Frg512us.Items.Items7"), resources.GetString("CB_Frg512us.Items.Items8"), resources.GetString("CB_Frg512us.Items.Items9"), resources.GetString("CB_Frg512us.Items.Items10"), resources.GetString("CB_Frg512us.Items.Items11"), resources.GetString("CB_Frg512us.Items.Items12"), resources.GetString("CB_Frg512us.Items.Items13"), resources.GetString("CB_Frg512us.Items.Items14")})
        Me.CB_Frg512us.Location = CType(resources.GetObject("CB_Frg512us.Location"), System.Drawing.Point)
        Me.CB_Frg512us.MaxDropDownItems = CType(resources.GetObject("CB_Frg512us.MaxDropDownItems"), Integer)
        Me.CB_Frg512us.MaxLength = CType(resources.GetObject("CB_Frg512us.MaxLength"), Integer)
        Me.CB_Frg512us.Name = "CB_Frg512us"
        Me.CB_Frg512us.RightToLeft = CType(resources.GetObject("CB_Frg512us.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Frg512us.Size = CType(resources.GetObject("CB_Frg512us.Size"), System.Drawing.Size)
        Me.CB_Frg512us.TabIndex = CType(resources.GetObject("CB_Frg512us.TabIndex"), Integer)
        Me.CB_Frg512us.Text = resources.GetString("CB_Frg512us.Text")
        Me.CB_Frg512us.Visible = CType(resources.GetObject("CB_Frg512us.Visible"), Boolean)
        '
        'CB_FrgSPS
        '
        Me.CB_FrgSPS.AccessibleDescription = CStr(resources.GetObject("CB_FrgSPS.AccessibleDescription"))
        Me.CB_FrgSPS.AccessibleName = CStr(resources.GetObject("CB_FrgSPS.AccessibleName"))
        Me.CB_FrgSPS.Anchor = CType(resources.GetObject("CB_FrgSPS.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_FrgSPS.BackgroundImage = CType(resources.GetObject("CB_FrgSPS.BackgroundImage"), System.Drawing.Image)
        Me.CB_FrgSPS.Dock = CType(resources.GetObject("CB_FrgSPS.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_FrgSPS.Enabled = CType(resources.GetObject("CB_FrgSPS.Enabled"), Boolean)
        Me.CB_FrgSPS.Font = CType(resources.GetObject("CB_FrgSPS.Font"), System.Drawing.Font)
        Me.CB_FrgSPS.ImeMode = CType(resources.GetObject("CB_FrgSPS.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_FrgSPS.IntegralHeight = CType(resources.GetObject("CB_FrgSPS.IntegralHeight"), Boolean)
        Me.CB_FrgSPS.ItemHeight = CType(resources.GetObject("CB_FrgSPS.ItemHeight"), Integer)
        Me.CB_FrgSPS.Items.AddRange(New Object() {resources.GetString("CB_FrgSPS.Items.Items"), resources.GetString("CB_FrgSPS.Items.Items1"), resources.GetString("CB_FrgSPS.Items.Items2"), resources.GetString("CB_FrgSPS.Items.Items3"), resources.GetString("CB_FrgSPS.Items.Items4"), resources.GetString("CB_FrgSPS.Items.Items5"), resources.GetString("CB_FrgSPS.Items.Items6"), resources.GetString("CB_FrgSPS.Items.Items7")})
        Me.CB_FrgSPS.Location = CType(resources.GetObject("CB_FrgSPS.Location"), System.Drawing.Point)
        Me.CB_FrgSPS.MaxDropDownItems = CType(resources.GetObject("CB_FrgSPS.MaxDropDownItems"), Integer)
        Me.CB_FrgSPS.MaxLength = CType(resources.GetObject("CB_FrgSPS.MaxLength"), Integer)
        Me.CB_FrgSPS.Name = "CB_FrgSPS"
        Me.CB_FrgSPS.RightToLeft = CType(resources.GetObject("CB_FrgSPS.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_FrgSPS.Size = CType(resources.GetObject("CB_FrgSPS.Size"), System.Drawing.Size)
        Me.CB_FrgSPS.TabIndex = CType(resources.GetObject("CB_FrgSPS.TabIndex"), Integer)
        Me.CB_FrgSPS.Text = resources.GetString("CB_FrgSPS.Text")
        Me.CB_FrgSPS.Visible = CType(resources.GetObject("CB_FrgSPS.Visible"), Boolean)
        '
        'CB_Frg512usB
        '
        Me.CB_Frg512usB.AccessibleDescription = CStr(resources.GetObject("CB_Frg512usB.AccessibleDescription"))
        Me.CB_Frg512usB.AccessibleName = CStr(resources.GetObject("CB_Frg512usB.AccessibleName"))
        Me.CB_Frg512usB.Anchor = CType(resources.GetObject("CB_Frg512usB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Frg512usB.BackgroundImage = CType(resources.GetObject("CB_Frg512usB.BackgroundImage"), System.Drawing.Image)
        Me.CB_Frg512usB.Dock = CType(resources.GetObject("CB_Frg512usB.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Frg512usB.Enabled = CType(resources.GetObject("CB_Frg512usB.Enabled"), Boolean)
        Me.CB_Frg512usB.Font = CType(resources.GetObject("CB_Frg512usB.Font"), System.Drawing.Font)
        Me.CB_Frg512usB.ImeMode = CType(resources.GetObject("CB_Frg512usB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Frg512usB.IntegralHeight = CType(resources.GetObject("CB_Frg512usB.IntegralHeight"), Boolean)
        Me.CB_Frg512usB.ItemHeight = CType(resources.GetObject("CB_Frg512usB.ItemHeight"), Integer)
        Me.CB_Frg512usB.Items.AddRange(New Object() {resources.GetString("CB_Frg512usB.Items.Items"), resources.GetString("CB_Frg512usB.Items.Items1"), resources.GetString("CB_Frg512usB.Items.Items2"), resources.GetString("CB_Frg512usB.Items.Items3"), resources.GetString("CB_Frg512usB.Items.Items4"), resources.GetString("CB_Frg512usB.Items.Items5"), resources.GetString("CB_Frg512usB.Items.Items6"), resources.GetString("CB_Frg512usB.Items.Items7"), resources.GetString("CB_Frg512usB.Items.Items8")})
        Me.CB_Frg512usB.Location = CType(resources.GetObject("CB_Frg512usB.Location"), System.Drawing.Point)
        Me.CB_Frg512usB.MaxDropDownItems = CType(resources.GetObject("CB_Frg512usB.MaxDropDownItems"), Integer)
        Me.CB_Frg512usB.MaxLength = CType(resources.GetObject("CB_Frg512usB.MaxLength"), Integer)
        Me.CB_Frg512usB.Name = "CB_Frg512usB"
        Me.CB_Frg512usB.RightToLeft = CType(resources.GetObject("CB_Frg512usB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Frg512usB.Size = CType(resources.GetObject("CB_Frg512usB.Size"), System.Drawing.Size)
        Me.CB_Frg512usB.TabIndex = CType(resources.GetObject("CB_Frg512usB.TabIndex"), Integer)
        Me.CB_Frg512usB.Text = resources.GetString("CB_Frg512usB.Text")
        Me.CB_Frg512usB.Visible = CType(resources.GetObject("CB_Frg512usB.Visible"), Boolean)
        '
        'CB_FrgInit
        '
        Me.CB_FrgInit.AccessibleDescription = CStr(resources.GetObject("CB_FrgInit.AccessibleDescription"))
        Me.CB_FrgInit.AccessibleName = CStr(resources.GetObject("CB_FrgInit.AccessibleName"))
        Me.CB_FrgInit.Anchor = CType(resources.GetObject("CB_FrgInit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_FrgInit.BackgroundImage = CType(resources.GetObject("CB_FrgInit.BackgroundImage"), System.Drawing.Image)
        Me.CB_FrgInit.Dock = CType(resources.GetObject("CB_FrgInit.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_FrgInit.Enabled = CType(resources.GetObject("CB_FrgInit.Enabled"), Boolean)
        Me.CB_FrgInit.Font = CType(resources.GetObject("CB_FrgInit.Font"), System.Drawing.Font)
        Me.CB_FrgInit.ImeMode = CType(resources.GetObject("CB_FrgInit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_FrgInit.IntegralHeight = CType(resources.GetObject("CB_FrgInit.IntegralHeight"), Boolean)
        Me.CB_FrgInit.ItemHeight = CType(resources.GetObject("CB_FrgInit.ItemHeight"), Integer)
        Me.CB_FrgInit.Items.AddRange(New Object() {resources.GetString("CB_FrgInit.Items.Items"), resources.GetString("CB_FrgInit.Items.Items1"), resources.GetString("CB_FrgInit.Items.Items2"), resources.GetString("CB_FrgInit.Items.Items3"), resources.GetString("CB_FrgInit.Items.Items4"), resources.GetString("CB_FrgInit.Items.Items5")})
        Me.CB_FrgInit.Location = CType(resources.GetObject("CB_FrgInit.Location"), System.Drawing.Point)
        Me.CB_FrgInit.MaxDropDownItems = CType(resources.GetObject("CB_FrgInit.MaxDropDownItems"), Integer)
        Me.CB_FrgInit.MaxLength = CType(resources.GetObject("CB_FrgInit.MaxLength"), Integer)
        Me.CB_FrgInit.Name = "CB_FrgInit"
        Me.CB_FrgInit.RightToLeft = CType(resources.GetObject("CB_FrgInit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_FrgInit.Size = CType(resources.GetObject("CB_FrgInit.Size"), System.Drawing.Size)
        Me.CB_FrgInit.TabIndex = CType(resources.GetObject("CB_FrgInit.TabIndex"), Integer)
        Me.CB_FrgInit.Text = resources.GetString("CB_FrgInit.Text")
        Me.CB_FrgInit.Visible = CType(resources.GetObject("CB_FrgInit.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = CStr(resources.GetObject("LB_PageName.AccessibleDescription"))
        Me.LB_PageName.AccessibleName = CStr(resources.GetObject("LB_PageName.AccessibleName"))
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
        'ParamProgrammZeiger
        '
        Me.AccessibleDescription = CStr(resources.GetObject("$this.AccessibleDescription"))
        Me.AccessibleName = CStr(resources.GetObject("$this.AccessibleName"))
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_PgrPointer})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamProgrammZeiger"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_PgrPointer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
