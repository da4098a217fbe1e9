Partial Public Class ParamProfibusApplication

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GB_Homing As System.Windows.Forms.GroupBox
    Friend WithEvents TB_RefV1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RefV2 As System.Windows.Forms.TextBox
    Friend WithEvents LB_SpdUnit1 As System.Windows.Forms.Label
    Friend WithEvents LB_SpdUnit2 As System.Windows.Forms.Label
    Friend WithEvents RB_Positive As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Negative As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GB_Positioning As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_Window As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LB_DistanceUnit As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer. 
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamProfibusApplication))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Homing = New System.Windows.Forms.GroupBox
        Me.RB_Positive = New System.Windows.Forms.RadioButton
        Me.RB_Negative = New System.Windows.Forms.RadioButton
        Me.LB_SpdUnit1 = New System.Windows.Forms.Label
        Me.LB_SpdUnit2 = New System.Windows.Forms.Label
        Me.TB_RefV1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_RefV2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GB_Positioning = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB_Window = New System.Windows.Forms.TextBox
        Me.LB_DistanceUnit = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GB_Homing.SuspendLayout()
        Me.GB_Positioning.SuspendLayout()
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
        Me.ToolTip1.SetToolTip(Me.LB_PageName, resources.GetString("LB_PageName.ToolTip"))
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'GB_Homing
        '
        Me.GB_Homing.AccessibleDescription = CType(resources.GetObject("GB_Homing.AccessibleDescription"), String)
        Me.GB_Homing.AccessibleName = CType(resources.GetObject("GB_Homing.AccessibleName"), String)
        Me.GB_Homing.Anchor = CType(resources.GetObject("GB_Homing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Homing.BackgroundImage = CType(resources.GetObject("GB_Homing.BackgroundImage"), System.Drawing.Image)
        Me.GB_Homing.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Positive, Me.RB_Negative, Me.LB_SpdUnit1, Me.LB_SpdUnit2, Me.TB_RefV1, Me.Label1, Me.Label2, Me.TB_RefV2, Me.Label3})
        Me.GB_Homing.Dock = CType(resources.GetObject("GB_Homing.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Homing.Enabled = CType(resources.GetObject("GB_Homing.Enabled"), Boolean)
        Me.GB_Homing.Font = CType(resources.GetObject("GB_Homing.Font"), System.Drawing.Font)
        Me.GB_Homing.ImeMode = CType(resources.GetObject("GB_Homing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Homing.Location = CType(resources.GetObject("GB_Homing.Location"), System.Drawing.Point)
        Me.GB_Homing.Name = "GB_Homing"
        Me.GB_Homing.RightToLeft = CType(resources.GetObject("GB_Homing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Homing.Size = CType(resources.GetObject("GB_Homing.Size"), System.Drawing.Size)
        Me.GB_Homing.TabIndex = CType(resources.GetObject("GB_Homing.TabIndex"), Integer)
        Me.GB_Homing.TabStop = False
        Me.GB_Homing.Text = resources.GetString("GB_Homing.Text")
        Me.ToolTip1.SetToolTip(Me.GB_Homing, resources.GetString("GB_Homing.ToolTip"))
        Me.GB_Homing.Visible = CType(resources.GetObject("GB_Homing.Visible"), Boolean)
        '
        'RB_Positive
        '
        Me.RB_Positive.AccessibleDescription = CType(resources.GetObject("RB_Positive.AccessibleDescription"), String)
        Me.RB_Positive.AccessibleName = CType(resources.GetObject("RB_Positive.AccessibleName"), String)
        Me.RB_Positive.Anchor = CType(resources.GetObject("RB_Positive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Positive.Appearance = CType(resources.GetObject("RB_Positive.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Positive.BackgroundImage = CType(resources.GetObject("RB_Positive.BackgroundImage"), System.Drawing.Image)
        Me.RB_Positive.CheckAlign = CType(resources.GetObject("RB_Positive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Positive.Checked = True
        Me.RB_Positive.Dock = CType(resources.GetObject("RB_Positive.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Positive.Enabled = CType(resources.GetObject("RB_Positive.Enabled"), Boolean)
        Me.RB_Positive.FlatStyle = CType(resources.GetObject("RB_Positive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Positive.Font = CType(resources.GetObject("RB_Positive.Font"), System.Drawing.Font)
        Me.RB_Positive.Image = CType(resources.GetObject("RB_Positive.Image"), System.Drawing.Image)
        Me.RB_Positive.ImageAlign = CType(resources.GetObject("RB_Positive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Positive.ImageIndex = CType(resources.GetObject("RB_Positive.ImageIndex"), Integer)
        Me.RB_Positive.ImeMode = CType(resources.GetObject("RB_Positive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Positive.Location = CType(resources.GetObject("RB_Positive.Location"), System.Drawing.Point)
        Me.RB_Positive.Name = "RB_Positive"
        Me.RB_Positive.RightToLeft = CType(resources.GetObject("RB_Positive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Positive.Size = CType(resources.GetObject("RB_Positive.Size"), System.Drawing.Size)
        Me.RB_Positive.TabIndex = CType(resources.GetObject("RB_Positive.TabIndex"), Integer)
        Me.RB_Positive.TabStop = True
        Me.RB_Positive.Text = resources.GetString("RB_Positive.Text")
        Me.RB_Positive.TextAlign = CType(resources.GetObject("RB_Positive.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RB_Positive, resources.GetString("RB_Positive.ToolTip"))
        Me.RB_Positive.Visible = CType(resources.GetObject("RB_Positive.Visible"), Boolean)
        '
        'RB_Negative
        '
        Me.RB_Negative.AccessibleDescription = CType(resources.GetObject("RB_Negative.AccessibleDescription"), String)
        Me.RB_Negative.AccessibleName = CType(resources.GetObject("RB_Negative.AccessibleName"), String)
        Me.RB_Negative.Anchor = CType(resources.GetObject("RB_Negative.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Negative.Appearance = CType(resources.GetObject("RB_Negative.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Negative.BackgroundImage = CType(resources.GetObject("RB_Negative.BackgroundImage"), System.Drawing.Image)
        Me.RB_Negative.CheckAlign = CType(resources.GetObject("RB_Negative.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Negative.Dock = CType(resources.GetObject("RB_Negative.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Negative.Enabled = CType(resources.GetObject("RB_Negative.Enabled"), Boolean)
        Me.RB_Negative.FlatStyle = CType(resources.GetObject("RB_Negative.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Negative.Font = CType(resources.GetObject("RB_Negative.Font"), System.Drawing.Font)
        Me.RB_Negative.Image = CType(resources.GetObject("RB_Negative.Image"), System.Drawing.Image)
        Me.RB_Negative.ImageAlign = CType(resources.GetObject("RB_Negative.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Negative.ImageIndex = CType(resources.GetObject("RB_Negative.ImageIndex"), Integer)
        Me.RB_Negative.ImeMode = CType(resources.GetObject("RB_Negative.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Negative.Location = CType(resources.GetObject("RB_Negative.Location"), System.Drawing.Point)
        Me.RB_Negative.Name = "RB_Negative"
        Me.RB_Negative.RightToLeft = CType(resources.GetObject("RB_Negative.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Negative.Size = CType(resources.GetObject("RB_Negative.Size"), System.Drawing.Size)
        Me.RB_Negative.TabIndex = CType(resources.GetObject("RB_Negative.TabIndex"), Integer)
        Me.RB_Negative.Text = resources.GetString("RB_Negative.Text")
        Me.RB_Negative.TextAlign = CType(resources.GetObject("RB_Negative.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RB_Negative, resources.GetString("RB_Negative.ToolTip"))
        Me.RB_Negative.Visible = CType(resources.GetObject("RB_Negative.Visible"), Boolean)
        '
        'LB_SpdUnit1
        '
        Me.LB_SpdUnit1.AccessibleDescription = CType(resources.GetObject("LB_SpdUnit1.AccessibleDescription"), String)
        Me.LB_SpdUnit1.AccessibleName = CType(resources.GetObject("LB_SpdUnit1.AccessibleName"), String)
        Me.LB_SpdUnit1.Anchor = CType(resources.GetObject("LB_SpdUnit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SpdUnit1.AutoSize = CType(resources.GetObject("LB_SpdUnit1.AutoSize"), Boolean)
        Me.LB_SpdUnit1.Dock = CType(resources.GetObject("LB_SpdUnit1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SpdUnit1.Enabled = CType(resources.GetObject("LB_SpdUnit1.Enabled"), Boolean)
        Me.LB_SpdUnit1.Font = CType(resources.GetObject("LB_SpdUnit1.Font"), System.Drawing.Font)
        Me.LB_SpdUnit1.Image = CType(resources.GetObject("LB_SpdUnit1.Image"), System.Drawing.Image)
        Me.LB_SpdUnit1.ImageAlign = CType(resources.GetObject("LB_SpdUnit1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpdUnit1.ImageIndex = CType(resources.GetObject("LB_SpdUnit1.ImageIndex"), Integer)
        Me.LB_SpdUnit1.ImeMode = CType(resources.GetObject("LB_SpdUnit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SpdUnit1.Location = CType(resources.GetObject("LB_SpdUnit1.Location"), System.Drawing.Point)
        Me.LB_SpdUnit1.Name = "LB_SpdUnit1"
        Me.LB_SpdUnit1.RightToLeft = CType(resources.GetObject("LB_SpdUnit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SpdUnit1.Size = CType(resources.GetObject("LB_SpdUnit1.Size"), System.Drawing.Size)
        Me.LB_SpdUnit1.TabIndex = CType(resources.GetObject("LB_SpdUnit1.TabIndex"), Integer)
        Me.LB_SpdUnit1.Text = resources.GetString("LB_SpdUnit1.Text")
        Me.LB_SpdUnit1.TextAlign = CType(resources.GetObject("LB_SpdUnit1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LB_SpdUnit1, resources.GetString("LB_SpdUnit1.ToolTip"))
        Me.LB_SpdUnit1.Visible = CType(resources.GetObject("LB_SpdUnit1.Visible"), Boolean)
        '
        'LB_SpdUnit2
        '
        Me.LB_SpdUnit2.AccessibleDescription = CType(resources.GetObject("LB_SpdUnit2.AccessibleDescription"), String)
        Me.LB_SpdUnit2.AccessibleName = CType(resources.GetObject("LB_SpdUnit2.AccessibleName"), String)
        Me.LB_SpdUnit2.Anchor = CType(resources.GetObject("LB_SpdUnit2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SpdUnit2.AutoSize = CType(resources.GetObject("LB_SpdUnit2.AutoSize"), Boolean)
        Me.LB_SpdUnit2.Dock = CType(resources.GetObject("LB_SpdUnit2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SpdUnit2.Enabled = CType(resources.GetObject("LB_SpdUnit2.Enabled"), Boolean)
        Me.LB_SpdUnit2.Font = CType(resources.GetObject("LB_SpdUnit2.Font"), System.Drawing.Font)
        Me.LB_SpdUnit2.Image = CType(resources.GetObject("LB_SpdUnit2.Image"), System.Drawing.Image)
        Me.LB_SpdUnit2.ImageAlign = CType(resources.GetObject("LB_SpdUnit2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpdUnit2.ImageIndex = CType(resources.GetObject("LB_SpdUnit2.ImageIndex"), Integer)
        Me.LB_SpdUnit2.ImeMode = CType(resources.GetObject("LB_SpdUnit2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SpdUnit2.Location = CType(resources.GetObject("LB_SpdUnit2.Location"), System.Drawing.Point)
        Me.LB_SpdUnit2.Name = "LB_SpdUnit2"
        Me.LB_SpdUnit2.RightToLeft = CType(resources.GetObject("LB_SpdUnit2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SpdUnit2.Size = CType(resources.GetObject("LB_SpdUnit2.Size"), System.Drawing.Size)
        Me.LB_SpdUnit2.TabIndex = CType(resources.GetObject("LB_SpdUnit2.TabIndex"), Integer)
        Me.LB_SpdUnit2.Text = resources.GetString("LB_SpdUnit2.Text")
        Me.LB_SpdUnit2.TextAlign = CType(resources.GetObject("LB_SpdUnit2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LB_SpdUnit2, resources.GetString("LB_SpdUnit2.ToolTip"))
        Me.LB_SpdUnit2.Visible = CType(resources.GetObject("LB_SpdUnit2.Visible"), Boolean)
        '
        'TB_RefV1
        '
        Me.TB_RefV1.AccessibleDescription = CType(resources.GetObject("TB_RefV1.AccessibleDescription"), String)
        Me.TB_RefV1.AccessibleName = CType(resources.GetObject("TB_RefV1.AccessibleName"), String)
        Me.TB_RefV1.Anchor = CType(resources.GetObject("TB_RefV1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_RefV1.AutoSize = CType(resources.GetObject("TB_RefV1.AutoSize"), Boolean)
        Me.TB_RefV1.BackgroundImage = CType(resources.GetObject("TB_RefV1.BackgroundImage"), System.Drawing.Image)
        Me.TB_RefV1.Dock = CType(resources.GetObject("TB_RefV1.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_RefV1.Enabled = CType(resources.GetObject("TB_RefV1.Enabled"), Boolean)
        Me.TB_RefV1.Font = CType(resources.GetObject("TB_RefV1.Font"), System.Drawing.Font)
        Me.TB_RefV1.ImeMode = CType(resources.GetObject("TB_RefV1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_RefV1.Location = CType(resources.GetObject("TB_RefV1.Location"), System.Drawing.Point)
        Me.TB_RefV1.MaxLength = CType(resources.GetObject("TB_RefV1.MaxLength"), Integer)
        Me.TB_RefV1.Multiline = CType(resources.GetObject("TB_RefV1.Multiline"), Boolean)
        Me.TB_RefV1.Name = "TB_RefV1"
        Me.TB_RefV1.PasswordChar = CType(resources.GetObject("TB_RefV1.PasswordChar"), Char)
        Me.TB_RefV1.RightToLeft = CType(resources.GetObject("TB_RefV1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_RefV1.ScrollBars = CType(resources.GetObject("TB_RefV1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_RefV1.Size = CType(resources.GetObject("TB_RefV1.Size"), System.Drawing.Size)
        Me.TB_RefV1.TabIndex = CType(resources.GetObject("TB_RefV1.TabIndex"), Integer)
        Me.TB_RefV1.Tag = "1"
        Me.TB_RefV1.Text = resources.GetString("TB_RefV1.Text")
        Me.TB_RefV1.TextAlign = CType(resources.GetObject("TB_RefV1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TB_RefV1, resources.GetString("TB_RefV1.ToolTip"))
        Me.TB_RefV1.Visible = CType(resources.GetObject("TB_RefV1.Visible"), Boolean)
        Me.TB_RefV1.WordWrap = CType(resources.GetObject("TB_RefV1.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'TB_RefV2
        '
        Me.TB_RefV2.AccessibleDescription = CType(resources.GetObject("TB_RefV2.AccessibleDescription"), String)
        Me.TB_RefV2.AccessibleName = CType(resources.GetObject("TB_RefV2.AccessibleName"), String)
        Me.TB_RefV2.Anchor = CType(resources.GetObject("TB_RefV2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_RefV2.AutoSize = CType(resources.GetObject("TB_RefV2.AutoSize"), Boolean)
        Me.TB_RefV2.BackgroundImage = CType(resources.GetObject("TB_RefV2.BackgroundImage"), System.Drawing.Image)
        Me.TB_RefV2.Dock = CType(resources.GetObject("TB_RefV2.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_RefV2.Enabled = CType(resources.GetObject("TB_RefV2.Enabled"), Boolean)
        Me.TB_RefV2.Font = CType(resources.GetObject("TB_RefV2.Font"), System.Drawing.Font)
        Me.TB_RefV2.ImeMode = CType(resources.GetObject("TB_RefV2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_RefV2.Location = CType(resources.GetObject("TB_RefV2.Location"), System.Drawing.Point)
        Me.TB_RefV2.MaxLength = CType(resources.GetObject("TB_RefV2.MaxLength"), Integer)
        Me.TB_RefV2.Multiline = CType(resources.GetObject("TB_RefV2.Multiline"), Boolean)
        Me.TB_RefV2.Name = "TB_RefV2"
        Me.TB_RefV2.PasswordChar = CType(resources.GetObject("TB_RefV2.PasswordChar"), Char)
        Me.TB_RefV2.RightToLeft = CType(resources.GetObject("TB_RefV2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_RefV2.ScrollBars = CType(resources.GetObject("TB_RefV2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_RefV2.Size = CType(resources.GetObject("TB_RefV2.Size"), System.Drawing.Size)
        Me.TB_RefV2.TabIndex = CType(resources.GetObject("TB_RefV2.TabIndex"), Integer)
        Me.TB_RefV2.Tag = "2"
        Me.TB_RefV2.Text = resources.GetString("TB_RefV2.Text")
        Me.TB_RefV2.TextAlign = CType(resources.GetObject("TB_RefV2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TB_RefV2, resources.GetString("TB_RefV2.ToolTip"))
        Me.TB_RefV2.Visible = CType(resources.GetObject("TB_RefV2.Visible"), Boolean)
        Me.TB_RefV2.WordWrap = CType(resources.GetObject("TB_RefV2.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'GB_Positioning
        '
        Me.GB_Positioning.AccessibleDescription = CType(resources.GetObject("GB_Positioning.AccessibleDescription"), String)
        Me.GB_Positioning.AccessibleName = CType(resources.GetObject("GB_Positioning.AccessibleName"), String)
        Me.GB_Positioning.Anchor = CType(resources.GetObject("GB_Positioning.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Positioning.BackgroundImage = CType(resources.GetObject("GB_Positioning.BackgroundImage"), System.Drawing.Image)
        Me.GB_Positioning.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.TB_Window, Me.LB_DistanceUnit})
        Me.GB_Positioning.Dock = CType(resources.GetObject("GB_Positioning.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Positioning.Enabled = CType(resources.GetObject("GB_Positioning.Enabled"), Boolean)
        Me.GB_Positioning.Font = CType(resources.GetObject("GB_Positioning.Font"), System.Drawing.Font)
        Me.GB_Positioning.ImeMode = CType(resources.GetObject("GB_Positioning.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Positioning.Location = CType(resources.GetObject("GB_Positioning.Location"), System.Drawing.Point)
        Me.GB_Positioning.Name = "GB_Positioning"
        Me.GB_Positioning.RightToLeft = CType(resources.GetObject("GB_Positioning.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Positioning.Size = CType(resources.GetObject("GB_Positioning.Size"), System.Drawing.Size)
        Me.GB_Positioning.TabIndex = CType(resources.GetObject("GB_Positioning.TabIndex"), Integer)
        Me.GB_Positioning.TabStop = False
        Me.GB_Positioning.Text = resources.GetString("GB_Positioning.Text")
        Me.ToolTip1.SetToolTip(Me.GB_Positioning, resources.GetString("GB_Positioning.ToolTip"))
        Me.GB_Positioning.Visible = CType(resources.GetObject("GB_Positioning.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'TB_Window
        '
        Me.TB_Window.AccessibleDescription = CType(resources.GetObject("TB_Window.AccessibleDescription"), String)
        Me.TB_Window.AccessibleName = CType(resources.GetObject("TB_Window.AccessibleName"), String)
        Me.TB_Window.Anchor = CType(resources.GetObject("TB_Window.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Window.AutoSize = CType(resources.GetObject("TB_Window.AutoSize"), Boolean)
        Me.TB_Window.BackgroundImage = CType(resources.GetObject("TB_Window.BackgroundImage"), System.Drawing.Image)
        Me.TB_Window.Dock = CType(resources.GetObject("TB_Window.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Window.Enabled = CType(resources.GetObject("TB_Window.Enabled"), Boolean)
        Me.TB_Window.Font = CType(resources.GetObject("TB_Window.Font"), System.Drawing.Font)
        Me.TB_Window.ImeMode = CType(resources.GetObject("TB_Window.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Window.Location = CType(resources.GetObject("TB_Window.Location"), System.Drawing.Point)
        Me.TB_Window.MaxLength = CType(resources.GetObject("TB_Window.MaxLength"), Integer)
        Me.TB_Window.Multiline = CType(resources.GetObject("TB_Window.Multiline"), Boolean)
        Me.TB_Window.Name = "TB_Window"
        Me.TB_Window.PasswordChar = CType(resources.GetObject("TB_Window.PasswordChar"), Char)
        Me.TB_Window.RightToLeft = CType(resources.GetObject("TB_Window.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Window.ScrollBars = CType(resources.GetObject("TB_Window.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Window.Size = CType(resources.GetObject("TB_Window.Size"), System.Drawing.Size)
        Me.TB_Window.TabIndex = CType(resources.GetObject("TB_Window.TabIndex"), Integer)
        Me.TB_Window.Tag = "3"
        Me.TB_Window.Text = resources.GetString("TB_Window.Text")
        Me.TB_Window.TextAlign = CType(resources.GetObject("TB_Window.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TB_Window, resources.GetString("TB_Window.ToolTip"))
        Me.TB_Window.Visible = CType(resources.GetObject("TB_Window.Visible"), Boolean)
        Me.TB_Window.WordWrap = CType(resources.GetObject("TB_Window.WordWrap"), Boolean)
        '
        'LB_DistanceUnit
        '
        Me.LB_DistanceUnit.AccessibleDescription = CType(resources.GetObject("LB_DistanceUnit.AccessibleDescription"), String)
        Me.LB_DistanceUnit.AccessibleName = CType(resources.GetObject("LB_DistanceUnit.AccessibleName"), String)
        Me.LB_DistanceUnit.Anchor = CType(resources.GetObject("LB_DistanceUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DistanceUnit.AutoSize = CType(resources.GetObject("LB_DistanceUnit.AutoSize"), Boolean)
        Me.LB_DistanceUnit.Dock = CType(resources.GetObject("LB_DistanceUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DistanceUnit.Enabled = CType(resources.GetObject("LB_DistanceUnit.Enabled"), Boolean)
        Me.LB_DistanceUnit.Font = CType(resources.GetObject("LB_DistanceUnit.Font"), System.Drawing.Font)
        Me.LB_DistanceUnit.Image = CType(resources.GetObject("LB_DistanceUnit.Image"), System.Drawing.Image)
        Me.LB_DistanceUnit.ImageAlign = CType(resources.GetObject("LB_DistanceUnit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistanceUnit.ImageIndex = CType(resources.GetObject("LB_DistanceUnit.ImageIndex"), Integer)
        Me.LB_DistanceUnit.ImeMode = CType(resources.GetObject("LB_DistanceUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DistanceUnit.Location = CType(resources.GetObject("LB_DistanceUnit.Location"), System.Drawing.Point)
        Me.LB_DistanceUnit.Name = "LB_DistanceUnit"
        Me.LB_DistanceUnit.RightToLeft = CType(resources.GetObject("LB_DistanceUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DistanceUnit.Size = CType(resources.GetObject("LB_DistanceUnit.Size"), System.Drawing.Size)
        Me.LB_DistanceUnit.TabIndex = CType(resources.GetObject("LB_DistanceUnit.TabIndex"), Integer)
        Me.LB_DistanceUnit.Text = resources.GetString("LB_DistanceUnit.Text")
        Me.LB_DistanceUnit.TextAlign = CType(resources.GetObject("LB_DistanceUnit.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LB_DistanceUnit, resources.GetString("LB_DistanceUnit.ToolTip"))
        Me.LB_DistanceUnit.Visible = CType(resources.GetObject("LB_DistanceUnit.Visible"), Boolean)
        '
        'ParamProfibusApplication
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Positioning, Me.GB_Homing, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamProfibusApp"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Homing.ResumeLayout(False)
        Me.GB_Positioning.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
