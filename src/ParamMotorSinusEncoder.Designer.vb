<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamMotorSinusEncoder
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TB_Impulslänge As System.Windows.Forms.TextBox
    Friend WithEvents TB_Polabstand As System.Windows.Forms.TextBox
    Friend WithEvents LB_Wegauflösung As System.Windows.Forms.Label
    Friend WithEvents LB_Kommlänge As System.Windows.Forms.Label
    Friend WithEvents CB_Impulse As System.Windows.Forms.ComboBox
    Friend WithEvents LB_VAuflösung As System.Windows.Forms.Label
    Friend WithEvents LB_Vmax As System.Windows.Forms.Label
    Friend WithEvents GB_LinMotKomEinstellung As System.Windows.Forms.GroupBox
    Friend WithEvents GB_MotTyp As System.Windows.Forms.GroupBox
    Friend WithEvents RB_NormalMot As System.Windows.Forms.RadioButton
    Friend WithEvents RB_LinMot As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Impulse As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents L_ErrPolAbstand As System.Windows.Forms.Label
    Friend WithEvents L_ErrImpulsLaenge As System.Windows.Forms.Label
    Friend WithEvents L_ErrKomLaenge As System.Windows.Forms.Label
    Friend WithEvents CB_Ueberwachung As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Einstellungen As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents L_Impulslaenge As System.Windows.Forms.Label
    Friend WithEvents L_Polabstand As System.Windows.Forms.Label
    Friend WithEvents L_Wegaufloesung As System.Windows.Forms.Label
    Friend WithEvents L_VAufloesung As System.Windows.Forms.Label
    Friend WithEvents L_Vmax As System.Windows.Forms.Label
    Friend WithEvents L_Kommlaenge As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorSinusEncoder))
        Me.TB_Impulslänge = New System.Windows.Forms.TextBox
        Me.L_Impulslaenge = New System.Windows.Forms.Label
        Me.L_Polabstand = New System.Windows.Forms.Label
        Me.TB_Polabstand = New System.Windows.Forms.TextBox
        Me.L_Wegaufloesung = New System.Windows.Forms.Label
        Me.L_VAufloesung = New System.Windows.Forms.Label
        Me.L_Vmax = New System.Windows.Forms.Label
        Me.L_Kommlaenge = New System.Windows.Forms.Label
        Me.LB_Wegauflösung = New System.Windows.Forms.Label
        Me.LB_VAuflösung = New System.Windows.Forms.Label
        Me.LB_Vmax = New System.Windows.Forms.Label
        Me.LB_Kommlänge = New System.Windows.Forms.Label
        Me.CB_Impulse = New System.Windows.Forms.ComboBox
        Me.GB_LinMotKomEinstellung = New System.Windows.Forms.GroupBox
        Me.L_ErrKomLaenge = New System.Windows.Forms.Label
        Me.L_ErrImpulsLaenge = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.L_ErrPolAbstand = New System.Windows.Forms.Label
        Me.GB_MotTyp = New System.Windows.Forms.GroupBox
        Me.RB_NormalMot = New System.Windows.Forms.RadioButton
        Me.RB_LinMot = New System.Windows.Forms.RadioButton
        Me.GB_Impulse = New System.Windows.Forms.GroupBox
        Me.CB_Ueberwachung = New System.Windows.Forms.CheckBox
        Me.GB_Einstellungen = New System.Windows.Forms.GroupBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_LinMotKomEinstellung.SuspendLayout()
        Me.GB_MotTyp.SuspendLayout()
        Me.GB_Impulse.SuspendLayout()
        Me.GB_Einstellungen.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_Impulslänge
        '
        Me.TB_Impulslänge.AccessibleDescription = CType(resources.GetObject("TB_Impulslänge.AccessibleDescription"), String)
        Me.TB_Impulslänge.AccessibleName = CType(resources.GetObject("TB_Impulslänge.AccessibleName"), String)
        Me.TB_Impulslänge.Anchor = CType(resources.GetObject("TB_Impulslänge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Impulslänge.AutoSize = CType(resources.GetObject("TB_Impulslänge.AutoSize"), Boolean)
        Me.TB_Impulslänge.BackgroundImage = CType(resources.GetObject("TB_Impulslänge.BackgroundImage"), System.Drawing.Image)
        Me.TB_Impulslänge.Dock = CType(resources.GetObject("TB_Impulslänge.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Impulslänge.Enabled = CType(resources.GetObject("TB_Impulslänge.Enabled"), Boolean)
        Me.TB_Impulslänge.Font = CType(resources.GetObject("TB_Impulslänge.Font"), System.Drawing.Font)
        Me.TB_Impulslänge.ImeMode = CType(resources.GetObject("TB_Impulslänge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Impulslänge.Location = CType(resources.GetObject("TB_Impulslänge.Location"), System.Drawing.Point)
        Me.TB_Impulslänge.MaxLength = CType(resources.GetObject("TB_Impulslänge.MaxLength"), Integer)
        Me.TB_Impulslänge.Multiline = CType(resources.GetObject("TB_Impulslänge.Multiline"), Boolean)
        Me.TB_Impulslänge.Name = "TB_Impulslänge"
        Me.TB_Impulslänge.PasswordChar = CType(resources.GetObject("TB_Impulslänge.PasswordChar"), Char)
        Me.TB_Impulslänge.ReadOnly = True
        Me.TB_Impulslänge.RightToLeft = CType(resources.GetObject("TB_Impulslänge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Impulslänge.ScrollBars = CType(resources.GetObject("TB_Impulslänge.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Impulslänge.Size = CType(resources.GetObject("TB_Impulslänge.Size"), System.Drawing.Size)
        Me.TB_Impulslänge.TabIndex = CType(resources.GetObject("TB_Impulslänge.TabIndex"), Integer)
        Me.TB_Impulslänge.Text = resources.GetString("TB_Impulslänge.Text")
        Me.TB_Impulslänge.TextAlign = CType(resources.GetObject("TB_Impulslänge.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Impulslänge.Visible = CType(resources.GetObject("TB_Impulslänge.Visible"), Boolean)
        Me.TB_Impulslänge.WordWrap = CType(resources.GetObject("TB_Impulslänge.WordWrap"), Boolean)
        '
        'L_Impulslaenge
        '
        Me.L_Impulslaenge.AccessibleDescription = CType(resources.GetObject("L_Impulslaenge.AccessibleDescription"), String)
        Me.L_Impulslaenge.AccessibleName = CType(resources.GetObject("L_Impulslaenge.AccessibleName"), String)
        Me.L_Impulslaenge.Anchor = CType(resources.GetObject("L_Impulslaenge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Impulslaenge.AutoSize = CType(resources.GetObject("L_Impulslaenge.AutoSize"), Boolean)
        Me.L_Impulslaenge.Dock = CType(resources.GetObject("L_Impulslaenge.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Impulslaenge.Enabled = CType(resources.GetObject("L_Impulslaenge.Enabled"), Boolean)
        Me.L_Impulslaenge.Font = CType(resources.GetObject("L_Impulslaenge.Font"), System.Drawing.Font)
        Me.L_Impulslaenge.Image = CType(resources.GetObject("L_Impulslaenge.Image"), System.Drawing.Image)
        Me.L_Impulslaenge.ImageAlign = CType(resources.GetObject("L_Impulslaenge.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Impulslaenge.ImageIndex = CType(resources.GetObject("L_Impulslaenge.ImageIndex"), Integer)
        Me.L_Impulslaenge.ImeMode = CType(resources.GetObject("L_Impulslaenge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Impulslaenge.Location = CType(resources.GetObject("L_Impulslaenge.Location"), System.Drawing.Point)
        Me.L_Impulslaenge.Name = "L_Impulslaenge"
        Me.L_Impulslaenge.RightToLeft = CType(resources.GetObject("L_Impulslaenge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Impulslaenge.Size = CType(resources.GetObject("L_Impulslaenge.Size"), System.Drawing.Size)
        Me.L_Impulslaenge.TabIndex = CType(resources.GetObject("L_Impulslaenge.TabIndex"), Integer)
        Me.L_Impulslaenge.Text = resources.GetString("L_Impulslaenge.Text")
        Me.L_Impulslaenge.TextAlign = CType(resources.GetObject("L_Impulslaenge.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Impulslaenge.Visible = CType(resources.GetObject("L_Impulslaenge.Visible"), Boolean)
        '
        'L_Polabstand
        '
        Me.L_Polabstand.AccessibleDescription = CType(resources.GetObject("L_Polabstand.AccessibleDescription"), String)
        Me.L_Polabstand.AccessibleName = CType(resources.GetObject("L_Polabstand.AccessibleName"), String)
        Me.L_Polabstand.Anchor = CType(resources.GetObject("L_Polabstand.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Polabstand.AutoSize = CType(resources.GetObject("L_Polabstand.AutoSize"), Boolean)
        Me.L_Polabstand.Dock = CType(resources.GetObject("L_Polabstand.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Polabstand.Enabled = CType(resources.GetObject("L_Polabstand.Enabled"), Boolean)
        Me.L_Polabstand.Font = CType(resources.GetObject("L_Polabstand.Font"), System.Drawing.Font)
        Me.L_Polabstand.Image = CType(resources.GetObject("L_Polabstand.Image"), System.Drawing.Image)
        Me.L_Polabstand.ImageAlign = CType(resources.GetObject("L_Polabstand.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Polabstand.ImageIndex = CType(resources.GetObject("L_Polabstand.ImageIndex"), Integer)
        Me.L_Polabstand.ImeMode = CType(resources.GetObject("L_Polabstand.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Polabstand.Location = CType(resources.GetObject("L_Polabstand.Location"), System.Drawing.Point)
        Me.L_Polabstand.Name = "L_Polabstand"
        Me.L_Polabstand.RightToLeft = CType(resources.GetObject("L_Polabstand.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Polabstand.Size = CType(resources.GetObject("L_Polabstand.Size"), System.Drawing.Size)
        Me.L_Polabstand.TabIndex = CType(resources.GetObject("L_Polabstand.TabIndex"), Integer)
        Me.L_Polabstand.Text = resources.GetString("L_Polabstand.Text")
        Me.L_Polabstand.TextAlign = CType(resources.GetObject("L_Polabstand.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Polabstand.Visible = CType(resources.GetObject("L_Polabstand.Visible"), Boolean)
        '
        'TB_Polabstand
        '
        Me.TB_Polabstand.AccessibleDescription = CType(resources.GetObject("TB_Polabstand.AccessibleDescription"), String)
        Me.TB_Polabstand.AccessibleName = CType(resources.GetObject("TB_Polabstand.AccessibleName"), String)
        Me.TB_Polabstand.Anchor = CType(resources.GetObject("TB_Polabstand.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Polabstand.AutoSize = CType(resources.GetObject("TB_Polabstand.AutoSize"), Boolean)
        Me.TB_Polabstand.BackgroundImage = CType(resources.GetObject("TB_Polabstand.BackgroundImage"), System.Drawing.Image)
        Me.TB_Polabstand.Dock = CType(resources.GetObject("TB_Polabstand.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Polabstand.Enabled = CType(resources.GetObject("TB_Polabstand.Enabled"), Boolean)
        Me.TB_Polabstand.Font = CType(resources.GetObject("TB_Polabstand.Font"), System.Drawing.Font)
        Me.TB_Polabstand.ImeMode = CType(resources.GetObject("TB_Polabstand.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Polabstand.Location = CType(resources.GetObject("TB_Polabstand.Location"), System.Drawing.Point)
        Me.TB_Polabstand.MaxLength = CType(resources.GetObject("TB_Polabstand.MaxLength"), Integer)
        Me.TB_Polabstand.Multiline = CType(resources.GetObject("TB_Polabstand.Multiline"), Boolean)
        Me.TB_Polabstand.Name = "TB_Polabstand"
        Me.TB_Polabstand.PasswordChar = CType(resources.GetObject("TB_Polabstand.PasswordChar"), Char)
        Me.TB_Polabstand.ReadOnly = True
        Me.TB_Polabstand.RightToLeft = CType(resources.GetObject("TB_Polabstand.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Polabstand.ScrollBars = CType(resources.GetObject("TB_Polabstand.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Polabstand.Size = CType(resources.GetObject("TB_Polabstand.Size"), System.Drawing.Size)
        Me.TB_Polabstand.TabIndex = CType(resources.GetObject("TB_Polabstand.TabIndex"), Integer)
        Me.TB_Polabstand.Text = resources.GetString("TB_Polabstand.Text")
        Me.TB_Polabstand.TextAlign = CType(resources.GetObject("TB_Polabstand.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Polabstand.Visible = CType(resources.GetObject("TB_Polabstand.Visible"), Boolean)
        Me.TB_Polabstand.WordWrap = CType(resources.GetObject("TB_Polabstand.WordWrap"), Boolean)
        '
        'L_Wegaufloesung
        '
        Me.L_Wegaufloesung.AccessibleDescription = CType(resources.GetObject("L_Wegaufloesung.AccessibleDescription"), String)
        Me.L_Wegaufloesung.AccessibleName = CType(resources.GetObject("L_Wegaufloesung.AccessibleName"), String)
        Me.L_Wegaufloesung.Anchor = CType(resources.GetObject("L_Wegaufloesung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Wegaufloesung.AutoSize = CType(resources.GetObject("L_Wegaufloesung.AutoSize"), Boolean)
        Me.L_Wegaufloesung.Dock = CType(resources.GetObject("L_Wegaufloesung.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Wegaufloesung.Enabled = CType(resources.GetObject("L_Wegaufloesung.Enabled"), Boolean)
        Me.L_Wegaufloesung.Font = CType(resources.GetObject("L_Wegaufloesung.Font"), System.Drawing.Font)
        Me.L_Wegaufloesung.Image = CType(resources.GetObject("L_Wegaufloesung.Image"), System.Drawing.Image)
        Me.L_Wegaufloesung.ImageAlign = CType(resources.GetObject("L_Wegaufloesung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Wegaufloesung.ImageIndex = CType(resources.GetObject("L_Wegaufloesung.ImageIndex"), Integer)
        Me.L_Wegaufloesung.ImeMode = CType(resources.GetObject("L_Wegaufloesung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Wegaufloesung.Location = CType(resources.GetObject("L_Wegaufloesung.Location"), System.Drawing.Point)
        Me.L_Wegaufloesung.Name = "L_Wegaufloesung"
        Me.L_Wegaufloesung.RightToLeft = CType(resources.GetObject("L_Wegaufloesung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Wegaufloesung.Size = CType(resources.GetObject("L_Wegaufloesung.Size"), System.Drawing.Size)
        Me.L_Wegaufloesung.TabIndex = CType(resources.GetObject("L_Wegaufloesung.TabIndex"), Integer)
        Me.L_Wegaufloesung.Text = resources.GetString("L_Wegaufloesung.Text")
        Me.L_Wegaufloesung.TextAlign = CType(resources.GetObject("L_Wegaufloesung.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Wegaufloesung.Visible = CType(resources.GetObject("L_Wegaufloesung.Visible"), Boolean)
        '
        'L_VAufloesung
        '
        Me.L_VAufloesung.AccessibleDescription = CType(resources.GetObject("L_VAufloesung.AccessibleDescription"), String)
        Me.L_VAufloesung.AccessibleName = CType(resources.GetObject("L_VAufloesung.AccessibleName"), String)
        Me.L_VAufloesung.Anchor = CType(resources.GetObject("L_VAufloesung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_VAufloesung.AutoSize = CType(resources.GetObject("L_VAufloesung.AutoSize"), Boolean)
        Me.L_VAufloesung.Dock = CType(resources.GetObject("L_VAufloesung.Dock"), System.Windows.Forms.DockStyle)
        Me.L_VAufloesung.Enabled = CType(resources.GetObject("L_VAufloesung.Enabled"), Boolean)
        Me.L_VAufloesung.Font = CType(resources.GetObject("L_VAufloesung.Font"), System.Drawing.Font)
        Me.L_VAufloesung.Image = CType(resources.GetObject("L_VAufloesung.Image"), System.Drawing.Image)
        Me.L_VAufloesung.ImageAlign = CType(resources.GetObject("L_VAufloesung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_VAufloesung.ImageIndex = CType(resources.GetObject("L_VAufloesung.ImageIndex"), Integer)
        Me.L_VAufloesung.ImeMode = CType(resources.GetObject("L_VAufloesung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_VAufloesung.Location = CType(resources.GetObject("L_VAufloesung.Location"), System.Drawing.Point)
        Me.L_VAufloesung.Name = "L_VAufloesung"
        Me.L_VAufloesung.RightToLeft = CType(resources.GetObject("L_VAufloesung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_VAufloesung.Size = CType(resources.GetObject("L_VAufloesung.Size"), System.Drawing.Size)
        Me.L_VAufloesung.TabIndex = CType(resources.GetObject("L_VAufloesung.TabIndex"), Integer)
        Me.L_VAufloesung.Text = resources.GetString("L_VAufloesung.Text")
        Me.L_VAufloesung.TextAlign = CType(resources.GetObject("L_VAufloesung.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_VAufloesung.Visible = CType(resources.GetObject("L_VAufloesung.Visible"), Boolean)
        '
        'L_Vmax
        '
        Me.L_Vmax.AccessibleDescription = CType(resources.GetObject("L_Vmax.AccessibleDescription"), String)
        Me.L_Vmax.AccessibleName = CType(resources.GetObject("L_Vmax.AccessibleName"), String)
        Me.L_Vmax.Anchor = CType(resources.GetObject("L_Vmax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Vmax.AutoSize = CType(resources.GetObject("L_Vmax.AutoSize"), Boolean)
        Me.L_Vmax.Dock = CType(resources.GetObject("L_Vmax.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Vmax.Enabled = CType(resources.GetObject("L_Vmax.Enabled"), Boolean)
        Me.L_Vmax.Font = CType(resources.GetObject("L_Vmax.Font"), System.Drawing.Font)
        Me.L_Vmax.Image = CType(resources.GetObject("L_Vmax.Image"), System.Drawing.Image)
        Me.L_Vmax.ImageAlign = CType(resources.GetObject("L_Vmax.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Vmax.ImageIndex = CType(resources.GetObject("L_Vmax.ImageIndex"), Integer)
        Me.L_Vmax.ImeMode = CType(resources.GetObject("L_Vmax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Vmax.Location = CType(resources.GetObject("L_Vmax.Location"), System.Drawing.Point)
        Me.L_Vmax.Name = "L_Vmax"
        Me.L_Vmax.RightToLeft = CType(resources.GetObject("L_Vmax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Vmax.Size = CType(resources.GetObject("L_Vmax.Size"), System.Drawing.Size)
        Me.L_Vmax.TabIndex = CType(resources.GetObject("L_Vmax.TabIndex"), Integer)
        Me.L_Vmax.Text = resources.GetString("L_Vmax.Text")
        Me.L_Vmax.TextAlign = CType(resources.GetObject("L_Vmax.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Vmax.Visible = CType(resources.GetObject("L_Vmax.Visible"), Boolean)
        '
        'L_Kommlaenge
        '
        Me.L_Kommlaenge.AccessibleDescription = CType(resources.GetObject("L_Kommlaenge.AccessibleDescription"), String)
        Me.L_Kommlaenge.AccessibleName = CType(resources.GetObject("L_Kommlaenge.AccessibleName"), String)
        Me.L_Kommlaenge.Anchor = CType(resources.GetObject("L_Kommlaenge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Kommlaenge.AutoSize = CType(resources.GetObject("L_Kommlaenge.AutoSize"), Boolean)
        Me.L_Kommlaenge.Dock = CType(resources.GetObject("L_Kommlaenge.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Kommlaenge.Enabled = CType(resources.GetObject("L_Kommlaenge.Enabled"), Boolean)
        Me.L_Kommlaenge.Font = CType(resources.GetObject("L_Kommlaenge.Font"), System.Drawing.Font)
        Me.L_Kommlaenge.Image = CType(resources.GetObject("L_Kommlaenge.Image"), System.Drawing.Image)
        Me.L_Kommlaenge.ImageAlign = CType(resources.GetObject("L_Kommlaenge.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Kommlaenge.ImageIndex = CType(resources.GetObject("L_Kommlaenge.ImageIndex"), Integer)
        Me.L_Kommlaenge.ImeMode = CType(resources.GetObject("L_Kommlaenge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Kommlaenge.Location = CType(resources.GetObject("L_Kommlaenge.Location"), System.Drawing.Point)
        Me.L_Kommlaenge.Name = "L_Kommlaenge"
        Me.L_Kommlaenge.RightToLeft = CType(resources.GetObject("L_Kommlaenge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Kommlaenge.Size = CType(resources.GetObject("L_Kommlaenge.Size"), System.Drawing.Size)
        Me.L_Kommlaenge.TabIndex = CType(resources.GetObject("L_Kommlaenge.TabIndex"), Integer)
        Me.L_Kommlaenge.Text = resources.GetString("L_Kommlaenge.Text")
        Me.L_Kommlaenge.TextAlign = CType(resources.GetObject("L_Kommlaenge.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Kommlaenge.Visible = CType(resources.GetObject("L_Kommlaenge.Visible"), Boolean)
        '
        'LB_Wegauflösung
        '
        Me.LB_Wegauflösung.AccessibleDescription = CType(resources.GetObject("LB_Wegauflösung.AccessibleDescription"), String)
        Me.LB_Wegauflösung.AccessibleName = CType(resources.GetObject("LB_Wegauflösung.AccessibleName"), String)
        Me.LB_Wegauflösung.Anchor = CType(resources.GetObject("LB_Wegauflösung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Wegauflösung.AutoSize = CType(resources.GetObject("LB_Wegauflösung.AutoSize"), Boolean)
        Me.LB_Wegauflösung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Wegauflösung.Dock = CType(resources.GetObject("LB_Wegauflösung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Wegauflösung.Enabled = CType(resources.GetObject("LB_Wegauflösung.Enabled"), Boolean)
        Me.LB_Wegauflösung.Font = CType(resources.GetObject("LB_Wegauflösung.Font"), System.Drawing.Font)
        Me.LB_Wegauflösung.Image = CType(resources.GetObject("LB_Wegauflösung.Image"), System.Drawing.Image)
        Me.LB_Wegauflösung.ImageAlign = CType(resources.GetObject("LB_Wegauflösung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Wegauflösung.ImageIndex = CType(resources.GetObject("LB_Wegauflösung.ImageIndex"), Integer)
        Me.LB_Wegauflösung.ImeMode = CType(resources.GetObject("LB_Wegauflösung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Wegauflösung.Location = CType(resources.GetObject("LB_Wegauflösung.Location"), System.Drawing.Point)
        Me.LB_Wegauflösung.Name = "LB_Wegauflösung"
        Me.LB_Wegauflösung.RightToLeft = CType(resources.GetObject("LB_Wegauflösung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Wegauflösung.Size = CType(resources.GetObject("LB_Wegauflösung.Size"), System.Drawing.Size)
        Me.LB_Wegauflösung.TabIndex = CType(resources.GetObject("LB_Wegauflösung.TabIndex"), Integer)
        Me.LB_Wegauflösung.Text = resources.GetString("LB_Wegauflösung.Text")
        Me.LB_Wegauflösung.TextAlign = CType(resources.GetObject("LB_Wegauflösung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Wegauflösung.Visible = CType(resources.GetObject("LB_Wegauflösung.Visible"), Boolean)
        '
        'LB_VAuflösung
        '
        Me.LB_VAuflösung.AccessibleDescription = CType(resources.GetObject("LB_VAuflösung.AccessibleDescription"), String)
        Me.LB_VAuflösung.AccessibleName = CType(resources.GetObject("LB_VAuflösung.AccessibleName"), String)
        Me.LB_VAuflösung.Anchor = CType(resources.GetObject("LB_VAuflösung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_VAuflösung.AutoSize = CType(resources.GetObject("LB_VAuflösung.AutoSize"), Boolean)
        Me.LB_VAuflösung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_VAuflösung.Dock = CType(resources.GetObject("LB_VAuflösung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_VAuflösung.Enabled = CType(resources.GetObject("LB_VAuflösung.Enabled"), Boolean)
        Me.LB_VAuflösung.Font = CType(resources.GetObject("LB_VAuflösung.Font"), System.Drawing.Font)
        Me.LB_VAuflösung.Image = CType(resources.GetObject("LB_VAuflösung.Image"), System.Drawing.Image)
        Me.LB_VAuflösung.ImageAlign = CType(resources.GetObject("LB_VAuflösung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_VAuflösung.ImageIndex = CType(resources.GetObject("LB_VAuflösung.ImageIndex"), Integer)
        Me.LB_VAuflösung.ImeMode = CType(resources.GetObject("LB_VAuflösung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_VAuflösung.Location = CType(resources.GetObject("LB_VAuflösung.Location"), System.Drawing.Point)
        Me.LB_VAuflösung.Name = "LB_VAuflösung"
        Me.LB_VAuflösung.RightToLeft = CType(resources.GetObject("LB_VAuflösung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_VAuflösung.Size = CType(resources.GetObject("LB_VAuflösung.Size"), System.Drawing.Size)
        Me.LB_VAuflösung.TabIndex = CType(resources.GetObject("LB_VAuflösung.TabIndex"), Integer)
        Me.LB_VAuflösung.Text = resources.GetString("LB_VAuflösung.Text")
        Me.LB_VAuflösung.TextAlign = CType(resources.GetObject("LB_VAuflösung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_VAuflösung.Visible = CType(resources.GetObject("LB_VAuflösung.Visible"), Boolean)
        '
        'LB_Vmax
        '
        Me.LB_Vmax.AccessibleDescription = CType(resources.GetObject("LB_Vmax.AccessibleDescription"), String)
        Me.LB_Vmax.AccessibleName = CType(resources.GetObject("LB_Vmax.AccessibleName"), String)
        Me.LB_Vmax.Anchor = CType(resources.GetObject("LB_Vmax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Vmax.AutoSize = CType(resources.GetObject("LB_Vmax.AutoSize"), Boolean)
        Me.LB_Vmax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Vmax.Dock = CType(resources.GetObject("LB_Vmax.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Vmax.Enabled = CType(resources.GetObject("LB_Vmax.Enabled"), Boolean)
        Me.LB_Vmax.Font = CType(resources.GetObject("LB_Vmax.Font"), System.Drawing.Font)
        Me.LB_Vmax.Image = CType(resources.GetObject("LB_Vmax.Image"), System.Drawing.Image)
        Me.LB_Vmax.ImageAlign = CType(resources.GetObject("LB_Vmax.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Vmax.ImageIndex = CType(resources.GetObject("LB_Vmax.ImageIndex"), Integer)
        Me.LB_Vmax.ImeMode = CType(resources.GetObject("LB_Vmax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Vmax.Location = CType(resources.GetObject("LB_Vmax.Location"), System.Drawing.Point)
        Me.LB_Vmax.Name = "LB_Vmax"
        Me.LB_Vmax.RightToLeft = CType(resources.GetObject("LB_Vmax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Vmax.Size = CType(resources.GetObject("LB_Vmax.Size"), System.Drawing.Size)
        Me.LB_Vmax.TabIndex = CType(resources.GetObject("LB_Vmax.TabIndex"), Integer)
        Me.LB_Vmax.Text = resources.GetString("LB_Vmax.Text")
        Me.LB_Vmax.TextAlign = CType(resources.GetObject("LB_Vmax.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Vmax.Visible = CType(resources.GetObject("LB_Vmax.Visible"), Boolean)
        '
        'LB_Kommlänge
        '
        Me.LB_Kommlänge.AccessibleDescription = CType(resources.GetObject("LB_Kommlänge.AccessibleDescription"), String)
        Me.LB_Kommlänge.AccessibleName = CType(resources.GetObject("LB_Kommlänge.AccessibleName"), String)
        Me.LB_Kommlänge.Anchor = CType(resources.GetObject("LB_Kommlänge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Kommlänge.AutoSize = CType(resources.GetObject("LB_Kommlänge.AutoSize"), Boolean)
        Me.LB_Kommlänge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Kommlänge.Dock = CType(resources.GetObject("LB_Kommlänge.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Kommlänge.Enabled = CType(resources.GetObject("LB_Kommlänge.Enabled"), Boolean)
        Me.LB_Kommlänge.Font = CType(resources.GetObject("LB_Kommlänge.Font"), System.Drawing.Font)
        Me.LB_Kommlänge.Image = CType(resources.GetObject("LB_Kommlänge.Image"), System.Drawing.Image)
        Me.LB_Kommlänge.ImageAlign = CType(resources.GetObject("LB_Kommlänge.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Kommlänge.ImageIndex = CType(resources.GetObject("LB_Kommlänge.ImageIndex"), Integer)
        Me.LB_Kommlänge.ImeMode = CType(resources.GetObject("LB_Kommlänge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Kommlänge.Location = CType(resources.GetObject("LB_Kommlänge.Location"), System.Drawing.Point)
        Me.LB_Kommlänge.Name = "LB_Kommlänge"
        Me.LB_Kommlänge.RightToLeft = CType(resources.GetObject("LB_Kommlänge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Kommlänge.Size = CType(resources.GetObject("LB_Kommlänge.Size"), System.Drawing.Size)
        Me.LB_Kommlänge.TabIndex = CType(resources.GetObject("LB_Kommlänge.TabIndex"), Integer)
        Me.LB_Kommlänge.Text = resources.GetString("LB_Kommlänge.Text")
        Me.LB_Kommlänge.TextAlign = CType(resources.GetObject("LB_Kommlänge.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Kommlänge.Visible = CType(resources.GetObject("LB_Kommlänge.Visible"), Boolean)
        '
        'CB_Impulse
        '
        Me.CB_Impulse.AccessibleDescription = CType(resources.GetObject("CB_Impulse.AccessibleDescription"), String)
        Me.CB_Impulse.AccessibleName = CType(resources.GetObject("CB_Impulse.AccessibleName"), String)
        Me.CB_Impulse.Anchor = CType(resources.GetObject("CB_Impulse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Impulse.BackgroundImage = CType(resources.GetObject("CB_Impulse.BackgroundImage"), System.Drawing.Image)
        Me.CB_Impulse.Dock = CType(resources.GetObject("CB_Impulse.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Impulse.Enabled = CType(resources.GetObject("CB_Impulse.Enabled"), Boolean)
        Me.CB_Impulse.Font = CType(resources.GetObject("CB_Impulse.Font"), System.Drawing.Font)
        Me.CB_Impulse.ImeMode = CType(resources.GetObject("CB_Impulse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Impulse.IntegralHeight = CType(resources.GetObject("CB_Impulse.IntegralHeight"), Boolean)
        Me.CB_Impulse.ItemHeight = CType(resources.GetObject("CB_Impulse.ItemHeight"), Integer)
        Me.CB_Impulse.Items.AddRange(New Object() {resources.GetString("CB_Impulse.Items.Items"), resources.GetString("CB_Impulse.Items.Items1"), resources.GetString("CB_Impulse.Items.Items2"), resources.GetString("CB_Impulse.Items.Items3"), resources.GetString("CB_Impulse.Items.Items4"), resources.GetString("CB_Impulse.Items.Items5"), resources.GetString("CB_Impulse.Items.Items6")})
        Me.CB_Impulse.Location = CType(resources.GetObject("CB_Impulse.Location"), System.Drawing.Point)
        Me.CB_Impulse.MaxDropDownItems = CType(resources.GetObject("CB_Impulse.MaxDropDownItems"), Integer)
        Me.CB_Impulse.MaxLength = CType(resources.GetObject("CB_Impulse.MaxLength"), Integer)
        Me.CB_Impulse.Name = "CB_Impulse"
        Me.CB_Impulse.RightToLeft = CType(resources.GetObject("CB_Impulse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Impulse.Size = CType(resources.GetObject("CB_Impulse.Size"), System.Drawing.Size)
        Me.CB_Impulse.TabIndex = CType(resources.GetObject("CB_Impulse.TabIndex"), Integer)
        Me.CB_Impulse.Text = resources.GetString("CB_Impulse.Text")
        Me.CB_Impulse.Visible = CType(resources.GetObject("CB_Impulse.Visible"), Boolean)
        '
        'GB_LinMotKomEinstellung
        '
        Me.GB_LinMotKomEinstellung.AccessibleDescription = CType(resources.GetObject("GB_LinMotKomEinstellung.AccessibleDescription"), String)
        Me.GB_LinMotKomEinstellung.AccessibleName = CType(resources.GetObject("GB_LinMotKomEinstellung.AccessibleName"), String)
        Me.GB_LinMotKomEinstellung.Anchor = CType(resources.GetObject("GB_LinMotKomEinstellung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_LinMotKomEinstellung.BackgroundImage = CType(resources.GetObject("GB_LinMotKomEinstellung.BackgroundImage"), System.Drawing.Image)
        Me.GB_LinMotKomEinstellung.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_ErrKomLaenge, Me.L_ErrImpulsLaenge, Me.LB_Wegauflösung, Me.LB_Kommlänge, Me.LB_Vmax, Me.LB_VAuflösung, Me.L_Wegaufloesung, Me.L_Vmax, Me.L_VAufloesung, Me.L_Kommlaenge, Me.TB_Polabstand, Me.TB_Impulslänge, Me.L_Polabstand, Me.L_Impulslaenge, Me.Label1, Me.Label6, Me.L_ErrPolAbstand})
        Me.GB_LinMotKomEinstellung.Dock = CType(resources.GetObject("GB_LinMotKomEinstellung.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_LinMotKomEinstellung.Enabled = CType(resources.GetObject("GB_LinMotKomEinstellung.Enabled"), Boolean)
        Me.GB_LinMotKomEinstellung.Font = CType(resources.GetObject("GB_LinMotKomEinstellung.Font"), System.Drawing.Font)
        Me.GB_LinMotKomEinstellung.ImeMode = CType(resources.GetObject("GB_LinMotKomEinstellung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_LinMotKomEinstellung.Location = CType(resources.GetObject("GB_LinMotKomEinstellung.Location"), System.Drawing.Point)
        Me.GB_LinMotKomEinstellung.Name = "GB_LinMotKomEinstellung"
        Me.GB_LinMotKomEinstellung.RightToLeft = CType(resources.GetObject("GB_LinMotKomEinstellung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_LinMotKomEinstellung.Size = CType(resources.GetObject("GB_LinMotKomEinstellung.Size"), System.Drawing.Size)
        Me.GB_LinMotKomEinstellung.TabIndex = CType(resources.GetObject("GB_LinMotKomEinstellung.TabIndex"), Integer)
        Me.GB_LinMotKomEinstellung.TabStop = False
        Me.GB_LinMotKomEinstellung.Text = resources.GetString("GB_LinMotKomEinstellung.Text")
        Me.GB_LinMotKomEinstellung.Visible = CType(resources.GetObject("GB_LinMotKomEinstellung.Visible"), Boolean)
        '
        'L_ErrKomLaenge
        '
        Me.L_ErrKomLaenge.AccessibleDescription = CType(resources.GetObject("L_ErrKomLaenge.AccessibleDescription"), String)
        Me.L_ErrKomLaenge.AccessibleName = CType(resources.GetObject("L_ErrKomLaenge.AccessibleName"), String)
        Me.L_ErrKomLaenge.Anchor = CType(resources.GetObject("L_ErrKomLaenge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ErrKomLaenge.AutoSize = CType(resources.GetObject("L_ErrKomLaenge.AutoSize"), Boolean)
        Me.L_ErrKomLaenge.Dock = CType(resources.GetObject("L_ErrKomLaenge.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ErrKomLaenge.Enabled = CType(resources.GetObject("L_ErrKomLaenge.Enabled"), Boolean)
        Me.L_ErrKomLaenge.Font = CType(resources.GetObject("L_ErrKomLaenge.Font"), System.Drawing.Font)
        Me.L_ErrKomLaenge.ForeColor = System.Drawing.Color.Red
        Me.L_ErrKomLaenge.Image = CType(resources.GetObject("L_ErrKomLaenge.Image"), System.Drawing.Image)
        Me.L_ErrKomLaenge.ImageAlign = CType(resources.GetObject("L_ErrKomLaenge.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrKomLaenge.ImageIndex = CType(resources.GetObject("L_ErrKomLaenge.ImageIndex"), Integer)
        Me.L_ErrKomLaenge.ImeMode = CType(resources.GetObject("L_ErrKomLaenge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ErrKomLaenge.Location = CType(resources.GetObject("L_ErrKomLaenge.Location"), System.Drawing.Point)
        Me.L_ErrKomLaenge.Name = "L_ErrKomLaenge"
        Me.L_ErrKomLaenge.RightToLeft = CType(resources.GetObject("L_ErrKomLaenge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ErrKomLaenge.Size = CType(resources.GetObject("L_ErrKomLaenge.Size"), System.Drawing.Size)
        Me.L_ErrKomLaenge.TabIndex = CType(resources.GetObject("L_ErrKomLaenge.TabIndex"), Integer)
        Me.L_ErrKomLaenge.Text = resources.GetString("L_ErrKomLaenge.Text")
        Me.L_ErrKomLaenge.TextAlign = CType(resources.GetObject("L_ErrKomLaenge.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrKomLaenge.Visible = CType(resources.GetObject("L_ErrKomLaenge.Visible"), Boolean)
        '
        'L_ErrImpulsLaenge
        '
        Me.L_ErrImpulsLaenge.AccessibleDescription = CType(resources.GetObject("L_ErrImpulsLaenge.AccessibleDescription"), String)
        Me.L_ErrImpulsLaenge.AccessibleName = CType(resources.GetObject("L_ErrImpulsLaenge.AccessibleName"), String)
        Me.L_ErrImpulsLaenge.Anchor = CType(resources.GetObject("L_ErrImpulsLaenge.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ErrImpulsLaenge.AutoSize = CType(resources.GetObject("L_ErrImpulsLaenge.AutoSize"), Boolean)
        Me.L_ErrImpulsLaenge.Dock = CType(resources.GetObject("L_ErrImpulsLaenge.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ErrImpulsLaenge.Enabled = CType(resources.GetObject("L_ErrImpulsLaenge.Enabled"), Boolean)
        Me.L_ErrImpulsLaenge.Font = CType(resources.GetObject("L_ErrImpulsLaenge.Font"), System.Drawing.Font)
        Me.L_ErrImpulsLaenge.ForeColor = System.Drawing.Color.Red
        Me.L_ErrImpulsLaenge.Image = CType(resources.GetObject("L_ErrImpulsLaenge.Image"), System.Drawing.Image)
        Me.L_ErrImpulsLaenge.ImageAlign = CType(resources.GetObject("L_ErrImpulsLaenge.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrImpulsLaenge.ImageIndex = CType(resources.GetObject("L_ErrImpulsLaenge.ImageIndex"), Integer)
        Me.L_ErrImpulsLaenge.ImeMode = CType(resources.GetObject("L_ErrImpulsLaenge.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ErrImpulsLaenge.Location = CType(resources.GetObject("L_ErrImpulsLaenge.Location"), System.Drawing.Point)
        Me.L_ErrImpulsLaenge.Name = "L_ErrImpulsLaenge"
        Me.L_ErrImpulsLaenge.RightToLeft = CType(resources.GetObject("L_ErrImpulsLaenge.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ErrImpulsLaenge.Size = CType(resources.GetObject("L_ErrImpulsLaenge.Size"), System.Drawing.Size)
        Me.L_ErrImpulsLaenge.TabIndex = CType(resources.GetObject("L_ErrImpulsLaenge.TabIndex"), Integer)
        Me.L_ErrImpulsLaenge.Text = resources.GetString("L_ErrImpulsLaenge.Text")
        Me.L_ErrImpulsLaenge.TextAlign = CType(resources.GetObject("L_ErrImpulsLaenge.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrImpulsLaenge.Visible = CType(resources.GetObject("L_ErrImpulsLaenge.Visible"), Boolean)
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
        'L_ErrPolAbstand
        '
        Me.L_ErrPolAbstand.AccessibleDescription = CType(resources.GetObject("L_ErrPolAbstand.AccessibleDescription"), String)
        Me.L_ErrPolAbstand.AccessibleName = CType(resources.GetObject("L_ErrPolAbstand.AccessibleName"), String)
        Me.L_ErrPolAbstand.Anchor = CType(resources.GetObject("L_ErrPolAbstand.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ErrPolAbstand.AutoSize = CType(resources.GetObject("L_ErrPolAbstand.AutoSize"), Boolean)
        Me.L_ErrPolAbstand.Dock = CType(resources.GetObject("L_ErrPolAbstand.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ErrPolAbstand.Enabled = CType(resources.GetObject("L_ErrPolAbstand.Enabled"), Boolean)
        Me.L_ErrPolAbstand.Font = CType(resources.GetObject("L_ErrPolAbstand.Font"), System.Drawing.Font)
        Me.L_ErrPolAbstand.ForeColor = System.Drawing.Color.Red
        Me.L_ErrPolAbstand.Image = CType(resources.GetObject("L_ErrPolAbstand.Image"), System.Drawing.Image)
        Me.L_ErrPolAbstand.ImageAlign = CType(resources.GetObject("L_ErrPolAbstand.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrPolAbstand.ImageIndex = CType(resources.GetObject("L_ErrPolAbstand.ImageIndex"), Integer)
        Me.L_ErrPolAbstand.ImeMode = CType(resources.GetObject("L_ErrPolAbstand.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ErrPolAbstand.Location = CType(resources.GetObject("L_ErrPolAbstand.Location"), System.Drawing.Point)
        Me.L_ErrPolAbstand.Name = "L_ErrPolAbstand"
        Me.L_ErrPolAbstand.RightToLeft = CType(resources.GetObject("L_ErrPolAbstand.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ErrPolAbstand.Size = CType(resources.GetObject("L_ErrPolAbstand.Size"), System.Drawing.Size)
        Me.L_ErrPolAbstand.TabIndex = CType(resources.GetObject("L_ErrPolAbstand.TabIndex"), Integer)
        Me.L_ErrPolAbstand.Text = resources.GetString("L_ErrPolAbstand.Text")
        Me.L_ErrPolAbstand.TextAlign = CType(resources.GetObject("L_ErrPolAbstand.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrPolAbstand.Visible = CType(resources.GetObject("L_ErrPolAbstand.Visible"), Boolean)
        '
        'GB_MotTyp
        '
        Me.GB_MotTyp.AccessibleDescription = CType(resources.GetObject("GB_MotTyp.AccessibleDescription"), String)
        Me.GB_MotTyp.AccessibleName = CType(resources.GetObject("GB_MotTyp.AccessibleName"), String)
        Me.GB_MotTyp.Anchor = CType(resources.GetObject("GB_MotTyp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_MotTyp.BackgroundImage = CType(resources.GetObject("GB_MotTyp.BackgroundImage"), System.Drawing.Image)
        Me.GB_MotTyp.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_NormalMot, Me.RB_LinMot})
        Me.GB_MotTyp.Dock = CType(resources.GetObject("GB_MotTyp.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_MotTyp.Enabled = CType(resources.GetObject("GB_MotTyp.Enabled"), Boolean)
        Me.GB_MotTyp.Font = CType(resources.GetObject("GB_MotTyp.Font"), System.Drawing.Font)
        Me.GB_MotTyp.ImeMode = CType(resources.GetObject("GB_MotTyp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_MotTyp.Location = CType(resources.GetObject("GB_MotTyp.Location"), System.Drawing.Point)
        Me.GB_MotTyp.Name = "GB_MotTyp"
        Me.GB_MotTyp.RightToLeft = CType(resources.GetObject("GB_MotTyp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_MotTyp.Size = CType(resources.GetObject("GB_MotTyp.Size"), System.Drawing.Size)
        Me.GB_MotTyp.TabIndex = CType(resources.GetObject("GB_MotTyp.TabIndex"), Integer)
        Me.GB_MotTyp.TabStop = False
        Me.GB_MotTyp.Text = resources.GetString("GB_MotTyp.Text")
        Me.GB_MotTyp.Visible = CType(resources.GetObject("GB_MotTyp.Visible"), Boolean)
        '
        'RB_NormalMot
        '
        Me.RB_NormalMot.AccessibleDescription = CType(resources.GetObject("RB_NormalMot.AccessibleDescription"), String)
        Me.RB_NormalMot.AccessibleName = CType(resources.GetObject("RB_NormalMot.AccessibleName"), String)
        Me.RB_NormalMot.Anchor = CType(resources.GetObject("RB_NormalMot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_NormalMot.Appearance = CType(resources.GetObject("RB_NormalMot.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_NormalMot.BackgroundImage = CType(resources.GetObject("RB_NormalMot.BackgroundImage"), System.Drawing.Image)
        Me.RB_NormalMot.CheckAlign = CType(resources.GetObject("RB_NormalMot.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_NormalMot.Dock = CType(resources.GetObject("RB_NormalMot.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_NormalMot.Enabled = CType(resources.GetObject("RB_NormalMot.Enabled"), Boolean)
        Me.RB_NormalMot.FlatStyle = CType(resources.GetObject("RB_NormalMot.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_NormalMot.Font = CType(resources.GetObject("RB_NormalMot.Font"), System.Drawing.Font)
        Me.RB_NormalMot.Image = CType(resources.GetObject("RB_NormalMot.Image"), System.Drawing.Image)
        Me.RB_NormalMot.ImageAlign = CType(resources.GetObject("RB_NormalMot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_NormalMot.ImageIndex = CType(resources.GetObject("RB_NormalMot.ImageIndex"), Integer)
        Me.RB_NormalMot.ImeMode = CType(resources.GetObject("RB_NormalMot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_NormalMot.Location = CType(resources.GetObject("RB_NormalMot.Location"), System.Drawing.Point)
        Me.RB_NormalMot.Name = "RB_NormalMot"
        Me.RB_NormalMot.RightToLeft = CType(resources.GetObject("RB_NormalMot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_NormalMot.Size = CType(resources.GetObject("RB_NormalMot.Size"), System.Drawing.Size)
        Me.RB_NormalMot.TabIndex = CType(resources.GetObject("RB_NormalMot.TabIndex"), Integer)
        Me.RB_NormalMot.Text = resources.GetString("RB_NormalMot.Text")
        Me.RB_NormalMot.TextAlign = CType(resources.GetObject("RB_NormalMot.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_NormalMot.Visible = CType(resources.GetObject("RB_NormalMot.Visible"), Boolean)
        '
        'RB_LinMot
        '
        Me.RB_LinMot.AccessibleDescription = CType(resources.GetObject("RB_LinMot.AccessibleDescription"), String)
        Me.RB_LinMot.AccessibleName = CType(resources.GetObject("RB_LinMot.AccessibleName"), String)
        Me.RB_LinMot.Anchor = CType(resources.GetObject("RB_LinMot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_LinMot.Appearance = CType(resources.GetObject("RB_LinMot.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_LinMot.BackgroundImage = CType(resources.GetObject("RB_LinMot.BackgroundImage"), System.Drawing.Image)
        Me.RB_LinMot.CheckAlign = CType(resources.GetObject("RB_LinMot.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_LinMot.Dock = CType(resources.GetObject("RB_LinMot.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_LinMot.Enabled = CType(resources.GetObject("RB_LinMot.Enabled"), Boolean)
        Me.RB_LinMot.FlatStyle = CType(resources.GetObject("RB_LinMot.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_LinMot.Font = CType(resources.GetObject("RB_LinMot.Font"), System.Drawing.Font)
        Me.RB_LinMot.Image = CType(resources.GetObject("RB_LinMot.Image"), System.Drawing.Image)
        Me.RB_LinMot.ImageAlign = CType(resources.GetObject("RB_LinMot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_LinMot.ImageIndex = CType(resources.GetObject("RB_LinMot.ImageIndex"), Integer)
        Me.RB_LinMot.ImeMode = CType(resources.GetObject("RB_LinMot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_LinMot.Location = CType(resources.GetObject("RB_LinMot.Location"), System.Drawing.Point)
        Me.RB_LinMot.Name = "RB_LinMot"
        Me.RB_LinMot.RightToLeft = CType(resources.GetObject("RB_LinMot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_LinMot.Size = CType(resources.GetObject("RB_LinMot.Size"), System.Drawing.Size)
        Me.RB_LinMot.TabIndex = CType(resources.GetObject("RB_LinMot.TabIndex"), Integer)
        Me.RB_LinMot.Text = resources.GetString("RB_LinMot.Text")
        Me.RB_LinMot.TextAlign = CType(resources.GetObject("RB_LinMot.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_LinMot.Visible = CType(resources.GetObject("RB_LinMot.Visible"), Boolean)
        '
        'GB_Impulse
        '
        Me.GB_Impulse.AccessibleDescription = CType(resources.GetObject("GB_Impulse.AccessibleDescription"), String)
        Me.GB_Impulse.AccessibleName = CType(resources.GetObject("GB_Impulse.AccessibleName"), String)
        Me.GB_Impulse.Anchor = CType(resources.GetObject("GB_Impulse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Impulse.BackgroundImage = CType(resources.GetObject("GB_Impulse.BackgroundImage"), System.Drawing.Image)
        Me.GB_Impulse.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Impulse})
        Me.GB_Impulse.Dock = CType(resources.GetObject("GB_Impulse.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Impulse.Enabled = CType(resources.GetObject("GB_Impulse.Enabled"), Boolean)
        Me.GB_Impulse.Font = CType(resources.GetObject("GB_Impulse.Font"), System.Drawing.Font)
        Me.GB_Impulse.ImeMode = CType(resources.GetObject("GB_Impulse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Impulse.Location = CType(resources.GetObject("GB_Impulse.Location"), System.Drawing.Point)
        Me.GB_Impulse.Name = "GB_Impulse"
        Me.GB_Impulse.RightToLeft = CType(resources.GetObject("GB_Impulse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Impulse.Size = CType(resources.GetObject("GB_Impulse.Size"), System.Drawing.Size)
        Me.GB_Impulse.TabIndex = CType(resources.GetObject("GB_Impulse.TabIndex"), Integer)
        Me.GB_Impulse.TabStop = False
        Me.GB_Impulse.Text = resources.GetString("GB_Impulse.Text")
        Me.GB_Impulse.Visible = CType(resources.GetObject("GB_Impulse.Visible"), Boolean)
        '
        'CB_Ueberwachung
        '
        Me.CB_Ueberwachung.AccessibleDescription = CType(resources.GetObject("CB_Ueberwachung.AccessibleDescription"), String)
        Me.CB_Ueberwachung.AccessibleName = CType(resources.GetObject("CB_Ueberwachung.AccessibleName"), String)
        Me.CB_Ueberwachung.Anchor = CType(resources.GetObject("CB_Ueberwachung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Ueberwachung.Appearance = CType(resources.GetObject("CB_Ueberwachung.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Ueberwachung.BackgroundImage = CType(resources.GetObject("CB_Ueberwachung.BackgroundImage"), System.Drawing.Image)
        Me.CB_Ueberwachung.CheckAlign = CType(resources.GetObject("CB_Ueberwachung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Ueberwachung.Dock = CType(resources.GetObject("CB_Ueberwachung.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Ueberwachung.Enabled = CType(resources.GetObject("CB_Ueberwachung.Enabled"), Boolean)
        Me.CB_Ueberwachung.FlatStyle = CType(resources.GetObject("CB_Ueberwachung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Ueberwachung.Font = CType(resources.GetObject("CB_Ueberwachung.Font"), System.Drawing.Font)
        Me.CB_Ueberwachung.Image = CType(resources.GetObject("CB_Ueberwachung.Image"), System.Drawing.Image)
        Me.CB_Ueberwachung.ImageAlign = CType(resources.GetObject("CB_Ueberwachung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Ueberwachung.ImageIndex = CType(resources.GetObject("CB_Ueberwachung.ImageIndex"), Integer)
        Me.CB_Ueberwachung.ImeMode = CType(resources.GetObject("CB_Ueberwachung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Ueberwachung.Location = CType(resources.GetObject("CB_Ueberwachung.Location"), System.Drawing.Point)
        Me.CB_Ueberwachung.Name = "CB_Ueberwachung"
        Me.CB_Ueberwachung.RightToLeft = CType(resources.GetObject("CB_Ueberwachung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Ueberwachung.Size = CType(resources.GetObject("CB_Ueberwachung.Size"), System.Drawing.Size)
        Me.CB_Ueberwachung.TabIndex = CType(resources.GetObject("CB_Ueberwachung.TabIndex"), Integer)
        Me.CB_Ueberwachung.Text = resources.GetString("CB_Ueberwachung.Text")
        Me.CB_Ueberwachung.TextAlign = CType(resources.GetObject("CB_Ueberwachung.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Ueberwachung.Visible = CType(resources.GetObject("CB_Ueberwachung.Visible"), Boolean)
        '
        'GB_Einstellungen
        '
        Me.GB_Einstellungen.AccessibleDescription = CType(resources.GetObject("GB_Einstellungen.AccessibleDescription"), String)
        Me.GB_Einstellungen.AccessibleName = CType(resources.GetObject("GB_Einstellungen.AccessibleName"), String)
        Me.GB_Einstellungen.Anchor = CType(resources.GetObject("GB_Einstellungen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Einstellungen.BackgroundImage = CType(resources.GetObject("GB_Einstellungen.BackgroundImage"), System.Drawing.Image)
        Me.GB_Einstellungen.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Ueberwachung})
        Me.GB_Einstellungen.Dock = CType(resources.GetObject("GB_Einstellungen.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Einstellungen.Enabled = CType(resources.GetObject("GB_Einstellungen.Enabled"), Boolean)
        Me.GB_Einstellungen.Font = CType(resources.GetObject("GB_Einstellungen.Font"), System.Drawing.Font)
        Me.GB_Einstellungen.ImeMode = CType(resources.GetObject("GB_Einstellungen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Einstellungen.Location = CType(resources.GetObject("GB_Einstellungen.Location"), System.Drawing.Point)
        Me.GB_Einstellungen.Name = "GB_Einstellungen"
        Me.GB_Einstellungen.RightToLeft = CType(resources.GetObject("GB_Einstellungen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Einstellungen.Size = CType(resources.GetObject("GB_Einstellungen.Size"), System.Drawing.Size)
        Me.GB_Einstellungen.TabIndex = CType(resources.GetObject("GB_Einstellungen.TabIndex"), Integer)
        Me.GB_Einstellungen.TabStop = False
        Me.GB_Einstellungen.Text = resources.GetString("GB_Einstellungen.Text")
        Me.GB_Einstellungen.Visible = CType(resources.GetObject("GB_Einstellungen.Visible"), Boolean)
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
        'ParamMotSinEncoder
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Einstellungen, Me.GB_Impulse, Me.GB_MotTyp, Me.GB_LinMotKomEinstellung})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamMotSinEncoder"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_LinMotKomEinstellung.ResumeLayout(False)
        Me.GB_MotTyp.ResumeLayout(False)
        Me.GB_Impulse.ResumeLayout(False)
        Me.GB_Einstellungen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
