Partial Class ParamGeneralMainSettings
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CB_Baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents GB_Startzustand As System.Windows.Forms.GroupBox
    Friend WithEvents CB_SPSControl As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CANControl As System.Windows.Forms.CheckBox
    Friend WithEvents CB_NBControl As System.Windows.Forms.CheckBox
    Friend WithEvents RB_18000 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_6000 As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Novobus As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Drehzahl As System.Windows.Forms.GroupBox
    Friend WithEvents LChgBaudWarnung As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralMainSettings))
        Me.GB_Novobus = New System.Windows.Forms.GroupBox
        Me.LChgBaudWarnung = New System.Windows.Forms.Label
        Me.CB_Baudrate = New System.Windows.Forms.ComboBox
        Me.GB_Startzustand = New System.Windows.Forms.GroupBox
        Me.CB_SPSControl = New System.Windows.Forms.CheckBox
        Me.CB_CANControl = New System.Windows.Forms.CheckBox
        Me.CB_NBControl = New System.Windows.Forms.CheckBox
        Me.GB_Drehzahl = New System.Windows.Forms.GroupBox
        Me.RB_18000 = New System.Windows.Forms.RadioButton
        Me.RB_6000 = New System.Windows.Forms.RadioButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Novobus.SuspendLayout()
        Me.GB_Startzustand.SuspendLayout()
        Me.GB_Drehzahl.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Novobus
        '
        Me.GB_Novobus.AccessibleDescription = CType(resources.GetObject("GB_Novobus.AccessibleDescription"), String)
        Me.GB_Novobus.AccessibleName = CType(resources.GetObject("GB_Novobus.AccessibleName"), String)
        Me.GB_Novobus.Anchor = CType(resources.GetObject("GB_Novobus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Novobus.BackgroundImage = CType(resources.GetObject("GB_Novobus.BackgroundImage"), System.Drawing.Image)
        Me.GB_Novobus.Controls.AddRange(New System.Windows.Forms.Control() {Me.LChgBaudWarnung, Me.CB_Baudrate})
        Me.GB_Novobus.Dock = CType(resources.GetObject("GB_Novobus.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Novobus.Enabled = CType(resources.GetObject("GB_Novobus.Enabled"), Boolean)
        Me.GB_Novobus.Font = CType(resources.GetObject("GB_Novobus.Font"), System.Drawing.Font)
        Me.GB_Novobus.ImeMode = CType(resources.GetObject("GB_Novobus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Novobus.Location = CType(resources.GetObject("GB_Novobus.Location"), System.Drawing.Point)
        Me.GB_Novobus.Name = "GB_Novobus"
        Me.GB_Novobus.RightToLeft = CType(resources.GetObject("GB_Novobus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Novobus.Size = CType(resources.GetObject("GB_Novobus.Size"), System.Drawing.Size)
        Me.GB_Novobus.TabIndex = CType(resources.GetObject("GB_Novobus.TabIndex"), Integer)
        Me.GB_Novobus.TabStop = False
        Me.GB_Novobus.Text = resources.GetString("GB_Novobus.Text")
        Me.GB_Novobus.Visible = CType(resources.GetObject("GB_Novobus.Visible"), Boolean)
        '
        'LChgBaudWarnung
        '
        Me.LChgBaudWarnung.AccessibleDescription = CType(resources.GetObject("LChgBaudWarnung.AccessibleDescription"), String)
        Me.LChgBaudWarnung.AccessibleName = CType(resources.GetObject("LChgBaudWarnung.AccessibleName"), String)
        Me.LChgBaudWarnung.Anchor = CType(resources.GetObject("LChgBaudWarnung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LChgBaudWarnung.AutoSize = CType(resources.GetObject("LChgBaudWarnung.AutoSize"), Boolean)
        Me.LChgBaudWarnung.Dock = CType(resources.GetObject("LChgBaudWarnung.Dock"), System.Windows.Forms.DockStyle)
        Me.LChgBaudWarnung.Enabled = CType(resources.GetObject("LChgBaudWarnung.Enabled"), Boolean)
        Me.LChgBaudWarnung.Font = CType(resources.GetObject("LChgBaudWarnung.Font"), System.Drawing.Font)
        Me.LChgBaudWarnung.ForeColor = System.Drawing.Color.Red
        Me.LChgBaudWarnung.Image = CType(resources.GetObject("LChgBaudWarnung.Image"), System.Drawing.Image)
        Me.LChgBaudWarnung.ImageAlign = CType(resources.GetObject("LChgBaudWarnung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LChgBaudWarnung.ImageIndex = CType(resources.GetObject("LChgBaudWarnung.ImageIndex"), Integer)
        Me.LChgBaudWarnung.ImeMode = CType(resources.GetObject("LChgBaudWarnung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LChgBaudWarnung.Location = CType(resources.GetObject("LChgBaudWarnung.Location"), System.Drawing.Point)
        Me.LChgBaudWarnung.Name = "LChgBaudWarnung"
        Me.LChgBaudWarnung.RightToLeft = CType(resources.GetObject("LChgBaudWarnung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LChgBaudWarnung.Size = CType(resources.GetObject("LChgBaudWarnung.Size"), System.Drawing.Size)
        Me.LChgBaudWarnung.TabIndex = CType(resources.GetObject("LChgBaudWarnung.TabIndex"), Integer)
        Me.LChgBaudWarnung.Text = resources.GetString("LChgBaudWarnung.Text")
        Me.LChgBaudWarnung.TextAlign = CType(resources.GetObject("LChgBaudWarnung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LChgBaudWarnung.Visible = CType(resources.GetObject("LChgBaudWarnung.Visible"), Boolean)
        '
        'CB_Baudrate
        '
        Me.CB_Baudrate.AccessibleDescription = CType(resources.GetObject("CB_Baudrate.AccessibleDescription"), String)
        Me.CB_Baudrate.AccessibleName = CType(resources.GetObject("CB_Baudrate.AccessibleName"), String)
        Me.CB_Baudrate.Anchor = CType(resources.GetObject("CB_Baudrate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Baudrate.BackgroundImage = CType(resources.GetObject("CB_Baudrate.BackgroundImage"), System.Drawing.Image)
        Me.CB_Baudrate.Dock = CType(resources.GetObject("CB_Baudrate.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Baudrate.Enabled = CType(resources.GetObject("CB_Baudrate.Enabled"), Boolean)
        Me.CB_Baudrate.Font = CType(resources.GetObject("CB_Baudrate.Font"), System.Drawing.Font)
        Me.CB_Baudrate.ImeMode = CType(resources.GetObject("CB_Baudrate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Baudrate.IntegralHeight = CType(resources.GetObject("CB_Baudrate.IntegralHeight"), Boolean)
        Me.CB_Baudrate.ItemHeight = CType(resources.GetObject("CB_Baudrate.ItemHeight"), Integer)
        Me.CB_Baudrate.Items.AddRange(New Object() {resources.GetString("CB_Baudrate.Items.Items"), resources.GetString("CB_Baudrate.Items.Items1")})
        Me.CB_Baudrate.Location = CType(resources.GetObject("CB_Baudrate.Location"), System.Drawing.Point)
        Me.CB_Baudrate.MaxDropDownItems = CType(resources.GetObject("CB_Baudrate.MaxDropDownItems"), Integer)
        Me.CB_Baudrate.MaxLength = CType(resources.GetObject("CB_Baudrate.MaxLength"), Integer)
        Me.CB_Baudrate.Name = "CB_Baudrate"
        Me.CB_Baudrate.RightToLeft = CType(resources.GetObject("CB_Baudrate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Baudrate.Size = CType(resources.GetObject("CB_Baudrate.Size"), System.Drawing.Size)
        Me.CB_Baudrate.TabIndex = CType(resources.GetObject("CB_Baudrate.TabIndex"), Integer)
        Me.CB_Baudrate.Text = resources.GetString("CB_Baudrate.Text")
        Me.CB_Baudrate.Visible = CType(resources.GetObject("CB_Baudrate.Visible"), Boolean)
        '
        'GB_Startzustand
        '
        Me.GB_Startzustand.AccessibleDescription = CType(resources.GetObject("GB_Startzustand.AccessibleDescription"), String)
        Me.GB_Startzustand.AccessibleName = CType(resources.GetObject("GB_Startzustand.AccessibleName"), String)
        Me.GB_Startzustand.Anchor = CType(resources.GetObject("GB_Startzustand.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Startzustand.BackgroundImage = CType(resources.GetObject("GB_Startzustand.BackgroundImage"), System.Drawing.Image)
        Me.GB_Startzustand.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_SPSControl, Me.CB_CANControl, Me.CB_NBControl})
        Me.GB_Startzustand.Dock = CType(resources.GetObject("GB_Startzustand.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Startzustand.Enabled = CType(resources.GetObject("GB_Startzustand.Enabled"), Boolean)
        Me.GB_Startzustand.Font = CType(resources.GetObject("GB_Startzustand.Font"), System.Drawing.Font)
        Me.GB_Startzustand.ImeMode = CType(resources.GetObject("GB_Startzustand.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Startzustand.Location = CType(resources.GetObject("GB_Startzustand.Location"), System.Drawing.Point)
        Me.GB_Startzustand.Name = "GB_Startzustand"
        Me.GB_Startzustand.RightToLeft = CType(resources.GetObject("GB_Startzustand.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Startzustand.Size = CType(resources.GetObject("GB_Startzustand.Size"), System.Drawing.Size)
        Me.GB_Startzustand.TabIndex = CType(resources.GetObject("GB_Startzustand.TabIndex"), Integer)
        Me.GB_Startzustand.TabStop = False
        Me.GB_Startzustand.Text = resources.GetString("GB_Startzustand.Text")
        Me.GB_Startzustand.Visible = CType(resources.GetObject("GB_Startzustand.Visible"), Boolean)
        '
        'CB_SPSControl
        '
        Me.CB_SPSControl.AccessibleDescription = CType(resources.GetObject("CB_SPSControl.AccessibleDescription"), String)
        Me.CB_SPSControl.AccessibleName = CType(resources.GetObject("CB_SPSControl.AccessibleName"), String)
        Me.CB_SPSControl.Anchor = CType(resources.GetObject("CB_SPSControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_SPSControl.Appearance = CType(resources.GetObject("CB_SPSControl.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_SPSControl.BackgroundImage = CType(resources.GetObject("CB_SPSControl.BackgroundImage"), System.Drawing.Image)
        Me.CB_SPSControl.CheckAlign = CType(resources.GetObject("CB_SPSControl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_SPSControl.Dock = CType(resources.GetObject("CB_SPSControl.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_SPSControl.Enabled = CType(resources.GetObject("CB_SPSControl.Enabled"), Boolean)
        Me.CB_SPSControl.FlatStyle = CType(resources.GetObject("CB_SPSControl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_SPSControl.Font = CType(resources.GetObject("CB_SPSControl.Font"), System.Drawing.Font)
        Me.CB_SPSControl.Image = CType(resources.GetObject("CB_SPSControl.Image"), System.Drawing.Image)
        Me.CB_SPSControl.ImageAlign = CType(resources.GetObject("CB_SPSControl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_SPSControl.ImageIndex = CType(resources.GetObject("CB_SPSControl.ImageIndex"), Integer)
        Me.CB_SPSControl.ImeMode = CType(resources.GetObject("CB_SPSControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_SPSControl.Location = CType(resources.GetObject("CB_SPSControl.Location"), System.Drawing.Point)
        Me.CB_SPSControl.Name = "CB_SPSControl"
        Me.CB_SPSControl.RightToLeft = CType(resources.GetObject("CB_SPSControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_SPSControl.Size = CType(resources.GetObject("CB_SPSControl.Size"), System.Drawing.Size)
        Me.CB_SPSControl.TabIndex = CType(resources.GetObject("CB_SPSControl.TabIndex"), Integer)
        Me.CB_SPSControl.Text = resources.GetString("CB_SPSControl.Text")
        Me.CB_SPSControl.TextAlign = CType(resources.GetObject("CB_SPSControl.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_SPSControl.Visible = CType(resources.GetObject("CB_SPSControl.Visible"), Boolean)
        '
        'CB_CANControl
        '
        Me.CB_CANControl.AccessibleDescription = CType(resources.GetObject("CB_CANControl.AccessibleDescription"), String)
        Me.CB_CANControl.AccessibleName = CType(resources.GetObject("CB_CANControl.AccessibleName"), String)
        Me.CB_CANControl.Anchor = CType(resources.GetObject("CB_CANControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_CANControl.Appearance = CType(resources.GetObject("CB_CANControl.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_CANControl.BackgroundImage = CType(resources.GetObject("CB_CANControl.BackgroundImage"), System.Drawing.Image)
        Me.CB_CANControl.CheckAlign = CType(resources.GetObject("CB_CANControl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_CANControl.Dock = CType(resources.GetObject("CB_CANControl.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_CANControl.Enabled = CType(resources.GetObject("CB_CANControl.Enabled"), Boolean)
        Me.CB_CANControl.FlatStyle = CType(resources.GetObject("CB_CANControl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_CANControl.Font = CType(resources.GetObject("CB_CANControl.Font"), System.Drawing.Font)
        Me.CB_CANControl.Image = CType(resources.GetObject("CB_CANControl.Image"), System.Drawing.Image)
        Me.CB_CANControl.ImageAlign = CType(resources.GetObject("CB_CANControl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_CANControl.ImageIndex = CType(resources.GetObject("CB_CANControl.ImageIndex"), Integer)
        Me.CB_CANControl.ImeMode = CType(resources.GetObject("CB_CANControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_CANControl.Location = CType(resources.GetObject("CB_CANControl.Location"), System.Drawing.Point)
        Me.CB_CANControl.Name = "CB_CANControl"
        Me.CB_CANControl.RightToLeft = CType(resources.GetObject("CB_CANControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_CANControl.Size = CType(resources.GetObject("CB_CANControl.Size"), System.Drawing.Size)
        Me.CB_CANControl.TabIndex = CType(resources.GetObject("CB_CANControl.TabIndex"), Integer)
        Me.CB_CANControl.Text = resources.GetString("CB_CANControl.Text")
        Me.CB_CANControl.TextAlign = CType(resources.GetObject("CB_CANControl.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_CANControl.Visible = CType(resources.GetObject("CB_CANControl.Visible"), Boolean)
        '
        'CB_NBControl
        '
        Me.CB_NBControl.AccessibleDescription = CType(resources.GetObject("CB_NBControl.AccessibleDescription"), String)
        Me.CB_NBControl.AccessibleName = CType(resources.GetObject("CB_NBControl.AccessibleName"), String)
        Me.CB_NBControl.Anchor = CType(resources.GetObject("CB_NBControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_NBControl.Appearance = CType(resources.GetObject("CB_NBControl.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_NBControl.BackgroundImage = CType(resources.GetObject("CB_NBControl.BackgroundImage"), System.Drawing.Image)
        Me.CB_NBControl.CheckAlign = CType(resources.GetObject("CB_NBControl.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_NBControl.Dock = CType(resources.GetObject("CB_NBControl.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_NBControl.Enabled = CType(resources.GetObject("CB_NBControl.Enabled"), Boolean)
        Me.CB_NBControl.FlatStyle = CType(resources.GetObject("CB_NBControl.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_NBControl.Font = CType(resources.GetObject("CB_NBControl.Font"), System.Drawing.Font)
        Me.CB_NBControl.Image = CType(resources.GetObject("CB_NBControl.Image"), System.Drawing.Image)
        Me.CB_NBControl.ImageAlign = CType(resources.GetObject("CB_NBControl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_NBControl.ImageIndex = CType(resources.GetObject("CB_NBControl.ImageIndex"), Integer)
        Me.CB_NBControl.ImeMode = CType(resources.GetObject("CB_NBControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_NBControl.Location = CType(resources.GetObject("CB_NBControl.Location"), System.Drawing.Point)
        Me.CB_NBControl.Name = "CB_NBControl"
        Me.CB_NBControl.RightToLeft = CType(resources.GetObject("CB_NBControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_NBControl.Size = CType(resources.GetObject("CB_NBControl.Size"), System.Drawing.Size)
        Me.CB_NBControl.TabIndex = CType(resources.GetObject("CB_NBControl.TabIndex"), Integer)
        Me.CB_NBControl.Text = resources.GetString("CB_NBControl.Text")
        Me.CB_NBControl.TextAlign = CType(resources.GetObject("CB_NBControl.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_NBControl.Visible = CType(resources.GetObject("CB_NBControl.Visible"), Boolean)
        '
        'GB_Drehzahl
        '
        Me.GB_Drehzahl.AccessibleDescription = CType(resources.GetObject("GB_Drehzahl.AccessibleDescription"), String)
        Me.GB_Drehzahl.AccessibleName = CType(resources.GetObject("GB_Drehzahl.AccessibleName"), String)
        Me.GB_Drehzahl.Anchor = CType(resources.GetObject("GB_Drehzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Drehzahl.BackgroundImage = CType(resources.GetObject("GB_Drehzahl.BackgroundImage"), System.Drawing.Image)
        Me.GB_Drehzahl.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_18000, Me.RB_6000, Me.RichTextBox1})
        Me.GB_Drehzahl.Dock = CType(resources.GetObject("GB_Drehzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Drehzahl.Enabled = CType(resources.GetObject("GB_Drehzahl.Enabled"), Boolean)
        Me.GB_Drehzahl.Font = CType(resources.GetObject("GB_Drehzahl.Font"), System.Drawing.Font)
        Me.GB_Drehzahl.ImeMode = CType(resources.GetObject("GB_Drehzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Drehzahl.Location = CType(resources.GetObject("GB_Drehzahl.Location"), System.Drawing.Point)
        Me.GB_Drehzahl.Name = "GB_Drehzahl"
        Me.GB_Drehzahl.RightToLeft = CType(resources.GetObject("GB_Drehzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Drehzahl.Size = CType(resources.GetObject("GB_Drehzahl.Size"), System.Drawing.Size)
        Me.GB_Drehzahl.TabIndex = CType(resources.GetObject("GB_Drehzahl.TabIndex"), Integer)
        Me.GB_Drehzahl.TabStop = False
        Me.GB_Drehzahl.Text = resources.GetString("GB_Drehzahl.Text")
        Me.GB_Drehzahl.Visible = CType(resources.GetObject("GB_Drehzahl.Visible"), Boolean)
        '
        'RB_18000
        '
        Me.RB_18000.AccessibleDescription = CType(resources.GetObject("RB_18000.AccessibleDescription"), String)
        Me.RB_18000.AccessibleName = CType(resources.GetObject("RB_18000.AccessibleName"), String)
        Me.RB_18000.Anchor = CType(resources.GetObject("RB_18000.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_18000.Appearance = CType(resources.GetObject("RB_18000.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_18000.BackgroundImage = CType(resources.GetObject("RB_18000.BackgroundImage"), System.Drawing.Image)
        Me.RB_18000.CheckAlign = CType(resources.GetObject("RB_18000.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_18000.Dock = CType(resources.GetObject("RB_18000.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_18000.Enabled = CType(resources.GetObject("RB_18000.Enabled"), Boolean)
        Me.RB_18000.FlatStyle = CType(resources.GetObject("RB_18000.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_18000.Font = CType(resources.GetObject("RB_18000.Font"), System.Drawing.Font)
        Me.RB_18000.Image = CType(resources.GetObject("RB_18000.Image"), System.Drawing.Image)
        Me.RB_18000.ImageAlign = CType(resources.GetObject("RB_18000.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_18000.ImageIndex = CType(resources.GetObject("RB_18000.ImageIndex"), Integer)
        Me.RB_18000.ImeMode = CType(resources.GetObject("RB_18000.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_18000.Location = CType(resources.GetObject("RB_18000.Location"), System.Drawing.Point)
        Me.RB_18000.Name = "RB_18000"
        Me.RB_18000.RightToLeft = CType(resources.GetObject("RB_18000.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_18000.Size = CType(resources.GetObject("RB_18000.Size"), System.Drawing.Size)
        Me.RB_18000.TabIndex = CType(resources.GetObject("RB_18000.TabIndex"), Integer)
        Me.RB_18000.Text = resources.GetString("RB_18000.Text")
        Me.RB_18000.TextAlign = CType(resources.GetObject("RB_18000.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_18000.Visible = CType(resources.GetObject("RB_18000.Visible"), Boolean)
        '
        'RB_6000
        '
        Me.RB_6000.AccessibleDescription = CType(resources.GetObject("RB_6000.AccessibleDescription"), String)
        Me.RB_6000.AccessibleName = CType(resources.GetObject("RB_6000.AccessibleName"), String)
        Me.RB_6000.Anchor = CType(resources.GetObject("RB_6000.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_6000.Appearance = CType(resources.GetObject("RB_6000.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_6000.BackgroundImage = CType(resources.GetObject("RB_6000.BackgroundImage"), System.Drawing.Image)
        Me.RB_6000.CheckAlign = CType(resources.GetObject("RB_6000.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_6000.Checked = True
        Me.RB_6000.Dock = CType(resources.GetObject("RB_6000.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_6000.Enabled = CType(resources.GetObject("RB_6000.Enabled"), Boolean)
        Me.RB_6000.FlatStyle = CType(resources.GetObject("RB_6000.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_6000.Font = CType(resources.GetObject("RB_6000.Font"), System.Drawing.Font)
        Me.RB_6000.Image = CType(resources.GetObject("RB_6000.Image"), System.Drawing.Image)
        Me.RB_6000.ImageAlign = CType(resources.GetObject("RB_6000.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_6000.ImageIndex = CType(resources.GetObject("RB_6000.ImageIndex"), Integer)
        Me.RB_6000.ImeMode = CType(resources.GetObject("RB_6000.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_6000.Location = CType(resources.GetObject("RB_6000.Location"), System.Drawing.Point)
        Me.RB_6000.Name = "RB_6000"
        Me.RB_6000.RightToLeft = CType(resources.GetObject("RB_6000.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_6000.Size = CType(resources.GetObject("RB_6000.Size"), System.Drawing.Size)
        Me.RB_6000.TabIndex = CType(resources.GetObject("RB_6000.TabIndex"), Integer)
        Me.RB_6000.TabStop = True
        Me.RB_6000.Text = resources.GetString("RB_6000.Text")
        Me.RB_6000.TextAlign = CType(resources.GetObject("RB_6000.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_6000.Visible = CType(resources.GetObject("RB_6000.Visible"), Boolean)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AccessibleDescription = CType(resources.GetObject("RichTextBox1.AccessibleDescription"), String)
        Me.RichTextBox1.AccessibleName = CType(resources.GetObject("RichTextBox1.AccessibleName"), String)
        Me.RichTextBox1.Anchor = CType(resources.GetObject("RichTextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.AutoSize = CType(resources.GetObject("RichTextBox1.AutoSize"), Boolean)
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BackgroundImage = CType(resources.GetObject("RichTextBox1.BackgroundImage"), System.Drawing.Image)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.BulletIndent = CType(resources.GetObject("RichTextBox1.BulletIndent"), Integer)
        Me.RichTextBox1.Dock = CType(resources.GetObject("RichTextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.RichTextBox1.Enabled = CType(resources.GetObject("RichTextBox1.Enabled"), Boolean)
        Me.RichTextBox1.Font = CType(resources.GetObject("RichTextBox1.Font"), System.Drawing.Font)
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Red
        Me.RichTextBox1.ImeMode = CType(resources.GetObject("RichTextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RichTextBox1.Location = CType(resources.GetObject("RichTextBox1.Location"), System.Drawing.Point)
        Me.RichTextBox1.MaxLength = CType(resources.GetObject("RichTextBox1.MaxLength"), Integer)
        Me.RichTextBox1.Multiline = CType(resources.GetObject("RichTextBox1.Multiline"), Boolean)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.RightMargin = CType(resources.GetObject("RichTextBox1.RightMargin"), Integer)
        Me.RichTextBox1.RightToLeft = CType(resources.GetObject("RichTextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RichTextBox1.ScrollBars = CType(resources.GetObject("RichTextBox1.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RichTextBox1.Size = CType(resources.GetObject("RichTextBox1.Size"), System.Drawing.Size)
        Me.RichTextBox1.TabIndex = CType(resources.GetObject("RichTextBox1.TabIndex"), Integer)
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = CType(resources.GetObject("RichTextBox1.Visible"), Boolean)
        Me.RichTextBox1.WordWrap = CType(resources.GetObject("RichTextBox1.WordWrap"), Boolean)
        Me.RichTextBox1.ZoomFactor = CType(resources.GetObject("RichTextBox1.ZoomFactor"), Single)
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
        'ParamGeneralMainSettings
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Novobus, Me.GB_Startzustand, Me.GB_Drehzahl})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamGeneralMainSettings"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Novobus.ResumeLayout(False)
        Me.GB_Startzustand.ResumeLayout(False)
        Me.GB_Drehzahl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
