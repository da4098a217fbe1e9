Partial Public Class ParamLimitationRamps
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang der Basisklasse und bereinigt die Komponentenliste.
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

    Friend WithEvents LB_Rampe_plus As System.Windows.Forms.Label
    Friend WithEvents TB_Rampe_plus As System.Windows.Forms.TrackBar
    Friend WithEvents CB_Rampe_plus As System.Windows.Forms.ComboBox
    Friend WithEvents LB_Rampe_minus As System.Windows.Forms.Label
    Friend WithEvents TB_Rampe_minus As System.Windows.Forms.TrackBar
    Friend WithEvents CB_Rampe_minus As System.Windows.Forms.ComboBox
    Friend WithEvents LB_Schnellstop As System.Windows.Forms.Label
    Friend WithEvents TB_Schnellstop As System.Windows.Forms.TrackBar
    Friend WithEvents CB_Rampe_Schnellstop As System.Windows.Forms.ComboBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Ramps As System.Windows.Forms.GroupBox
    Friend WithEvents GB_SpeicherortRampen As System.Windows.Forms.GroupBox
    Friend WithEvents L_RampePl As System.Windows.Forms.Label
    Friend WithEvents L_SchRampe As System.Windows.Forms.Label
    Friend WithEvents L_RampeMn As System.Windows.Forms.Label
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamLimitationRamps))
        Me.LB_Rampe_plus = New System.Windows.Forms.Label
        Me.TB_Rampe_plus = New System.Windows.Forms.TrackBar
        Me.CB_Rampe_plus = New System.Windows.Forms.ComboBox
        Me.LB_Rampe_minus = New System.Windows.Forms.Label
        Me.TB_Rampe_minus = New System.Windows.Forms.TrackBar
        Me.CB_Rampe_minus = New System.Windows.Forms.ComboBox
        Me.LB_Schnellstop = New System.Windows.Forms.Label
        Me.TB_Schnellstop = New System.Windows.Forms.TrackBar
        Me.CB_Rampe_Schnellstop = New System.Windows.Forms.ComboBox
        Me.L_RampePl = New System.Windows.Forms.Label
        Me.L_SchRampe = New System.Windows.Forms.Label
        Me.L_RampeMn = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Ramps = New System.Windows.Forms.GroupBox
        Me.GB_SpeicherortRampen = New System.Windows.Forms.GroupBox
        CType(Me.TB_Rampe_plus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Rampe_minus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Schnellstop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Ramps.SuspendLayout()
        Me.GB_SpeicherortRampen.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_Rampe_plus
        '
        Me.LB_Rampe_plus.AccessibleDescription = CType(resources.GetObject("LB_Rampe_plus.AccessibleDescription"), String)
        Me.LB_Rampe_plus.AccessibleName = CType(resources.GetObject("LB_Rampe_plus.AccessibleName"), String)
        Me.LB_Rampe_plus.Anchor = CType(resources.GetObject("LB_Rampe_plus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Rampe_plus.AutoSize = CType(resources.GetObject("LB_Rampe_plus.AutoSize"), Boolean)
        Me.LB_Rampe_plus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Rampe_plus.Dock = CType(resources.GetObject("LB_Rampe_plus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Rampe_plus.Enabled = CType(resources.GetObject("LB_Rampe_plus.Enabled"), Boolean)
        Me.LB_Rampe_plus.Font = CType(resources.GetObject("LB_Rampe_plus.Font"), System.Drawing.Font)
        Me.LB_Rampe_plus.Image = CType(resources.GetObject("LB_Rampe_plus.Image"), System.Drawing.Image)
        Me.LB_Rampe_plus.ImageAlign = CType(resources.GetObject("LB_Rampe_plus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_plus.ImageIndex = CType(resources.GetObject("LB_Rampe_plus.ImageIndex"), Integer)
        Me.LB_Rampe_plus.ImeMode = CType(resources.GetObject("LB_Rampe_plus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Rampe_plus.Location = CType(resources.GetObject("LB_Rampe_plus.Location"), System.Drawing.Point)
        Me.LB_Rampe_plus.Name = "LB_Rampe_plus"
        Me.LB_Rampe_plus.RightToLeft = CType(resources.GetObject("LB_Rampe_plus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Rampe_plus.Size = CType(resources.GetObject("LB_Rampe_plus.Size"), System.Drawing.Size)
        Me.LB_Rampe_plus.TabIndex = CType(resources.GetObject("LB_Rampe_plus.TabIndex"), Integer)
        Me.LB_Rampe_plus.Text = resources.GetString("LB_Rampe_plus.Text")
        Me.LB_Rampe_plus.TextAlign = CType(resources.GetObject("LB_Rampe_plus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_plus.Visible = CType(resources.GetObject("LB_Rampe_plus.Visible"), Boolean)
        '
        'TB_Rampe_plus
        '
        Me.TB_Rampe_plus.AccessibleDescription = CType(resources.GetObject("TB_Rampe_plus.AccessibleDescription"), String)
        Me.TB_Rampe_plus.AccessibleName = CType(resources.GetObject("TB_Rampe_plus.AccessibleName"), String)
        Me.TB_Rampe_plus.Anchor = CType(resources.GetObject("TB_Rampe_plus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Rampe_plus.BackgroundImage = CType(resources.GetObject("TB_Rampe_plus.BackgroundImage"), System.Drawing.Image)
        Me.TB_Rampe_plus.Dock = CType(resources.GetObject("TB_Rampe_plus.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Rampe_plus.Enabled = CType(resources.GetObject("TB_Rampe_plus.Enabled"), Boolean)
        Me.TB_Rampe_plus.Font = CType(resources.GetObject("TB_Rampe_plus.Font"), System.Drawing.Font)
        Me.TB_Rampe_plus.ImeMode = CType(resources.GetObject("TB_Rampe_plus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Rampe_plus.Location = CType(resources.GetObject("TB_Rampe_plus.Location"), System.Drawing.Point)
        Me.TB_Rampe_plus.Maximum = 65535
        Me.TB_Rampe_plus.Name = "TB_Rampe_plus"
        Me.TB_Rampe_plus.Orientation = CType(resources.GetObject("TB_Rampe_plus.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Rampe_plus.RightToLeft = CType(resources.GetObject("TB_Rampe_plus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Rampe_plus.Size = CType(resources.GetObject("TB_Rampe_plus.Size"), System.Drawing.Size)
        Me.TB_Rampe_plus.SmallChange = 64
        Me.TB_Rampe_plus.TabIndex = CType(resources.GetObject("TB_Rampe_plus.TabIndex"), Integer)
        Me.TB_Rampe_plus.Text = resources.GetString("TB_Rampe_plus.Text")
        Me.TB_Rampe_plus.TickFrequency = 2048
        Me.TB_Rampe_plus.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Rampe_plus.Visible = CType(resources.GetObject("TB_Rampe_plus.Visible"), Boolean)
        '
        'CB_Rampe_plus
        '
        Me.CB_Rampe_plus.AccessibleDescription = CType(resources.GetObject("CB_Rampe_plus.AccessibleDescription"), String)
        Me.CB_Rampe_plus.AccessibleName = CType(resources.GetObject("CB_Rampe_plus.AccessibleName"), String)
        Me.CB_Rampe_plus.Anchor = CType(resources.GetObject("CB_Rampe_plus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Rampe_plus.BackgroundImage = CType(resources.GetObject("CB_Rampe_plus.BackgroundImage"), System.Drawing.Image)
        Me.CB_Rampe_plus.Dock = CType(resources.GetObject("CB_Rampe_plus.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Rampe_plus.Enabled = CType(resources.GetObject("CB_Rampe_plus.Enabled"), Boolean)
        Me.CB_Rampe_plus.Font = CType(resources.GetObject("CB_Rampe_plus.Font"), System.Drawing.Font)
        Me.CB_Rampe_plus.ImeMode = CType(resources.GetObject("CB_Rampe_plus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Rampe_plus.IntegralHeight = CType(resources.GetObject("CB_Rampe_plus.IntegralHeight"), Boolean)
        Me.CB_Rampe_plus.ItemHeight = CType(resources.GetObject("CB_Rampe_plus.ItemHeight"), Integer)
        Me.CB_Rampe_plus.Items.AddRange(New Object() {resources.GetString("CB_Rampe_plus.Items.Items"), resources.GetString("CB_Rampe_plus.Items.Items1"), resources.GetString("CB_Rampe_plus.Items.Items2"), resources.GetString("CB_Rampe_plus.Items.Items3"), resources.GetString("CB_Rampe_plus.Items.Items4"), resources.GetString("CB_Rampe_plus.Items.Items5"), resources.GetString("CB_Rampe_plus.Items.Items6"), resources.GetString("CB_Rampe_plus.Items.Items7")})
        Me.CB_Rampe_plus.Location = CType(resources.GetObject("CB_Rampe_plus.Location"), System.Drawing.Point)
        Me.CB_Rampe_plus.MaxDropDownItems = CType(resources.GetObject("CB_Rampe_plus.MaxDropDownItems"), Integer)
        Me.CB_Rampe_plus.MaxLength = CType(resources.GetObject("CB_Rampe_plus.MaxLength"), Integer)
        Me.CB_Rampe_plus.Name = "CB_Rampe_plus"
        Me.CB_Rampe_plus.RightToLeft = CType(resources.GetObject("CB_Rampe_plus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Rampe_plus.Size = CType(resources.GetObject("CB_Rampe_plus.Size"), System.Drawing.Size)
        Me.CB_Rampe_plus.TabIndex = CType(resources.GetObject("CB_Rampe_plus.TabIndex"), Integer)
        Me.CB_Rampe_plus.Text = resources.GetString("CB_Rampe_plus.Text")
        Me.CB_Rampe_plus.Visible = CType(resources.GetObject("CB_Rampe_plus.Visible"), Boolean)
        '
        'LB_Rampe_minus
        '
        Me.LB_Rampe_minus.AccessibleDescription = CType(resources.GetObject("LB_Rampe_minus.AccessibleDescription"), String)
        Me.LB_Rampe_minus.AccessibleName = CType(resources.GetObject("LB_Rampe_minus.AccessibleName"), String)
        Me.LB_Rampe_minus.Anchor = CType(resources.GetObject("LB_Rampe_minus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Rampe_minus.AutoSize = CType(resources.GetObject("LB_Rampe_minus.AutoSize"), Boolean)
        Me.LB_Rampe_minus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Rampe_minus.Dock = CType(resources.GetObject("LB_Rampe_minus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Rampe_minus.Enabled = CType(resources.GetObject("LB_Rampe_minus.Enabled"), Boolean)
        Me.LB_Rampe_minus.Font = CType(resources.GetObject("LB_Rampe_minus.Font"), System.Drawing.Font)
        Me.LB_Rampe_minus.Image = CType(resources.GetObject("LB_Rampe_minus.Image"), System.Drawing.Image)
        Me.LB_Rampe_minus.ImageAlign = CType(resources.GetObject("LB_Rampe_minus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_minus.ImageIndex = CType(resources.GetObject("LB_Rampe_minus.ImageIndex"), Integer)
        Me.LB_Rampe_minus.ImeMode = CType(resources.GetObject("LB_Rampe_minus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Rampe_minus.Location = CType(resources.GetObject("LB_Rampe_minus.Location"), System.Drawing.Point)
        Me.LB_Rampe_minus.Name = "LB_Rampe_minus"
        Me.LB_Rampe_minus.RightToLeft = CType(resources.GetObject("LB_Rampe_minus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Rampe_minus.Size = CType(resources.GetObject("LB_Rampe_minus.Size"), System.Drawing.Size)
        Me.LB_Rampe_minus.TabIndex = CType(resources.GetObject("LB_Rampe_minus.TabIndex"), Integer)
        Me.LB_Rampe_minus.Text = resources.GetString("LB_Rampe_minus.Text")
        Me.LB_Rampe_minus.TextAlign = CType(resources.GetObject("LB_Rampe_minus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Rampe_minus.Visible = CType(resources.GetObject("LB_Rampe_minus.Visible"), Boolean)
        '
        'TB_Rampe_minus
        '
        Me.TB_Rampe_minus.AccessibleDescription = CType(resources.GetObject("TB_Rampe_minus.AccessibleDescription"), String)
        Me.TB_Rampe_minus.AccessibleName = CType(resources.GetObject("TB_Rampe_minus.AccessibleName"), String)
        Me.TB_Rampe_minus.Anchor = CType(resources.GetObject("TB_Rampe_minus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Rampe_minus.BackgroundImage = CType(resources.GetObject("TB_Rampe_minus.BackgroundImage"), System.Drawing.Image)
        Me.TB_Rampe_minus.Dock = CType(resources.GetObject("TB_Rampe_minus.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Rampe_minus.Enabled = CType(resources.GetObject("TB_Rampe_minus.Enabled"), Boolean)
        Me.TB_Rampe_minus.Font = CType(resources.GetObject("TB_Rampe_minus.Font"), System.Drawing.Font)
        Me.TB_Rampe_minus.ImeMode = CType(resources.GetObject("TB_Rampe_minus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Rampe_minus.Location = CType(resources.GetObject("TB_Rampe_minus.Location"), System.Drawing.Point)
        Me.TB_Rampe_minus.Maximum = 65535
        Me.TB_Rampe_minus.Name = "TB_Rampe_minus"
        Me.TB_Rampe_minus.Orientation = CType(resources.GetObject("TB_Rampe_minus.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Rampe_minus.RightToLeft = CType(resources.GetObject("TB_Rampe_minus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Rampe_minus.Size = CType(resources.GetObject("TB_Rampe_minus.Size"), System.Drawing.Size)
        Me.TB_Rampe_minus.SmallChange = 64
        Me.TB_Rampe_minus.TabIndex = CType(resources.GetObject("TB_Rampe_minus.TabIndex"), Integer)
        Me.TB_Rampe_minus.Text = resources.GetString("TB_Rampe_minus.Text")
        Me.TB_Rampe_minus.TickFrequency = 2048
        Me.TB_Rampe_minus.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Rampe_minus.Visible = CType(resources.GetObject("TB_Rampe_minus.Visible"), Boolean)
        '
        'CB_Rampe_minus
        '
        Me.CB_Rampe_minus.AccessibleDescription = CType(resources.GetObject("CB_Rampe_minus.AccessibleDescription"), String)
        Me.CB_Rampe_minus.AccessibleName = CType(resources.GetObject("CB_Rampe_minus.AccessibleName"), String)
        Me.CB_Rampe_minus.Anchor = CType(resources.GetObject("CB_Rampe_minus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Rampe_minus.BackgroundImage = CType(resources.GetObject("CB_Rampe_minus.BackgroundImage"), System.Drawing.Image)
        Me.CB_Rampe_minus.Dock = CType(resources.GetObject("CB_Rampe_minus.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Rampe_minus.Enabled = CType(resources.GetObject("CB_Rampe_minus.Enabled"), Boolean)
        Me.CB_Rampe_minus.Font = CType(resources.GetObject("CB_Rampe_minus.Font"), System.Drawing.Font)
        Me.CB_Rampe_minus.ImeMode = CType(resources.GetObject("CB_Rampe_minus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Rampe_minus.IntegralHeight = CType(resources.GetObject("CB_Rampe_minus.IntegralHeight"), Boolean)
        Me.CB_Rampe_minus.ItemHeight = CType(resources.GetObject("CB_Rampe_minus.ItemHeight"), Integer)
        Me.CB_Rampe_minus.Items.AddRange(New Object() {resources.GetString("CB_Rampe_minus.Items.Items"), resources.GetString("CB_Rampe_minus.Items.Items1"), resources.GetString("CB_Rampe_minus.Items.Items2"), resources.GetString("CB_Rampe_minus.Items.Items3"), resources.GetString("CB_Rampe_minus.Items.Items4"), resources.GetString("CB_Rampe_minus.Items.Items5"), resources.GetString("CB_Rampe_minus.Items.Items6"), resources.GetString("CB_Rampe_minus.Items.Items7")})
        Me.CB_Rampe_minus.Location = CType(resources.GetObject("CB_Rampe_minus.Location"), System.Drawing.Point)
        Me.CB_Rampe_minus.MaxDropDownItems = CType(resources.GetObject("CB_Rampe_minus.MaxDropDownItems"), Integer)
        Me.CB_Rampe_minus.MaxLength = CType(resources.GetObject("CB_Rampe_minus.MaxLength"), Integer)
        Me.CB_Rampe_minus.Name = "CB_Rampe_minus"
        Me.CB_Rampe_minus.RightToLeft = CType(resources.GetObject("CB_Rampe_minus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Rampe_minus.Size = CType(resources.GetObject("CB_Rampe_minus.Size"), System.Drawing.Size)
        Me.CB_Rampe_minus.TabIndex = CType(resources.GetObject("CB_Rampe_minus.TabIndex"), Integer)
        Me.CB_Rampe_minus.Text = resources.GetString("CB_Rampe_minus.Text")
        Me.CB_Rampe_minus.Visible = CType(resources.GetObject("CB_Rampe_minus.Visible"), Boolean)
        '
        'LB_Schnellstop
        '
        Me.LB_Schnellstop.AccessibleDescription = CType(resources.GetObject("LB_Schnellstop.AccessibleDescription"), String)
        Me.LB_Schnellstop.AccessibleName = CType(resources.GetObject("LB_Schnellstop.AccessibleName"), String)
        Me.LB_Schnellstop.Anchor = CType(resources.GetObject("LB_Schnellstop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Schnellstop.AutoSize = CType(resources.GetObject("LB_Schnellstop.AutoSize"), Boolean)
        Me.LB_Schnellstop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Schnellstop.Dock = CType(resources.GetObject("LB_Schnellstop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Schnellstop.Enabled = CType(resources.GetObject("LB_Schnellstop.Enabled"), Boolean)
        Me.LB_Schnellstop.Font = CType(resources.GetObject("LB_Schnellstop.Font"), System.Drawing.Font)
        Me.LB_Schnellstop.Image = CType(resources.GetObject("LB_Schnellstop.Image"), System.Drawing.Image)
        Me.LB_Schnellstop.ImageAlign = CType(resources.GetObject("LB_Schnellstop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Schnellstop.ImageIndex = CType(resources.GetObject("LB_Schnellstop.ImageIndex"), Integer)
        Me.LB_Schnellstop.ImeMode = CType(resources.GetObject("LB_Schnellstop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Schnellstop.Location = CType(resources.GetObject("LB_Schnellstop.Location"), System.Drawing.Point)
        Me.LB_Schnellstop.Name = "LB_Schnellstop"
        Me.LB_Schnellstop.RightToLeft = CType(resources.GetObject("LB_Schnellstop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Schnellstop.Size = CType(resources.GetObject("LB_Schnellstop.Size"), System.Drawing.Size)
        Me.LB_Schnellstop.TabIndex = CType(resources.GetObject("LB_Schnellstop.TabIndex"), Integer)
        Me.LB_Schnellstop.Text = resources.GetString("LB_Schnellstop.Text")
        Me.LB_Schnellstop.TextAlign = CType(resources.GetObject("LB_Schnellstop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Schnellstop.Visible = CType(resources.GetObject("LB_Schnellstop.Visible"), Boolean)
        '
        'TB_Schnellstop
        '
        Me.TB_Schnellstop.AccessibleDescription = CType(resources.GetObject("TB_Schnellstop.AccessibleDescription"), String)
        Me.TB_Schnellstop.AccessibleName = CType(resources.GetObject("TB_Schnellstop.AccessibleName"), String)
        Me.TB_Schnellstop.Anchor = CType(resources.GetObject("TB_Schnellstop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Schnellstop.BackgroundImage = CType(resources.GetObject("TB_Schnellstop.BackgroundImage"), System.Drawing.Image)
        Me.TB_Schnellstop.Dock = CType(resources.GetObject("TB_Schnellstop.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Schnellstop.Enabled = CType(resources.GetObject("TB_Schnellstop.Enabled"), Boolean)
        Me.TB_Schnellstop.Font = CType(resources.GetObject("TB_Schnellstop.Font"), System.Drawing.Font)
        Me.TB_Schnellstop.ImeMode = CType(resources.GetObject("TB_Schnellstop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Schnellstop.Location = CType(resources.GetObject("TB_Schnellstop.Location"), System.Drawing.Point)
        Me.TB_Schnellstop.Maximum = 65535
        Me.TB_Schnellstop.Name = "TB_Schnellstop"
        Me.TB_Schnellstop.Orientation = CType(resources.GetObject("TB_Schnellstop.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Schnellstop.RightToLeft = CType(resources.GetObject("TB_Schnellstop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Schnellstop.Size = CType(resources.GetObject("TB_Schnellstop.Size"), System.Drawing.Size)
        Me.TB_Schnellstop.SmallChange = 256
        Me.TB_Schnellstop.TabIndex = CType(resources.GetObject("TB_Schnellstop.TabIndex"), Integer)
        Me.TB_Schnellstop.Text = resources.GetString("TB_Schnellstop.Text")
        Me.TB_Schnellstop.TickFrequency = 2048
        Me.TB_Schnellstop.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Schnellstop.Visible = CType(resources.GetObject("TB_Schnellstop.Visible"), Boolean)
        '
        'CB_Rampe_Schnellstop
        '
        Me.CB_Rampe_Schnellstop.AccessibleDescription = CType(resources.GetObject("CB_Rampe_Schnellstop.AccessibleDescription"), String)
        Me.CB_Rampe_Schnellstop.AccessibleName = CType(resources.GetObject("CB_Rampe_Schnellstop.AccessibleName"), String)
        Me.CB_Rampe_Schnellstop.Anchor = CType(resources.GetObject("CB_Rampe_Schnellstop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Rampe_Schnellstop.BackgroundImage = CType(resources.GetObject("CB_Rampe_Schnellstop.BackgroundImage"), System.Drawing.Image)
        Me.CB_Rampe_Schnellstop.Dock = CType(resources.GetObject("CB_Rampe_Schnellstop.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Rampe_Schnellstop.Enabled = CType(resources.GetObject("CB_Rampe_Schnellstop.Enabled"), Boolean)
        Me.CB_Rampe_Schnellstop.Font = CType(resources.GetObject("CB_Rampe_Schnellstop.Font"), System.Drawing.Font)
        Me.CB_Rampe_Schnellstop.ImeMode = CType(resources.GetObject("CB_Rampe_Schnellstop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Rampe_Schnellstop.IntegralHeight = CType(resources.GetObject("CB_Rampe_Schnellstop.IntegralHeight"), Boolean)
        Me.CB_Rampe_Schnellstop.ItemHeight = CType(resources.GetObject("CB_Rampe_Schnellstop.ItemHeight"), Integer)
        Me.CB_Rampe_Schnellstop.Items.AddRange(New Object() {resources.GetString("CB_Rampe_Schnellstop.Items.Items"), resources.GetString("CB_Rampe_Schnellstop.Items.Items1"), resources.GetString("CB_Rampe_Schnellstop.Items.Items2"), resources.GetString("CB_Rampe_Schnellstop.Items.Items3"), resources.GetString("CB_Rampe_Schnellstop.Items.Items4"), resources.GetString("CB_Rampe_Schnellstop.Items.Items5"), resources.GetString("CB_Rampe_Schnellstop.Items.Items6"), resources.GetString("CB_Rampe_Schnellstop.Items.Items7")})
        Me.CB_Rampe_Schnellstop.Location = CType(resources.GetObject("CB_Rampe_Schnellstop.Location"), System.Drawing.Point)
        Me.CB_Rampe_Schnellstop.MaxDropDownItems = CType(resources.GetObject("CB_Rampe_Schnellstop.MaxDropDownItems"), Integer)
        Me.CB_Rampe_Schnellstop.MaxLength = CType(resources.GetObject("CB_Rampe_Schnellstop.MaxLength"), Integer)
        Me.CB_Rampe_Schnellstop.Name = "CB_Rampe_Schnellstop"
        Me.CB_Rampe_Schnellstop.RightToLeft = CType(resources.GetObject("CB_Rampe_Schnellstop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Rampe_Schnellstop.Size = CType(resources.GetObject("CB_Rampe_Schnellstop.Size"), System.Drawing.Size)
        Me.CB_Rampe_Schnellstop.TabIndex = CType(resources.GetObject("CB_Rampe_Schnellstop.TabIndex"), Integer)
        Me.CB_Rampe_Schnellstop.Text = resources.GetString("CB_Rampe_Schnellstop.Text")
        Me.CB_Rampe_Schnellstop.Visible = CType(resources.GetObject("CB_Rampe_Schnellstop.Visible"), Boolean)
        '
        'L_RampePl
        '
        Me.L_RampePl.AccessibleDescription = CType(resources.GetObject("L_RampePl.AccessibleDescription"), String)
        Me.L_RampePl.AccessibleName = CType(resources.GetObject("L_RampePl.AccessibleName"), String)
        Me.L_RampePl.Anchor = CType(resources.GetObject("L_RampePl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_RampePl.AutoSize = CType(resources.GetObject("L_RampePl.AutoSize"), Boolean)
        Me.L_RampePl.Dock = CType(resources.GetObject("L_RampePl.Dock"), System.Windows.Forms.DockStyle)
        Me.L_RampePl.Enabled = CType(resources.GetObject("L_RampePl.Enabled"), Boolean)
        Me.L_RampePl.Font = CType(resources.GetObject("L_RampePl.Font"), System.Drawing.Font)
        Me.L_RampePl.Image = CType(resources.GetObject("L_RampePl.Image"), System.Drawing.Image)
        Me.L_RampePl.ImageAlign = CType(resources.GetObject("L_RampePl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_RampePl.ImageIndex = CType(resources.GetObject("L_RampePl.ImageIndex"), Integer)
        Me.L_RampePl.ImeMode = CType(resources.GetObject("L_RampePl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_RampePl.Location = CType(resources.GetObject("L_RampePl.Location"), System.Drawing.Point)
        Me.L_RampePl.Name = "L_RampePl"
        Me.L_RampePl.RightToLeft = CType(resources.GetObject("L_RampePl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_RampePl.Size = CType(resources.GetObject("L_RampePl.Size"), System.Drawing.Size)
        Me.L_RampePl.TabIndex = CType(resources.GetObject("L_RampePl.TabIndex"), Integer)
        Me.L_RampePl.Text = resources.GetString("L_RampePl.Text")
        Me.L_RampePl.TextAlign = CType(resources.GetObject("L_RampePl.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_RampePl.Visible = CType(resources.GetObject("L_RampePl.Visible"), Boolean)
        '
        'L_SchRampe
        '
        Me.L_SchRampe.AccessibleDescription = CType(resources.GetObject("L_SchRampe.AccessibleDescription"), String)
        Me.L_SchRampe.AccessibleName = CType(resources.GetObject("L_SchRampe.AccessibleName"), String)
        Me.L_SchRampe.Anchor = CType(resources.GetObject("L_SchRampe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SchRampe.AutoSize = CType(resources.GetObject("L_SchRampe.AutoSize"), Boolean)
        Me.L_SchRampe.Dock = CType(resources.GetObject("L_SchRampe.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SchRampe.Enabled = CType(resources.GetObject("L_SchRampe.Enabled"), Boolean)
        Me.L_SchRampe.Font = CType(resources.GetObject("L_SchRampe.Font"), System.Drawing.Font)
        Me.L_SchRampe.Image = CType(resources.GetObject("L_SchRampe.Image"), System.Drawing.Image)
        Me.L_SchRampe.ImageAlign = CType(resources.GetObject("L_SchRampe.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SchRampe.ImageIndex = CType(resources.GetObject("L_SchRampe.ImageIndex"), Integer)
        Me.L_SchRampe.ImeMode = CType(resources.GetObject("L_SchRampe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SchRampe.Location = CType(resources.GetObject("L_SchRampe.Location"), System.Drawing.Point)
        Me.L_SchRampe.Name = "L_SchRampe"
        Me.L_SchRampe.RightToLeft = CType(resources.GetObject("L_SchRampe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SchRampe.Size = CType(resources.GetObject("L_SchRampe.Size"), System.Drawing.Size)
        Me.L_SchRampe.TabIndex = CType(resources.GetObject("L_SchRampe.TabIndex"), Integer)
        Me.L_SchRampe.Text = resources.GetString("L_SchRampe.Text")
        Me.L_SchRampe.TextAlign = CType(resources.GetObject("L_SchRampe.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SchRampe.Visible = CType(resources.GetObject("L_SchRampe.Visible"), Boolean)
        '
        'L_RampeMn
        '
        Me.L_RampeMn.AccessibleDescription = CType(resources.GetObject("L_RampeMn.AccessibleDescription"), String)
        Me.L_RampeMn.AccessibleName = CType(resources.GetObject("L_RampeMn.AccessibleName"), String)
        Me.L_RampeMn.Anchor = CType(resources.GetObject("L_RampeMn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_RampeMn.AutoSize = CType(resources.GetObject("L_RampeMn.AutoSize"), Boolean)
        Me.L_RampeMn.Dock = CType(resources.GetObject("L_RampeMn.Dock"), System.Windows.Forms.DockStyle)
        Me.L_RampeMn.Enabled = CType(resources.GetObject("L_RampeMn.Enabled"), Boolean)
        Me.L_RampeMn.Font = CType(resources.GetObject("L_RampeMn.Font"), System.Drawing.Font)
        Me.L_RampeMn.Image = CType(resources.GetObject("L_RampeMn.Image"), System.Drawing.Image)
        Me.L_RampeMn.ImageAlign = CType(resources.GetObject("L_RampeMn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_RampeMn.ImageIndex = CType(resources.GetObject("L_RampeMn.ImageIndex"), Integer)
        Me.L_RampeMn.ImeMode = CType(resources.GetObject("L_RampeMn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_RampeMn.Location = CType(resources.GetObject("L_RampeMn.Location"), System.Drawing.Point)
        Me.L_RampeMn.Name = "L_RampeMn"
        Me.L_RampeMn.RightToLeft = CType(resources.GetObject("L_RampeMn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_RampeMn.Size = CType(resources.GetObject("L_RampeMn.Size"), System.Drawing.Size)
        Me.L_RampeMn.TabIndex = CType(resources.GetObject("L_RampeMn.TabIndex"), Integer)
        Me.L_RampeMn.Text = resources.GetString("L_RampeMn.Text")
        Me.L_RampeMn.TextAlign = CType(resources.GetObject("L_RampeMn.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_RampeMn.Visible = CType(resources.GetObject("L_RampeMn.Visible"), Boolean)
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
        'GB_Ramps
        '
        Me.GB_Ramps.AccessibleDescription = CType(resources.GetObject("GB_Ramps.AccessibleDescription"), String)
        Me.GB_Ramps.AccessibleName = CType(resources.GetObject("GB_Ramps.AccessibleName"), String)
        Me.GB_Ramps.Anchor = CType(resources.GetObject("GB_Ramps.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Ramps.BackgroundImage = CType(resources.GetObject("GB_Ramps.BackgroundImage"), System.Drawing.Image)
        Me.GB_Ramps.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_Schnellstop, Me.TB_Rampe_minus, Me.L_SchRampe, Me.TB_Rampe_plus, Me.L_RampeMn, Me.LB_Schnellstop, Me.L_RampePl, Me.LB_Rampe_plus, Me.LB_Rampe_minus})
        Me.GB_Ramps.Dock = CType(resources.GetObject("GB_Ramps.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Ramps.Enabled = CType(resources.GetObject("GB_Ramps.Enabled"), Boolean)
        Me.GB_Ramps.Font = CType(resources.GetObject("GB_Ramps.Font"), System.Drawing.Font)
        Me.GB_Ramps.ImeMode = CType(resources.GetObject("GB_Ramps.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Ramps.Location = CType(resources.GetObject("GB_Ramps.Location"), System.Drawing.Point)
        Me.GB_Ramps.Name = "GB_Ramps"
        Me.GB_Ramps.RightToLeft = CType(resources.GetObject("GB_Ramps.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Ramps.Size = CType(resources.GetObject("GB_Ramps.Size"), System.Drawing.Size)
        Me.GB_Ramps.TabIndex = CType(resources.GetObject("GB_Ramps.TabIndex"), Integer)
        Me.GB_Ramps.TabStop = False
        Me.GB_Ramps.Text = resources.GetString("GB_Ramps.Text")
        Me.GB_Ramps.Visible = CType(resources.GetObject("GB_Ramps.Visible"), Boolean)
        '
        'GB_SpeicherortRampen
        '
        Me.GB_SpeicherortRampen.AccessibleDescription = CType(resources.GetObject("GB_SpeicherortRampen.AccessibleDescription"), String)
        Me.GB_SpeicherortRampen.AccessibleName = CType(resources.GetObject("GB_SpeicherortRampen.AccessibleName"), String)
        Me.GB_SpeicherortRampen.Anchor = CType(resources.GetObject("GB_SpeicherortRampen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_SpeicherortRampen.BackgroundImage = CType(resources.GetObject("GB_SpeicherortRampen.BackgroundImage"), System.Drawing.Image)
        Me.GB_SpeicherortRampen.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Rampe_plus, Me.CB_Rampe_minus, Me.CB_Rampe_Schnellstop})
        Me.GB_SpeicherortRampen.Dock = CType(resources.GetObject("GB_SpeicherortRampen.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_SpeicherortRampen.Enabled = CType(resources.GetObject("GB_SpeicherortRampen.Enabled"), Boolean)
        Me.GB_SpeicherortRampen.Font = CType(resources.GetObject("GB_SpeicherortRampen.Font"), System.Drawing.Font)
        Me.GB_SpeicherortRampen.ImeMode = CType(resources.GetObject("GB_SpeicherortRampen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_SpeicherortRampen.Location = CType(resources.GetObject("GB_SpeicherortRampen.Location"), System.Drawing.Point)
        Me.GB_SpeicherortRampen.Name = "GB_SpeicherortRampen"
        Me.GB_SpeicherortRampen.RightToLeft = CType(resources.GetObject("GB_SpeicherortRampen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_SpeicherortRampen.Size = CType(resources.GetObject("GB_SpeicherortRampen.Size"), System.Drawing.Size)
        Me.GB_SpeicherortRampen.TabIndex = CType(resources.GetObject("GB_SpeicherortRampen.TabIndex"), Integer)
        Me.GB_SpeicherortRampen.TabStop = False
        Me.GB_SpeicherortRampen.Text = resources.GetString("GB_SpeicherortRampen.Text")
        Me.GB_SpeicherortRampen.Visible = CType(resources.GetObject("GB_SpeicherortRampen.Visible"), Boolean)
        '
        'ParamRampe
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_SpeicherortRampen, Me.GB_Ramps, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamRampe"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_Rampe_plus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Rampe_minus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Schnellstop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Ramps.ResumeLayout(False)
        Me.GB_SpeicherortRampen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
