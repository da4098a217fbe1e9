Partial Class ParamCANBusGeneral
    Inherits C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GB_Bitrate As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_CAN_BOFF As System.Windows.Forms.CheckBox
    Friend WithEvents BN_Default As System.Windows.Forms.Button
    Friend WithEvents GB_Reactivation As System.Windows.Forms.GroupBox
    Friend WithEvents TB_BTR1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_BTR0 As System.Windows.Forms.TextBox
    Friend WithEvents L_BTR1 As System.Windows.Forms.Label
    Friend WithEvents L_BTR0 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusGeneral))
        Me.GB_Bitrate = New System.Windows.Forms.GroupBox
        Me.BN_Default = New System.Windows.Forms.Button
        Me.TB_BTR1 = New System.Windows.Forms.TextBox
        Me.TB_BTR0 = New System.Windows.Forms.TextBox
        Me.L_BTR1 = New System.Windows.Forms.Label
        Me.L_BTR0 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Reactivation = New System.Windows.Forms.GroupBox
        Me.CB_CAN_BOFF = New System.Windows.Forms.CheckBox
        Me.GB_Bitrate.SuspendLayout()
        Me.GB_Reactivation.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Bitrate
        '
        Me.GB_Bitrate.AccessibleDescription = CType(resources.GetObject("GB_Bitrate.AccessibleDescription"), String)
        Me.GB_Bitrate.AccessibleName = CType(resources.GetObject("GB_Bitrate.AccessibleName"), String)
        Me.GB_Bitrate.Anchor = CType(resources.GetObject("GB_Bitrate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Bitrate.BackgroundImage = CType(resources.GetObject("GB_Bitrate.BackgroundImage"), System.Drawing.Image)
        Me.GB_Bitrate.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Default, Me.TB_BTR1, Me.TB_BTR0, Me.L_BTR1, Me.L_BTR0})
        Me.GB_Bitrate.Dock = CType(resources.GetObject("GB_Bitrate.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Bitrate.Enabled = CType(resources.GetObject("GB_Bitrate.Enabled"), Boolean)
        Me.GB_Bitrate.Font = CType(resources.GetObject("GB_Bitrate.Font"), System.Drawing.Font)
        Me.GB_Bitrate.ImeMode = CType(resources.GetObject("GB_Bitrate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Bitrate.Location = CType(resources.GetObject("GB_Bitrate.Location"), System.Drawing.Point)
        Me.GB_Bitrate.Name = "GB_Bitrate"
        Me.GB_Bitrate.RightToLeft = CType(resources.GetObject("GB_Bitrate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Bitrate.Size = CType(resources.GetObject("GB_Bitrate.Size"), System.Drawing.Size)
        Me.GB_Bitrate.TabIndex = CType(resources.GetObject("GB_Bitrate.TabIndex"), Integer)
        Me.GB_Bitrate.TabStop = False
        Me.GB_Bitrate.Text = resources.GetString("GB_Bitrate.Text")
        Me.GB_Bitrate.Visible = CType(resources.GetObject("GB_Bitrate.Visible"), Boolean)
        '
        'BN_Default
        '
        Me.BN_Default.AccessibleDescription = CType(resources.GetObject("BN_Default.AccessibleDescription"), String)
        Me.BN_Default.AccessibleName = CType(resources.GetObject("BN_Default.AccessibleName"), String)
        Me.BN_Default.Anchor = CType(resources.GetObject("BN_Default.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Default.BackgroundImage = CType(resources.GetObject("BN_Default.BackgroundImage"), System.Drawing.Image)
        Me.BN_Default.Dock = CType(resources.GetObject("BN_Default.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Default.Enabled = CType(resources.GetObject("BN_Default.Enabled"), Boolean)
        Me.BN_Default.FlatStyle = CType(resources.GetObject("BN_Default.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Default.Font = CType(resources.GetObject("BN_Default.Font"), System.Drawing.Font)
        Me.BN_Default.Image = CType(resources.GetObject("BN_Default.Image"), System.Drawing.Image)
        Me.BN_Default.ImageAlign = CType(resources.GetObject("BN_Default.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Default.ImageIndex = CType(resources.GetObject("BN_Default.ImageIndex"), Integer)
        Me.BN_Default.ImeMode = CType(resources.GetObject("BN_Default.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Default.Location = CType(resources.GetObject("BN_Default.Location"), System.Drawing.Point)
        Me.BN_Default.Name = "BN_Default"
        Me.BN_Default.RightToLeft = CType(resources.GetObject("BN_Default.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Default.Size = CType(resources.GetObject("BN_Default.Size"), System.Drawing.Size)
        Me.BN_Default.TabIndex = CType(resources.GetObject("BN_Default.TabIndex"), Integer)
        Me.BN_Default.Text = resources.GetString("BN_Default.Text")
        Me.BN_Default.TextAlign = CType(resources.GetObject("BN_Default.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Default.Visible = CType(resources.GetObject("BN_Default.Visible"), Boolean)
        '
        'TB_BTR1
        '
        Me.TB_BTR1.AccessibleDescription = CType(resources.GetObject("TB_BTR1.AccessibleDescription"), String)
        Me.TB_BTR1.AccessibleName = CType(resources.GetObject("TB_BTR1.AccessibleName"), String)
        Me.TB_BTR1.Anchor = CType(resources.GetObject("TB_BTR1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_BTR1.AutoSize = CType(resources.GetObject("TB_BTR1.AutoSize"), Boolean)
        Me.TB_BTR1.BackgroundImage = CType(resources.GetObject("TB_BTR1.BackgroundImage"), System.Drawing.Image)
        Me.TB_BTR1.Dock = CType(resources.GetObject("TB_BTR1.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_BTR1.Enabled = CType(resources.GetObject("TB_BTR1.Enabled"), Boolean)
        Me.TB_BTR1.Font = CType(resources.GetObject("TB_BTR1.Font"), System.Drawing.Font)
        Me.TB_BTR1.ImeMode = CType(resources.GetObject("TB_BTR1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_BTR1.Location = CType(resources.GetObject("TB_BTR1.Location"), System.Drawing.Point)
        Me.TB_BTR1.MaxLength = CType(resources.GetObject("TB_BTR1.MaxLength"), Integer)
        Me.TB_BTR1.Multiline = CType(resources.GetObject("TB_BTR1.Multiline"), Boolean)
        Me.TB_BTR1.Name = "TB_BTR1"
        Me.TB_BTR1.PasswordChar = CType(resources.GetObject("TB_BTR1.PasswordChar"), Char)
        Me.TB_BTR1.RightToLeft = CType(resources.GetObject("TB_BTR1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_BTR1.ScrollBars = CType(resources.GetObject("TB_BTR1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_BTR1.Size = CType(resources.GetObject("TB_BTR1.Size"), System.Drawing.Size)
        Me.TB_BTR1.TabIndex = CType(resources.GetObject("TB_BTR1.TabIndex"), Integer)
        Me.TB_BTR1.Text = resources.GetString("TB_BTR1.Text")
        Me.TB_BTR1.TextAlign = CType(resources.GetObject("TB_BTR1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_BTR1.Visible = CType(resources.GetObject("TB_BTR1.Visible"), Boolean)
        Me.TB_BTR1.WordWrap = CType(resources.GetObject("TB_BTR1.WordWrap"), Boolean)
        '
        'TB_BTR0
        '
        Me.TB_BTR0.AccessibleDescription = CType(resources.GetObject("TB_BTR0.AccessibleDescription"), String)
        Me.TB_BTR0.AccessibleName = CType(resources.GetObject("TB_BTR0.AccessibleName"), String)
        Me.TB_BTR0.Anchor = CType(resources.GetObject("TB_BTR0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_BTR0.AutoSize = CType(resources.GetObject("TB_BTR0.AutoSize"), Boolean)
        Me.TB_BTR0.BackgroundImage = CType(resources.GetObject("TB_BTR0.BackgroundImage"), System.Drawing.Image)
        Me.TB_BTR0.Dock = CType(resources.GetObject("TB_BTR0.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_BTR0.Enabled = CType(resources.GetObject("TB_BTR0.Enabled"), Boolean)
        Me.TB_BTR0.Font = CType(resources.GetObject("TB_BTR0.Font"), System.Drawing.Font)
        Me.TB_BTR0.ImeMode = CType(resources.GetObject("TB_BTR0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_BTR0.Location = CType(resources.GetObject("TB_BTR0.Location"), System.Drawing.Point)
        Me.TB_BTR0.MaxLength = CType(resources.GetObject("TB_BTR0.MaxLength"), Integer)
        Me.TB_BTR0.Multiline = CType(resources.GetObject("TB_BTR0.Multiline"), Boolean)
        Me.TB_BTR0.Name = "TB_BTR0"
        Me.TB_BTR0.PasswordChar = CType(resources.GetObject("TB_BTR0.PasswordChar"), Char)
        Me.TB_BTR0.RightToLeft = CType(resources.GetObject("TB_BTR0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_BTR0.ScrollBars = CType(resources.GetObject("TB_BTR0.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_BTR0.Size = CType(resources.GetObject("TB_BTR0.Size"), System.Drawing.Size)
        Me.TB_BTR0.TabIndex = CType(resources.GetObject("TB_BTR0.TabIndex"), Integer)
        Me.TB_BTR0.Text = resources.GetString("TB_BTR0.Text")
        Me.TB_BTR0.TextAlign = CType(resources.GetObject("TB_BTR0.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_BTR0.Visible = CType(resources.GetObject("TB_BTR0.Visible"), Boolean)
        Me.TB_BTR0.WordWrap = CType(resources.GetObject("TB_BTR0.WordWrap"), Boolean)
        '
        'L_BTR1
        '
        Me.L_BTR1.AccessibleDescription = CType(resources.GetObject("L_BTR1.AccessibleDescription"), String)
        Me.L_BTR1.AccessibleName = CType(resources.GetObject("L_BTR1.AccessibleName"), String)
        Me.L_BTR1.Anchor = CType(resources.GetObject("L_BTR1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_BTR1.AutoSize = CType(resources.GetObject("L_BTR1.AutoSize"), Boolean)
        Me.L_BTR1.Dock = CType(resources.GetObject("L_BTR1.Dock"), System.Windows.Forms.DockStyle)
        Me.L_BTR1.Enabled = CType(resources.GetObject("L_BTR1.Enabled"), Boolean)
        Me.L_BTR1.Font = CType(resources.GetObject("L_BTR1.Font"), System.Drawing.Font)
        Me.L_BTR1.Image = CType(resources.GetObject("L_BTR1.Image"), System.Drawing.Image)
        Me.L_BTR1.ImageAlign = CType(resources.GetObject("L_BTR1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_BTR1.ImageIndex = CType(resources.GetObject("L_BTR1.ImageIndex"), Integer)
        Me.L_BTR1.ImeMode = CType(resources.GetObject("L_BTR1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_BTR1.Location = CType(resources.GetObject("L_BTR1.Location"), System.Drawing.Point)
        Me.L_BTR1.Name = "L_BTR1"
        Me.L_BTR1.RightToLeft = CType(resources.GetObject("L_BTR1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_BTR1.Size = CType(resources.GetObject("L_BTR1.Size"), System.Drawing.Size)
        Me.L_BTR1.TabIndex = CType(resources.GetObject("L_BTR1.TabIndex"), Integer)
        Me.L_BTR1.Text = resources.GetString("L_BTR1.Text")
        Me.L_BTR1.TextAlign = CType(resources.GetObject("L_BTR1.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_BTR1.Visible = CType(resources.GetObject("L_BTR1.Visible"), Boolean)
        '
        'L_BTR0
        '
        Me.L_BTR0.AccessibleDescription = CType(resources.GetObject("L_BTR0.AccessibleDescription"), String)
        Me.L_BTR0.AccessibleName = CType(resources.GetObject("L_BTR0.AccessibleName"), String)
        Me.L_BTR0.Anchor = CType(resources.GetObject("L_BTR0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_BTR0.AutoSize = CType(resources.GetObject("L_BTR0.AutoSize"), Boolean)
        Me.L_BTR0.Dock = CType(resources.GetObject("L_BTR0.Dock"), System.Windows.Forms.DockStyle)
        Me.L_BTR0.Enabled = CType(resources.GetObject("L_BTR0.Enabled"), Boolean)
        Me.L_BTR0.Font = CType(resources.GetObject("L_BTR0.Font"), System.Drawing.Font)
        Me.L_BTR0.Image = CType(resources.GetObject("L_BTR0.Image"), System.Drawing.Image)
        Me.L_BTR0.ImageAlign = CType(resources.GetObject("L_BTR0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_BTR0.ImageIndex = CType(resources.GetObject("L_BTR0.ImageIndex"), Integer)
        Me.L_BTR0.ImeMode = CType(resources.GetObject("L_BTR0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_BTR0.Location = CType(resources.GetObject("L_BTR0.Location"), System.Drawing.Point)
        Me.L_BTR0.Name = "L_BTR0"
        Me.L_BTR0.RightToLeft = CType(resources.GetObject("L_BTR0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_BTR0.Size = CType(resources.GetObject("L_BTR0.Size"), System.Drawing.Size)
        Me.L_BTR0.TabIndex = CType(resources.GetObject("L_BTR0.TabIndex"), Integer)
        Me.L_BTR0.Text = resources.GetString("L_BTR0.Text")
        Me.L_BTR0.TextAlign = CType(resources.GetObject("L_BTR0.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_BTR0.Visible = CType(resources.GetObject("L_BTR0.Visible"), Boolean)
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
        'GB_Reactivation
        '
        Me.GB_Reactivation.AccessibleDescription = CType(resources.GetObject("GB_Reactivation.AccessibleDescription"), String)
        Me.GB_Reactivation.AccessibleName = CType(resources.GetObject("GB_Reactivation.AccessibleName"), String)
        Me.GB_Reactivation.Anchor = CType(resources.GetObject("GB_Reactivation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Reactivation.BackgroundImage = CType(resources.GetObject("GB_Reactivation.BackgroundImage"), System.Drawing.Image)
        Me.GB_Reactivation.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_CAN_BOFF})
        Me.GB_Reactivation.Dock = CType(resources.GetObject("GB_Reactivation.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Reactivation.Enabled = CType(resources.GetObject("GB_Reactivation.Enabled"), Boolean)
        Me.GB_Reactivation.Font = CType(resources.GetObject("GB_Reactivation.Font"), System.Drawing.Font)
        Me.GB_Reactivation.ImeMode = CType(resources.GetObject("GB_Reactivation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Reactivation.Location = CType(resources.GetObject("GB_Reactivation.Location"), System.Drawing.Point)
        Me.GB_Reactivation.Name = "GB_Reactivation"
        Me.GB_Reactivation.RightToLeft = CType(resources.GetObject("GB_Reactivation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Reactivation.Size = CType(resources.GetObject("GB_Reactivation.Size"), System.Drawing.Size)
        Me.GB_Reactivation.TabIndex = CType(resources.GetObject("GB_Reactivation.TabIndex"), Integer)
        Me.GB_Reactivation.TabStop = False
        Me.GB_Reactivation.Text = resources.GetString("GB_Reactivation.Text")
        Me.GB_Reactivation.Visible = CType(resources.GetObject("GB_Reactivation.Visible"), Boolean)
        '
        'CB_CAN_BOFF
        '
        Me.CB_CAN_BOFF.AccessibleDescription = CType(resources.GetObject("CB_CAN_BOFF.AccessibleDescription"), String)
        Me.CB_CAN_BOFF.AccessibleName = CType(resources.GetObject("CB_CAN_BOFF.AccessibleName"), String)
        Me.CB_CAN_BOFF.Anchor = CType(resources.GetObject("CB_CAN_BOFF.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_CAN_BOFF.Appearance = CType(resources.GetObject("CB_CAN_BOFF.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_CAN_BOFF.BackgroundImage = CType(resources.GetObject("CB_CAN_BOFF.BackgroundImage"), System.Drawing.Image)
        Me.CB_CAN_BOFF.CheckAlign = CType(resources.GetObject("CB_CAN_BOFF.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_CAN_BOFF.Dock = CType(resources.GetObject("CB_CAN_BOFF.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_CAN_BOFF.Enabled = CType(resources.GetObject("CB_CAN_BOFF.Enabled"), Boolean)
        Me.CB_CAN_BOFF.FlatStyle = CType(resources.GetObject("CB_CAN_BOFF.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_CAN_BOFF.Font = CType(resources.GetObject("CB_CAN_BOFF.Font"), System.Drawing.Font)
        Me.CB_CAN_BOFF.Image = CType(resources.GetObject("CB_CAN_BOFF.Image"), System.Drawing.Image)
        Me.CB_CAN_BOFF.ImageAlign = CType(resources.GetObject("CB_CAN_BOFF.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_CAN_BOFF.ImageIndex = CType(resources.GetObject("CB_CAN_BOFF.ImageIndex"), Integer)
        Me.CB_CAN_BOFF.ImeMode = CType(resources.GetObject("CB_CAN_BOFF.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_CAN_BOFF.Location = CType(resources.GetObject("CB_CAN_BOFF.Location"), System.Drawing.Point)
        Me.CB_CAN_BOFF.Name = "CB_CAN_BOFF"
        Me.CB_CAN_BOFF.RightToLeft = CType(resources.GetObject("CB_CAN_BOFF.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_CAN_BOFF.Size = CType(resources.GetObject("CB_CAN_BOFF.Size"), System.Drawing.Size)
        Me.CB_CAN_BOFF.TabIndex = CType(resources.GetObject("CB_CAN_BOFF.TabIndex"), Integer)
        Me.CB_CAN_BOFF.Text = resources.GetString("CB_CAN_BOFF.Text")
        Me.CB_CAN_BOFF.TextAlign = CType(resources.GetObject("CB_CAN_BOFF.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_CAN_BOFF.Visible = CType(resources.GetObject("CB_CAN_BOFF.Visible"), Boolean)
        '
        'ParamCANBusGeneral
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Reactivation, Me.LB_PageName, Me.GB_Bitrate})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamCANAllgemein"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Bitrate.ResumeLayout(False)
        Me.GB_Reactivation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
