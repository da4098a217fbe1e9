Partial Class ParamSoftwareLimitSpeedInfo
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_230V As System.Windows.Forms.Label
    Friend WithEvents LB_24V As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_Version As System.Windows.Forms.Label
    Friend WithEvents GB_Parameters As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GB_InfoMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LB_UZKmax24V As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LB_iKp230V As System.Windows.Forms.Label
    Friend WithEvents LB_iKp24V As System.Windows.Forms.Label
    Friend WithEvents LB_iKi24V As System.Windows.Forms.Label
    Friend WithEvents LB_iKi230V As System.Windows.Forms.Label
    Friend WithEvents LB_EMK24V As System.Windows.Forms.Label
    Friend WithEvents LB_EMK230V As System.Windows.Forms.Label
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareLimitSpeedInfo))
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_230V = New System.Windows.Forms.Label()
        Me.LB_24V = New System.Windows.Forms.Label()
        Me.GB_InfoMonitor = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LB_Version = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GB_Parameters = New System.Windows.Forms.GroupBox()
        Me.LB_UZKmax24V = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LB_iKp230V = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LB_iKp24V = New System.Windows.Forms.Label()
        Me.LB_iKi24V = New System.Windows.Forms.Label()
        Me.LB_iKi230V = New System.Windows.Forms.Label()
        Me.LB_EMK24V = New System.Windows.Forms.Label()
        Me.LB_EMK230V = New System.Windows.Forms.Label()
        Me.RTB_Note = New System.Windows.Forms.RichTextBox()
        Me.GB_InfoMonitor.SuspendLayout()
        Me.GB_Parameters.SuspendLayout()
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
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_230V
        '
        Me.LB_230V.AccessibleDescription = CType(resources.GetObject("LB_230V.AccessibleDescription"), String)
        Me.LB_230V.AccessibleName = CType(resources.GetObject("LB_230V.AccessibleName"), String)
        Me.LB_230V.Anchor = CType(resources.GetObject("LB_230V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_230V.AutoSize = CType(resources.GetObject("LB_230V.AutoSize"), Boolean)
        Me.LB_230V.Dock = CType(resources.GetObject("LB_230V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_230V.Enabled = CType(resources.GetObject("LB_230V.Enabled"), Boolean)
        Me.LB_230V.Font = CType(resources.GetObject("LB_230V.Font"), System.Drawing.Font)
        Me.LB_230V.Image = CType(resources.GetObject("LB_230V.Image"), System.Drawing.Bitmap)
        Me.LB_230V.ImageAlign = CType(resources.GetObject("LB_230V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_230V.ImageIndex = CType(resources.GetObject("LB_230V.ImageIndex"), Integer)
        Me.LB_230V.ImageList = Me.ImageList
        Me.LB_230V.ImeMode = CType(resources.GetObject("LB_230V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_230V.Location = CType(resources.GetObject("LB_230V.Location"), System.Drawing.Point)
        Me.LB_230V.Name = "LB_230V"
        Me.LB_230V.RightToLeft = CType(resources.GetObject("LB_230V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_230V.Size = CType(resources.GetObject("LB_230V.Size"), System.Drawing.Size)
        Me.LB_230V.TabIndex = CType(resources.GetObject("LB_230V.TabIndex"), Integer)
        Me.LB_230V.Text = resources.GetString("LB_230V.Text")
        Me.LB_230V.TextAlign = CType(resources.GetObject("LB_230V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_230V.Visible = CType(resources.GetObject("LB_230V.Visible"), Boolean)
        '
        'LB_24V
        '
        Me.LB_24V.AccessibleDescription = CType(resources.GetObject("LB_24V.AccessibleDescription"), String)
        Me.LB_24V.AccessibleName = CType(resources.GetObject("LB_24V.AccessibleName"), String)
        Me.LB_24V.Anchor = CType(resources.GetObject("LB_24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_24V.AutoSize = CType(resources.GetObject("LB_24V.AutoSize"), Boolean)
        Me.LB_24V.Dock = CType(resources.GetObject("LB_24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_24V.Enabled = CType(resources.GetObject("LB_24V.Enabled"), Boolean)
        Me.LB_24V.Font = CType(resources.GetObject("LB_24V.Font"), System.Drawing.Font)
        Me.LB_24V.Image = CType(resources.GetObject("LB_24V.Image"), System.Drawing.Bitmap)
        Me.LB_24V.ImageAlign = CType(resources.GetObject("LB_24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_24V.ImageIndex = CType(resources.GetObject("LB_24V.ImageIndex"), Integer)
        Me.LB_24V.ImageList = Me.ImageList
        Me.LB_24V.ImeMode = CType(resources.GetObject("LB_24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_24V.Location = CType(resources.GetObject("LB_24V.Location"), System.Drawing.Point)
        Me.LB_24V.Name = "LB_24V"
        Me.LB_24V.RightToLeft = CType(resources.GetObject("LB_24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_24V.Size = CType(resources.GetObject("LB_24V.Size"), System.Drawing.Size)
        Me.LB_24V.TabIndex = CType(resources.GetObject("LB_24V.TabIndex"), Integer)
        Me.LB_24V.Text = resources.GetString("LB_24V.Text")
        Me.LB_24V.TextAlign = CType(resources.GetObject("LB_24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_24V.Visible = CType(resources.GetObject("LB_24V.Visible"), Boolean)
        '
        'GB_InfoMonitor
        '
        Me.GB_InfoMonitor.AccessibleDescription = CType(resources.GetObject("GB_InfoMonitor.AccessibleDescription"), String)
        Me.GB_InfoMonitor.AccessibleName = CType(resources.GetObject("GB_InfoMonitor.AccessibleName"), String)
        Me.GB_InfoMonitor.Anchor = CType(resources.GetObject("GB_InfoMonitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_InfoMonitor.BackgroundImage = CType(resources.GetObject("GB_InfoMonitor.BackgroundImage"), System.Drawing.Image)
        Me.GB_InfoMonitor.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.LB_Version, Me.Label15, Me.Label16})
        Me.GB_InfoMonitor.Dock = CType(resources.GetObject("GB_InfoMonitor.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_InfoMonitor.Enabled = CType(resources.GetObject("GB_InfoMonitor.Enabled"), Boolean)
        Me.GB_InfoMonitor.Font = CType(resources.GetObject("GB_InfoMonitor.Font"), System.Drawing.Font)
        Me.GB_InfoMonitor.ImeMode = CType(resources.GetObject("GB_InfoMonitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_InfoMonitor.Location = CType(resources.GetObject("GB_InfoMonitor.Location"), System.Drawing.Point)
        Me.GB_InfoMonitor.Name = "GB_InfoMonitor"
        Me.GB_InfoMonitor.RightToLeft = CType(resources.GetObject("GB_InfoMonitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_InfoMonitor.Size = CType(resources.GetObject("GB_InfoMonitor.Size"), System.Drawing.Size)
        Me.GB_InfoMonitor.TabIndex = CType(resources.GetObject("GB_InfoMonitor.TabIndex"), Integer)
        Me.GB_InfoMonitor.TabStop = False
        Me.GB_InfoMonitor.Text = resources.GetString("GB_InfoMonitor.Text")
        Me.GB_InfoMonitor.Visible = CType(resources.GetObject("GB_InfoMonitor.Visible"), Boolean)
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
        'LB_Version
        '
        Me.LB_Version.AccessibleDescription = CType(resources.GetObject("LB_Version.AccessibleDescription"), String)
        Me.LB_Version.AccessibleName = CType(resources.GetObject("LB_Version.AccessibleName"), String)
        Me.LB_Version.Anchor = CType(resources.GetObject("LB_Version.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Version.AutoSize = CType(resources.GetObject("LB_Version.AutoSize"), Boolean)
        Me.LB_Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Version.Dock = CType(resources.GetObject("LB_Version.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Version.Enabled = CType(resources.GetObject("LB_Version.Enabled"), Boolean)
        Me.LB_Version.Font = CType(resources.GetObject("LB_Version.Font"), System.Drawing.Font)
        Me.LB_Version.Image = CType(resources.GetObject("LB_Version.Image"), System.Drawing.Image)
        Me.LB_Version.ImageAlign = CType(resources.GetObject("LB_Version.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Version.ImageIndex = CType(resources.GetObject("LB_Version.ImageIndex"), Integer)
        Me.LB_Version.ImeMode = CType(resources.GetObject("LB_Version.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Version.Location = CType(resources.GetObject("LB_Version.Location"), System.Drawing.Point)
        Me.LB_Version.Name = "LB_Version"
        Me.LB_Version.RightToLeft = CType(resources.GetObject("LB_Version.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Version.Size = CType(resources.GetObject("LB_Version.Size"), System.Drawing.Size)
        Me.LB_Version.TabIndex = CType(resources.GetObject("LB_Version.TabIndex"), Integer)
        Me.LB_Version.Text = resources.GetString("LB_Version.Text")
        Me.LB_Version.TextAlign = CType(resources.GetObject("LB_Version.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Version.Visible = CType(resources.GetObject("LB_Version.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = CType(resources.GetObject("Label15.AccessibleDescription"), String)
        Me.Label15.AccessibleName = CType(resources.GetObject("Label15.AccessibleName"), String)
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = CType(resources.GetObject("Label16.AccessibleDescription"), String)
        Me.Label16.AccessibleName = CType(resources.GetObject("Label16.AccessibleName"), String)
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = CType(resources.GetObject("Label17.AccessibleDescription"), String)
        Me.Label17.AccessibleName = CType(resources.GetObject("Label17.AccessibleName"), String)
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'GB_Parameters
        '
        Me.GB_Parameters.AccessibleDescription = CType(resources.GetObject("GB_Parameters.AccessibleDescription"), String)
        Me.GB_Parameters.AccessibleName = CType(resources.GetObject("GB_Parameters.AccessibleName"), String)
        Me.GB_Parameters.Anchor = CType(resources.GetObject("GB_Parameters.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Parameters.BackgroundImage = CType(resources.GetObject("GB_Parameters.BackgroundImage"), System.Drawing.Image)
        Me.GB_Parameters.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_UZKmax24V, Me.Label19, Me.LB_iKp230V, Me.Label2, Me.Label3, Me.Label4, Me.LB_iKp24V, Me.LB_iKi24V, Me.LB_iKi230V, Me.LB_EMK24V, Me.LB_EMK230V, Me.LB_24V, Me.LB_230V, Me.Label17})
        Me.GB_Parameters.Dock = CType(resources.GetObject("GB_Parameters.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Parameters.Enabled = CType(resources.GetObject("GB_Parameters.Enabled"), Boolean)
        Me.GB_Parameters.Font = CType(resources.GetObject("GB_Parameters.Font"), System.Drawing.Font)
        Me.GB_Parameters.ImeMode = CType(resources.GetObject("GB_Parameters.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Parameters.Location = CType(resources.GetObject("GB_Parameters.Location"), System.Drawing.Point)
        Me.GB_Parameters.Name = "GB_Parameters"
        Me.GB_Parameters.RightToLeft = CType(resources.GetObject("GB_Parameters.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Parameters.Size = CType(resources.GetObject("GB_Parameters.Size"), System.Drawing.Size)
        Me.GB_Parameters.TabIndex = CType(resources.GetObject("GB_Parameters.TabIndex"), Integer)
        Me.GB_Parameters.TabStop = False
        Me.GB_Parameters.Text = resources.GetString("GB_Parameters.Text")
        Me.GB_Parameters.Visible = CType(resources.GetObject("GB_Parameters.Visible"), Boolean)
        '
        'LB_UZKmax24V
        '
        Me.LB_UZKmax24V.AccessibleDescription = CType(resources.GetObject("LB_UZKmax24V.AccessibleDescription"), String)
        Me.LB_UZKmax24V.AccessibleName = CType(resources.GetObject("LB_UZKmax24V.AccessibleName"), String)
        Me.LB_UZKmax24V.Anchor = CType(resources.GetObject("LB_UZKmax24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_UZKmax24V.AutoSize = CType(resources.GetObject("LB_UZKmax24V.AutoSize"), Boolean)
        Me.LB_UZKmax24V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_UZKmax24V.Dock = CType(resources.GetObject("LB_UZKmax24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_UZKmax24V.Enabled = CType(resources.GetObject("LB_UZKmax24V.Enabled"), Boolean)
        Me.LB_UZKmax24V.Font = CType(resources.GetObject("LB_UZKmax24V.Font"), System.Drawing.Font)
        Me.LB_UZKmax24V.Image = CType(resources.GetObject("LB_UZKmax24V.Image"), System.Drawing.Image)
        Me.LB_UZKmax24V.ImageAlign = CType(resources.GetObject("LB_UZKmax24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_UZKmax24V.ImageIndex = CType(resources.GetObject("LB_UZKmax24V.ImageIndex"), Integer)
        Me.LB_UZKmax24V.ImeMode = CType(resources.GetObject("LB_UZKmax24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_UZKmax24V.Location = CType(resources.GetObject("LB_UZKmax24V.Location"), System.Drawing.Point)
        Me.LB_UZKmax24V.Name = "LB_UZKmax24V"
        Me.LB_UZKmax24V.RightToLeft = CType(resources.GetObject("LB_UZKmax24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_UZKmax24V.Size = CType(resources.GetObject("LB_UZKmax24V.Size"), System.Drawing.Size)
        Me.LB_UZKmax24V.TabIndex = CType(resources.GetObject("LB_UZKmax24V.TabIndex"), Integer)
        Me.LB_UZKmax24V.Text = resources.GetString("LB_UZKmax24V.Text")
        Me.LB_UZKmax24V.TextAlign = CType(resources.GetObject("LB_UZKmax24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_UZKmax24V.Visible = CType(resources.GetObject("LB_UZKmax24V.Visible"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = CType(resources.GetObject("Label19.AccessibleDescription"), String)
        Me.Label19.AccessibleName = CType(resources.GetObject("Label19.AccessibleName"), String)
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'LB_iKp230V
        '
        Me.LB_iKp230V.AccessibleDescription = CType(resources.GetObject("LB_iKp230V.AccessibleDescription"), String)
        Me.LB_iKp230V.AccessibleName = CType(resources.GetObject("LB_iKp230V.AccessibleName"), String)
        Me.LB_iKp230V.Anchor = CType(resources.GetObject("LB_iKp230V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKp230V.AutoSize = CType(resources.GetObject("LB_iKp230V.AutoSize"), Boolean)
        Me.LB_iKp230V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKp230V.Dock = CType(resources.GetObject("LB_iKp230V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKp230V.Enabled = CType(resources.GetObject("LB_iKp230V.Enabled"), Boolean)
        Me.LB_iKp230V.Font = CType(resources.GetObject("LB_iKp230V.Font"), System.Drawing.Font)
        Me.LB_iKp230V.Image = CType(resources.GetObject("LB_iKp230V.Image"), System.Drawing.Image)
        Me.LB_iKp230V.ImageAlign = CType(resources.GetObject("LB_iKp230V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp230V.ImageIndex = CType(resources.GetObject("LB_iKp230V.ImageIndex"), Integer)
        Me.LB_iKp230V.ImeMode = CType(resources.GetObject("LB_iKp230V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKp230V.Location = CType(resources.GetObject("LB_iKp230V.Location"), System.Drawing.Point)
        Me.LB_iKp230V.Name = "LB_iKp230V"
        Me.LB_iKp230V.RightToLeft = CType(resources.GetObject("LB_iKp230V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKp230V.Size = CType(resources.GetObject("LB_iKp230V.Size"), System.Drawing.Size)
        Me.LB_iKp230V.TabIndex = CType(resources.GetObject("LB_iKp230V.TabIndex"), Integer)
        Me.LB_iKp230V.Text = resources.GetString("LB_iKp230V.Text")
        Me.LB_iKp230V.TextAlign = CType(resources.GetObject("LB_iKp230V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp230V.Visible = CType(resources.GetObject("LB_iKp230V.Visible"), Boolean)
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
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'LB_iKp24V
        '
        Me.LB_iKp24V.AccessibleDescription = CType(resources.GetObject("LB_iKp24V.AccessibleDescription"), String)
        Me.LB_iKp24V.AccessibleName = CType(resources.GetObject("LB_iKp24V.AccessibleName"), String)
        Me.LB_iKp24V.Anchor = CType(resources.GetObject("LB_iKp24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKp24V.AutoSize = CType(resources.GetObject("LB_iKp24V.AutoSize"), Boolean)
        Me.LB_iKp24V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKp24V.Dock = CType(resources.GetObject("LB_iKp24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKp24V.Enabled = CType(resources.GetObject("LB_iKp24V.Enabled"), Boolean)
        Me.LB_iKp24V.Font = CType(resources.GetObject("LB_iKp24V.Font"), System.Drawing.Font)
        Me.LB_iKp24V.Image = CType(resources.GetObject("LB_iKp24V.Image"), System.Drawing.Image)
        Me.LB_iKp24V.ImageAlign = CType(resources.GetObject("LB_iKp24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp24V.ImageIndex = CType(resources.GetObject("LB_iKp24V.ImageIndex"), Integer)
        Me.LB_iKp24V.ImeMode = CType(resources.GetObject("LB_iKp24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKp24V.Location = CType(resources.GetObject("LB_iKp24V.Location"), System.Drawing.Point)
        Me.LB_iKp24V.Name = "LB_iKp24V"
        Me.LB_iKp24V.RightToLeft = CType(resources.GetObject("LB_iKp24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKp24V.Size = CType(resources.GetObject("LB_iKp24V.Size"), System.Drawing.Size)
        Me.LB_iKp24V.TabIndex = CType(resources.GetObject("LB_iKp24V.TabIndex"), Integer)
        Me.LB_iKp24V.Text = resources.GetString("LB_iKp24V.Text")
        Me.LB_iKp24V.TextAlign = CType(resources.GetObject("LB_iKp24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp24V.Visible = CType(resources.GetObject("LB_iKp24V.Visible"), Boolean)
        '
        'LB_iKi24V
        '
        Me.LB_iKi24V.AccessibleDescription = CType(resources.GetObject("LB_iKi24V.AccessibleDescription"), String)
        Me.LB_iKi24V.AccessibleName = CType(resources.GetObject("LB_iKi24V.AccessibleName"), String)
        Me.LB_iKi24V.Anchor = CType(resources.GetObject("LB_iKi24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKi24V.AutoSize = CType(resources.GetObject("LB_iKi24V.AutoSize"), Boolean)
        Me.LB_iKi24V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKi24V.Dock = CType(resources.GetObject("LB_iKi24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKi24V.Enabled = CType(resources.GetObject("LB_iKi24V.Enabled"), Boolean)
        Me.LB_iKi24V.Font = CType(resources.GetObject("LB_iKi24V.Font"), System.Drawing.Font)
        Me.LB_iKi24V.Image = CType(resources.GetObject("LB_iKi24V.Image"), System.Drawing.Image)
        Me.LB_iKi24V.ImageAlign = CType(resources.GetObject("LB_iKi24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi24V.ImageIndex = CType(resources.GetObject("LB_iKi24V.ImageIndex"), Integer)
        Me.LB_iKi24V.ImeMode = CType(resources.GetObject("LB_iKi24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKi24V.Location = CType(resources.GetObject("LB_iKi24V.Location"), System.Drawing.Point)
        Me.LB_iKi24V.Name = "LB_iKi24V"
        Me.LB_iKi24V.RightToLeft = CType(resources.GetObject("LB_iKi24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKi24V.Size = CType(resources.GetObject("LB_iKi24V.Size"), System.Drawing.Size)
        Me.LB_iKi24V.TabIndex = CType(resources.GetObject("LB_iKi24V.TabIndex"), Integer)
        Me.LB_iKi24V.Text = resources.GetString("LB_iKi24V.Text")
        Me.LB_iKi24V.TextAlign = CType(resources.GetObject("LB_iKi24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi24V.Visible = CType(resources.GetObject("LB_iKi24V.Visible"), Boolean)
        '
        'LB_iKi230V
        '
        Me.LB_iKi230V.AccessibleDescription = CType(resources.GetObject("LB_iKi230V.AccessibleDescription"), String)
        Me.LB_iKi230V.AccessibleName = CType(resources.GetObject("LB_iKi230V.AccessibleName"), String)
        Me.LB_iKi230V.Anchor = CType(resources.GetObject("LB_iKi230V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKi230V.AutoSize = CType(resources.GetObject("LB_iKi230V.AutoSize"), Boolean)
        Me.LB_iKi230V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKi230V.Dock = CType(resources.GetObject("LB_iKi230V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKi230V.Enabled = CType(resources.GetObject("LB_iKi230V.Enabled"), Boolean)
        Me.LB_iKi230V.Font = CType(resources.GetObject("LB_iKi230V.Font"), System.Drawing.Font)
        Me.LB_iKi230V.Image = CType(resources.GetObject("LB_iKi230V.Image"), System.Drawing.Image)
        Me.LB_iKi230V.ImageAlign = CType(resources.GetObject("LB_iKi230V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi230V.ImageIndex = CType(resources.GetObject("LB_iKi230V.ImageIndex"), Integer)
        Me.LB_iKi230V.ImeMode = CType(resources.GetObject("LB_iKi230V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKi230V.Location = CType(resources.GetObject("LB_iKi230V.Location"), System.Drawing.Point)
        Me.LB_iKi230V.Name = "LB_iKi230V"
        Me.LB_iKi230V.RightToLeft = CType(resources.GetObject("LB_iKi230V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKi230V.Size = CType(resources.GetObject("LB_iKi230V.Size"), System.Drawing.Size)
        Me.LB_iKi230V.TabIndex = CType(resources.GetObject("LB_iKi230V.TabIndex"), Integer)
        Me.LB_iKi230V.Text = resources.GetString("LB_iKi230V.Text")
        Me.LB_iKi230V.TextAlign = CType(resources.GetObject("LB_iKi230V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi230V.Visible = CType(resources.GetObject("LB_iKi230V.Visible"), Boolean)
        '
        'LB_EMK24V
        '
        Me.LB_EMK24V.AccessibleDescription = CType(resources.GetObject("LB_EMK24V.AccessibleDescription"), String)
        Me.LB_EMK24V.AccessibleName = CType(resources.GetObject("LB_EMK24V.AccessibleName"), String)
        Me.LB_EMK24V.Anchor = CType(resources.GetObject("LB_EMK24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EMK24V.AutoSize = CType(resources.GetObject("LB_EMK24V.AutoSize"), Boolean)
        Me.LB_EMK24V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EMK24V.Dock = CType(resources.GetObject("LB_EMK24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EMK24V.Enabled = CType(resources.GetObject("LB_EMK24V.Enabled"), Boolean)
        Me.LB_EMK24V.Font = CType(resources.GetObject("LB_EMK24V.Font"), System.Drawing.Font)
        Me.LB_EMK24V.Image = CType(resources.GetObject("LB_EMK24V.Image"), System.Drawing.Image)
        Me.LB_EMK24V.ImageAlign = CType(resources.GetObject("LB_EMK24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK24V.ImageIndex = CType(resources.GetObject("LB_EMK24V.ImageIndex"), Integer)
        Me.LB_EMK24V.ImeMode = CType(resources.GetObject("LB_EMK24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EMK24V.Location = CType(resources.GetObject("LB_EMK24V.Location"), System.Drawing.Point)
        Me.LB_EMK24V.Name = "LB_EMK24V"
        Me.LB_EMK24V.RightToLeft = CType(resources.GetObject("LB_EMK24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EMK24V.Size = CType(resources.GetObject("LB_EMK24V.Size"), System.Drawing.Size)
        Me.LB_EMK24V.TabIndex = CType(resources.GetObject("LB_EMK24V.TabIndex"), Integer)
        Me.LB_EMK24V.Text = resources.GetString("LB_EMK24V.Text")
        Me.LB_EMK24V.TextAlign = CType(resources.GetObject("LB_EMK24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK24V.Visible = CType(resources.GetObject("LB_EMK24V.Visible"), Boolean)
        '
        'LB_EMK230V
        '
        Me.LB_EMK230V.AccessibleDescription = CType(resources.GetObject("LB_EMK230V.AccessibleDescription"), String)
        Me.LB_EMK230V.AccessibleName = CType(resources.GetObject("LB_EMK230V.AccessibleName"), String)
        Me.LB_EMK230V.Anchor = CType(resources.GetObject("LB_EMK230V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EMK230V.AutoSize = CType(resources.GetObject("LB_EMK230V.AutoSize"), Boolean)
        Me.LB_EMK230V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EMK230V.Dock = CType(resources.GetObject("LB_EMK230V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EMK230V.Enabled = CType(resources.GetObject("LB_EMK230V.Enabled"), Boolean)
        Me.LB_EMK230V.Font = CType(resources.GetObject("LB_EMK230V.Font"), System.Drawing.Font)
        Me.LB_EMK230V.Image = CType(resources.GetObject("LB_EMK230V.Image"), System.Drawing.Image)
        Me.LB_EMK230V.ImageAlign = CType(resources.GetObject("LB_EMK230V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK230V.ImageIndex = CType(resources.GetObject("LB_EMK230V.ImageIndex"), Integer)
        Me.LB_EMK230V.ImeMode = CType(resources.GetObject("LB_EMK230V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EMK230V.Location = CType(resources.GetObject("LB_EMK230V.Location"), System.Drawing.Point)
        Me.LB_EMK230V.Name = "LB_EMK230V"
        Me.LB_EMK230V.RightToLeft = CType(resources.GetObject("LB_EMK230V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EMK230V.Size = CType(resources.GetObject("LB_EMK230V.Size"), System.Drawing.Size)
        Me.LB_EMK230V.TabIndex = CType(resources.GetObject("LB_EMK230V.TabIndex"), Integer)
        Me.LB_EMK230V.Text = resources.GetString("LB_EMK230V.Text")
        Me.LB_EMK230V.TextAlign = CType(resources.GetObject("LB_EMK230V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK230V.Visible = CType(resources.GetObject("LB_EMK230V.Visible"), Boolean)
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
        'ParamSoftwareLimitSpeedInfo
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RTB_Note, Me.GB_Parameters, Me.GB_InfoMonitor, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamReducedVoltageInfo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_InfoMonitor.ResumeLayout(False)
        Me.GB_Parameters.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
