Partial Class ParamTestHoming
    Inherits C_ParamPage

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label_RevV2 As System.Windows.Forms.Label
    Friend WithEvents Label_RefV1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Speed As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Direction As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents RB_Positive As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Negative As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Options As System.Windows.Forms.GroupBox
    Friend WithEvents RB_SwOnly As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SwZero As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ZeroOnly As System.Windows.Forms.RadioButton
    Friend WithEvents GB_ToZero As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB_LampeOk As System.Windows.Forms.Label
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestHoming))
        Me.Label_RevV2 = New System.Windows.Forms.Label
        Me.Label_RefV1 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Speed = New System.Windows.Forms.GroupBox
        Me.LB_SpdUnit1 = New System.Windows.Forms.Label
        Me.TB_RefV1 = New System.Windows.Forms.TextBox
        Me.TB_RefV2 = New System.Windows.Forms.TextBox
        Me.LB_SpdUnit2 = New System.Windows.Forms.Label
        Me.GB_Direction = New System.Windows.Forms.GroupBox
        Me.RB_Positive = New System.Windows.Forms.RadioButton
        Me.RB_Negative = New System.Windows.Forms.RadioButton
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.BN_Start = New System.Windows.Forms.Button
        Me.GB_Options = New System.Windows.Forms.GroupBox
        Me.RB_SwOnly = New System.Windows.Forms.RadioButton
        Me.RB_SwZero = New System.Windows.Forms.RadioButton
        Me.RB_ZeroOnly = New System.Windows.Forms.RadioButton
        Me.GB_ToZero = New System.Windows.Forms.GroupBox
        Me.RB_ShortNull = New System.Windows.Forms.RadioButton
        Me.RB_PosNull = New System.Windows.Forms.RadioButton
        Me.RB_NegNull = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LB_LampeOk = New System.Windows.Forms.Label
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_LampeStop = New System.Windows.Forms.Label
        Me.LB_LampeRefV2 = New System.Windows.Forms.Label
        Me.LB_LampeRefV1 = New System.Windows.Forms.Label
        Me.BN_IstwertSetzen = New System.Windows.Forms.Button
        Me.GB_Speed.SuspendLayout()
        Me.GB_Direction.SuspendLayout()
        Me.GB_Options.SuspendLayout()
        Me.GB_ToZero.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_RevV2
        '
        Me.Label_RevV2.AccessibleDescription = CType(resources.GetObject("Label_RevV2.AccessibleDescription"), String)
        Me.Label_RevV2.AccessibleName = CType(resources.GetObject("Label_RevV2.AccessibleName"), String)
        Me.Label_RevV2.Anchor = CType(resources.GetObject("Label_RevV2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_RevV2.AutoSize = CType(resources.GetObject("Label_RevV2.AutoSize"), Boolean)
        Me.Label_RevV2.Dock = CType(resources.GetObject("Label_RevV2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_RevV2.Enabled = CType(resources.GetObject("Label_RevV2.Enabled"), Boolean)
        Me.Label_RevV2.Font = CType(resources.GetObject("Label_RevV2.Font"), System.Drawing.Font)
        Me.Label_RevV2.Image = CType(resources.GetObject("Label_RevV2.Image"), System.Drawing.Image)
        Me.Label_RevV2.ImageAlign = CType(resources.GetObject("Label_RevV2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_RevV2.ImageIndex = CType(resources.GetObject("Label_RevV2.ImageIndex"), Integer)
        Me.Label_RevV2.ImeMode = CType(resources.GetObject("Label_RevV2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_RevV2.Location = CType(resources.GetObject("Label_RevV2.Location"), System.Drawing.Point)
        Me.Label_RevV2.Name = "Label_RevV2"
        Me.Label_RevV2.RightToLeft = CType(resources.GetObject("Label_RevV2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_RevV2.Size = CType(resources.GetObject("Label_RevV2.Size"), System.Drawing.Size)
        Me.Label_RevV2.TabIndex = CType(resources.GetObject("Label_RevV2.TabIndex"), Integer)
        Me.Label_RevV2.Text = resources.GetString("Label_RevV2.Text")
        Me.Label_RevV2.TextAlign = CType(resources.GetObject("Label_RevV2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_RevV2.Visible = CType(resources.GetObject("Label_RevV2.Visible"), Boolean)
        '
        'Label_RefV1
        '
        Me.Label_RefV1.AccessibleDescription = CType(resources.GetObject("Label_RefV1.AccessibleDescription"), String)
        Me.Label_RefV1.AccessibleName = CType(resources.GetObject("Label_RefV1.AccessibleName"), String)
        Me.Label_RefV1.Anchor = CType(resources.GetObject("Label_RefV1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_RefV1.AutoSize = CType(resources.GetObject("Label_RefV1.AutoSize"), Boolean)
        Me.Label_RefV1.Dock = CType(resources.GetObject("Label_RefV1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_RefV1.Enabled = CType(resources.GetObject("Label_RefV1.Enabled"), Boolean)
        Me.Label_RefV1.Font = CType(resources.GetObject("Label_RefV1.Font"), System.Drawing.Font)
        Me.Label_RefV1.Image = CType(resources.GetObject("Label_RefV1.Image"), System.Drawing.Image)
        Me.Label_RefV1.ImageAlign = CType(resources.GetObject("Label_RefV1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_RefV1.ImageIndex = CType(resources.GetObject("Label_RefV1.ImageIndex"), Integer)
        Me.Label_RefV1.ImeMode = CType(resources.GetObject("Label_RefV1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_RefV1.Location = CType(resources.GetObject("Label_RefV1.Location"), System.Drawing.Point)
        Me.Label_RefV1.Name = "Label_RefV1"
        Me.Label_RefV1.RightToLeft = CType(resources.GetObject("Label_RefV1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_RefV1.Size = CType(resources.GetObject("Label_RefV1.Size"), System.Drawing.Size)
        Me.Label_RefV1.TabIndex = CType(resources.GetObject("Label_RefV1.TabIndex"), Integer)
        Me.Label_RefV1.Text = resources.GetString("Label_RefV1.Text")
        Me.Label_RefV1.TextAlign = CType(resources.GetObject("Label_RefV1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_RefV1.Visible = CType(resources.GetObject("Label_RefV1.Visible"), Boolean)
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
        'GB_Speed
        '
        Me.GB_Speed.AccessibleDescription = CType(resources.GetObject("GB_Speed.AccessibleDescription"), String)
        Me.GB_Speed.AccessibleName = CType(resources.GetObject("GB_Speed.AccessibleName"), String)
        Me.GB_Speed.Anchor = CType(resources.GetObject("GB_Speed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Speed.BackgroundImage = CType(resources.GetObject("GB_Speed.BackgroundImage"), System.Drawing.Image)
        Me.GB_Speed.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_SpdUnit1, Me.TB_RefV1, Me.Label_RefV1, Me.Label_RevV2, Me.TB_RefV2, Me.LB_SpdUnit2})
        Me.GB_Speed.Dock = CType(resources.GetObject("GB_Speed.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Speed.Enabled = CType(resources.GetObject("GB_Speed.Enabled"), Boolean)
        Me.GB_Speed.Font = CType(resources.GetObject("GB_Speed.Font"), System.Drawing.Font)
        Me.GB_Speed.ImeMode = CType(resources.GetObject("GB_Speed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Speed.Location = CType(resources.GetObject("GB_Speed.Location"), System.Drawing.Point)
        Me.GB_Speed.Name = "GB_Speed"
        Me.GB_Speed.RightToLeft = CType(resources.GetObject("GB_Speed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Speed.Size = CType(resources.GetObject("GB_Speed.Size"), System.Drawing.Size)
        Me.GB_Speed.TabIndex = CType(resources.GetObject("GB_Speed.TabIndex"), Integer)
        Me.GB_Speed.TabStop = False
        Me.GB_Speed.Text = resources.GetString("GB_Speed.Text")
        Me.GB_Speed.Visible = CType(resources.GetObject("GB_Speed.Visible"), Boolean)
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
        Me.LB_SpdUnit1.Visible = CType(resources.GetObject("LB_SpdUnit1.Visible"), Boolean)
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
        Me.TB_RefV1.Visible = CType(resources.GetObject("TB_RefV1.Visible"), Boolean)
        Me.TB_RefV1.WordWrap = CType(resources.GetObject("TB_RefV1.WordWrap"), Boolean)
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
        Me.TB_RefV2.Visible = CType(resources.GetObject("TB_RefV2.Visible"), Boolean)
        Me.TB_RefV2.WordWrap = CType(resources.GetObject("TB_RefV2.WordWrap"), Boolean)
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
        Me.LB_SpdUnit2.Visible = CType(resources.GetObject("LB_SpdUnit2.Visible"), Boolean)
        '
        'GB_Direction
        '
        Me.GB_Direction.AccessibleDescription = CType(resources.GetObject("GB_Direction.AccessibleDescription"), String)
        Me.GB_Direction.AccessibleName = CType(resources.GetObject("GB_Direction.AccessibleName"), String)
        Me.GB_Direction.Anchor = CType(resources.GetObject("GB_Direction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Direction.BackgroundImage = CType(resources.GetObject("GB_Direction.BackgroundImage"), System.Drawing.Image)
        Me.GB_Direction.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Positive, Me.RB_Negative})
        Me.GB_Direction.Dock = CType(resources.GetObject("GB_Direction.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Direction.Enabled = CType(resources.GetObject("GB_Direction.Enabled"), Boolean)
        Me.GB_Direction.Font = CType(resources.GetObject("GB_Direction.Font"), System.Drawing.Font)
        Me.GB_Direction.ImeMode = CType(resources.GetObject("GB_Direction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Direction.Location = CType(resources.GetObject("GB_Direction.Location"), System.Drawing.Point)
        Me.GB_Direction.Name = "GB_Direction"
        Me.GB_Direction.RightToLeft = CType(resources.GetObject("GB_Direction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Direction.Size = CType(resources.GetObject("GB_Direction.Size"), System.Drawing.Size)
        Me.GB_Direction.TabIndex = CType(resources.GetObject("GB_Direction.TabIndex"), Integer)
        Me.GB_Direction.TabStop = False
        Me.GB_Direction.Text = resources.GetString("GB_Direction.Text")
        Me.GB_Direction.Visible = CType(resources.GetObject("GB_Direction.Visible"), Boolean)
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
        Me.RB_Negative.Visible = CType(resources.GetObject("RB_Negative.Visible"), Boolean)
        '
        'CB_Activate
        '
        Me.CB_Activate.AccessibleDescription = CType(resources.GetObject("CB_Activate.AccessibleDescription"), String)
        Me.CB_Activate.AccessibleName = CType(resources.GetObject("CB_Activate.AccessibleName"), String)
        Me.CB_Activate.Anchor = CType(resources.GetObject("CB_Activate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Activate.Appearance = CType(resources.GetObject("CB_Activate.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Activate.BackgroundImage = CType(resources.GetObject("CB_Activate.BackgroundImage"), System.Drawing.Image)
        Me.CB_Activate.CheckAlign = CType(resources.GetObject("CB_Activate.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Dock = CType(resources.GetObject("CB_Activate.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Activate.Enabled = CType(resources.GetObject("CB_Activate.Enabled"), Boolean)
        Me.CB_Activate.FlatStyle = CType(resources.GetObject("CB_Activate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Activate.Font = CType(resources.GetObject("CB_Activate.Font"), System.Drawing.Font)
        Me.CB_Activate.Image = CType(resources.GetObject("CB_Activate.Image"), System.Drawing.Image)
        Me.CB_Activate.ImageAlign = CType(resources.GetObject("CB_Activate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.ImageIndex = CType(resources.GetObject("CB_Activate.ImageIndex"), Integer)
        Me.CB_Activate.ImeMode = CType(resources.GetObject("CB_Activate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Activate.Location = CType(resources.GetObject("CB_Activate.Location"), System.Drawing.Point)
        Me.CB_Activate.Name = "CB_Activate"
        Me.CB_Activate.RightToLeft = CType(resources.GetObject("CB_Activate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Activate.Size = CType(resources.GetObject("CB_Activate.Size"), System.Drawing.Size)
        Me.CB_Activate.TabIndex = CType(resources.GetObject("CB_Activate.TabIndex"), Integer)
        Me.CB_Activate.Text = resources.GetString("CB_Activate.Text")
        Me.CB_Activate.TextAlign = CType(resources.GetObject("CB_Activate.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Visible = CType(resources.GetObject("CB_Activate.Visible"), Boolean)
        '
        'BN_Start
        '
        Me.BN_Start.AccessibleDescription = CType(resources.GetObject("BN_Start.AccessibleDescription"), String)
        Me.BN_Start.AccessibleName = CType(resources.GetObject("BN_Start.AccessibleName"), String)
        Me.BN_Start.Anchor = CType(resources.GetObject("BN_Start.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Start.BackgroundImage = CType(resources.GetObject("BN_Start.BackgroundImage"), System.Drawing.Image)
        Me.BN_Start.Dock = CType(resources.GetObject("BN_Start.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Start.Enabled = CType(resources.GetObject("BN_Start.Enabled"), Boolean)
        Me.BN_Start.FlatStyle = CType(resources.GetObject("BN_Start.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Start.Font = CType(resources.GetObject("BN_Start.Font"), System.Drawing.Font)
        Me.BN_Start.Image = CType(resources.GetObject("BN_Start.Image"), System.Drawing.Image)
        Me.BN_Start.ImageAlign = CType(resources.GetObject("BN_Start.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Start.ImageIndex = CType(resources.GetObject("BN_Start.ImageIndex"), Integer)
        Me.BN_Start.ImeMode = CType(resources.GetObject("BN_Start.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Start.Location = CType(resources.GetObject("BN_Start.Location"), System.Drawing.Point)
        Me.BN_Start.Name = "BN_Start"
        Me.BN_Start.RightToLeft = CType(resources.GetObject("BN_Start.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Start.Size = CType(resources.GetObject("BN_Start.Size"), System.Drawing.Size)
        Me.BN_Start.TabIndex = CType(resources.GetObject("BN_Start.TabIndex"), Integer)
        Me.BN_Start.Text = resources.GetString("BN_Start.Text")
        Me.BN_Start.TextAlign = CType(resources.GetObject("BN_Start.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Start.Visible = CType(resources.GetObject("BN_Start.Visible"), Boolean)
        '
        'GB_Options
        '
        Me.GB_Options.AccessibleDescription = CType(resources.GetObject("GB_Options.AccessibleDescription"), String)
        Me.GB_Options.AccessibleName = CType(resources.GetObject("GB_Options.AccessibleName"), String)
        Me.GB_Options.Anchor = CType(resources.GetObject("GB_Options.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Options.BackgroundImage = CType(resources.GetObject("GB_Options.BackgroundImage"), System.Drawing.Image)
        Me.GB_Options.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_SwOnly, Me.RB_SwZero, Me.RB_ZeroOnly})
        Me.GB_Options.Dock = CType(resources.GetObject("GB_Options.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Options.Enabled = CType(resources.GetObject("GB_Options.Enabled"), Boolean)
        Me.GB_Options.Font = CType(resources.GetObject("GB_Options.Font"), System.Drawing.Font)
        Me.GB_Options.ImeMode = CType(resources.GetObject("GB_Options.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Options.Location = CType(resources.GetObject("GB_Options.Location"), System.Drawing.Point)
        Me.GB_Options.Name = "GB_Options"
        Me.GB_Options.RightToLeft = CType(resources.GetObject("GB_Options.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Options.Size = CType(resources.GetObject("GB_Options.Size"), System.Drawing.Size)
        Me.GB_Options.TabIndex = CType(resources.GetObject("GB_Options.TabIndex"), Integer)
        Me.GB_Options.TabStop = False
        Me.GB_Options.Text = resources.GetString("GB_Options.Text")
        Me.GB_Options.Visible = CType(resources.GetObject("GB_Options.Visible"), Boolean)
        '
        'RB_SwOnly
        '
        Me.RB_SwOnly.AccessibleDescription = CType(resources.GetObject("RB_SwOnly.AccessibleDescription"), String)
        Me.RB_SwOnly.AccessibleName = CType(resources.GetObject("RB_SwOnly.AccessibleName"), String)
        Me.RB_SwOnly.Anchor = CType(resources.GetObject("RB_SwOnly.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SwOnly.Appearance = CType(resources.GetObject("RB_SwOnly.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SwOnly.BackgroundImage = CType(resources.GetObject("RB_SwOnly.BackgroundImage"), System.Drawing.Image)
        Me.RB_SwOnly.CheckAlign = CType(resources.GetObject("RB_SwOnly.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwOnly.Checked = True
        Me.RB_SwOnly.Dock = CType(resources.GetObject("RB_SwOnly.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SwOnly.Enabled = CType(resources.GetObject("RB_SwOnly.Enabled"), Boolean)
        Me.RB_SwOnly.FlatStyle = CType(resources.GetObject("RB_SwOnly.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SwOnly.Font = CType(resources.GetObject("RB_SwOnly.Font"), System.Drawing.Font)
        Me.RB_SwOnly.Image = CType(resources.GetObject("RB_SwOnly.Image"), System.Drawing.Image)
        Me.RB_SwOnly.ImageAlign = CType(resources.GetObject("RB_SwOnly.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwOnly.ImageIndex = CType(resources.GetObject("RB_SwOnly.ImageIndex"), Integer)
        Me.RB_SwOnly.ImeMode = CType(resources.GetObject("RB_SwOnly.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SwOnly.Location = CType(resources.GetObject("RB_SwOnly.Location"), System.Drawing.Point)
        Me.RB_SwOnly.Name = "RB_SwOnly"
        Me.RB_SwOnly.RightToLeft = CType(resources.GetObject("RB_SwOnly.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SwOnly.Size = CType(resources.GetObject("RB_SwOnly.Size"), System.Drawing.Size)
        Me.RB_SwOnly.TabIndex = CType(resources.GetObject("RB_SwOnly.TabIndex"), Integer)
        Me.RB_SwOnly.TabStop = True
        Me.RB_SwOnly.Text = resources.GetString("RB_SwOnly.Text")
        Me.RB_SwOnly.TextAlign = CType(resources.GetObject("RB_SwOnly.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwOnly.Visible = CType(resources.GetObject("RB_SwOnly.Visible"), Boolean)
        '
        'RB_SwZero
        '
        Me.RB_SwZero.AccessibleDescription = CType(resources.GetObject("RB_SwZero.AccessibleDescription"), String)
        Me.RB_SwZero.AccessibleName = CType(resources.GetObject("RB_SwZero.AccessibleName"), String)
        Me.RB_SwZero.Anchor = CType(resources.GetObject("RB_SwZero.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SwZero.Appearance = CType(resources.GetObject("RB_SwZero.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SwZero.BackgroundImage = CType(resources.GetObject("RB_SwZero.BackgroundImage"), System.Drawing.Image)
        Me.RB_SwZero.CheckAlign = CType(resources.GetObject("RB_SwZero.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwZero.Dock = CType(resources.GetObject("RB_SwZero.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SwZero.Enabled = CType(resources.GetObject("RB_SwZero.Enabled"), Boolean)
        Me.RB_SwZero.FlatStyle = CType(resources.GetObject("RB_SwZero.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SwZero.Font = CType(resources.GetObject("RB_SwZero.Font"), System.Drawing.Font)
        Me.RB_SwZero.Image = CType(resources.GetObject("RB_SwZero.Image"), System.Drawing.Image)
        Me.RB_SwZero.ImageAlign = CType(resources.GetObject("RB_SwZero.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwZero.ImageIndex = CType(resources.GetObject("RB_SwZero.ImageIndex"), Integer)
        Me.RB_SwZero.ImeMode = CType(resources.GetObject("RB_SwZero.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SwZero.Location = CType(resources.GetObject("RB_SwZero.Location"), System.Drawing.Point)
        Me.RB_SwZero.Name = "RB_SwZero"
        Me.RB_SwZero.RightToLeft = CType(resources.GetObject("RB_SwZero.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SwZero.Size = CType(resources.GetObject("RB_SwZero.Size"), System.Drawing.Size)
        Me.RB_SwZero.TabIndex = CType(resources.GetObject("RB_SwZero.TabIndex"), Integer)
        Me.RB_SwZero.Text = resources.GetString("RB_SwZero.Text")
        Me.RB_SwZero.TextAlign = CType(resources.GetObject("RB_SwZero.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SwZero.Visible = CType(resources.GetObject("RB_SwZero.Visible"), Boolean)
        '
        'RB_ZeroOnly
        '
        Me.RB_ZeroOnly.AccessibleDescription = CType(resources.GetObject("RB_ZeroOnly.AccessibleDescription"), String)
        Me.RB_ZeroOnly.AccessibleName = CType(resources.GetObject("RB_ZeroOnly.AccessibleName"), String)
        Me.RB_ZeroOnly.Anchor = CType(resources.GetObject("RB_ZeroOnly.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_ZeroOnly.Appearance = CType(resources.GetObject("RB_ZeroOnly.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_ZeroOnly.BackgroundImage = CType(resources.GetObject("RB_ZeroOnly.BackgroundImage"), System.Drawing.Image)
        Me.RB_ZeroOnly.CheckAlign = CType(resources.GetObject("RB_ZeroOnly.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_ZeroOnly.Dock = CType(resources.GetObject("RB_ZeroOnly.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_ZeroOnly.Enabled = CType(resources.GetObject("RB_ZeroOnly.Enabled"), Boolean)
        Me.RB_ZeroOnly.FlatStyle = CType(resources.GetObject("RB_ZeroOnly.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_ZeroOnly.Font = CType(resources.GetObject("RB_ZeroOnly.Font"), System.Drawing.Font)
        Me.RB_ZeroOnly.Image = CType(resources.GetObject("RB_ZeroOnly.Image"), System.Drawing.Image)
        Me.RB_ZeroOnly.ImageAlign = CType(resources.GetObject("RB_ZeroOnly.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_ZeroOnly.ImageIndex = CType(resources.GetObject("RB_ZeroOnly.ImageIndex"), Integer)
        Me.RB_ZeroOnly.ImeMode = CType(resources.GetObject("RB_ZeroOnly.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_ZeroOnly.Location = CType(resources.GetObject("RB_ZeroOnly.Location"), System.Drawing.Point)
        Me.RB_ZeroOnly.Name = "RB_ZeroOnly"
        Me.RB_ZeroOnly.RightToLeft = CType(resources.GetObject("RB_ZeroOnly.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_ZeroOnly.Size = CType(resources.GetObject("RB_ZeroOnly.Size"), System.Drawing.Size)
        Me.RB_ZeroOnly.TabIndex = CType(resources.GetObject("RB_ZeroOnly.TabIndex"), Integer)
        Me.RB_ZeroOnly.Text = resources.GetString("RB_ZeroOnly.Text")
        Me.RB_ZeroOnly.TextAlign = CType(resources.GetObject("RB_ZeroOnly.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_ZeroOnly.Visible = CType(resources.GetObject("RB_ZeroOnly.Visible"), Boolean)
        '
        'GB_ToZero
        '
        Me.GB_ToZero.AccessibleDescription = CType(resources.GetObject("GB_ToZero.AccessibleDescription"), String)
        Me.GB_ToZero.AccessibleName = CType(resources.GetObject("GB_ToZero.AccessibleName"), String)
        Me.GB_ToZero.Anchor = CType(resources.GetObject("GB_ToZero.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ToZero.BackgroundImage = CType(resources.GetObject("GB_ToZero.BackgroundImage"), System.Drawing.Image)
        Me.GB_ToZero.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_ShortNull, Me.RB_PosNull, Me.RB_NegNull})
        Me.GB_ToZero.Dock = CType(resources.GetObject("GB_ToZero.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ToZero.Enabled = CType(resources.GetObject("GB_ToZero.Enabled"), Boolean)
        Me.GB_ToZero.Font = CType(resources.GetObject("GB_ToZero.Font"), System.Drawing.Font)
        Me.GB_ToZero.ImeMode = CType(resources.GetObject("GB_ToZero.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ToZero.Location = CType(resources.GetObject("GB_ToZero.Location"), System.Drawing.Point)
        Me.GB_ToZero.Name = "GB_ToZero"
        Me.GB_ToZero.RightToLeft = CType(resources.GetObject("GB_ToZero.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ToZero.Size = CType(resources.GetObject("GB_ToZero.Size"), System.Drawing.Size)
        Me.GB_ToZero.TabIndex = CType(resources.GetObject("GB_ToZero.TabIndex"), Integer)
        Me.GB_ToZero.TabStop = False
        Me.GB_ToZero.Text = resources.GetString("GB_ToZero.Text")
        Me.GB_ToZero.Visible = CType(resources.GetObject("GB_ToZero.Visible"), Boolean)
        '
        'RB_ShortNull
        '
        Me.RB_ShortNull.AccessibleDescription = CType(resources.GetObject("RB_ShortNull.AccessibleDescription"), String)
        Me.RB_ShortNull.AccessibleName = CType(resources.GetObject("RB_ShortNull.AccessibleName"), String)
        Me.RB_ShortNull.Anchor = CType(resources.GetObject("RB_ShortNull.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_ShortNull.Appearance = CType(resources.GetObject("RB_ShortNull.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_ShortNull.BackgroundImage = CType(resources.GetObject("RB_ShortNull.BackgroundImage"), System.Drawing.Image)
        Me.RB_ShortNull.CheckAlign = CType(resources.GetObject("RB_ShortNull.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_ShortNull.Checked = True
        Me.RB_ShortNull.Dock = CType(resources.GetObject("RB_ShortNull.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_ShortNull.Enabled = CType(resources.GetObject("RB_ShortNull.Enabled"), Boolean)
        Me.RB_ShortNull.FlatStyle = CType(resources.GetObject("RB_ShortNull.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_ShortNull.Font = CType(resources.GetObject("RB_ShortNull.Font"), System.Drawing.Font)
        Me.RB_ShortNull.Image = CType(resources.GetObject("RB_ShortNull.Image"), System.Drawing.Image)
        Me.RB_ShortNull.ImageAlign = CType(resources.GetObject("RB_ShortNull.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_ShortNull.ImageIndex = CType(resources.GetObject("RB_ShortNull.ImageIndex"), Integer)
        Me.RB_ShortNull.ImeMode = CType(resources.GetObject("RB_ShortNull.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_ShortNull.Location = CType(resources.GetObject("RB_ShortNull.Location"), System.Drawing.Point)
        Me.RB_ShortNull.Name = "RB_ShortNull"
        Me.RB_ShortNull.RightToLeft = CType(resources.GetObject("RB_ShortNull.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_ShortNull.Size = CType(resources.GetObject("RB_ShortNull.Size"), System.Drawing.Size)
        Me.RB_ShortNull.TabIndex = CType(resources.GetObject("RB_ShortNull.TabIndex"), Integer)
        Me.RB_ShortNull.TabStop = True
        Me.RB_ShortNull.Text = resources.GetString("RB_ShortNull.Text")
        Me.RB_ShortNull.TextAlign = CType(resources.GetObject("RB_ShortNull.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_ShortNull.Visible = CType(resources.GetObject("RB_ShortNull.Visible"), Boolean)
        '
        'RB_PosNull
        '
        Me.RB_PosNull.AccessibleDescription = CType(resources.GetObject("RB_PosNull.AccessibleDescription"), String)
        Me.RB_PosNull.AccessibleName = CType(resources.GetObject("RB_PosNull.AccessibleName"), String)
        Me.RB_PosNull.Anchor = CType(resources.GetObject("RB_PosNull.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_PosNull.Appearance = CType(resources.GetObject("RB_PosNull.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_PosNull.BackgroundImage = CType(resources.GetObject("RB_PosNull.BackgroundImage"), System.Drawing.Image)
        Me.RB_PosNull.CheckAlign = CType(resources.GetObject("RB_PosNull.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_PosNull.Dock = CType(resources.GetObject("RB_PosNull.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_PosNull.Enabled = CType(resources.GetObject("RB_PosNull.Enabled"), Boolean)
        Me.RB_PosNull.FlatStyle = CType(resources.GetObject("RB_PosNull.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_PosNull.Font = CType(resources.GetObject("RB_PosNull.Font"), System.Drawing.Font)
        Me.RB_PosNull.Image = CType(resources.GetObject("RB_PosNull.Image"), System.Drawing.Image)
        Me.RB_PosNull.ImageAlign = CType(resources.GetObject("RB_PosNull.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_PosNull.ImageIndex = CType(resources.GetObject("RB_PosNull.ImageIndex"), Integer)
        Me.RB_PosNull.ImeMode = CType(resources.GetObject("RB_PosNull.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_PosNull.Location = CType(resources.GetObject("RB_PosNull.Location"), System.Drawing.Point)
        Me.RB_PosNull.Name = "RB_PosNull"
        Me.RB_PosNull.RightToLeft = CType(resources.GetObject("RB_PosNull.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_PosNull.Size = CType(resources.GetObject("RB_PosNull.Size"), System.Drawing.Size)
        Me.RB_PosNull.TabIndex = CType(resources.GetObject("RB_PosNull.TabIndex"), Integer)
        Me.RB_PosNull.Text = resources.GetString("RB_PosNull.Text")
        Me.RB_PosNull.TextAlign = CType(resources.GetObject("RB_PosNull.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_PosNull.Visible = CType(resources.GetObject("RB_PosNull.Visible"), Boolean)
        '
        'RB_NegNull
        '
        Me.RB_NegNull.AccessibleDescription = CType(resources.GetObject("RB_NegNull.AccessibleDescription"), String)
        Me.RB_NegNull.AccessibleName = CType(resources.GetObject("RB_NegNull.AccessibleName"), String)
        Me.RB_NegNull.Anchor = CType(resources.GetObject("RB_NegNull.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_NegNull.Appearance = CType(resources.GetObject("RB_NegNull.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_NegNull.BackgroundImage = CType(resources.GetObject("RB_NegNull.BackgroundImage"), System.Drawing.Image)
        Me.RB_NegNull.CheckAlign = CType(resources.GetObject("RB_NegNull.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_NegNull.Dock = CType(resources.GetObject("RB_NegNull.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_NegNull.Enabled = CType(resources.GetObject("RB_NegNull.Enabled"), Boolean)
        Me.RB_NegNull.FlatStyle = CType(resources.GetObject("RB_NegNull.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_NegNull.Font = CType(resources.GetObject("RB_NegNull.Font"), System.Drawing.Font)
        Me.RB_NegNull.Image = CType(resources.GetObject("RB_NegNull.Image"), System.Drawing.Image)
        Me.RB_NegNull.ImageAlign = CType(resources.GetObject("RB_NegNull.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_NegNull.ImageIndex = CType(resources.GetObject("RB_NegNull.ImageIndex"), Integer)
        Me.RB_NegNull.ImeMode = CType(resources.GetObject("RB_NegNull.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_NegNull.Location = CType(resources.GetObject("RB_NegNull.Location"), System.Drawing.Point)
        Me.RB_NegNull.Name = "RB_NegNull"
        Me.RB_NegNull.RightToLeft = CType(resources.GetObject("RB_NegNull.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_NegNull.Size = CType(resources.GetObject("RB_NegNull.Size"), System.Drawing.Size)
        Me.RB_NegNull.TabIndex = CType(resources.GetObject("RB_NegNull.TabIndex"), Integer)
        Me.RB_NegNull.Text = resources.GetString("RB_NegNull.Text")
        Me.RB_NegNull.TextAlign = CType(resources.GetObject("RB_NegNull.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_NegNull.Visible = CType(resources.GetObject("RB_NegNull.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LampeOk, Me.LB_LampeStop, Me.LB_LampeRefV2, Me.LB_LampeRefV1})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'LB_LampeOk
        '
        Me.LB_LampeOk.AccessibleDescription = CType(resources.GetObject("LB_LampeOk.AccessibleDescription"), String)
        Me.LB_LampeOk.AccessibleName = CType(resources.GetObject("LB_LampeOk.AccessibleName"), String)
        Me.LB_LampeOk.Anchor = CType(resources.GetObject("LB_LampeOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeOk.AutoSize = CType(resources.GetObject("LB_LampeOk.AutoSize"), Boolean)
        Me.LB_LampeOk.Dock = CType(resources.GetObject("LB_LampeOk.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeOk.Enabled = CType(resources.GetObject("LB_LampeOk.Enabled"), Boolean)
        Me.LB_LampeOk.Font = CType(resources.GetObject("LB_LampeOk.Font"), System.Drawing.Font)
        Me.LB_LampeOk.Image = CType(CType(resources.GetObject("LB_LampeOk.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeOk.ImageAlign = CType(resources.GetObject("LB_LampeOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeOk.ImageIndex = CType(resources.GetObject("LB_LampeOk.ImageIndex"), Integer)
        Me.LB_LampeOk.ImageList = Me.MyImageList
        Me.LB_LampeOk.ImeMode = CType(resources.GetObject("LB_LampeOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeOk.Location = CType(resources.GetObject("LB_LampeOk.Location"), System.Drawing.Point)
        Me.LB_LampeOk.Name = "LB_LampeOk"
        Me.LB_LampeOk.RightToLeft = CType(resources.GetObject("LB_LampeOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeOk.Size = CType(resources.GetObject("LB_LampeOk.Size"), System.Drawing.Size)
        Me.LB_LampeOk.TabIndex = CType(resources.GetObject("LB_LampeOk.TabIndex"), Integer)
        Me.LB_LampeOk.Text = resources.GetString("LB_LampeOk.Text")
        Me.LB_LampeOk.TextAlign = CType(resources.GetObject("LB_LampeOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeOk.Visible = CType(resources.GetObject("LB_LampeOk.Visible"), Boolean)
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_LampeStop
        '
        Me.LB_LampeStop.AccessibleDescription = CType(resources.GetObject("LB_LampeStop.AccessibleDescription"), String)
        Me.LB_LampeStop.AccessibleName = CType(resources.GetObject("LB_LampeStop.AccessibleName"), String)
        Me.LB_LampeStop.Anchor = CType(resources.GetObject("LB_LampeStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeStop.AutoSize = CType(resources.GetObject("LB_LampeStop.AutoSize"), Boolean)
        Me.LB_LampeStop.Dock = CType(resources.GetObject("LB_LampeStop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeStop.Enabled = CType(resources.GetObject("LB_LampeStop.Enabled"), Boolean)
        Me.LB_LampeStop.Font = CType(resources.GetObject("LB_LampeStop.Font"), System.Drawing.Font)
        Me.LB_LampeStop.Image = CType(CType(resources.GetObject("LB_LampeStop.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeStop.ImageAlign = CType(resources.GetObject("LB_LampeStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeStop.ImageIndex = CType(resources.GetObject("LB_LampeStop.ImageIndex"), Integer)
        Me.LB_LampeStop.ImageList = Me.MyImageList
        Me.LB_LampeStop.ImeMode = CType(resources.GetObject("LB_LampeStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeStop.Location = CType(resources.GetObject("LB_LampeStop.Location"), System.Drawing.Point)
        Me.LB_LampeStop.Name = "LB_LampeStop"
        Me.LB_LampeStop.RightToLeft = CType(resources.GetObject("LB_LampeStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeStop.Size = CType(resources.GetObject("LB_LampeStop.Size"), System.Drawing.Size)
        Me.LB_LampeStop.TabIndex = CType(resources.GetObject("LB_LampeStop.TabIndex"), Integer)
        Me.LB_LampeStop.Text = resources.GetString("LB_LampeStop.Text")
        Me.LB_LampeStop.TextAlign = CType(resources.GetObject("LB_LampeStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeStop.Visible = CType(resources.GetObject("LB_LampeStop.Visible"), Boolean)
        '
        'LB_LampeRefV2
        '
        Me.LB_LampeRefV2.AccessibleDescription = CType(resources.GetObject("LB_LampeRefV2.AccessibleDescription"), String)
        Me.LB_LampeRefV2.AccessibleName = CType(resources.GetObject("LB_LampeRefV2.AccessibleName"), String)
        Me.LB_LampeRefV2.Anchor = CType(resources.GetObject("LB_LampeRefV2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeRefV2.AutoSize = CType(resources.GetObject("LB_LampeRefV2.AutoSize"), Boolean)
        Me.LB_LampeRefV2.Dock = CType(resources.GetObject("LB_LampeRefV2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeRefV2.Enabled = CType(resources.GetObject("LB_LampeRefV2.Enabled"), Boolean)
        Me.LB_LampeRefV2.Font = CType(resources.GetObject("LB_LampeRefV2.Font"), System.Drawing.Font)
        Me.LB_LampeRefV2.Image = CType(CType(resources.GetObject("LB_LampeRefV2.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeRefV2.ImageAlign = CType(resources.GetObject("LB_LampeRefV2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeRefV2.ImageIndex = CType(resources.GetObject("LB_LampeRefV2.ImageIndex"), Integer)
        Me.LB_LampeRefV2.ImageList = Me.MyImageList
        Me.LB_LampeRefV2.ImeMode = CType(resources.GetObject("LB_LampeRefV2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeRefV2.Location = CType(resources.GetObject("LB_LampeRefV2.Location"), System.Drawing.Point)
        Me.LB_LampeRefV2.Name = "LB_LampeRefV2"
        Me.LB_LampeRefV2.RightToLeft = CType(resources.GetObject("LB_LampeRefV2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeRefV2.Size = CType(resources.GetObject("LB_LampeRefV2.Size"), System.Drawing.Size)
        Me.LB_LampeRefV2.TabIndex = CType(resources.GetObject("LB_LampeRefV2.TabIndex"), Integer)
        Me.LB_LampeRefV2.Text = resources.GetString("LB_LampeRefV2.Text")
        Me.LB_LampeRefV2.TextAlign = CType(resources.GetObject("LB_LampeRefV2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeRefV2.Visible = CType(resources.GetObject("LB_LampeRefV2.Visible"), Boolean)
        '
        'LB_LampeRefV1
        '
        Me.LB_LampeRefV1.AccessibleDescription = CType(resources.GetObject("LB_LampeRefV1.AccessibleDescription"), String)
        Me.LB_LampeRefV1.AccessibleName = CType(resources.GetObject("LB_LampeRefV1.AccessibleName"), String)
        Me.LB_LampeRefV1.Anchor = CType(resources.GetObject("LB_LampeRefV1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeRefV1.AutoSize = CType(resources.GetObject("LB_LampeRefV1.AutoSize"), Boolean)
        Me.LB_LampeRefV1.Dock = CType(resources.GetObject("LB_LampeRefV1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeRefV1.Enabled = CType(resources.GetObject("LB_LampeRefV1.Enabled"), Boolean)
        Me.LB_LampeRefV1.Font = CType(resources.GetObject("LB_LampeRefV1.Font"), System.Drawing.Font)
        Me.LB_LampeRefV1.Image = CType(CType(resources.GetObject("LB_LampeRefV1.Image"), System.Drawing.Bitmap), System.Drawing.Image)
        Me.LB_LampeRefV1.ImageAlign = CType(resources.GetObject("LB_LampeRefV1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeRefV1.ImageIndex = CType(resources.GetObject("LB_LampeRefV1.ImageIndex"), Integer)
        Me.LB_LampeRefV1.ImageList = Me.MyImageList
        Me.LB_LampeRefV1.ImeMode = CType(resources.GetObject("LB_LampeRefV1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeRefV1.Location = CType(resources.GetObject("LB_LampeRefV1.Location"), System.Drawing.Point)
        Me.LB_LampeRefV1.Name = "LB_LampeRefV1"
        Me.LB_LampeRefV1.RightToLeft = CType(resources.GetObject("LB_LampeRefV1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeRefV1.Size = CType(resources.GetObject("LB_LampeRefV1.Size"), System.Drawing.Size)
        Me.LB_LampeRefV1.TabIndex = CType(resources.GetObject("LB_LampeRefV1.TabIndex"), Integer)
        Me.LB_LampeRefV1.Text = resources.GetString("LB_LampeRefV1.Text")
        Me.LB_LampeRefV1.TextAlign = CType(resources.GetObject("LB_LampeRefV1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeRefV1.Visible = CType(resources.GetObject("LB_LampeRefV1.Visible"), Boolean)
        '
        'BN_IstwertSetzen
        '
        Me.BN_IstwertSetzen.AccessibleDescription = CType(resources.GetObject("BN_IstwertSetzen.AccessibleDescription"), String)
        Me.BN_IstwertSetzen.AccessibleName = CType(resources.GetObject("BN_IstwertSetzen.AccessibleName"), String)
        Me.BN_IstwertSetzen.Anchor = CType(resources.GetObject("BN_IstwertSetzen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_IstwertSetzen.BackgroundImage = CType(resources.GetObject("BN_IstwertSetzen.BackgroundImage"), System.Drawing.Image)
        Me.BN_IstwertSetzen.Dock = CType(resources.GetObject("BN_IstwertSetzen.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_IstwertSetzen.Enabled = CType(resources.GetObject("BN_IstwertSetzen.Enabled"), Boolean)
        Me.BN_IstwertSetzen.FlatStyle = CType(resources.GetObject("BN_IstwertSetzen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_IstwertSetzen.Font = CType(resources.GetObject("BN_IstwertSetzen.Font"), System.Drawing.Font)
        Me.BN_IstwertSetzen.Image = CType(resources.GetObject("BN_IstwertSetzen.Image"), System.Drawing.Image)
        Me.BN_IstwertSetzen.ImageAlign = CType(resources.GetObject("BN_IstwertSetzen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_IstwertSetzen.ImageIndex = CType(resources.GetObject("BN_IstwertSetzen.ImageIndex"), Integer)
        Me.BN_IstwertSetzen.ImeMode = CType(resources.GetObject("BN_IstwertSetzen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_IstwertSetzen.Location = CType(resources.GetObject("BN_IstwertSetzen.Location"), System.Drawing.Point)
        Me.BN_IstwertSetzen.Name = "BN_IstwertSetzen"
        Me.BN_IstwertSetzen.RightToLeft = CType(resources.GetObject("BN_IstwertSetzen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_IstwertSetzen.Size = CType(resources.GetObject("BN_IstwertSetzen.Size"), System.Drawing.Size)
        Me.BN_IstwertSetzen.TabIndex = CType(resources.GetObject("BN_IstwertSetzen.TabIndex"), Integer)
        Me.BN_IstwertSetzen.Text = resources.GetString("BN_IstwertSetzen.Text")
        Me.BN_IstwertSetzen.TextAlign = CType(resources.GetObject("BN_IstwertSetzen.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_IstwertSetzen.Visible = CType(resources.GetObject("BN_IstwertSetzen.Visible"), Boolean)
        '
        'ParamTestHoming
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GB_ToZero, Me.GB_Options, Me.BN_Start, Me.CB_Activate, Me.GB_Direction, Me.GB_Speed, Me.LB_PageName, Me.BN_IstwertSetzen})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamReferenzfahrt"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Speed.ResumeLayout(False)
        Me.GB_Direction.ResumeLayout(False)
        Me.GB_Options.ResumeLayout(False)
        Me.GB_ToZero.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BN_Start As System.Windows.Forms.Button
    Friend WithEvents TB_RefV1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RefV2 As System.Windows.Forms.TextBox
    Friend WithEvents LB_LampeRefV2 As System.Windows.Forms.Label
    Friend WithEvents LB_LampeRefV1 As System.Windows.Forms.Label
    Friend WithEvents LB_LampeStop As System.Windows.Forms.Label
    Friend WithEvents RB_ShortNull As System.Windows.Forms.RadioButton
    Friend WithEvents RB_PosNull As System.Windows.Forms.RadioButton
    Friend WithEvents RB_NegNull As System.Windows.Forms.RadioButton
    Friend WithEvents BN_IstwertSetzen As System.Windows.Forms.Button
    Friend WithEvents LB_SpdUnit1 As System.Windows.Forms.Label
    Friend WithEvents LB_SpdUnit2 As System.Windows.Forms.Label

End Class
