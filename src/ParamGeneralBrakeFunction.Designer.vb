Partial Class ParamGeneralBrakeFunction
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PBx_BremseT1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBx_BremseT2 As System.Windows.Forms.PictureBox
    Friend WithEvents CB_Aktivieren As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_ValueT1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_ValueT2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LB_LEnable As System.Windows.Forms.Label
    Friend WithEvents LB_LDisable As System.Windows.Forms.Label
    Friend WithEvents LB_LBreak1 As System.Windows.Forms.Label
    Friend WithEvents LB_LBreak2 As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralBrakeFunction))
        Me.NUD_ValueT1 = New System.Windows.Forms.NumericUpDown
        Me.NUD_ValueT2 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PBx_BremseT1 = New System.Windows.Forms.PictureBox
        Me.PBx_BremseT2 = New System.Windows.Forms.PictureBox
        Me.CB_Aktivieren = New System.Windows.Forms.CheckBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.LB_LEnable = New System.Windows.Forms.Label
        Me.LB_LDisable = New System.Windows.Forms.Label
        Me.LB_LBreak1 = New System.Windows.Forms.Label
        Me.LB_LBreak2 = New System.Windows.Forms.Label
        CType(Me.NUD_ValueT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_ValueT2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NUD_ValueT1
        '
        Me.NUD_ValueT1.AccessibleDescription = resources.GetString("NUD_ValueT1.AccessibleDescription")
        Me.NUD_ValueT1.AccessibleName = resources.GetString("NUD_ValueT1.AccessibleName")
        Me.NUD_ValueT1.Anchor = CType(resources.GetObject("NUD_ValueT1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_ValueT1.Dock = CType(resources.GetObject("NUD_ValueT1.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_ValueT1.Enabled = CType(resources.GetObject("NUD_ValueT1.Enabled"), Boolean)
        Me.NUD_ValueT1.Font = CType(resources.GetObject("NUD_ValueT1.Font"), System.Drawing.Font)
        Me.NUD_ValueT1.ImeMode = CType(resources.GetObject("NUD_ValueT1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_ValueT1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_ValueT1.Location = CType(resources.GetObject("NUD_ValueT1.Location"), System.Drawing.Point)
        Me.NUD_ValueT1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_ValueT1.Name = "NUD_ValueT1"
        Me.NUD_ValueT1.RightToLeft = CType(resources.GetObject("NUD_ValueT1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_ValueT1.Size = CType(resources.GetObject("NUD_ValueT1.Size"), System.Drawing.Size)
        Me.NUD_ValueT1.TabIndex = CType(resources.GetObject("NUD_ValueT1.TabIndex"), Integer)
        Me.NUD_ValueT1.TextAlign = CType(resources.GetObject("NUD_ValueT1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_ValueT1.ThousandsSeparator = CType(resources.GetObject("NUD_ValueT1.ThousandsSeparator"), Boolean)
        Me.NUD_ValueT1.UpDownAlign = CType(resources.GetObject("NUD_ValueT1.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_ValueT1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_ValueT1.Visible = CType(resources.GetObject("NUD_ValueT1.Visible"), Boolean)
        '
        'NUD_ValueT2
        '
        Me.NUD_ValueT2.AccessibleDescription = resources.GetString("NUD_ValueT2.AccessibleDescription")
        Me.NUD_ValueT2.AccessibleName = resources.GetString("NUD_ValueT2.AccessibleName")
        Me.NUD_ValueT2.Anchor = CType(resources.GetObject("NUD_ValueT2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_ValueT2.Dock = CType(resources.GetObject("NUD_ValueT2.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_ValueT2.Enabled = CType(resources.GetObject("NUD_ValueT2.Enabled"), Boolean)
        Me.NUD_ValueT2.Font = CType(resources.GetObject("NUD_ValueT2.Font"), System.Drawing.Font)
        Me.NUD_ValueT2.ImeMode = CType(resources.GetObject("NUD_ValueT2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_ValueT2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_ValueT2.Location = CType(resources.GetObject("NUD_ValueT2.Location"), System.Drawing.Point)
        Me.NUD_ValueT2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_ValueT2.Name = "NUD_ValueT2"
        Me.NUD_ValueT2.RightToLeft = CType(resources.GetObject("NUD_ValueT2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_ValueT2.Size = CType(resources.GetObject("NUD_ValueT2.Size"), System.Drawing.Size)
        Me.NUD_ValueT2.TabIndex = CType(resources.GetObject("NUD_ValueT2.TabIndex"), Integer)
        Me.NUD_ValueT2.Tag = ""
        Me.NUD_ValueT2.TextAlign = CType(resources.GetObject("NUD_ValueT2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_ValueT2.ThousandsSeparator = CType(resources.GetObject("NUD_ValueT2.ThousandsSeparator"), Boolean)
        Me.NUD_ValueT2.UpDownAlign = CType(resources.GetObject("NUD_ValueT2.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_ValueT2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_ValueT2.Visible = CType(resources.GetObject("NUD_ValueT2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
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
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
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
        'PBx_BremseT1
        '
        Me.PBx_BremseT1.AccessibleDescription = resources.GetString("PBx_BremseT1.AccessibleDescription")
        Me.PBx_BremseT1.AccessibleName = resources.GetString("PBx_BremseT1.AccessibleName")
        Me.PBx_BremseT1.Anchor = CType(resources.GetObject("PBx_BremseT1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PBx_BremseT1.BackgroundImage = CType(resources.GetObject("PBx_BremseT1.BackgroundImage"), System.Drawing.Image)
        Me.PBx_BremseT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBx_BremseT1.Dock = CType(resources.GetObject("PBx_BremseT1.Dock"), System.Windows.Forms.DockStyle)
        Me.PBx_BremseT1.Enabled = CType(resources.GetObject("PBx_BremseT1.Enabled"), Boolean)
        Me.PBx_BremseT1.Font = CType(resources.GetObject("PBx_BremseT1.Font"), System.Drawing.Font)
        Me.PBx_BremseT1.Image = CType(resources.GetObject("PBx_BremseT1.Image"), System.Drawing.Bitmap)
        Me.PBx_BremseT1.ImeMode = CType(resources.GetObject("PBx_BremseT1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PBx_BremseT1.Location = CType(resources.GetObject("PBx_BremseT1.Location"), System.Drawing.Point)
        Me.PBx_BremseT1.Name = "PBx_BremseT1"
        Me.PBx_BremseT1.RightToLeft = CType(resources.GetObject("PBx_BremseT1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PBx_BremseT1.Size = CType(resources.GetObject("PBx_BremseT1.Size"), System.Drawing.Size)
        Me.PBx_BremseT1.SizeMode = CType(resources.GetObject("PBx_BremseT1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PBx_BremseT1.TabIndex = CType(resources.GetObject("PBx_BremseT1.TabIndex"), Integer)
        Me.PBx_BremseT1.TabStop = False
        Me.PBx_BremseT1.Text = resources.GetString("PBx_BremseT1.Text")
        Me.PBx_BremseT1.Visible = CType(resources.GetObject("PBx_BremseT1.Visible"), Boolean)
        '
        'PBx_BremseT2
        '
        Me.PBx_BremseT2.AccessibleDescription = resources.GetString("PBx_BremseT2.AccessibleDescription")
        Me.PBx_BremseT2.AccessibleName = resources.GetString("PBx_BremseT2.AccessibleName")
        Me.PBx_BremseT2.Anchor = CType(resources.GetObject("PBx_BremseT2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PBx_BremseT2.BackgroundImage = CType(resources.GetObject("PBx_BremseT2.BackgroundImage"), System.Drawing.Image)
        Me.PBx_BremseT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBx_BremseT2.Dock = CType(resources.GetObject("PBx_BremseT2.Dock"), System.Windows.Forms.DockStyle)
        Me.PBx_BremseT2.Enabled = CType(resources.GetObject("PBx_BremseT2.Enabled"), Boolean)
        Me.PBx_BremseT2.Font = CType(resources.GetObject("PBx_BremseT2.Font"), System.Drawing.Font)
        Me.PBx_BremseT2.Image = CType(resources.GetObject("PBx_BremseT2.Image"), System.Drawing.Bitmap)
        Me.PBx_BremseT2.ImeMode = CType(resources.GetObject("PBx_BremseT2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PBx_BremseT2.Location = CType(resources.GetObject("PBx_BremseT2.Location"), System.Drawing.Point)
        Me.PBx_BremseT2.Name = "PBx_BremseT2"
        Me.PBx_BremseT2.RightToLeft = CType(resources.GetObject("PBx_BremseT2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PBx_BremseT2.Size = CType(resources.GetObject("PBx_BremseT2.Size"), System.Drawing.Size)
        Me.PBx_BremseT2.SizeMode = CType(resources.GetObject("PBx_BremseT2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PBx_BremseT2.TabIndex = CType(resources.GetObject("PBx_BremseT2.TabIndex"), Integer)
        Me.PBx_BremseT2.TabStop = False
        Me.PBx_BremseT2.Text = resources.GetString("PBx_BremseT2.Text")
        Me.PBx_BremseT2.Visible = CType(resources.GetObject("PBx_BremseT2.Visible"), Boolean)
        '
        'CB_Aktivieren
        '
        Me.CB_Aktivieren.AccessibleDescription = resources.GetString("CB_Aktivieren.AccessibleDescription")
        Me.CB_Aktivieren.AccessibleName = resources.GetString("CB_Aktivieren.AccessibleName")
        Me.CB_Aktivieren.Anchor = CType(resources.GetObject("CB_Aktivieren.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Aktivieren.Appearance = CType(resources.GetObject("CB_Aktivieren.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Aktivieren.BackgroundImage = CType(resources.GetObject("CB_Aktivieren.BackgroundImage"), System.Drawing.Image)
        Me.CB_Aktivieren.CheckAlign = CType(resources.GetObject("CB_Aktivieren.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Aktivieren.Dock = CType(resources.GetObject("CB_Aktivieren.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Aktivieren.Enabled = CType(resources.GetObject("CB_Aktivieren.Enabled"), Boolean)
        Me.CB_Aktivieren.FlatStyle = CType(resources.GetObject("CB_Aktivieren.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Aktivieren.Font = CType(resources.GetObject("CB_Aktivieren.Font"), System.Drawing.Font)
        Me.CB_Aktivieren.Image = CType(resources.GetObject("CB_Aktivieren.Image"), System.Drawing.Image)
        Me.CB_Aktivieren.ImageAlign = CType(resources.GetObject("CB_Aktivieren.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Aktivieren.ImageIndex = CType(resources.GetObject("CB_Aktivieren.ImageIndex"), Integer)
        Me.CB_Aktivieren.ImeMode = CType(resources.GetObject("CB_Aktivieren.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Aktivieren.Location = CType(resources.GetObject("CB_Aktivieren.Location"), System.Drawing.Point)
        Me.CB_Aktivieren.Name = "CB_Aktivieren"
        Me.CB_Aktivieren.RightToLeft = CType(resources.GetObject("CB_Aktivieren.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Aktivieren.Size = CType(resources.GetObject("CB_Aktivieren.Size"), System.Drawing.Size)
        Me.CB_Aktivieren.TabIndex = CType(resources.GetObject("CB_Aktivieren.TabIndex"), Integer)
        Me.CB_Aktivieren.Text = resources.GetString("CB_Aktivieren.Text")
        Me.CB_Aktivieren.TextAlign = CType(resources.GetObject("CB_Aktivieren.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Aktivieren.Visible = CType(resources.GetObject("CB_Aktivieren.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = resources.GetString("LB_PageName.AccessibleDescription")
        Me.LB_PageName.AccessibleName = resources.GetString("LB_PageName.AccessibleName")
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
        'LB_LEnable
        '
        Me.LB_LEnable.AccessibleDescription = resources.GetString("LB_LEnable.AccessibleDescription")
        Me.LB_LEnable.AccessibleName = resources.GetString("LB_LEnable.AccessibleName")
        Me.LB_LEnable.Anchor = CType(resources.GetObject("LB_LEnable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LEnable.AutoSize = CType(resources.GetObject("LB_LEnable.AutoSize"), Boolean)
        Me.LB_LEnable.BackColor = System.Drawing.Color.White
        Me.LB_LEnable.Dock = CType(resources.GetObject("LB_LEnable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LEnable.Enabled = CType(resources.GetObject("LB_LEnable.Enabled"), Boolean)
        Me.LB_LEnable.Font = CType(resources.GetObject("LB_LEnable.Font"), System.Drawing.Font)
        Me.LB_LEnable.ForeColor = System.Drawing.Color.Black
        Me.LB_LEnable.Image = CType(resources.GetObject("LB_LEnable.Image"), System.Drawing.Image)
        Me.LB_LEnable.ImageAlign = CType(resources.GetObject("LB_LEnable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEnable.ImageIndex = CType(resources.GetObject("LB_LEnable.ImageIndex"), Integer)
        Me.LB_LEnable.ImeMode = CType(resources.GetObject("LB_LEnable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LEnable.Location = CType(resources.GetObject("LB_LEnable.Location"), System.Drawing.Point)
        Me.LB_LEnable.Name = "LB_LEnable"
        Me.LB_LEnable.RightToLeft = CType(resources.GetObject("LB_LEnable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LEnable.Size = CType(resources.GetObject("LB_LEnable.Size"), System.Drawing.Size)
        Me.LB_LEnable.TabIndex = CType(resources.GetObject("LB_LEnable.TabIndex"), Integer)
        Me.LB_LEnable.Text = resources.GetString("LB_LEnable.Text")
        Me.LB_LEnable.TextAlign = CType(resources.GetObject("LB_LEnable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LEnable.Visible = CType(resources.GetObject("LB_LEnable.Visible"), Boolean)
        '
        'LB_LDisable
        '
        Me.LB_LDisable.AccessibleDescription = resources.GetString("LB_LDisable.AccessibleDescription")
        Me.LB_LDisable.AccessibleName = resources.GetString("LB_LDisable.AccessibleName")
        Me.LB_LDisable.Anchor = CType(resources.GetObject("LB_LDisable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LDisable.AutoSize = CType(resources.GetObject("LB_LDisable.AutoSize"), Boolean)
        Me.LB_LDisable.BackColor = System.Drawing.Color.White
        Me.LB_LDisable.Dock = CType(resources.GetObject("LB_LDisable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LDisable.Enabled = CType(resources.GetObject("LB_LDisable.Enabled"), Boolean)
        Me.LB_LDisable.Font = CType(resources.GetObject("LB_LDisable.Font"), System.Drawing.Font)
        Me.LB_LDisable.ForeColor = System.Drawing.Color.Black
        Me.LB_LDisable.Image = CType(resources.GetObject("LB_LDisable.Image"), System.Drawing.Image)
        Me.LB_LDisable.ImageAlign = CType(resources.GetObject("LB_LDisable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LDisable.ImageIndex = CType(resources.GetObject("LB_LDisable.ImageIndex"), Integer)
        Me.LB_LDisable.ImeMode = CType(resources.GetObject("LB_LDisable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LDisable.Location = CType(resources.GetObject("LB_LDisable.Location"), System.Drawing.Point)
        Me.LB_LDisable.Name = "LB_LDisable"
        Me.LB_LDisable.RightToLeft = CType(resources.GetObject("LB_LDisable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LDisable.Size = CType(resources.GetObject("LB_LDisable.Size"), System.Drawing.Size)
        Me.LB_LDisable.TabIndex = CType(resources.GetObject("LB_LDisable.TabIndex"), Integer)
        Me.LB_LDisable.Text = resources.GetString("LB_LDisable.Text")
        Me.LB_LDisable.TextAlign = CType(resources.GetObject("LB_LDisable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LDisable.Visible = CType(resources.GetObject("LB_LDisable.Visible"), Boolean)
        '
        'LB_LBreak1
        '
        Me.LB_LBreak1.AccessibleDescription = resources.GetString("LB_LBreak1.AccessibleDescription")
        Me.LB_LBreak1.AccessibleName = resources.GetString("LB_LBreak1.AccessibleName")
        Me.LB_LBreak1.Anchor = CType(resources.GetObject("LB_LBreak1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LBreak1.AutoSize = CType(resources.GetObject("LB_LBreak1.AutoSize"), Boolean)
        Me.LB_LBreak1.BackColor = System.Drawing.Color.White
        Me.LB_LBreak1.Dock = CType(resources.GetObject("LB_LBreak1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LBreak1.Enabled = CType(resources.GetObject("LB_LBreak1.Enabled"), Boolean)
        Me.LB_LBreak1.Font = CType(resources.GetObject("LB_LBreak1.Font"), System.Drawing.Font)
        Me.LB_LBreak1.ForeColor = System.Drawing.Color.Red
        Me.LB_LBreak1.Image = CType(resources.GetObject("LB_LBreak1.Image"), System.Drawing.Image)
        Me.LB_LBreak1.ImageAlign = CType(resources.GetObject("LB_LBreak1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBreak1.ImageIndex = CType(resources.GetObject("LB_LBreak1.ImageIndex"), Integer)
        Me.LB_LBreak1.ImeMode = CType(resources.GetObject("LB_LBreak1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LBreak1.Location = CType(resources.GetObject("LB_LBreak1.Location"), System.Drawing.Point)
        Me.LB_LBreak1.Name = "LB_LBreak1"
        Me.LB_LBreak1.RightToLeft = CType(resources.GetObject("LB_LBreak1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LBreak1.Size = CType(resources.GetObject("LB_LBreak1.Size"), System.Drawing.Size)
        Me.LB_LBreak1.TabIndex = CType(resources.GetObject("LB_LBreak1.TabIndex"), Integer)
        Me.LB_LBreak1.Text = resources.GetString("LB_LBreak1.Text")
        Me.LB_LBreak1.TextAlign = CType(resources.GetObject("LB_LBreak1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBreak1.Visible = CType(resources.GetObject("LB_LBreak1.Visible"), Boolean)
        '
        'LB_LBreak2
        '
        Me.LB_LBreak2.AccessibleDescription = resources.GetString("LB_LBreak2.AccessibleDescription")
        Me.LB_LBreak2.AccessibleName = resources.GetString("LB_LBreak2.AccessibleName")
        Me.LB_LBreak2.Anchor = CType(resources.GetObject("LB_LBreak2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LBreak2.AutoSize = CType(resources.GetObject("LB_LBreak2.AutoSize"), Boolean)
        Me.LB_LBreak2.BackColor = System.Drawing.Color.White
        Me.LB_LBreak2.Dock = CType(resources.GetObject("LB_LBreak2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LBreak2.Enabled = CType(resources.GetObject("LB_LBreak2.Enabled"), Boolean)
        Me.LB_LBreak2.Font = CType(resources.GetObject("LB_LBreak2.Font"), System.Drawing.Font)
        Me.LB_LBreak2.ForeColor = System.Drawing.Color.Red
        Me.LB_LBreak2.Image = CType(resources.GetObject("LB_LBreak2.Image"), System.Drawing.Image)
        Me.LB_LBreak2.ImageAlign = CType(resources.GetObject("LB_LBreak2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBreak2.ImageIndex = CType(resources.GetObject("LB_LBreak2.ImageIndex"), Integer)
        Me.LB_LBreak2.ImeMode = CType(resources.GetObject("LB_LBreak2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LBreak2.Location = CType(resources.GetObject("LB_LBreak2.Location"), System.Drawing.Point)
        Me.LB_LBreak2.Name = "LB_LBreak2"
        Me.LB_LBreak2.RightToLeft = CType(resources.GetObject("LB_LBreak2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LBreak2.Size = CType(resources.GetObject("LB_LBreak2.Size"), System.Drawing.Size)
        Me.LB_LBreak2.TabIndex = CType(resources.GetObject("LB_LBreak2.TabIndex"), Integer)
        Me.LB_LBreak2.Text = resources.GetString("LB_LBreak2.Text")
        Me.LB_LBreak2.TextAlign = CType(resources.GetObject("LB_LBreak2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBreak2.Visible = CType(resources.GetObject("LB_LBreak2.Visible"), Boolean)
        '
        'ParamGeneralBrakeFunction
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LDisable, Me.LB_LBreak2, Me.LB_LBreak1, Me.LB_LEnable, Me.LB_PageName, Me.CB_Aktivieren, Me.PBx_BremseT1, Me.Label1, Me.NUD_ValueT1, Me.NUD_ValueT2, Me.Label2, Me.PBx_BremseT2})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamZeitBremse"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.NUD_ValueT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_ValueT2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
