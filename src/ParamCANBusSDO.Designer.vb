<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamCANBusSDO
    Inherits ND30Cfg.C_ParamPage

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusSDO))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.L_CommandID = New System.Windows.Forms.Label
        Me.L_AnswerID = New System.Windows.Forms.Label
        Me.TB_CommandID = New System.Windows.Forms.TextBox
        Me.TB_AnswerID = New System.Windows.Forms.TextBox
        Me.GB_CANServiceSel = New System.Windows.Forms.GroupBox
        Me.CB_ServSel0 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel1 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel2 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel3 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel4 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel5 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel6 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel7 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel8 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel9 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel10 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel11 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel12 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel13 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel14 = New System.Windows.Forms.CheckBox
        Me.CB_ServSel15 = New System.Windows.Forms.CheckBox
        Me.GB_CANID = New System.Windows.Forms.GroupBox
        Me.GB_BitID = New System.Windows.Forms.GroupBox
        Me.LB_D0 = New System.Windows.Forms.Label
        Me.LB_D1 = New System.Windows.Forms.Label
        Me.LB_D2 = New System.Windows.Forms.Label
        Me.LB_D6 = New System.Windows.Forms.Label
        Me.LB_D4 = New System.Windows.Forms.Label
        Me.LB_D5 = New System.Windows.Forms.Label
        Me.LB_D7 = New System.Windows.Forms.Label
        Me.LB_D10 = New System.Windows.Forms.Label
        Me.LB_D8 = New System.Windows.Forms.Label
        Me.LB_D9 = New System.Windows.Forms.Label
        Me.LB_D11 = New System.Windows.Forms.Label
        Me.MyToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.GB_CANServiceSel.SuspendLayout()
        Me.GB_CANID.SuspendLayout()
        Me.GB_BitID.SuspendLayout()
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
        Me.MyToolTip.SetToolTip(Me.LB_PageName, resources.GetString("LB_PageName.ToolTip"))
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'L_CommandID
        '
        Me.L_CommandID.AccessibleDescription = CType(resources.GetObject("L_CommandID.AccessibleDescription"), String)
        Me.L_CommandID.AccessibleName = CType(resources.GetObject("L_CommandID.AccessibleName"), String)
        Me.L_CommandID.Anchor = CType(resources.GetObject("L_CommandID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_CommandID.AutoSize = CType(resources.GetObject("L_CommandID.AutoSize"), Boolean)
        Me.L_CommandID.Dock = CType(resources.GetObject("L_CommandID.Dock"), System.Windows.Forms.DockStyle)
        Me.L_CommandID.Enabled = CType(resources.GetObject("L_CommandID.Enabled"), Boolean)
        Me.L_CommandID.Font = CType(resources.GetObject("L_CommandID.Font"), System.Drawing.Font)
        Me.L_CommandID.Image = CType(resources.GetObject("L_CommandID.Image"), System.Drawing.Image)
        Me.L_CommandID.ImageAlign = CType(resources.GetObject("L_CommandID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_CommandID.ImageIndex = CType(resources.GetObject("L_CommandID.ImageIndex"), Integer)
        Me.L_CommandID.ImeMode = CType(resources.GetObject("L_CommandID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_CommandID.Location = CType(resources.GetObject("L_CommandID.Location"), System.Drawing.Point)
        Me.L_CommandID.Name = "L_CommandID"
        Me.L_CommandID.RightToLeft = CType(resources.GetObject("L_CommandID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_CommandID.Size = CType(resources.GetObject("L_CommandID.Size"), System.Drawing.Size)
        Me.L_CommandID.TabIndex = CType(resources.GetObject("L_CommandID.TabIndex"), Integer)
        Me.L_CommandID.Text = resources.GetString("L_CommandID.Text")
        Me.L_CommandID.TextAlign = CType(resources.GetObject("L_CommandID.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.L_CommandID, resources.GetString("L_CommandID.ToolTip"))
        Me.L_CommandID.Visible = CType(resources.GetObject("L_CommandID.Visible"), Boolean)
        '
        'L_AnswerID
        '
        Me.L_AnswerID.AccessibleDescription = CType(resources.GetObject("L_AnswerID.AccessibleDescription"), String)
        Me.L_AnswerID.AccessibleName = CType(resources.GetObject("L_AnswerID.AccessibleName"), String)
        Me.L_AnswerID.Anchor = CType(resources.GetObject("L_AnswerID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_AnswerID.AutoSize = CType(resources.GetObject("L_AnswerID.AutoSize"), Boolean)
        Me.L_AnswerID.Dock = CType(resources.GetObject("L_AnswerID.Dock"), System.Windows.Forms.DockStyle)
        Me.L_AnswerID.Enabled = CType(resources.GetObject("L_AnswerID.Enabled"), Boolean)
        Me.L_AnswerID.Font = CType(resources.GetObject("L_AnswerID.Font"), System.Drawing.Font)
        Me.L_AnswerID.Image = CType(resources.GetObject("L_AnswerID.Image"), System.Drawing.Image)
        Me.L_AnswerID.ImageAlign = CType(resources.GetObject("L_AnswerID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_AnswerID.ImageIndex = CType(resources.GetObject("L_AnswerID.ImageIndex"), Integer)
        Me.L_AnswerID.ImeMode = CType(resources.GetObject("L_AnswerID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_AnswerID.Location = CType(resources.GetObject("L_AnswerID.Location"), System.Drawing.Point)
        Me.L_AnswerID.Name = "L_AnswerID"
        Me.L_AnswerID.RightToLeft = CType(resources.GetObject("L_AnswerID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_AnswerID.Size = CType(resources.GetObject("L_AnswerID.Size"), System.Drawing.Size)
        Me.L_AnswerID.TabIndex = CType(resources.GetObject("L_AnswerID.TabIndex"), Integer)
        Me.L_AnswerID.Text = resources.GetString("L_AnswerID.Text")
        Me.L_AnswerID.TextAlign = CType(resources.GetObject("L_AnswerID.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.L_AnswerID, resources.GetString("L_AnswerID.ToolTip"))
        Me.L_AnswerID.Visible = CType(resources.GetObject("L_AnswerID.Visible"), Boolean)
        '
        'TB_CommandID
        '
        Me.TB_CommandID.AccessibleDescription = CType(resources.GetObject("TB_CommandID.AccessibleDescription"), String)
        Me.TB_CommandID.AccessibleName = CType(resources.GetObject("TB_CommandID.AccessibleName"), String)
        Me.TB_CommandID.Anchor = CType(resources.GetObject("TB_CommandID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_CommandID.AutoSize = CType(resources.GetObject("TB_CommandID.AutoSize"), Boolean)
        Me.TB_CommandID.BackgroundImage = CType(resources.GetObject("TB_CommandID.BackgroundImage"), System.Drawing.Image)
        Me.TB_CommandID.Dock = CType(resources.GetObject("TB_CommandID.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_CommandID.Enabled = CType(resources.GetObject("TB_CommandID.Enabled"), Boolean)
        Me.TB_CommandID.Font = CType(resources.GetObject("TB_CommandID.Font"), System.Drawing.Font)
        Me.TB_CommandID.ImeMode = CType(resources.GetObject("TB_CommandID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_CommandID.Location = CType(resources.GetObject("TB_CommandID.Location"), System.Drawing.Point)
        Me.TB_CommandID.MaxLength = CType(resources.GetObject("TB_CommandID.MaxLength"), Integer)
        Me.TB_CommandID.Multiline = CType(resources.GetObject("TB_CommandID.Multiline"), Boolean)
        Me.TB_CommandID.Name = "TB_CommandID"
        Me.TB_CommandID.PasswordChar = CType(resources.GetObject("TB_CommandID.PasswordChar"), Char)
        Me.TB_CommandID.RightToLeft = CType(resources.GetObject("TB_CommandID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_CommandID.ScrollBars = CType(resources.GetObject("TB_CommandID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_CommandID.Size = CType(resources.GetObject("TB_CommandID.Size"), System.Drawing.Size)
        Me.TB_CommandID.TabIndex = CType(resources.GetObject("TB_CommandID.TabIndex"), Integer)
        Me.TB_CommandID.Text = resources.GetString("TB_CommandID.Text")
        Me.TB_CommandID.TextAlign = CType(resources.GetObject("TB_CommandID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.MyToolTip.SetToolTip(Me.TB_CommandID, resources.GetString("TB_CommandID.ToolTip"))
        Me.TB_CommandID.Visible = CType(resources.GetObject("TB_CommandID.Visible"), Boolean)
        Me.TB_CommandID.WordWrap = CType(resources.GetObject("TB_CommandID.WordWrap"), Boolean)
        '
        'TB_AnswerID
        '
        Me.TB_AnswerID.AccessibleDescription = CType(resources.GetObject("TB_AnswerID.AccessibleDescription"), String)
        Me.TB_AnswerID.AccessibleName = CType(resources.GetObject("TB_AnswerID.AccessibleName"), String)
        Me.TB_AnswerID.Anchor = CType(resources.GetObject("TB_AnswerID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_AnswerID.AutoSize = CType(resources.GetObject("TB_AnswerID.AutoSize"), Boolean)
        Me.TB_AnswerID.BackgroundImage = CType(resources.GetObject("TB_AnswerID.BackgroundImage"), System.Drawing.Image)
        Me.TB_AnswerID.Dock = CType(resources.GetObject("TB_AnswerID.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_AnswerID.Enabled = CType(resources.GetObject("TB_AnswerID.Enabled"), Boolean)
        Me.TB_AnswerID.Font = CType(resources.GetObject("TB_AnswerID.Font"), System.Drawing.Font)
        Me.TB_AnswerID.ImeMode = CType(resources.GetObject("TB_AnswerID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_AnswerID.Location = CType(resources.GetObject("TB_AnswerID.Location"), System.Drawing.Point)
        Me.TB_AnswerID.MaxLength = CType(resources.GetObject("TB_AnswerID.MaxLength"), Integer)
        Me.TB_AnswerID.Multiline = CType(resources.GetObject("TB_AnswerID.Multiline"), Boolean)
        Me.TB_AnswerID.Name = "TB_AnswerID"
        Me.TB_AnswerID.PasswordChar = CType(resources.GetObject("TB_AnswerID.PasswordChar"), Char)
        Me.TB_AnswerID.ReadOnly = True
        Me.TB_AnswerID.RightToLeft = CType(resources.GetObject("TB_AnswerID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_AnswerID.ScrollBars = CType(resources.GetObject("TB_AnswerID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_AnswerID.Size = CType(resources.GetObject("TB_AnswerID.Size"), System.Drawing.Size)
        Me.TB_AnswerID.TabIndex = CType(resources.GetObject("TB_AnswerID.TabIndex"), Integer)
        Me.TB_AnswerID.Text = resources.GetString("TB_AnswerID.Text")
        Me.TB_AnswerID.TextAlign = CType(resources.GetObject("TB_AnswerID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.MyToolTip.SetToolTip(Me.TB_AnswerID, resources.GetString("TB_AnswerID.ToolTip"))
        Me.TB_AnswerID.Visible = CType(resources.GetObject("TB_AnswerID.Visible"), Boolean)
        Me.TB_AnswerID.WordWrap = CType(resources.GetObject("TB_AnswerID.WordWrap"), Boolean)
        '
        'GB_CANServiceSel
        '
        Me.GB_CANServiceSel.AccessibleDescription = CType(resources.GetObject("GB_CANServiceSel.AccessibleDescription"), String)
        Me.GB_CANServiceSel.AccessibleName = CType(resources.GetObject("GB_CANServiceSel.AccessibleName"), String)
        Me.GB_CANServiceSel.Anchor = CType(resources.GetObject("GB_CANServiceSel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CANServiceSel.BackgroundImage = CType(resources.GetObject("GB_CANServiceSel.BackgroundImage"), System.Drawing.Image)
        Me.GB_CANServiceSel.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_ServSel0, Me.CB_ServSel1, Me.CB_ServSel2, Me.CB_ServSel3, Me.CB_ServSel4, Me.CB_ServSel5, Me.CB_ServSel6, Me.CB_ServSel7, Me.CB_ServSel8, Me.CB_ServSel9, Me.CB_ServSel10, Me.CB_ServSel11, Me.CB_ServSel12, Me.CB_ServSel13, Me.CB_ServSel14, Me.CB_ServSel15})
        Me.GB_CANServiceSel.Dock = CType(resources.GetObject("GB_CANServiceSel.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CANServiceSel.Enabled = CType(resources.GetObject("GB_CANServiceSel.Enabled"), Boolean)
        Me.GB_CANServiceSel.Font = CType(resources.GetObject("GB_CANServiceSel.Font"), System.Drawing.Font)
        Me.GB_CANServiceSel.ImeMode = CType(resources.GetObject("GB_CANServiceSel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CANServiceSel.Location = CType(resources.GetObject("GB_CANServiceSel.Location"), System.Drawing.Point)
        Me.GB_CANServiceSel.Name = "GB_CANServiceSel"
        Me.GB_CANServiceSel.RightToLeft = CType(resources.GetObject("GB_CANServiceSel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CANServiceSel.Size = CType(resources.GetObject("GB_CANServiceSel.Size"), System.Drawing.Size)
        Me.GB_CANServiceSel.TabIndex = CType(resources.GetObject("GB_CANServiceSel.TabIndex"), Integer)
        Me.GB_CANServiceSel.TabStop = False
        Me.GB_CANServiceSel.Text = resources.GetString("GB_CANServiceSel.Text")
        Me.MyToolTip.SetToolTip(Me.GB_CANServiceSel, resources.GetString("GB_CANServiceSel.ToolTip"))
        Me.GB_CANServiceSel.Visible = CType(resources.GetObject("GB_CANServiceSel.Visible"), Boolean)
        '
        'CB_ServSel0
        '
        Me.CB_ServSel0.AccessibleDescription = CType(resources.GetObject("CB_ServSel0.AccessibleDescription"), String)
        Me.CB_ServSel0.AccessibleName = CType(resources.GetObject("CB_ServSel0.AccessibleName"), String)
        Me.CB_ServSel0.Anchor = CType(resources.GetObject("CB_ServSel0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel0.Appearance = CType(resources.GetObject("CB_ServSel0.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel0.BackgroundImage = CType(resources.GetObject("CB_ServSel0.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel0.CheckAlign = CType(resources.GetObject("CB_ServSel0.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel0.Dock = CType(resources.GetObject("CB_ServSel0.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel0.Enabled = CType(resources.GetObject("CB_ServSel0.Enabled"), Boolean)
        Me.CB_ServSel0.FlatStyle = CType(resources.GetObject("CB_ServSel0.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel0.Font = CType(resources.GetObject("CB_ServSel0.Font"), System.Drawing.Font)
        Me.CB_ServSel0.Image = CType(resources.GetObject("CB_ServSel0.Image"), System.Drawing.Image)
        Me.CB_ServSel0.ImageAlign = CType(resources.GetObject("CB_ServSel0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel0.ImageIndex = CType(resources.GetObject("CB_ServSel0.ImageIndex"), Integer)
        Me.CB_ServSel0.ImeMode = CType(resources.GetObject("CB_ServSel0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel0.Location = CType(resources.GetObject("CB_ServSel0.Location"), System.Drawing.Point)
        Me.CB_ServSel0.Name = "CB_ServSel0"
        Me.CB_ServSel0.RightToLeft = CType(resources.GetObject("CB_ServSel0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel0.Size = CType(resources.GetObject("CB_ServSel0.Size"), System.Drawing.Size)
        Me.CB_ServSel0.TabIndex = CType(resources.GetObject("CB_ServSel0.TabIndex"), Integer)
        Me.CB_ServSel0.Tag = "0"
        Me.CB_ServSel0.Text = resources.GetString("CB_ServSel0.Text")
        Me.CB_ServSel0.TextAlign = CType(resources.GetObject("CB_ServSel0.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel0, resources.GetString("CB_ServSel0.ToolTip"))
        Me.CB_ServSel0.Visible = CType(resources.GetObject("CB_ServSel0.Visible"), Boolean)
        '
        'CB_ServSel1
        '
        Me.CB_ServSel1.AccessibleDescription = CType(resources.GetObject("CB_ServSel1.AccessibleDescription"), String)
        Me.CB_ServSel1.AccessibleName = CType(resources.GetObject("CB_ServSel1.AccessibleName"), String)
        Me.CB_ServSel1.Anchor = CType(resources.GetObject("CB_ServSel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel1.Appearance = CType(resources.GetObject("CB_ServSel1.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel1.BackgroundImage = CType(resources.GetObject("CB_ServSel1.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel1.CheckAlign = CType(resources.GetObject("CB_ServSel1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel1.Dock = CType(resources.GetObject("CB_ServSel1.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel1.Enabled = CType(resources.GetObject("CB_ServSel1.Enabled"), Boolean)
        Me.CB_ServSel1.FlatStyle = CType(resources.GetObject("CB_ServSel1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel1.Font = CType(resources.GetObject("CB_ServSel1.Font"), System.Drawing.Font)
        Me.CB_ServSel1.Image = CType(resources.GetObject("CB_ServSel1.Image"), System.Drawing.Image)
        Me.CB_ServSel1.ImageAlign = CType(resources.GetObject("CB_ServSel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel1.ImageIndex = CType(resources.GetObject("CB_ServSel1.ImageIndex"), Integer)
        Me.CB_ServSel1.ImeMode = CType(resources.GetObject("CB_ServSel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel1.Location = CType(resources.GetObject("CB_ServSel1.Location"), System.Drawing.Point)
        Me.CB_ServSel1.Name = "CB_ServSel1"
        Me.CB_ServSel1.RightToLeft = CType(resources.GetObject("CB_ServSel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel1.Size = CType(resources.GetObject("CB_ServSel1.Size"), System.Drawing.Size)
        Me.CB_ServSel1.TabIndex = CType(resources.GetObject("CB_ServSel1.TabIndex"), Integer)
        Me.CB_ServSel1.Tag = "1"
        Me.CB_ServSel1.Text = resources.GetString("CB_ServSel1.Text")
        Me.CB_ServSel1.TextAlign = CType(resources.GetObject("CB_ServSel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel1, resources.GetString("CB_ServSel1.ToolTip"))
        Me.CB_ServSel1.Visible = CType(resources.GetObject("CB_ServSel1.Visible"), Boolean)
        '
        'CB_ServSel2
        '
        Me.CB_ServSel2.AccessibleDescription = CType(resources.GetObject("CB_ServSel2.AccessibleDescription"), String)
        Me.CB_ServSel2.AccessibleName = CType(resources.GetObject("CB_ServSel2.AccessibleName"), String)
        Me.CB_ServSel2.Anchor = CType(resources.GetObject("CB_ServSel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel2.Appearance = CType(resources.GetObject("CB_ServSel2.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel2.BackgroundImage = CType(resources.GetObject("CB_ServSel2.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel2.CheckAlign = CType(resources.GetObject("CB_ServSel2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel2.Dock = CType(resources.GetObject("CB_ServSel2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel2.Enabled = CType(resources.GetObject("CB_ServSel2.Enabled"), Boolean)
        Me.CB_ServSel2.FlatStyle = CType(resources.GetObject("CB_ServSel2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel2.Font = CType(resources.GetObject("CB_ServSel2.Font"), System.Drawing.Font)
        Me.CB_ServSel2.Image = CType(resources.GetObject("CB_ServSel2.Image"), System.Drawing.Image)
        Me.CB_ServSel2.ImageAlign = CType(resources.GetObject("CB_ServSel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel2.ImageIndex = CType(resources.GetObject("CB_ServSel2.ImageIndex"), Integer)
        Me.CB_ServSel2.ImeMode = CType(resources.GetObject("CB_ServSel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel2.Location = CType(resources.GetObject("CB_ServSel2.Location"), System.Drawing.Point)
        Me.CB_ServSel2.Name = "CB_ServSel2"
        Me.CB_ServSel2.RightToLeft = CType(resources.GetObject("CB_ServSel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel2.Size = CType(resources.GetObject("CB_ServSel2.Size"), System.Drawing.Size)
        Me.CB_ServSel2.TabIndex = CType(resources.GetObject("CB_ServSel2.TabIndex"), Integer)
        Me.CB_ServSel2.Tag = "2"
        Me.CB_ServSel2.Text = resources.GetString("CB_ServSel2.Text")
        Me.CB_ServSel2.TextAlign = CType(resources.GetObject("CB_ServSel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel2, resources.GetString("CB_ServSel2.ToolTip"))
        Me.CB_ServSel2.Visible = CType(resources.GetObject("CB_ServSel2.Visible"), Boolean)
        '
        'CB_ServSel3
        '
        Me.CB_ServSel3.AccessibleDescription = CType(resources.GetObject("CB_ServSel3.AccessibleDescription"), String)
        Me.CB_ServSel3.AccessibleName = CType(resources.GetObject("CB_ServSel3.AccessibleName"), String)
        Me.CB_ServSel3.Anchor = CType(resources.GetObject("CB_ServSel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel3.Appearance = CType(resources.GetObject("CB_ServSel3.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel3.BackgroundImage = CType(resources.GetObject("CB_ServSel3.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel3.CheckAlign = CType(resources.GetObject("CB_ServSel3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel3.Dock = CType(resources.GetObject("CB_ServSel3.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel3.Enabled = CType(resources.GetObject("CB_ServSel3.Enabled"), Boolean)
        Me.CB_ServSel3.FlatStyle = CType(resources.GetObject("CB_ServSel3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel3.Font = CType(resources.GetObject("CB_ServSel3.Font"), System.Drawing.Font)
        Me.CB_ServSel3.Image = CType(resources.GetObject("CB_ServSel3.Image"), System.Drawing.Image)
        Me.CB_ServSel3.ImageAlign = CType(resources.GetObject("CB_ServSel3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel3.ImageIndex = CType(resources.GetObject("CB_ServSel3.ImageIndex"), Integer)
        Me.CB_ServSel3.ImeMode = CType(resources.GetObject("CB_ServSel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel3.Location = CType(resources.GetObject("CB_ServSel3.Location"), System.Drawing.Point)
        Me.CB_ServSel3.Name = "CB_ServSel3"
        Me.CB_ServSel3.RightToLeft = CType(resources.GetObject("CB_ServSel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel3.Size = CType(resources.GetObject("CB_ServSel3.Size"), System.Drawing.Size)
        Me.CB_ServSel3.TabIndex = CType(resources.GetObject("CB_ServSel3.TabIndex"), Integer)
        Me.CB_ServSel3.Tag = "3"
        Me.CB_ServSel3.Text = resources.GetString("CB_ServSel3.Text")
        Me.CB_ServSel3.TextAlign = CType(resources.GetObject("CB_ServSel3.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel3, resources.GetString("CB_ServSel3.ToolTip"))
        Me.CB_ServSel3.Visible = CType(resources.GetObject("CB_ServSel3.Visible"), Boolean)
        '
        'CB_ServSel4
        '
        Me.CB_ServSel4.AccessibleDescription = CType(resources.GetObject("CB_ServSel4.AccessibleDescription"), String)
        Me.CB_ServSel4.AccessibleName = CType(resources.GetObject("CB_ServSel4.AccessibleName"), String)
        Me.CB_ServSel4.Anchor = CType(resources.GetObject("CB_ServSel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel4.Appearance = CType(resources.GetObject("CB_ServSel4.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel4.BackgroundImage = CType(resources.GetObject("CB_ServSel4.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel4.CheckAlign = CType(resources.GetObject("CB_ServSel4.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel4.Dock = CType(resources.GetObject("CB_ServSel4.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel4.Enabled = CType(resources.GetObject("CB_ServSel4.Enabled"), Boolean)
        Me.CB_ServSel4.FlatStyle = CType(resources.GetObject("CB_ServSel4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel4.Font = CType(resources.GetObject("CB_ServSel4.Font"), System.Drawing.Font)
        Me.CB_ServSel4.Image = CType(resources.GetObject("CB_ServSel4.Image"), System.Drawing.Image)
        Me.CB_ServSel4.ImageAlign = CType(resources.GetObject("CB_ServSel4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel4.ImageIndex = CType(resources.GetObject("CB_ServSel4.ImageIndex"), Integer)
        Me.CB_ServSel4.ImeMode = CType(resources.GetObject("CB_ServSel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel4.Location = CType(resources.GetObject("CB_ServSel4.Location"), System.Drawing.Point)
        Me.CB_ServSel4.Name = "CB_ServSel4"
        Me.CB_ServSel4.RightToLeft = CType(resources.GetObject("CB_ServSel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel4.Size = CType(resources.GetObject("CB_ServSel4.Size"), System.Drawing.Size)
        Me.CB_ServSel4.TabIndex = CType(resources.GetObject("CB_ServSel4.TabIndex"), Integer)
        Me.CB_ServSel4.Tag = "4"
        Me.CB_ServSel4.Text = resources.GetString("CB_ServSel4.Text")
        Me.CB_ServSel4.TextAlign = CType(resources.GetObject("CB_ServSel4.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel4, resources.GetString("CB_ServSel4.ToolTip"))
        Me.CB_ServSel4.Visible = CType(resources.GetObject("CB_ServSel4.Visible"), Boolean)
        '
        'CB_ServSel5
        '
        Me.CB_ServSel5.AccessibleDescription = CType(resources.GetObject("CB_ServSel5.AccessibleDescription"), String)
        Me.CB_ServSel5.AccessibleName = CType(resources.GetObject("CB_ServSel5.AccessibleName"), String)
        Me.CB_ServSel5.Anchor = CType(resources.GetObject("CB_ServSel5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel5.Appearance = CType(resources.GetObject("CB_ServSel5.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel5.BackgroundImage = CType(resources.GetObject("CB_ServSel5.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel5.CheckAlign = CType(resources.GetObject("CB_ServSel5.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel5.Dock = CType(resources.GetObject("CB_ServSel5.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel5.Enabled = CType(resources.GetObject("CB_ServSel5.Enabled"), Boolean)
        Me.CB_ServSel5.FlatStyle = CType(resources.GetObject("CB_ServSel5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel5.Font = CType(resources.GetObject("CB_ServSel5.Font"), System.Drawing.Font)
        Me.CB_ServSel5.Image = CType(resources.GetObject("CB_ServSel5.Image"), System.Drawing.Image)
        Me.CB_ServSel5.ImageAlign = CType(resources.GetObject("CB_ServSel5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel5.ImageIndex = CType(resources.GetObject("CB_ServSel5.ImageIndex"), Integer)
        Me.CB_ServSel5.ImeMode = CType(resources.GetObject("CB_ServSel5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel5.Location = CType(resources.GetObject("CB_ServSel5.Location"), System.Drawing.Point)
        Me.CB_ServSel5.Name = "CB_ServSel5"
        Me.CB_ServSel5.RightToLeft = CType(resources.GetObject("CB_ServSel5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel5.Size = CType(resources.GetObject("CB_ServSel5.Size"), System.Drawing.Size)
        Me.CB_ServSel5.TabIndex = CType(resources.GetObject("CB_ServSel5.TabIndex"), Integer)
        Me.CB_ServSel5.Tag = "5"
        Me.CB_ServSel5.Text = resources.GetString("CB_ServSel5.Text")
        Me.CB_ServSel5.TextAlign = CType(resources.GetObject("CB_ServSel5.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel5, resources.GetString("CB_ServSel5.ToolTip"))
        Me.CB_ServSel5.Visible = CType(resources.GetObject("CB_ServSel5.Visible"), Boolean)
        '
        'CB_ServSel6
        '
        Me.CB_ServSel6.AccessibleDescription = CType(resources.GetObject("CB_ServSel6.AccessibleDescription"), String)
        Me.CB_ServSel6.AccessibleName = CType(resources.GetObject("CB_ServSel6.AccessibleName"), String)
        Me.CB_ServSel6.Anchor = CType(resources.GetObject("CB_ServSel6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel6.Appearance = CType(resources.GetObject("CB_ServSel6.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel6.BackgroundImage = CType(resources.GetObject("CB_ServSel6.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel6.CheckAlign = CType(resources.GetObject("CB_ServSel6.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel6.Dock = CType(resources.GetObject("CB_ServSel6.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel6.Enabled = CType(resources.GetObject("CB_ServSel6.Enabled"), Boolean)
        Me.CB_ServSel6.FlatStyle = CType(resources.GetObject("CB_ServSel6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel6.Font = CType(resources.GetObject("CB_ServSel6.Font"), System.Drawing.Font)
        Me.CB_ServSel6.Image = CType(resources.GetObject("CB_ServSel6.Image"), System.Drawing.Image)
        Me.CB_ServSel6.ImageAlign = CType(resources.GetObject("CB_ServSel6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel6.ImageIndex = CType(resources.GetObject("CB_ServSel6.ImageIndex"), Integer)
        Me.CB_ServSel6.ImeMode = CType(resources.GetObject("CB_ServSel6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel6.Location = CType(resources.GetObject("CB_ServSel6.Location"), System.Drawing.Point)
        Me.CB_ServSel6.Name = "CB_ServSel6"
        Me.CB_ServSel6.RightToLeft = CType(resources.GetObject("CB_ServSel6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel6.Size = CType(resources.GetObject("CB_ServSel6.Size"), System.Drawing.Size)
        Me.CB_ServSel6.TabIndex = CType(resources.GetObject("CB_ServSel6.TabIndex"), Integer)
        Me.CB_ServSel6.Tag = "6"
        Me.CB_ServSel6.Text = resources.GetString("CB_ServSel6.Text")
        Me.CB_ServSel6.TextAlign = CType(resources.GetObject("CB_ServSel6.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel6, resources.GetString("CB_ServSel6.ToolTip"))
        Me.CB_ServSel6.Visible = CType(resources.GetObject("CB_ServSel6.Visible"), Boolean)
        '
        'CB_ServSel7
        '
        Me.CB_ServSel7.AccessibleDescription = CType(resources.GetObject("CB_ServSel7.AccessibleDescription"), String)
        Me.CB_ServSel7.AccessibleName = CType(resources.GetObject("CB_ServSel7.AccessibleName"), String)
        Me.CB_ServSel7.Anchor = CType(resources.GetObject("CB_ServSel7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel7.Appearance = CType(resources.GetObject("CB_ServSel7.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel7.BackgroundImage = CType(resources.GetObject("CB_ServSel7.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel7.CheckAlign = CType(resources.GetObject("CB_ServSel7.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel7.Dock = CType(resources.GetObject("CB_ServSel7.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel7.Enabled = CType(resources.GetObject("CB_ServSel7.Enabled"), Boolean)
        Me.CB_ServSel7.FlatStyle = CType(resources.GetObject("CB_ServSel7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel7.Font = CType(resources.GetObject("CB_ServSel7.Font"), System.Drawing.Font)
        Me.CB_ServSel7.Image = CType(resources.GetObject("CB_ServSel7.Image"), System.Drawing.Image)
        Me.CB_ServSel7.ImageAlign = CType(resources.GetObject("CB_ServSel7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel7.ImageIndex = CType(resources.GetObject("CB_ServSel7.ImageIndex"), Integer)
        Me.CB_ServSel7.ImeMode = CType(resources.GetObject("CB_ServSel7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel7.Location = CType(resources.GetObject("CB_ServSel7.Location"), System.Drawing.Point)
        Me.CB_ServSel7.Name = "CB_ServSel7"
        Me.CB_ServSel7.RightToLeft = CType(resources.GetObject("CB_ServSel7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel7.Size = CType(resources.GetObject("CB_ServSel7.Size"), System.Drawing.Size)
        Me.CB_ServSel7.TabIndex = CType(resources.GetObject("CB_ServSel7.TabIndex"), Integer)
        Me.CB_ServSel7.Tag = "7"
        Me.CB_ServSel7.Text = resources.GetString("CB_ServSel7.Text")
        Me.CB_ServSel7.TextAlign = CType(resources.GetObject("CB_ServSel7.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel7, resources.GetString("CB_ServSel7.ToolTip"))
        Me.CB_ServSel7.Visible = CType(resources.GetObject("CB_ServSel7.Visible"), Boolean)
        '
        'CB_ServSel8
        '
        Me.CB_ServSel8.AccessibleDescription = CType(resources.GetObject("CB_ServSel8.AccessibleDescription"), String)
        Me.CB_ServSel8.AccessibleName = CType(resources.GetObject("CB_ServSel8.AccessibleName"), String)
        Me.CB_ServSel8.Anchor = CType(resources.GetObject("CB_ServSel8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel8.Appearance = CType(resources.GetObject("CB_ServSel8.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel8.BackgroundImage = CType(resources.GetObject("CB_ServSel8.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel8.CheckAlign = CType(resources.GetObject("CB_ServSel8.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel8.Dock = CType(resources.GetObject("CB_ServSel8.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel8.Enabled = CType(resources.GetObject("CB_ServSel8.Enabled"), Boolean)
        Me.CB_ServSel8.FlatStyle = CType(resources.GetObject("CB_ServSel8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel8.Font = CType(resources.GetObject("CB_ServSel8.Font"), System.Drawing.Font)
        Me.CB_ServSel8.Image = CType(resources.GetObject("CB_ServSel8.Image"), System.Drawing.Image)
        Me.CB_ServSel8.ImageAlign = CType(resources.GetObject("CB_ServSel8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel8.ImageIndex = CType(resources.GetObject("CB_ServSel8.ImageIndex"), Integer)
        Me.CB_ServSel8.ImeMode = CType(resources.GetObject("CB_ServSel8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel8.Location = CType(resources.GetObject("CB_ServSel8.Location"), System.Drawing.Point)
        Me.CB_ServSel8.Name = "CB_ServSel8"
        Me.CB_ServSel8.RightToLeft = CType(resources.GetObject("CB_ServSel8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel8.Size = CType(resources.GetObject("CB_ServSel8.Size"), System.Drawing.Size)
        Me.CB_ServSel8.TabIndex = CType(resources.GetObject("CB_ServSel8.TabIndex"), Integer)
        Me.CB_ServSel8.Tag = "8"
        Me.CB_ServSel8.Text = resources.GetString("CB_ServSel8.Text")
        Me.CB_ServSel8.TextAlign = CType(resources.GetObject("CB_ServSel8.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel8, resources.GetString("CB_ServSel8.ToolTip"))
        Me.CB_ServSel8.Visible = CType(resources.GetObject("CB_ServSel8.Visible"), Boolean)
        '
        'CB_ServSel9
        '
        Me.CB_ServSel9.AccessibleDescription = CType(resources.GetObject("CB_ServSel9.AccessibleDescription"), String)
        Me.CB_ServSel9.AccessibleName = CType(resources.GetObject("CB_ServSel9.AccessibleName"), String)
        Me.CB_ServSel9.Anchor = CType(resources.GetObject("CB_ServSel9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel9.Appearance = CType(resources.GetObject("CB_ServSel9.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel9.BackgroundImage = CType(resources.GetObject("CB_ServSel9.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel9.CheckAlign = CType(resources.GetObject("CB_ServSel9.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel9.Dock = CType(resources.GetObject("CB_ServSel9.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel9.Enabled = CType(resources.GetObject("CB_ServSel9.Enabled"), Boolean)
        Me.CB_ServSel9.FlatStyle = CType(resources.GetObject("CB_ServSel9.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel9.Font = CType(resources.GetObject("CB_ServSel9.Font"), System.Drawing.Font)
        Me.CB_ServSel9.Image = CType(resources.GetObject("CB_ServSel9.Image"), System.Drawing.Image)
        Me.CB_ServSel9.ImageAlign = CType(resources.GetObject("CB_ServSel9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel9.ImageIndex = CType(resources.GetObject("CB_ServSel9.ImageIndex"), Integer)
        Me.CB_ServSel9.ImeMode = CType(resources.GetObject("CB_ServSel9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel9.Location = CType(resources.GetObject("CB_ServSel9.Location"), System.Drawing.Point)
        Me.CB_ServSel9.Name = "CB_ServSel9"
        Me.CB_ServSel9.RightToLeft = CType(resources.GetObject("CB_ServSel9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel9.Size = CType(resources.GetObject("CB_ServSel9.Size"), System.Drawing.Size)
        Me.CB_ServSel9.TabIndex = CType(resources.GetObject("CB_ServSel9.TabIndex"), Integer)
        Me.CB_ServSel9.Tag = "9"
        Me.CB_ServSel9.Text = resources.GetString("CB_ServSel9.Text")
        Me.CB_ServSel9.TextAlign = CType(resources.GetObject("CB_ServSel9.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel9, resources.GetString("CB_ServSel9.ToolTip"))
        Me.CB_ServSel9.Visible = CType(resources.GetObject("CB_ServSel9.Visible"), Boolean)
        '
        'CB_ServSel10
        '
        Me.CB_ServSel10.AccessibleDescription = CType(resources.GetObject("CB_ServSel10.AccessibleDescription"), String)
        Me.CB_ServSel10.AccessibleName = CType(resources.GetObject("CB_ServSel10.AccessibleName"), String)
        Me.CB_ServSel10.Anchor = CType(resources.GetObject("CB_ServSel10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel10.Appearance = CType(resources.GetObject("CB_ServSel10.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel10.BackgroundImage = CType(resources.GetObject("CB_ServSel10.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel10.CheckAlign = CType(resources.GetObject("CB_ServSel10.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel10.Dock = CType(resources.GetObject("CB_ServSel10.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel10.Enabled = CType(resources.GetObject("CB_ServSel10.Enabled"), Boolean)
        Me.CB_ServSel10.FlatStyle = CType(resources.GetObject("CB_ServSel10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel10.Font = CType(resources.GetObject("CB_ServSel10.Font"), System.Drawing.Font)
        Me.CB_ServSel10.Image = CType(resources.GetObject("CB_ServSel10.Image"), System.Drawing.Image)
        Me.CB_ServSel10.ImageAlign = CType(resources.GetObject("CB_ServSel10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel10.ImageIndex = CType(resources.GetObject("CB_ServSel10.ImageIndex"), Integer)
        Me.CB_ServSel10.ImeMode = CType(resources.GetObject("CB_ServSel10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel10.Location = CType(resources.GetObject("CB_ServSel10.Location"), System.Drawing.Point)
        Me.CB_ServSel10.Name = "CB_ServSel10"
        Me.CB_ServSel10.RightToLeft = CType(resources.GetObject("CB_ServSel10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel10.Size = CType(resources.GetObject("CB_ServSel10.Size"), System.Drawing.Size)
        Me.CB_ServSel10.TabIndex = CType(resources.GetObject("CB_ServSel10.TabIndex"), Integer)
        Me.CB_ServSel10.Tag = "10"
        Me.CB_ServSel10.Text = resources.GetString("CB_ServSel10.Text")
        Me.CB_ServSel10.TextAlign = CType(resources.GetObject("CB_ServSel10.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel10, resources.GetString("CB_ServSel10.ToolTip"))
        Me.CB_ServSel10.Visible = CType(resources.GetObject("CB_ServSel10.Visible"), Boolean)
        '
        'CB_ServSel11
        '
        Me.CB_ServSel11.AccessibleDescription = CType(resources.GetObject("CB_ServSel11.AccessibleDescription"), String)
        Me.CB_ServSel11.AccessibleName = CType(resources.GetObject("CB_ServSel11.AccessibleName"), String)
        Me.CB_ServSel11.Anchor = CType(resources.GetObject("CB_ServSel11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel11.Appearance = CType(resources.GetObject("CB_ServSel11.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel11.BackgroundImage = CType(resources.GetObject("CB_ServSel11.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel11.CheckAlign = CType(resources.GetObject("CB_ServSel11.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel11.Dock = CType(resources.GetObject("CB_ServSel11.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel11.Enabled = CType(resources.GetObject("CB_ServSel11.Enabled"), Boolean)
        Me.CB_ServSel11.FlatStyle = CType(resources.GetObject("CB_ServSel11.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel11.Font = CType(resources.GetObject("CB_ServSel11.Font"), System.Drawing.Font)
        Me.CB_ServSel11.Image = CType(resources.GetObject("CB_ServSel11.Image"), System.Drawing.Image)
        Me.CB_ServSel11.ImageAlign = CType(resources.GetObject("CB_ServSel11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel11.ImageIndex = CType(resources.GetObject("CB_ServSel11.ImageIndex"), Integer)
        Me.CB_ServSel11.ImeMode = CType(resources.GetObject("CB_ServSel11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel11.Location = CType(resources.GetObject("CB_ServSel11.Location"), System.Drawing.Point)
        Me.CB_ServSel11.Name = "CB_ServSel11"
        Me.CB_ServSel11.RightToLeft = CType(resources.GetObject("CB_ServSel11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel11.Size = CType(resources.GetObject("CB_ServSel11.Size"), System.Drawing.Size)
        Me.CB_ServSel11.TabIndex = CType(resources.GetObject("CB_ServSel11.TabIndex"), Integer)
        Me.CB_ServSel11.Tag = "11"
        Me.CB_ServSel11.Text = resources.GetString("CB_ServSel11.Text")
        Me.CB_ServSel11.TextAlign = CType(resources.GetObject("CB_ServSel11.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel11, resources.GetString("CB_ServSel11.ToolTip"))
        Me.CB_ServSel11.Visible = CType(resources.GetObject("CB_ServSel11.Visible"), Boolean)
        '
        'CB_ServSel12
        '
        Me.CB_ServSel12.AccessibleDescription = CType(resources.GetObject("CB_ServSel12.AccessibleDescription"), String)
        Me.CB_ServSel12.AccessibleName = CType(resources.GetObject("CB_ServSel12.AccessibleName"), String)
        Me.CB_ServSel12.Anchor = CType(resources.GetObject("CB_ServSel12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel12.Appearance = CType(resources.GetObject("CB_ServSel12.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel12.BackgroundImage = CType(resources.GetObject("CB_ServSel12.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel12.CheckAlign = CType(resources.GetObject("CB_ServSel12.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel12.Dock = CType(resources.GetObject("CB_ServSel12.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel12.Enabled = CType(resources.GetObject("CB_ServSel12.Enabled"), Boolean)
        Me.CB_ServSel12.FlatStyle = CType(resources.GetObject("CB_ServSel12.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel12.Font = CType(resources.GetObject("CB_ServSel12.Font"), System.Drawing.Font)
        Me.CB_ServSel12.Image = CType(resources.GetObject("CB_ServSel12.Image"), System.Drawing.Image)
        Me.CB_ServSel12.ImageAlign = CType(resources.GetObject("CB_ServSel12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel12.ImageIndex = CType(resources.GetObject("CB_ServSel12.ImageIndex"), Integer)
        Me.CB_ServSel12.ImeMode = CType(resources.GetObject("CB_ServSel12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel12.Location = CType(resources.GetObject("CB_ServSel12.Location"), System.Drawing.Point)
        Me.CB_ServSel12.Name = "CB_ServSel12"
        Me.CB_ServSel12.RightToLeft = CType(resources.GetObject("CB_ServSel12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel12.Size = CType(resources.GetObject("CB_ServSel12.Size"), System.Drawing.Size)
        Me.CB_ServSel12.TabIndex = CType(resources.GetObject("CB_ServSel12.TabIndex"), Integer)
        Me.CB_ServSel12.Tag = "12"
        Me.CB_ServSel12.Text = resources.GetString("CB_ServSel12.Text")
        Me.CB_ServSel12.TextAlign = CType(resources.GetObject("CB_ServSel12.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel12, resources.GetString("CB_ServSel12.ToolTip"))
        Me.CB_ServSel12.Visible = CType(resources.GetObject("CB_ServSel12.Visible"), Boolean)
        '
        'CB_ServSel13
        '
        Me.CB_ServSel13.AccessibleDescription = CType(resources.GetObject("CB_ServSel13.AccessibleDescription"), String)
        Me.CB_ServSel13.AccessibleName = CType(resources.GetObject("CB_ServSel13.AccessibleName"), String)
        Me.CB_ServSel13.Anchor = CType(resources.GetObject("CB_ServSel13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel13.Appearance = CType(resources.GetObject("CB_ServSel13.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel13.BackgroundImage = CType(resources.GetObject("CB_ServSel13.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel13.CheckAlign = CType(resources.GetObject("CB_ServSel13.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel13.Dock = CType(resources.GetObject("CB_ServSel13.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel13.Enabled = CType(resources.GetObject("CB_ServSel13.Enabled"), Boolean)
        Me.CB_ServSel13.FlatStyle = CType(resources.GetObject("CB_ServSel13.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel13.Font = CType(resources.GetObject("CB_ServSel13.Font"), System.Drawing.Font)
        Me.CB_ServSel13.Image = CType(resources.GetObject("CB_ServSel13.Image"), System.Drawing.Image)
        Me.CB_ServSel13.ImageAlign = CType(resources.GetObject("CB_ServSel13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel13.ImageIndex = CType(resources.GetObject("CB_ServSel13.ImageIndex"), Integer)
        Me.CB_ServSel13.ImeMode = CType(resources.GetObject("CB_ServSel13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel13.Location = CType(resources.GetObject("CB_ServSel13.Location"), System.Drawing.Point)
        Me.CB_ServSel13.Name = "CB_ServSel13"
        Me.CB_ServSel13.RightToLeft = CType(resources.GetObject("CB_ServSel13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel13.Size = CType(resources.GetObject("CB_ServSel13.Size"), System.Drawing.Size)
        Me.CB_ServSel13.TabIndex = CType(resources.GetObject("CB_ServSel13.TabIndex"), Integer)
        Me.CB_ServSel13.Tag = "13"
        Me.CB_ServSel13.Text = resources.GetString("CB_ServSel13.Text")
        Me.CB_ServSel13.TextAlign = CType(resources.GetObject("CB_ServSel13.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel13, resources.GetString("CB_ServSel13.ToolTip"))
        Me.CB_ServSel13.Visible = CType(resources.GetObject("CB_ServSel13.Visible"), Boolean)
        '
        'CB_ServSel14
        '
        Me.CB_ServSel14.AccessibleDescription = CType(resources.GetObject("CB_ServSel14.AccessibleDescription"), String)
        Me.CB_ServSel14.AccessibleName = CType(resources.GetObject("CB_ServSel14.AccessibleName"), String)
        Me.CB_ServSel14.Anchor = CType(resources.GetObject("CB_ServSel14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel14.Appearance = CType(resources.GetObject("CB_ServSel14.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel14.BackgroundImage = CType(resources.GetObject("CB_ServSel14.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel14.CheckAlign = CType(resources.GetObject("CB_ServSel14.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel14.Dock = CType(resources.GetObject("CB_ServSel14.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel14.Enabled = CType(resources.GetObject("CB_ServSel14.Enabled"), Boolean)
        Me.CB_ServSel14.FlatStyle = CType(resources.GetObject("CB_ServSel14.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel14.Font = CType(resources.GetObject("CB_ServSel14.Font"), System.Drawing.Font)
        Me.CB_ServSel14.Image = CType(resources.GetObject("CB_ServSel14.Image"), System.Drawing.Image)
        Me.CB_ServSel14.ImageAlign = CType(resources.GetObject("CB_ServSel14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel14.ImageIndex = CType(resources.GetObject("CB_ServSel14.ImageIndex"), Integer)
        Me.CB_ServSel14.ImeMode = CType(resources.GetObject("CB_ServSel14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel14.Location = CType(resources.GetObject("CB_ServSel14.Location"), System.Drawing.Point)
        Me.CB_ServSel14.Name = "CB_ServSel14"
        Me.CB_ServSel14.RightToLeft = CType(resources.GetObject("CB_ServSel14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel14.Size = CType(resources.GetObject("CB_ServSel14.Size"), System.Drawing.Size)
        Me.CB_ServSel14.TabIndex = CType(resources.GetObject("CB_ServSel14.TabIndex"), Integer)
        Me.CB_ServSel14.Tag = "14"
        Me.CB_ServSel14.Text = resources.GetString("CB_ServSel14.Text")
        Me.CB_ServSel14.TextAlign = CType(resources.GetObject("CB_ServSel14.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel14, resources.GetString("CB_ServSel14.ToolTip"))
        Me.CB_ServSel14.Visible = CType(resources.GetObject("CB_ServSel14.Visible"), Boolean)
        '
        'CB_ServSel15
        '
        Me.CB_ServSel15.AccessibleDescription = CType(resources.GetObject("CB_ServSel15.AccessibleDescription"), String)
        Me.CB_ServSel15.AccessibleName = CType(resources.GetObject("CB_ServSel15.AccessibleName"), String)
        Me.CB_ServSel15.Anchor = CType(resources.GetObject("CB_ServSel15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_ServSel15.Appearance = CType(resources.GetObject("CB_ServSel15.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_ServSel15.BackgroundImage = CType(resources.GetObject("CB_ServSel15.BackgroundImage"), System.Drawing.Image)
        Me.CB_ServSel15.CheckAlign = CType(resources.GetObject("CB_ServSel15.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel15.Dock = CType(resources.GetObject("CB_ServSel15.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_ServSel15.Enabled = CType(resources.GetObject("CB_ServSel15.Enabled"), Boolean)
        Me.CB_ServSel15.FlatStyle = CType(resources.GetObject("CB_ServSel15.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_ServSel15.Font = CType(resources.GetObject("CB_ServSel15.Font"), System.Drawing.Font)
        Me.CB_ServSel15.Image = CType(resources.GetObject("CB_ServSel15.Image"), System.Drawing.Image)
        Me.CB_ServSel15.ImageAlign = CType(resources.GetObject("CB_ServSel15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_ServSel15.ImageIndex = CType(resources.GetObject("CB_ServSel15.ImageIndex"), Integer)
        Me.CB_ServSel15.ImeMode = CType(resources.GetObject("CB_ServSel15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_ServSel15.Location = CType(resources.GetObject("CB_ServSel15.Location"), System.Drawing.Point)
        Me.CB_ServSel15.Name = "CB_ServSel15"
        Me.CB_ServSel15.RightToLeft = CType(resources.GetObject("CB_ServSel15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_ServSel15.Size = CType(resources.GetObject("CB_ServSel15.Size"), System.Drawing.Size)
        Me.CB_ServSel15.TabIndex = CType(resources.GetObject("CB_ServSel15.TabIndex"), Integer)
        Me.CB_ServSel15.Tag = "15"
        Me.CB_ServSel15.Text = resources.GetString("CB_ServSel15.Text")
        Me.CB_ServSel15.TextAlign = CType(resources.GetObject("CB_ServSel15.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.CB_ServSel15, resources.GetString("CB_ServSel15.ToolTip"))
        Me.CB_ServSel15.Visible = CType(resources.GetObject("CB_ServSel15.Visible"), Boolean)
        '
        'GB_CANID
        '
        Me.GB_CANID.AccessibleDescription = CType(resources.GetObject("GB_CANID.AccessibleDescription"), String)
        Me.GB_CANID.AccessibleName = CType(resources.GetObject("GB_CANID.AccessibleName"), String)
        Me.GB_CANID.Anchor = CType(resources.GetObject("GB_CANID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CANID.BackgroundImage = CType(resources.GetObject("GB_CANID.BackgroundImage"), System.Drawing.Image)
        Me.GB_CANID.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_CommandID, Me.TB_AnswerID, Me.L_CommandID, Me.L_AnswerID})
        Me.GB_CANID.Dock = CType(resources.GetObject("GB_CANID.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CANID.Enabled = CType(resources.GetObject("GB_CANID.Enabled"), Boolean)
        Me.GB_CANID.Font = CType(resources.GetObject("GB_CANID.Font"), System.Drawing.Font)
        Me.GB_CANID.ImeMode = CType(resources.GetObject("GB_CANID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CANID.Location = CType(resources.GetObject("GB_CANID.Location"), System.Drawing.Point)
        Me.GB_CANID.Name = "GB_CANID"
        Me.GB_CANID.RightToLeft = CType(resources.GetObject("GB_CANID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CANID.Size = CType(resources.GetObject("GB_CANID.Size"), System.Drawing.Size)
        Me.GB_CANID.TabIndex = CType(resources.GetObject("GB_CANID.TabIndex"), Integer)
        Me.GB_CANID.TabStop = False
        Me.GB_CANID.Text = resources.GetString("GB_CANID.Text")
        Me.MyToolTip.SetToolTip(Me.GB_CANID, resources.GetString("GB_CANID.ToolTip"))
        Me.GB_CANID.Visible = CType(resources.GetObject("GB_CANID.Visible"), Boolean)
        '
        'GB_BitID
        '
        Me.GB_BitID.AccessibleDescription = CType(resources.GetObject("GB_BitID.AccessibleDescription"), String)
        Me.GB_BitID.AccessibleName = CType(resources.GetObject("GB_BitID.AccessibleName"), String)
        Me.GB_BitID.Anchor = CType(resources.GetObject("GB_BitID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_BitID.BackgroundImage = CType(resources.GetObject("GB_BitID.BackgroundImage"), System.Drawing.Image)
        Me.GB_BitID.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_D0, Me.LB_D1, Me.LB_D2, Me.LB_D6, Me.LB_D4, Me.LB_D5, Me.LB_D7, Me.LB_D10, Me.LB_D8, Me.LB_D9, Me.LB_D11})
        Me.GB_BitID.Dock = CType(resources.GetObject("GB_BitID.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_BitID.Enabled = CType(resources.GetObject("GB_BitID.Enabled"), Boolean)
        Me.GB_BitID.Font = CType(resources.GetObject("GB_BitID.Font"), System.Drawing.Font)
        Me.GB_BitID.ImeMode = CType(resources.GetObject("GB_BitID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_BitID.Location = CType(resources.GetObject("GB_BitID.Location"), System.Drawing.Point)
        Me.GB_BitID.Name = "GB_BitID"
        Me.GB_BitID.RightToLeft = CType(resources.GetObject("GB_BitID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_BitID.Size = CType(resources.GetObject("GB_BitID.Size"), System.Drawing.Size)
        Me.GB_BitID.TabIndex = CType(resources.GetObject("GB_BitID.TabIndex"), Integer)
        Me.GB_BitID.TabStop = False
        Me.GB_BitID.Text = resources.GetString("GB_BitID.Text")
        Me.MyToolTip.SetToolTip(Me.GB_BitID, resources.GetString("GB_BitID.ToolTip"))
        Me.GB_BitID.Visible = CType(resources.GetObject("GB_BitID.Visible"), Boolean)
        '
        'LB_D0
        '
        Me.LB_D0.AccessibleDescription = CType(resources.GetObject("LB_D0.AccessibleDescription"), String)
        Me.LB_D0.AccessibleName = CType(resources.GetObject("LB_D0.AccessibleName"), String)
        Me.LB_D0.Anchor = CType(resources.GetObject("LB_D0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D0.AutoSize = CType(resources.GetObject("LB_D0.AutoSize"), Boolean)
        Me.LB_D0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D0.Dock = CType(resources.GetObject("LB_D0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D0.Enabled = CType(resources.GetObject("LB_D0.Enabled"), Boolean)
        Me.LB_D0.Font = CType(resources.GetObject("LB_D0.Font"), System.Drawing.Font)
        Me.LB_D0.Image = CType(resources.GetObject("LB_D0.Image"), System.Drawing.Image)
        Me.LB_D0.ImageAlign = CType(resources.GetObject("LB_D0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D0.ImageIndex = CType(resources.GetObject("LB_D0.ImageIndex"), Integer)
        Me.LB_D0.ImeMode = CType(resources.GetObject("LB_D0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D0.Location = CType(resources.GetObject("LB_D0.Location"), System.Drawing.Point)
        Me.LB_D0.Name = "LB_D0"
        Me.LB_D0.RightToLeft = CType(resources.GetObject("LB_D0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D0.Size = CType(resources.GetObject("LB_D0.Size"), System.Drawing.Size)
        Me.LB_D0.TabIndex = CType(resources.GetObject("LB_D0.TabIndex"), Integer)
        Me.LB_D0.Tag = "0"
        Me.LB_D0.Text = resources.GetString("LB_D0.Text")
        Me.LB_D0.TextAlign = CType(resources.GetObject("LB_D0.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D0, resources.GetString("LB_D0.ToolTip"))
        Me.LB_D0.Visible = CType(resources.GetObject("LB_D0.Visible"), Boolean)
        '
        'LB_D1
        '
        Me.LB_D1.AccessibleDescription = CType(resources.GetObject("LB_D1.AccessibleDescription"), String)
        Me.LB_D1.AccessibleName = CType(resources.GetObject("LB_D1.AccessibleName"), String)
        Me.LB_D1.Anchor = CType(resources.GetObject("LB_D1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D1.AutoSize = CType(resources.GetObject("LB_D1.AutoSize"), Boolean)
        Me.LB_D1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D1.Dock = CType(resources.GetObject("LB_D1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D1.Enabled = CType(resources.GetObject("LB_D1.Enabled"), Boolean)
        Me.LB_D1.Font = CType(resources.GetObject("LB_D1.Font"), System.Drawing.Font)
        Me.LB_D1.Image = CType(resources.GetObject("LB_D1.Image"), System.Drawing.Image)
        Me.LB_D1.ImageAlign = CType(resources.GetObject("LB_D1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D1.ImageIndex = CType(resources.GetObject("LB_D1.ImageIndex"), Integer)
        Me.LB_D1.ImeMode = CType(resources.GetObject("LB_D1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D1.Location = CType(resources.GetObject("LB_D1.Location"), System.Drawing.Point)
        Me.LB_D1.Name = "LB_D1"
        Me.LB_D1.RightToLeft = CType(resources.GetObject("LB_D1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D1.Size = CType(resources.GetObject("LB_D1.Size"), System.Drawing.Size)
        Me.LB_D1.TabIndex = CType(resources.GetObject("LB_D1.TabIndex"), Integer)
        Me.LB_D1.Tag = "1"
        Me.LB_D1.Text = resources.GetString("LB_D1.Text")
        Me.LB_D1.TextAlign = CType(resources.GetObject("LB_D1.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D1, resources.GetString("LB_D1.ToolTip"))
        Me.LB_D1.Visible = CType(resources.GetObject("LB_D1.Visible"), Boolean)
        '
        'LB_D2
        '
        Me.LB_D2.AccessibleDescription = CType(resources.GetObject("LB_D2.AccessibleDescription"), String)
        Me.LB_D2.AccessibleName = CType(resources.GetObject("LB_D2.AccessibleName"), String)
        Me.LB_D2.Anchor = CType(resources.GetObject("LB_D2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D2.AutoSize = CType(resources.GetObject("LB_D2.AutoSize"), Boolean)
        Me.LB_D2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D2.Dock = CType(resources.GetObject("LB_D2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D2.Enabled = CType(resources.GetObject("LB_D2.Enabled"), Boolean)
        Me.LB_D2.Font = CType(resources.GetObject("LB_D2.Font"), System.Drawing.Font)
        Me.LB_D2.Image = CType(resources.GetObject("LB_D2.Image"), System.Drawing.Image)
        Me.LB_D2.ImageAlign = CType(resources.GetObject("LB_D2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D2.ImageIndex = CType(resources.GetObject("LB_D2.ImageIndex"), Integer)
        Me.LB_D2.ImeMode = CType(resources.GetObject("LB_D2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D2.Location = CType(resources.GetObject("LB_D2.Location"), System.Drawing.Point)
        Me.LB_D2.Name = "LB_D2"
        Me.LB_D2.RightToLeft = CType(resources.GetObject("LB_D2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D2.Size = CType(resources.GetObject("LB_D2.Size"), System.Drawing.Size)
        Me.LB_D2.TabIndex = CType(resources.GetObject("LB_D2.TabIndex"), Integer)
        Me.LB_D2.Tag = "2"
        Me.LB_D2.Text = resources.GetString("LB_D2.Text")
        Me.LB_D2.TextAlign = CType(resources.GetObject("LB_D2.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D2, resources.GetString("LB_D2.ToolTip"))
        Me.LB_D2.Visible = CType(resources.GetObject("LB_D2.Visible"), Boolean)
        '
        'LB_D6
        '
        Me.LB_D6.AccessibleDescription = CType(resources.GetObject("LB_D6.AccessibleDescription"), String)
        Me.LB_D6.AccessibleName = CType(resources.GetObject("LB_D6.AccessibleName"), String)
        Me.LB_D6.Anchor = CType(resources.GetObject("LB_D6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D6.AutoSize = CType(resources.GetObject("LB_D6.AutoSize"), Boolean)
        Me.LB_D6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D6.Dock = CType(resources.GetObject("LB_D6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D6.Enabled = CType(resources.GetObject("LB_D6.Enabled"), Boolean)
        Me.LB_D6.Font = CType(resources.GetObject("LB_D6.Font"), System.Drawing.Font)
        Me.LB_D6.Image = CType(resources.GetObject("LB_D6.Image"), System.Drawing.Image)
        Me.LB_D6.ImageAlign = CType(resources.GetObject("LB_D6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D6.ImageIndex = CType(resources.GetObject("LB_D6.ImageIndex"), Integer)
        Me.LB_D6.ImeMode = CType(resources.GetObject("LB_D6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D6.Location = CType(resources.GetObject("LB_D6.Location"), System.Drawing.Point)
        Me.LB_D6.Name = "LB_D6"
        Me.LB_D6.RightToLeft = CType(resources.GetObject("LB_D6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D6.Size = CType(resources.GetObject("LB_D6.Size"), System.Drawing.Size)
        Me.LB_D6.TabIndex = CType(resources.GetObject("LB_D6.TabIndex"), Integer)
        Me.LB_D6.Tag = "5"
        Me.LB_D6.Text = resources.GetString("LB_D6.Text")
        Me.LB_D6.TextAlign = CType(resources.GetObject("LB_D6.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D6, resources.GetString("LB_D6.ToolTip"))
        Me.LB_D6.Visible = CType(resources.GetObject("LB_D6.Visible"), Boolean)
        '
        'LB_D4
        '
        Me.LB_D4.AccessibleDescription = CType(resources.GetObject("LB_D4.AccessibleDescription"), String)
        Me.LB_D4.AccessibleName = CType(resources.GetObject("LB_D4.AccessibleName"), String)
        Me.LB_D4.Anchor = CType(resources.GetObject("LB_D4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D4.AutoSize = CType(resources.GetObject("LB_D4.AutoSize"), Boolean)
        Me.LB_D4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D4.Dock = CType(resources.GetObject("LB_D4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D4.Enabled = CType(resources.GetObject("LB_D4.Enabled"), Boolean)
        Me.LB_D4.Font = CType(resources.GetObject("LB_D4.Font"), System.Drawing.Font)
        Me.LB_D4.Image = CType(resources.GetObject("LB_D4.Image"), System.Drawing.Image)
        Me.LB_D4.ImageAlign = CType(resources.GetObject("LB_D4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D4.ImageIndex = CType(resources.GetObject("LB_D4.ImageIndex"), Integer)
        Me.LB_D4.ImeMode = CType(resources.GetObject("LB_D4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D4.Location = CType(resources.GetObject("LB_D4.Location"), System.Drawing.Point)
        Me.LB_D4.Name = "LB_D4"
        Me.LB_D4.RightToLeft = CType(resources.GetObject("LB_D4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D4.Size = CType(resources.GetObject("LB_D4.Size"), System.Drawing.Size)
        Me.LB_D4.TabIndex = CType(resources.GetObject("LB_D4.TabIndex"), Integer)
        Me.LB_D4.Tag = "3"
        Me.LB_D4.Text = resources.GetString("LB_D4.Text")
        Me.LB_D4.TextAlign = CType(resources.GetObject("LB_D4.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D4, resources.GetString("LB_D4.ToolTip"))
        Me.LB_D4.Visible = CType(resources.GetObject("LB_D4.Visible"), Boolean)
        '
        'LB_D5
        '
        Me.LB_D5.AccessibleDescription = CType(resources.GetObject("LB_D5.AccessibleDescription"), String)
        Me.LB_D5.AccessibleName = CType(resources.GetObject("LB_D5.AccessibleName"), String)
        Me.LB_D5.Anchor = CType(resources.GetObject("LB_D5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D5.AutoSize = CType(resources.GetObject("LB_D5.AutoSize"), Boolean)
        Me.LB_D5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D5.Dock = CType(resources.GetObject("LB_D5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D5.Enabled = CType(resources.GetObject("LB_D5.Enabled"), Boolean)
        Me.LB_D5.Font = CType(resources.GetObject("LB_D5.Font"), System.Drawing.Font)
        Me.LB_D5.Image = CType(resources.GetObject("LB_D5.Image"), System.Drawing.Image)
        Me.LB_D5.ImageAlign = CType(resources.GetObject("LB_D5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D5.ImageIndex = CType(resources.GetObject("LB_D5.ImageIndex"), Integer)
        Me.LB_D5.ImeMode = CType(resources.GetObject("LB_D5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D5.Location = CType(resources.GetObject("LB_D5.Location"), System.Drawing.Point)
        Me.LB_D5.Name = "LB_D5"
        Me.LB_D5.RightToLeft = CType(resources.GetObject("LB_D5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D5.Size = CType(resources.GetObject("LB_D5.Size"), System.Drawing.Size)
        Me.LB_D5.TabIndex = CType(resources.GetObject("LB_D5.TabIndex"), Integer)
        Me.LB_D5.Tag = "4"
        Me.LB_D5.Text = resources.GetString("LB_D5.Text")
        Me.LB_D5.TextAlign = CType(resources.GetObject("LB_D5.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D5, resources.GetString("LB_D5.ToolTip"))
        Me.LB_D5.Visible = CType(resources.GetObject("LB_D5.Visible"), Boolean)
        '
        'LB_D7
        '
        Me.LB_D7.AccessibleDescription = CType(resources.GetObject("LB_D7.AccessibleDescription"), String)
        Me.LB_D7.AccessibleName = CType(resources.GetObject("LB_D7.AccessibleName"), String)
        Me.LB_D7.Anchor = CType(resources.GetObject("LB_D7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D7.AutoSize = CType(resources.GetObject("LB_D7.AutoSize"), Boolean)
        Me.LB_D7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D7.Dock = CType(resources.GetObject("LB_D7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D7.Enabled = CType(resources.GetObject("LB_D7.Enabled"), Boolean)
        Me.LB_D7.Font = CType(resources.GetObject("LB_D7.Font"), System.Drawing.Font)
        Me.LB_D7.Image = CType(resources.GetObject("LB_D7.Image"), System.Drawing.Image)
        Me.LB_D7.ImageAlign = CType(resources.GetObject("LB_D7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D7.ImageIndex = CType(resources.GetObject("LB_D7.ImageIndex"), Integer)
        Me.LB_D7.ImeMode = CType(resources.GetObject("LB_D7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D7.Location = CType(resources.GetObject("LB_D7.Location"), System.Drawing.Point)
        Me.LB_D7.Name = "LB_D7"
        Me.LB_D7.RightToLeft = CType(resources.GetObject("LB_D7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D7.Size = CType(resources.GetObject("LB_D7.Size"), System.Drawing.Size)
        Me.LB_D7.TabIndex = CType(resources.GetObject("LB_D7.TabIndex"), Integer)
        Me.LB_D7.Tag = "6"
        Me.LB_D7.Text = resources.GetString("LB_D7.Text")
        Me.LB_D7.TextAlign = CType(resources.GetObject("LB_D7.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D7, resources.GetString("LB_D7.ToolTip"))
        Me.LB_D7.Visible = CType(resources.GetObject("LB_D7.Visible"), Boolean)
        '
        'LB_D10
        '
        Me.LB_D10.AccessibleDescription = CType(resources.GetObject("LB_D10.AccessibleDescription"), String)
        Me.LB_D10.AccessibleName = CType(resources.GetObject("LB_D10.AccessibleName"), String)
        Me.LB_D10.Anchor = CType(resources.GetObject("LB_D10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D10.AutoSize = CType(resources.GetObject("LB_D10.AutoSize"), Boolean)
        Me.LB_D10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D10.Dock = CType(resources.GetObject("LB_D10.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D10.Enabled = CType(resources.GetObject("LB_D10.Enabled"), Boolean)
        Me.LB_D10.Font = CType(resources.GetObject("LB_D10.Font"), System.Drawing.Font)
        Me.LB_D10.Image = CType(resources.GetObject("LB_D10.Image"), System.Drawing.Image)
        Me.LB_D10.ImageAlign = CType(resources.GetObject("LB_D10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D10.ImageIndex = CType(resources.GetObject("LB_D10.ImageIndex"), Integer)
        Me.LB_D10.ImeMode = CType(resources.GetObject("LB_D10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D10.Location = CType(resources.GetObject("LB_D10.Location"), System.Drawing.Point)
        Me.LB_D10.Name = "LB_D10"
        Me.LB_D10.RightToLeft = CType(resources.GetObject("LB_D10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D10.Size = CType(resources.GetObject("LB_D10.Size"), System.Drawing.Size)
        Me.LB_D10.TabIndex = CType(resources.GetObject("LB_D10.TabIndex"), Integer)
        Me.LB_D10.Tag = "9"
        Me.LB_D10.Text = resources.GetString("LB_D10.Text")
        Me.LB_D10.TextAlign = CType(resources.GetObject("LB_D10.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D10, resources.GetString("LB_D10.ToolTip"))
        Me.LB_D10.Visible = CType(resources.GetObject("LB_D10.Visible"), Boolean)
        '
        'LB_D8
        '
        Me.LB_D8.AccessibleDescription = CType(resources.GetObject("LB_D8.AccessibleDescription"), String)
        Me.LB_D8.AccessibleName = CType(resources.GetObject("LB_D8.AccessibleName"), String)
        Me.LB_D8.Anchor = CType(resources.GetObject("LB_D8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D8.AutoSize = CType(resources.GetObject("LB_D8.AutoSize"), Boolean)
        Me.LB_D8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D8.Dock = CType(resources.GetObject("LB_D8.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D8.Enabled = CType(resources.GetObject("LB_D8.Enabled"), Boolean)
        Me.LB_D8.Font = CType(resources.GetObject("LB_D8.Font"), System.Drawing.Font)
        Me.LB_D8.Image = CType(resources.GetObject("LB_D8.Image"), System.Drawing.Image)
        Me.LB_D8.ImageAlign = CType(resources.GetObject("LB_D8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D8.ImageIndex = CType(resources.GetObject("LB_D8.ImageIndex"), Integer)
        Me.LB_D8.ImeMode = CType(resources.GetObject("LB_D8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D8.Location = CType(resources.GetObject("LB_D8.Location"), System.Drawing.Point)
        Me.LB_D8.Name = "LB_D8"
        Me.LB_D8.RightToLeft = CType(resources.GetObject("LB_D8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D8.Size = CType(resources.GetObject("LB_D8.Size"), System.Drawing.Size)
        Me.LB_D8.TabIndex = CType(resources.GetObject("LB_D8.TabIndex"), Integer)
        Me.LB_D8.Tag = "7"
        Me.LB_D8.Text = resources.GetString("LB_D8.Text")
        Me.LB_D8.TextAlign = CType(resources.GetObject("LB_D8.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D8, resources.GetString("LB_D8.ToolTip"))
        Me.LB_D8.Visible = CType(resources.GetObject("LB_D8.Visible"), Boolean)
        '
        'LB_D9
        '
        Me.LB_D9.AccessibleDescription = CType(resources.GetObject("LB_D9.AccessibleDescription"), String)
        Me.LB_D9.AccessibleName = CType(resources.GetObject("LB_D9.AccessibleName"), String)
        Me.LB_D9.Anchor = CType(resources.GetObject("LB_D9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D9.AutoSize = CType(resources.GetObject("LB_D9.AutoSize"), Boolean)
        Me.LB_D9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D9.Dock = CType(resources.GetObject("LB_D9.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D9.Enabled = CType(resources.GetObject("LB_D9.Enabled"), Boolean)
        Me.LB_D9.Font = CType(resources.GetObject("LB_D9.Font"), System.Drawing.Font)
        Me.LB_D9.Image = CType(resources.GetObject("LB_D9.Image"), System.Drawing.Image)
        Me.LB_D9.ImageAlign = CType(resources.GetObject("LB_D9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D9.ImageIndex = CType(resources.GetObject("LB_D9.ImageIndex"), Integer)
        Me.LB_D9.ImeMode = CType(resources.GetObject("LB_D9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D9.Location = CType(resources.GetObject("LB_D9.Location"), System.Drawing.Point)
        Me.LB_D9.Name = "LB_D9"
        Me.LB_D9.RightToLeft = CType(resources.GetObject("LB_D9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D9.Size = CType(resources.GetObject("LB_D9.Size"), System.Drawing.Size)
        Me.LB_D9.TabIndex = CType(resources.GetObject("LB_D9.TabIndex"), Integer)
        Me.LB_D9.Tag = "8"
        Me.LB_D9.Text = resources.GetString("LB_D9.Text")
        Me.LB_D9.TextAlign = CType(resources.GetObject("LB_D9.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D9, resources.GetString("LB_D9.ToolTip"))
        Me.LB_D9.Visible = CType(resources.GetObject("LB_D9.Visible"), Boolean)
        '
        'LB_D11
        '
        Me.LB_D11.AccessibleDescription = CType(resources.GetObject("LB_D11.AccessibleDescription"), String)
        Me.LB_D11.AccessibleName = CType(resources.GetObject("LB_D11.AccessibleName"), String)
        Me.LB_D11.Anchor = CType(resources.GetObject("LB_D11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_D11.AutoSize = CType(resources.GetObject("LB_D11.AutoSize"), Boolean)
        Me.LB_D11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_D11.Dock = CType(resources.GetObject("LB_D11.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_D11.Enabled = CType(resources.GetObject("LB_D11.Enabled"), Boolean)
        Me.LB_D11.Font = CType(resources.GetObject("LB_D11.Font"), System.Drawing.Font)
        Me.LB_D11.Image = CType(resources.GetObject("LB_D11.Image"), System.Drawing.Image)
        Me.LB_D11.ImageAlign = CType(resources.GetObject("LB_D11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_D11.ImageIndex = CType(resources.GetObject("LB_D11.ImageIndex"), Integer)
        Me.LB_D11.ImeMode = CType(resources.GetObject("LB_D11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_D11.Location = CType(resources.GetObject("LB_D11.Location"), System.Drawing.Point)
        Me.LB_D11.Name = "LB_D11"
        Me.LB_D11.RightToLeft = CType(resources.GetObject("LB_D11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_D11.Size = CType(resources.GetObject("LB_D11.Size"), System.Drawing.Size)
        Me.LB_D11.TabIndex = CType(resources.GetObject("LB_D11.TabIndex"), Integer)
        Me.LB_D11.Tag = "10"
        Me.LB_D11.Text = resources.GetString("LB_D11.Text")
        Me.LB_D11.TextAlign = CType(resources.GetObject("LB_D11.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_D11, resources.GetString("LB_D11.ToolTip"))
        Me.LB_D11.Visible = CType(resources.GetObject("LB_D11.Visible"), Boolean)
        '
        'ParamCANBusSDO
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_CANID, Me.LB_PageName, Me.GB_BitID, Me.GB_CANServiceSel})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamCanNovServDaten"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.MyToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_CANServiceSel.ResumeLayout(False)
        Me.GB_CANID.ResumeLayout(False)
        Me.GB_BitID.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TB_CommandID As System.Windows.Forms.TextBox
    Friend WithEvents TB_AnswerID As System.Windows.Forms.TextBox
    Friend WithEvents GB_CANID As System.Windows.Forms.GroupBox
    Friend WithEvents GB_CANServiceSel As System.Windows.Forms.GroupBox
    Friend WithEvents CB_ServSel0 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel5 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel7 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel8 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel9 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel10 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel11 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel12 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel13 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel14 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ServSel15 As System.Windows.Forms.CheckBox
    Friend WithEvents LB_D11 As System.Windows.Forms.Label
    Friend WithEvents LB_D9 As System.Windows.Forms.Label
    Friend WithEvents LB_D8 As System.Windows.Forms.Label
    Friend WithEvents LB_D10 As System.Windows.Forms.Label
    Friend WithEvents LB_D6 As System.Windows.Forms.Label
    Friend WithEvents LB_D4 As System.Windows.Forms.Label
    Friend WithEvents LB_D5 As System.Windows.Forms.Label
    Friend WithEvents LB_D7 As System.Windows.Forms.Label
    Friend WithEvents LB_D1 As System.Windows.Forms.Label
    Friend WithEvents LB_D2 As System.Windows.Forms.Label
    Friend WithEvents LB_D0 As System.Windows.Forms.Label
    Friend WithEvents GB_BitID As System.Windows.Forms.GroupBox
    Friend WithEvents MyToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents L_CommandID As System.Windows.Forms.Label
    Friend WithEvents L_AnswerID As System.Windows.Forms.Label
End Class
