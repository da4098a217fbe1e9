<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamGeneralLimitSwitches
    Inherits ND30Cfg.C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RB_End_getauscht As System.Windows.Forms.RadioButton
    Friend WithEvents RB_End_normal As System.Windows.Forms.RadioButton
    Friend WithEvents RB_End_Highaktiv As System.Windows.Forms.RadioButton
    Friend WithEvents RB_End_Lowaktiv As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Endschalter_1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Endschalter_sperrt As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Endschalter_bremst As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Endschalter_inaktiv As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Endschalter_Pos As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Endschalter_AkPegel As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents LB_Image As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralLimitSwitches))
        Me.GB_Endschalter_Pos = New System.Windows.Forms.GroupBox
        Me.LB_Image = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RB_End_getauscht = New System.Windows.Forms.RadioButton
        Me.RB_End_normal = New System.Windows.Forms.RadioButton
        Me.GB_Endschalter_AkPegel = New System.Windows.Forms.GroupBox
        Me.RB_End_Highaktiv = New System.Windows.Forms.RadioButton
        Me.RB_End_Lowaktiv = New System.Windows.Forms.RadioButton
        Me.GB_Endschalter_1 = New System.Windows.Forms.GroupBox
        Me.RB_Endschalter_sperrt = New System.Windows.Forms.RadioButton
        Me.RB_Endschalter_bremst = New System.Windows.Forms.RadioButton
        Me.RB_Endschalter_inaktiv = New System.Windows.Forms.RadioButton
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Endschalter_Pos.SuspendLayout()
        Me.GB_Endschalter_AkPegel.SuspendLayout()
        Me.GB_Endschalter_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Endschalter_Pos
        '
        Me.GB_Endschalter_Pos.AccessibleDescription = CType(resources.GetObject("GB_Endschalter_Pos.AccessibleDescription"), String)
        Me.GB_Endschalter_Pos.AccessibleName = CType(resources.GetObject("GB_Endschalter_Pos.AccessibleName"), String)
        Me.GB_Endschalter_Pos.Anchor = CType(resources.GetObject("GB_Endschalter_Pos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Endschalter_Pos.BackgroundImage = CType(resources.GetObject("GB_Endschalter_Pos.BackgroundImage"), System.Drawing.Image)
        Me.GB_Endschalter_Pos.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Image, Me.RB_End_getauscht, Me.RB_End_normal})
        Me.GB_Endschalter_Pos.Dock = CType(resources.GetObject("GB_Endschalter_Pos.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Endschalter_Pos.Enabled = CType(resources.GetObject("GB_Endschalter_Pos.Enabled"), Boolean)
        Me.GB_Endschalter_Pos.Font = CType(resources.GetObject("GB_Endschalter_Pos.Font"), System.Drawing.Font)
        Me.GB_Endschalter_Pos.ImeMode = CType(resources.GetObject("GB_Endschalter_Pos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Endschalter_Pos.Location = CType(resources.GetObject("GB_Endschalter_Pos.Location"), System.Drawing.Point)
        Me.GB_Endschalter_Pos.Name = "GB_Endschalter_Pos"
        Me.GB_Endschalter_Pos.RightToLeft = CType(resources.GetObject("GB_Endschalter_Pos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Endschalter_Pos.Size = CType(resources.GetObject("GB_Endschalter_Pos.Size"), System.Drawing.Size)
        Me.GB_Endschalter_Pos.TabIndex = CType(resources.GetObject("GB_Endschalter_Pos.TabIndex"), Integer)
        Me.GB_Endschalter_Pos.TabStop = False
        Me.GB_Endschalter_Pos.Text = resources.GetString("GB_Endschalter_Pos.Text")
        Me.GB_Endschalter_Pos.Visible = CType(resources.GetObject("GB_Endschalter_Pos.Visible"), Boolean)
        '
        'LB_Image
        '
        Me.LB_Image.AccessibleDescription = CType(resources.GetObject("LB_Image.AccessibleDescription"), String)
        Me.LB_Image.AccessibleName = CType(resources.GetObject("LB_Image.AccessibleName"), String)
        Me.LB_Image.Anchor = CType(resources.GetObject("LB_Image.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Image.AutoSize = CType(resources.GetObject("LB_Image.AutoSize"), Boolean)
        Me.LB_Image.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Image.Dock = CType(resources.GetObject("LB_Image.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Image.Enabled = CType(resources.GetObject("LB_Image.Enabled"), Boolean)
        Me.LB_Image.Font = CType(resources.GetObject("LB_Image.Font"), System.Drawing.Font)
        Me.LB_Image.Image = CType(resources.GetObject("LB_Image.Image"), System.Drawing.Bitmap)
        Me.LB_Image.ImageAlign = CType(resources.GetObject("LB_Image.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Image.ImageIndex = CType(resources.GetObject("LB_Image.ImageIndex"), Integer)
        Me.LB_Image.ImageList = Me.ImageList1
        Me.LB_Image.ImeMode = CType(resources.GetObject("LB_Image.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Image.Location = CType(resources.GetObject("LB_Image.Location"), System.Drawing.Point)
        Me.LB_Image.Name = "LB_Image"
        Me.LB_Image.RightToLeft = CType(resources.GetObject("LB_Image.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Image.Size = CType(resources.GetObject("LB_Image.Size"), System.Drawing.Size)
        Me.LB_Image.TabIndex = CType(resources.GetObject("LB_Image.TabIndex"), Integer)
        Me.LB_Image.Text = resources.GetString("LB_Image.Text")
        Me.LB_Image.TextAlign = CType(resources.GetObject("LB_Image.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Image.Visible = CType(resources.GetObject("LB_Image.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'RB_End_getauscht
        '
        Me.RB_End_getauscht.AccessibleDescription = CType(resources.GetObject("RB_End_getauscht.AccessibleDescription"), String)
        Me.RB_End_getauscht.AccessibleName = CType(resources.GetObject("RB_End_getauscht.AccessibleName"), String)
        Me.RB_End_getauscht.Anchor = CType(resources.GetObject("RB_End_getauscht.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_End_getauscht.Appearance = CType(resources.GetObject("RB_End_getauscht.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_End_getauscht.BackgroundImage = CType(resources.GetObject("RB_End_getauscht.BackgroundImage"), System.Drawing.Image)
        Me.RB_End_getauscht.CheckAlign = CType(resources.GetObject("RB_End_getauscht.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_getauscht.Dock = CType(resources.GetObject("RB_End_getauscht.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_End_getauscht.Enabled = CType(resources.GetObject("RB_End_getauscht.Enabled"), Boolean)
        Me.RB_End_getauscht.FlatStyle = CType(resources.GetObject("RB_End_getauscht.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_End_getauscht.Font = CType(resources.GetObject("RB_End_getauscht.Font"), System.Drawing.Font)
        Me.RB_End_getauscht.Image = CType(resources.GetObject("RB_End_getauscht.Image"), System.Drawing.Image)
        Me.RB_End_getauscht.ImageAlign = CType(resources.GetObject("RB_End_getauscht.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_getauscht.ImageIndex = CType(resources.GetObject("RB_End_getauscht.ImageIndex"), Integer)
        Me.RB_End_getauscht.ImeMode = CType(resources.GetObject("RB_End_getauscht.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_End_getauscht.Location = CType(resources.GetObject("RB_End_getauscht.Location"), System.Drawing.Point)
        Me.RB_End_getauscht.Name = "RB_End_getauscht"
        Me.RB_End_getauscht.RightToLeft = CType(resources.GetObject("RB_End_getauscht.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_End_getauscht.Size = CType(resources.GetObject("RB_End_getauscht.Size"), System.Drawing.Size)
        Me.RB_End_getauscht.TabIndex = CType(resources.GetObject("RB_End_getauscht.TabIndex"), Integer)
        Me.RB_End_getauscht.Text = resources.GetString("RB_End_getauscht.Text")
        Me.RB_End_getauscht.TextAlign = CType(resources.GetObject("RB_End_getauscht.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_getauscht.Visible = CType(resources.GetObject("RB_End_getauscht.Visible"), Boolean)
        '
        'RB_End_normal
        '
        Me.RB_End_normal.AccessibleDescription = CType(resources.GetObject("RB_End_normal.AccessibleDescription"), String)
        Me.RB_End_normal.AccessibleName = CType(resources.GetObject("RB_End_normal.AccessibleName"), String)
        Me.RB_End_normal.Anchor = CType(resources.GetObject("RB_End_normal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_End_normal.Appearance = CType(resources.GetObject("RB_End_normal.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_End_normal.BackgroundImage = CType(resources.GetObject("RB_End_normal.BackgroundImage"), System.Drawing.Image)
        Me.RB_End_normal.CheckAlign = CType(resources.GetObject("RB_End_normal.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_normal.Dock = CType(resources.GetObject("RB_End_normal.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_End_normal.Enabled = CType(resources.GetObject("RB_End_normal.Enabled"), Boolean)
        Me.RB_End_normal.FlatStyle = CType(resources.GetObject("RB_End_normal.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_End_normal.Font = CType(resources.GetObject("RB_End_normal.Font"), System.Drawing.Font)
        Me.RB_End_normal.Image = CType(resources.GetObject("RB_End_normal.Image"), System.Drawing.Image)
        Me.RB_End_normal.ImageAlign = CType(resources.GetObject("RB_End_normal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_normal.ImageIndex = CType(resources.GetObject("RB_End_normal.ImageIndex"), Integer)
        Me.RB_End_normal.ImeMode = CType(resources.GetObject("RB_End_normal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_End_normal.Location = CType(resources.GetObject("RB_End_normal.Location"), System.Drawing.Point)
        Me.RB_End_normal.Name = "RB_End_normal"
        Me.RB_End_normal.RightToLeft = CType(resources.GetObject("RB_End_normal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_End_normal.Size = CType(resources.GetObject("RB_End_normal.Size"), System.Drawing.Size)
        Me.RB_End_normal.TabIndex = CType(resources.GetObject("RB_End_normal.TabIndex"), Integer)
        Me.RB_End_normal.Text = resources.GetString("RB_End_normal.Text")
        Me.RB_End_normal.TextAlign = CType(resources.GetObject("RB_End_normal.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_normal.Visible = CType(resources.GetObject("RB_End_normal.Visible"), Boolean)
        '
        'GB_Endschalter_AkPegel
        '
        Me.GB_Endschalter_AkPegel.AccessibleDescription = CType(resources.GetObject("GB_Endschalter_AkPegel.AccessibleDescription"), String)
        Me.GB_Endschalter_AkPegel.AccessibleName = CType(resources.GetObject("GB_Endschalter_AkPegel.AccessibleName"), String)
        Me.GB_Endschalter_AkPegel.Anchor = CType(resources.GetObject("GB_Endschalter_AkPegel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Endschalter_AkPegel.BackgroundImage = CType(resources.GetObject("GB_Endschalter_AkPegel.BackgroundImage"), System.Drawing.Image)
        Me.GB_Endschalter_AkPegel.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_End_Highaktiv, Me.RB_End_Lowaktiv})
        Me.GB_Endschalter_AkPegel.Dock = CType(resources.GetObject("GB_Endschalter_AkPegel.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Endschalter_AkPegel.Enabled = CType(resources.GetObject("GB_Endschalter_AkPegel.Enabled"), Boolean)
        Me.GB_Endschalter_AkPegel.Font = CType(resources.GetObject("GB_Endschalter_AkPegel.Font"), System.Drawing.Font)
        Me.GB_Endschalter_AkPegel.ImeMode = CType(resources.GetObject("GB_Endschalter_AkPegel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Endschalter_AkPegel.Location = CType(resources.GetObject("GB_Endschalter_AkPegel.Location"), System.Drawing.Point)
        Me.GB_Endschalter_AkPegel.Name = "GB_Endschalter_AkPegel"
        Me.GB_Endschalter_AkPegel.RightToLeft = CType(resources.GetObject("GB_Endschalter_AkPegel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Endschalter_AkPegel.Size = CType(resources.GetObject("GB_Endschalter_AkPegel.Size"), System.Drawing.Size)
        Me.GB_Endschalter_AkPegel.TabIndex = CType(resources.GetObject("GB_Endschalter_AkPegel.TabIndex"), Integer)
        Me.GB_Endschalter_AkPegel.TabStop = False
        Me.GB_Endschalter_AkPegel.Text = resources.GetString("GB_Endschalter_AkPegel.Text")
        Me.GB_Endschalter_AkPegel.Visible = CType(resources.GetObject("GB_Endschalter_AkPegel.Visible"), Boolean)
        '
        'RB_End_Highaktiv
        '
        Me.RB_End_Highaktiv.AccessibleDescription = CType(resources.GetObject("RB_End_Highaktiv.AccessibleDescription"), String)
        Me.RB_End_Highaktiv.AccessibleName = CType(resources.GetObject("RB_End_Highaktiv.AccessibleName"), String)
        Me.RB_End_Highaktiv.Anchor = CType(resources.GetObject("RB_End_Highaktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_End_Highaktiv.Appearance = CType(resources.GetObject("RB_End_Highaktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_End_Highaktiv.BackgroundImage = CType(resources.GetObject("RB_End_Highaktiv.BackgroundImage"), System.Drawing.Image)
        Me.RB_End_Highaktiv.CheckAlign = CType(resources.GetObject("RB_End_Highaktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Highaktiv.Dock = CType(resources.GetObject("RB_End_Highaktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_End_Highaktiv.Enabled = CType(resources.GetObject("RB_End_Highaktiv.Enabled"), Boolean)
        Me.RB_End_Highaktiv.FlatStyle = CType(resources.GetObject("RB_End_Highaktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_End_Highaktiv.Font = CType(resources.GetObject("RB_End_Highaktiv.Font"), System.Drawing.Font)
        Me.RB_End_Highaktiv.Image = CType(resources.GetObject("RB_End_Highaktiv.Image"), System.Drawing.Image)
        Me.RB_End_Highaktiv.ImageAlign = CType(resources.GetObject("RB_End_Highaktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Highaktiv.ImageIndex = CType(resources.GetObject("RB_End_Highaktiv.ImageIndex"), Integer)
        Me.RB_End_Highaktiv.ImeMode = CType(resources.GetObject("RB_End_Highaktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_End_Highaktiv.Location = CType(resources.GetObject("RB_End_Highaktiv.Location"), System.Drawing.Point)
        Me.RB_End_Highaktiv.Name = "RB_End_Highaktiv"
        Me.RB_End_Highaktiv.RightToLeft = CType(resources.GetObject("RB_End_Highaktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_End_Highaktiv.Size = CType(resources.GetObject("RB_End_Highaktiv.Size"), System.Drawing.Size)
        Me.RB_End_Highaktiv.TabIndex = CType(resources.GetObject("RB_End_Highaktiv.TabIndex"), Integer)
        Me.RB_End_Highaktiv.Text = resources.GetString("RB_End_Highaktiv.Text")
        Me.RB_End_Highaktiv.TextAlign = CType(resources.GetObject("RB_End_Highaktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Highaktiv.Visible = CType(resources.GetObject("RB_End_Highaktiv.Visible"), Boolean)
        '
        'RB_End_Lowaktiv
        '
        Me.RB_End_Lowaktiv.AccessibleDescription = CType(resources.GetObject("RB_End_Lowaktiv.AccessibleDescription"), String)
        Me.RB_End_Lowaktiv.AccessibleName = CType(resources.GetObject("RB_End_Lowaktiv.AccessibleName"), String)
        Me.RB_End_Lowaktiv.Anchor = CType(resources.GetObject("RB_End_Lowaktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_End_Lowaktiv.Appearance = CType(resources.GetObject("RB_End_Lowaktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_End_Lowaktiv.BackgroundImage = CType(resources.GetObject("RB_End_Lowaktiv.BackgroundImage"), System.Drawing.Image)
        Me.RB_End_Lowaktiv.CheckAlign = CType(resources.GetObject("RB_End_Lowaktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Lowaktiv.Dock = CType(resources.GetObject("RB_End_Lowaktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_End_Lowaktiv.Enabled = CType(resources.GetObject("RB_End_Lowaktiv.Enabled"), Boolean)
        Me.RB_End_Lowaktiv.FlatStyle = CType(resources.GetObject("RB_End_Lowaktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_End_Lowaktiv.Font = CType(resources.GetObject("RB_End_Lowaktiv.Font"), System.Drawing.Font)
        Me.RB_End_Lowaktiv.Image = CType(resources.GetObject("RB_End_Lowaktiv.Image"), System.Drawing.Image)
        Me.RB_End_Lowaktiv.ImageAlign = CType(resources.GetObject("RB_End_Lowaktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Lowaktiv.ImageIndex = CType(resources.GetObject("RB_End_Lowaktiv.ImageIndex"), Integer)
        Me.RB_End_Lowaktiv.ImeMode = CType(resources.GetObject("RB_End_Lowaktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_End_Lowaktiv.Location = CType(resources.GetObject("RB_End_Lowaktiv.Location"), System.Drawing.Point)
        Me.RB_End_Lowaktiv.Name = "RB_End_Lowaktiv"
        Me.RB_End_Lowaktiv.RightToLeft = CType(resources.GetObject("RB_End_Lowaktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_End_Lowaktiv.Size = CType(resources.GetObject("RB_End_Lowaktiv.Size"), System.Drawing.Size)
        Me.RB_End_Lowaktiv.TabIndex = CType(resources.GetObject("RB_End_Lowaktiv.TabIndex"), Integer)
        Me.RB_End_Lowaktiv.Text = resources.GetString("RB_End_Lowaktiv.Text")
        Me.RB_End_Lowaktiv.TextAlign = CType(resources.GetObject("RB_End_Lowaktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_End_Lowaktiv.Visible = CType(resources.GetObject("RB_End_Lowaktiv.Visible"), Boolean)
        '
        'GB_Endschalter_1
        '
        Me.GB_Endschalter_1.AccessibleDescription = CType(resources.GetObject("GB_Endschalter_1.AccessibleDescription"), String)
        Me.GB_Endschalter_1.AccessibleName = CType(resources.GetObject("GB_Endschalter_1.AccessibleName"), String)
        Me.GB_Endschalter_1.Anchor = CType(resources.GetObject("GB_Endschalter_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Endschalter_1.BackgroundImage = CType(resources.GetObject("GB_Endschalter_1.BackgroundImage"), System.Drawing.Image)
        Me.GB_Endschalter_1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Endschalter_sperrt, Me.RB_Endschalter_bremst, Me.RB_Endschalter_inaktiv})
        Me.GB_Endschalter_1.Dock = CType(resources.GetObject("GB_Endschalter_1.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Endschalter_1.Enabled = CType(resources.GetObject("GB_Endschalter_1.Enabled"), Boolean)
        Me.GB_Endschalter_1.Font = CType(resources.GetObject("GB_Endschalter_1.Font"), System.Drawing.Font)
        Me.GB_Endschalter_1.ImeMode = CType(resources.GetObject("GB_Endschalter_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Endschalter_1.Location = CType(resources.GetObject("GB_Endschalter_1.Location"), System.Drawing.Point)
        Me.GB_Endschalter_1.Name = "GB_Endschalter_1"
        Me.GB_Endschalter_1.RightToLeft = CType(resources.GetObject("GB_Endschalter_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Endschalter_1.Size = CType(resources.GetObject("GB_Endschalter_1.Size"), System.Drawing.Size)
        Me.GB_Endschalter_1.TabIndex = CType(resources.GetObject("GB_Endschalter_1.TabIndex"), Integer)
        Me.GB_Endschalter_1.TabStop = False
        Me.GB_Endschalter_1.Text = resources.GetString("GB_Endschalter_1.Text")
        Me.GB_Endschalter_1.Visible = CType(resources.GetObject("GB_Endschalter_1.Visible"), Boolean)
        '
        'RB_Endschalter_sperrt
        '
        Me.RB_Endschalter_sperrt.AccessibleDescription = CType(resources.GetObject("RB_Endschalter_sperrt.AccessibleDescription"), String)
        Me.RB_Endschalter_sperrt.AccessibleName = CType(resources.GetObject("RB_Endschalter_sperrt.AccessibleName"), String)
        Me.RB_Endschalter_sperrt.Anchor = CType(resources.GetObject("RB_Endschalter_sperrt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Endschalter_sperrt.Appearance = CType(resources.GetObject("RB_Endschalter_sperrt.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Endschalter_sperrt.BackgroundImage = CType(resources.GetObject("RB_Endschalter_sperrt.BackgroundImage"), System.Drawing.Image)
        Me.RB_Endschalter_sperrt.CheckAlign = CType(resources.GetObject("RB_Endschalter_sperrt.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_sperrt.Dock = CType(resources.GetObject("RB_Endschalter_sperrt.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Endschalter_sperrt.Enabled = CType(resources.GetObject("RB_Endschalter_sperrt.Enabled"), Boolean)
        Me.RB_Endschalter_sperrt.FlatStyle = CType(resources.GetObject("RB_Endschalter_sperrt.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Endschalter_sperrt.Font = CType(resources.GetObject("RB_Endschalter_sperrt.Font"), System.Drawing.Font)
        Me.RB_Endschalter_sperrt.Image = CType(resources.GetObject("RB_Endschalter_sperrt.Image"), System.Drawing.Image)
        Me.RB_Endschalter_sperrt.ImageAlign = CType(resources.GetObject("RB_Endschalter_sperrt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_sperrt.ImageIndex = CType(resources.GetObject("RB_Endschalter_sperrt.ImageIndex"), Integer)
        Me.RB_Endschalter_sperrt.ImeMode = CType(resources.GetObject("RB_Endschalter_sperrt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Endschalter_sperrt.Location = CType(resources.GetObject("RB_Endschalter_sperrt.Location"), System.Drawing.Point)
        Me.RB_Endschalter_sperrt.Name = "RB_Endschalter_sperrt"
        Me.RB_Endschalter_sperrt.RightToLeft = CType(resources.GetObject("RB_Endschalter_sperrt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Endschalter_sperrt.Size = CType(resources.GetObject("RB_Endschalter_sperrt.Size"), System.Drawing.Size)
        Me.RB_Endschalter_sperrt.TabIndex = CType(resources.GetObject("RB_Endschalter_sperrt.TabIndex"), Integer)
        Me.RB_Endschalter_sperrt.Text = resources.GetString("RB_Endschalter_sperrt.Text")
        Me.RB_Endschalter_sperrt.TextAlign = CType(resources.GetObject("RB_Endschalter_sperrt.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_sperrt.Visible = CType(resources.GetObject("RB_Endschalter_sperrt.Visible"), Boolean)
        '
        'RB_Endschalter_bremst
        '
        Me.RB_Endschalter_bremst.AccessibleDescription = CType(resources.GetObject("RB_Endschalter_bremst.AccessibleDescription"), String)
        Me.RB_Endschalter_bremst.AccessibleName = CType(resources.GetObject("RB_Endschalter_bremst.AccessibleName"), String)
        Me.RB_Endschalter_bremst.Anchor = CType(resources.GetObject("RB_Endschalter_bremst.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Endschalter_bremst.Appearance = CType(resources.GetObject("RB_Endschalter_bremst.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Endschalter_bremst.BackgroundImage = CType(resources.GetObject("RB_Endschalter_bremst.BackgroundImage"), System.Drawing.Image)
        Me.RB_Endschalter_bremst.CheckAlign = CType(resources.GetObject("RB_Endschalter_bremst.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_bremst.Dock = CType(resources.GetObject("RB_Endschalter_bremst.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Endschalter_bremst.Enabled = CType(resources.GetObject("RB_Endschalter_bremst.Enabled"), Boolean)
        Me.RB_Endschalter_bremst.FlatStyle = CType(resources.GetObject("RB_Endschalter_bremst.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Endschalter_bremst.Font = CType(resources.GetObject("RB_Endschalter_bremst.Font"), System.Drawing.Font)
        Me.RB_Endschalter_bremst.Image = CType(resources.GetObject("RB_Endschalter_bremst.Image"), System.Drawing.Image)
        Me.RB_Endschalter_bremst.ImageAlign = CType(resources.GetObject("RB_Endschalter_bremst.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_bremst.ImageIndex = CType(resources.GetObject("RB_Endschalter_bremst.ImageIndex"), Integer)
        Me.RB_Endschalter_bremst.ImeMode = CType(resources.GetObject("RB_Endschalter_bremst.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Endschalter_bremst.Location = CType(resources.GetObject("RB_Endschalter_bremst.Location"), System.Drawing.Point)
        Me.RB_Endschalter_bremst.Name = "RB_Endschalter_bremst"
        Me.RB_Endschalter_bremst.RightToLeft = CType(resources.GetObject("RB_Endschalter_bremst.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Endschalter_bremst.Size = CType(resources.GetObject("RB_Endschalter_bremst.Size"), System.Drawing.Size)
        Me.RB_Endschalter_bremst.TabIndex = CType(resources.GetObject("RB_Endschalter_bremst.TabIndex"), Integer)
        Me.RB_Endschalter_bremst.Text = resources.GetString("RB_Endschalter_bremst.Text")
        Me.RB_Endschalter_bremst.TextAlign = CType(resources.GetObject("RB_Endschalter_bremst.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_bremst.Visible = CType(resources.GetObject("RB_Endschalter_bremst.Visible"), Boolean)
        '
        'RB_Endschalter_inaktiv
        '
        Me.RB_Endschalter_inaktiv.AccessibleDescription = CType(resources.GetObject("RB_Endschalter_inaktiv.AccessibleDescription"), String)
        Me.RB_Endschalter_inaktiv.AccessibleName = CType(resources.GetObject("RB_Endschalter_inaktiv.AccessibleName"), String)
        Me.RB_Endschalter_inaktiv.Anchor = CType(resources.GetObject("RB_Endschalter_inaktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Endschalter_inaktiv.Appearance = CType(resources.GetObject("RB_Endschalter_inaktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Endschalter_inaktiv.BackgroundImage = CType(resources.GetObject("RB_Endschalter_inaktiv.BackgroundImage"), System.Drawing.Image)
        Me.RB_Endschalter_inaktiv.CheckAlign = CType(resources.GetObject("RB_Endschalter_inaktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_inaktiv.Dock = CType(resources.GetObject("RB_Endschalter_inaktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Endschalter_inaktiv.Enabled = CType(resources.GetObject("RB_Endschalter_inaktiv.Enabled"), Boolean)
        Me.RB_Endschalter_inaktiv.FlatStyle = CType(resources.GetObject("RB_Endschalter_inaktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Endschalter_inaktiv.Font = CType(resources.GetObject("RB_Endschalter_inaktiv.Font"), System.Drawing.Font)
        Me.RB_Endschalter_inaktiv.Image = CType(resources.GetObject("RB_Endschalter_inaktiv.Image"), System.Drawing.Image)
        Me.RB_Endschalter_inaktiv.ImageAlign = CType(resources.GetObject("RB_Endschalter_inaktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_inaktiv.ImageIndex = CType(resources.GetObject("RB_Endschalter_inaktiv.ImageIndex"), Integer)
        Me.RB_Endschalter_inaktiv.ImeMode = CType(resources.GetObject("RB_Endschalter_inaktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Endschalter_inaktiv.Location = CType(resources.GetObject("RB_Endschalter_inaktiv.Location"), System.Drawing.Point)
        Me.RB_Endschalter_inaktiv.Name = "RB_Endschalter_inaktiv"
        Me.RB_Endschalter_inaktiv.RightToLeft = CType(resources.GetObject("RB_Endschalter_inaktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Endschalter_inaktiv.Size = CType(resources.GetObject("RB_Endschalter_inaktiv.Size"), System.Drawing.Size)
        Me.RB_Endschalter_inaktiv.TabIndex = CType(resources.GetObject("RB_Endschalter_inaktiv.TabIndex"), Integer)
        Me.RB_Endschalter_inaktiv.Text = resources.GetString("RB_Endschalter_inaktiv.Text")
        Me.RB_Endschalter_inaktiv.TextAlign = CType(resources.GetObject("RB_Endschalter_inaktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Endschalter_inaktiv.Visible = CType(resources.GetObject("RB_Endschalter_inaktiv.Visible"), Boolean)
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
        'ParamGeneralLimitSwitches
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Endschalter_Pos, Me.GB_Endschalter_AkPegel, Me.GB_Endschalter_1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEndSchalter"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Endschalter_Pos.ResumeLayout(False)
        Me.GB_Endschalter_AkPegel.ResumeLayout(False)
        Me.GB_Endschalter_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
