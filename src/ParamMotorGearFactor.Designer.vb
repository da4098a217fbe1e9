Partial Class ParamMotorGearFactor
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_GearFactor As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_GearFactor As System.Windows.Forms.TextBox
    Friend WithEvents LB_FactorUnit As System.Windows.Forms.Label
    Friend WithEvents CB_Units As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GB_DistUnit As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorGearFactor))
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.GB_GearFactor = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_GearFactor = New System.Windows.Forms.TextBox()
        Me.LB_FactorUnit = New System.Windows.Forms.Label()
        Me.CB_Units = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GB_DistUnit = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GB_GearFactor.SuspendLayout()
        Me.GB_DistUnit.SuspendLayout()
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
        'GB_GearFactor
        '
        Me.GB_GearFactor.AccessibleDescription = CType(resources.GetObject("GB_GearFactor.AccessibleDescription"), String)
        Me.GB_GearFactor.AccessibleName = CType(resources.GetObject("GB_GearFactor.AccessibleName"), String)
        Me.GB_GearFactor.Anchor = CType(resources.GetObject("GB_GearFactor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_GearFactor.BackgroundImage = CType(resources.GetObject("GB_GearFactor.BackgroundImage"), System.Drawing.Image)
        Me.GB_GearFactor.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TB_GearFactor, Me.LB_FactorUnit})
        Me.GB_GearFactor.Dock = CType(resources.GetObject("GB_GearFactor.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_GearFactor.Enabled = CType(resources.GetObject("GB_GearFactor.Enabled"), Boolean)
        Me.GB_GearFactor.Font = CType(resources.GetObject("GB_GearFactor.Font"), System.Drawing.Font)
        Me.GB_GearFactor.ImeMode = CType(resources.GetObject("GB_GearFactor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_GearFactor.Location = CType(resources.GetObject("GB_GearFactor.Location"), System.Drawing.Point)
        Me.GB_GearFactor.Name = "GB_GearFactor"
        Me.GB_GearFactor.RightToLeft = CType(resources.GetObject("GB_GearFactor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_GearFactor.Size = CType(resources.GetObject("GB_GearFactor.Size"), System.Drawing.Size)
        Me.GB_GearFactor.TabIndex = CType(resources.GetObject("GB_GearFactor.TabIndex"), Integer)
        Me.GB_GearFactor.TabStop = False
        Me.GB_GearFactor.Text = resources.GetString("GB_GearFactor.Text")
        Me.GB_GearFactor.Visible = CType(resources.GetObject("GB_GearFactor.Visible"), Boolean)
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
        'TB_GearFactor
        '
        Me.TB_GearFactor.AccessibleDescription = CType(resources.GetObject("TB_GearFactor.AccessibleDescription"), String)
        Me.TB_GearFactor.AccessibleName = CType(resources.GetObject("TB_GearFactor.AccessibleName"), String)
        Me.TB_GearFactor.Anchor = CType(resources.GetObject("TB_GearFactor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_GearFactor.AutoSize = CType(resources.GetObject("TB_GearFactor.AutoSize"), Boolean)
        Me.TB_GearFactor.BackgroundImage = CType(resources.GetObject("TB_GearFactor.BackgroundImage"), System.Drawing.Image)
        Me.TB_GearFactor.Dock = CType(resources.GetObject("TB_GearFactor.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_GearFactor.Enabled = CType(resources.GetObject("TB_GearFactor.Enabled"), Boolean)
        Me.TB_GearFactor.Font = CType(resources.GetObject("TB_GearFactor.Font"), System.Drawing.Font)
        Me.TB_GearFactor.ImeMode = CType(resources.GetObject("TB_GearFactor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_GearFactor.Location = CType(resources.GetObject("TB_GearFactor.Location"), System.Drawing.Point)
        Me.TB_GearFactor.MaxLength = CType(resources.GetObject("TB_GearFactor.MaxLength"), Integer)
        Me.TB_GearFactor.Multiline = CType(resources.GetObject("TB_GearFactor.Multiline"), Boolean)
        Me.TB_GearFactor.Name = "TB_GearFactor"
        Me.TB_GearFactor.PasswordChar = CType(resources.GetObject("TB_GearFactor.PasswordChar"), Char)
        Me.TB_GearFactor.RightToLeft = CType(resources.GetObject("TB_GearFactor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_GearFactor.ScrollBars = CType(resources.GetObject("TB_GearFactor.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_GearFactor.Size = CType(resources.GetObject("TB_GearFactor.Size"), System.Drawing.Size)
        Me.TB_GearFactor.TabIndex = CType(resources.GetObject("TB_GearFactor.TabIndex"), Integer)
        Me.TB_GearFactor.Text = resources.GetString("TB_GearFactor.Text")
        Me.TB_GearFactor.TextAlign = CType(resources.GetObject("TB_GearFactor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_GearFactor.Visible = CType(resources.GetObject("TB_GearFactor.Visible"), Boolean)
        Me.TB_GearFactor.WordWrap = CType(resources.GetObject("TB_GearFactor.WordWrap"), Boolean)
        '
        'LB_FactorUnit
        '
        Me.LB_FactorUnit.AccessibleDescription = CType(resources.GetObject("LB_FactorUnit.AccessibleDescription"), String)
        Me.LB_FactorUnit.AccessibleName = CType(resources.GetObject("LB_FactorUnit.AccessibleName"), String)
        Me.LB_FactorUnit.Anchor = CType(resources.GetObject("LB_FactorUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_FactorUnit.AutoSize = CType(resources.GetObject("LB_FactorUnit.AutoSize"), Boolean)
        Me.LB_FactorUnit.Dock = CType(resources.GetObject("LB_FactorUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_FactorUnit.Enabled = CType(resources.GetObject("LB_FactorUnit.Enabled"), Boolean)
        Me.LB_FactorUnit.Font = CType(resources.GetObject("LB_FactorUnit.Font"), System.Drawing.Font)
        Me.LB_FactorUnit.Image = CType(resources.GetObject("LB_FactorUnit.Image"), System.Drawing.Image)
        Me.LB_FactorUnit.ImageAlign = CType(resources.GetObject("LB_FactorUnit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_FactorUnit.ImageIndex = CType(resources.GetObject("LB_FactorUnit.ImageIndex"), Integer)
        Me.LB_FactorUnit.ImeMode = CType(resources.GetObject("LB_FactorUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_FactorUnit.Location = CType(resources.GetObject("LB_FactorUnit.Location"), System.Drawing.Point)
        Me.LB_FactorUnit.Name = "LB_FactorUnit"
        Me.LB_FactorUnit.RightToLeft = CType(resources.GetObject("LB_FactorUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_FactorUnit.Size = CType(resources.GetObject("LB_FactorUnit.Size"), System.Drawing.Size)
        Me.LB_FactorUnit.TabIndex = CType(resources.GetObject("LB_FactorUnit.TabIndex"), Integer)
        Me.LB_FactorUnit.Text = resources.GetString("LB_FactorUnit.Text")
        Me.LB_FactorUnit.TextAlign = CType(resources.GetObject("LB_FactorUnit.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_FactorUnit.Visible = CType(resources.GetObject("LB_FactorUnit.Visible"), Boolean)
        '
        'CB_Units
        '
        Me.CB_Units.AccessibleDescription = CType(resources.GetObject("CB_Units.AccessibleDescription"), String)
        Me.CB_Units.AccessibleName = CType(resources.GetObject("CB_Units.AccessibleName"), String)
        Me.CB_Units.Anchor = CType(resources.GetObject("CB_Units.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Units.BackgroundImage = CType(resources.GetObject("CB_Units.BackgroundImage"), System.Drawing.Image)
        Me.CB_Units.Dock = CType(resources.GetObject("CB_Units.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Units.Enabled = CType(resources.GetObject("CB_Units.Enabled"), Boolean)
        Me.CB_Units.Font = CType(resources.GetObject("CB_Units.Font"), System.Drawing.Font)
        Me.CB_Units.ImeMode = CType(resources.GetObject("CB_Units.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Units.IntegralHeight = CType(resources.GetObject("CB_Units.IntegralHeight"), Boolean)
        Me.CB_Units.ItemHeight = CType(resources.GetObject("CB_Units.ItemHeight"), Integer)
        Me.CB_Units.Items.AddRange(New Object() {resources.GetString("CB_Units.Items.Items"), resources.GetString("CB_Units.Items.Items1"), resources.GetString("CB_Units.Items.Items2")})
        Me.CB_Units.Location = CType(resources.GetObject("CB_Units.Location"), System.Drawing.Point)
        Me.CB_Units.MaxDropDownItems = CType(resources.GetObject("CB_Units.MaxDropDownItems"), Integer)
        Me.CB_Units.MaxLength = CType(resources.GetObject("CB_Units.MaxLength"), Integer)
        Me.CB_Units.Name = "CB_Units"
        Me.CB_Units.RightToLeft = CType(resources.GetObject("CB_Units.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Units.Size = CType(resources.GetObject("CB_Units.Size"), System.Drawing.Size)
        Me.CB_Units.TabIndex = CType(resources.GetObject("CB_Units.TabIndex"), Integer)
        Me.CB_Units.Text = resources.GetString("CB_Units.Text")
        Me.CB_Units.Visible = CType(resources.GetObject("CB_Units.Visible"), Boolean)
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
        'GB_DistUnit
        '
        Me.GB_DistUnit.AccessibleDescription = CType(resources.GetObject("GB_DistUnit.AccessibleDescription"), String)
        Me.GB_DistUnit.AccessibleName = CType(resources.GetObject("GB_DistUnit.AccessibleName"), String)
        Me.GB_DistUnit.Anchor = CType(resources.GetObject("GB_DistUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_DistUnit.BackgroundImage = CType(resources.GetObject("GB_DistUnit.BackgroundImage"), System.Drawing.Image)
        Me.GB_DistUnit.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Units, Me.Label2})
        Me.GB_DistUnit.Dock = CType(resources.GetObject("GB_DistUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_DistUnit.Enabled = CType(resources.GetObject("GB_DistUnit.Enabled"), Boolean)
        Me.GB_DistUnit.Font = CType(resources.GetObject("GB_DistUnit.Font"), System.Drawing.Font)
        Me.GB_DistUnit.ImeMode = CType(resources.GetObject("GB_DistUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_DistUnit.Location = CType(resources.GetObject("GB_DistUnit.Location"), System.Drawing.Point)
        Me.GB_DistUnit.Name = "GB_DistUnit"
        Me.GB_DistUnit.RightToLeft = CType(resources.GetObject("GB_DistUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_DistUnit.Size = CType(resources.GetObject("GB_DistUnit.Size"), System.Drawing.Size)
        Me.GB_DistUnit.TabIndex = CType(resources.GetObject("GB_DistUnit.TabIndex"), Integer)
        Me.GB_DistUnit.TabStop = False
        Me.GB_DistUnit.Text = resources.GetString("GB_DistUnit.Text")
        Me.GB_DistUnit.Visible = CType(resources.GetObject("GB_DistUnit.Visible"), Boolean)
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
        'ParamMotGetriebefaktor
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.GB_DistUnit, Me.GB_GearFactor, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamMotGetriebefaktor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_GearFactor.ResumeLayout(False)
        Me.GB_DistUnit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
