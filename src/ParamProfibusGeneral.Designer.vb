Partial Class ParamProfibusGeneral
    Inherits C_ParamPage

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_Active As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Setting As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_SlaveAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_SlaveAddr As System.Windows.Forms.Label
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamProfibusGeneral))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.CB_Active = New System.Windows.Forms.CheckBox
        Me.GB_Setting = New System.Windows.Forms.GroupBox
        Me.L_SlaveAddr = New System.Windows.Forms.Label
        Me.NUD_SlaveAddr = New System.Windows.Forms.NumericUpDown
        Me.GB_Setting.SuspendLayout()
        CType(Me.NUD_SlaveAddr, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CB_Active
        '
        Me.CB_Active.AccessibleDescription = CType(resources.GetObject("CB_Active.AccessibleDescription"), String)
        Me.CB_Active.AccessibleName = CType(resources.GetObject("CB_Active.AccessibleName"), String)
        Me.CB_Active.Anchor = CType(resources.GetObject("CB_Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Active.Appearance = CType(resources.GetObject("CB_Active.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Active.BackgroundImage = CType(resources.GetObject("CB_Active.BackgroundImage"), System.Drawing.Image)
        Me.CB_Active.CheckAlign = CType(resources.GetObject("CB_Active.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.Dock = CType(resources.GetObject("CB_Active.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Active.Enabled = CType(resources.GetObject("CB_Active.Enabled"), Boolean)
        Me.CB_Active.FlatStyle = CType(resources.GetObject("CB_Active.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Active.Font = CType(resources.GetObject("CB_Active.Font"), System.Drawing.Font)
        Me.CB_Active.Image = CType(resources.GetObject("CB_Active.Image"), System.Drawing.Image)
        Me.CB_Active.ImageAlign = CType(resources.GetObject("CB_Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.ImageIndex = CType(resources.GetObject("CB_Active.ImageIndex"), Integer)
        Me.CB_Active.ImeMode = CType(resources.GetObject("CB_Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Active.Location = CType(resources.GetObject("CB_Active.Location"), System.Drawing.Point)
        Me.CB_Active.Name = "CB_Active"
        Me.CB_Active.RightToLeft = CType(resources.GetObject("CB_Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Active.Size = CType(resources.GetObject("CB_Active.Size"), System.Drawing.Size)
        Me.CB_Active.TabIndex = CType(resources.GetObject("CB_Active.TabIndex"), Integer)
        Me.CB_Active.Text = resources.GetString("CB_Active.Text")
        Me.CB_Active.TextAlign = CType(resources.GetObject("CB_Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Active.Visible = CType(resources.GetObject("CB_Active.Visible"), Boolean)
        '
        'GB_Setting
        '
        Me.GB_Setting.AccessibleDescription = CType(resources.GetObject("GB_Setting.AccessibleDescription"), String)
        Me.GB_Setting.AccessibleName = CType(resources.GetObject("GB_Setting.AccessibleName"), String)
        Me.GB_Setting.Anchor = CType(resources.GetObject("GB_Setting.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Setting.BackgroundImage = CType(resources.GetObject("GB_Setting.BackgroundImage"), System.Drawing.Image)
        Me.GB_Setting.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_SlaveAddr, Me.NUD_SlaveAddr, Me.CB_Active})
        Me.GB_Setting.Dock = CType(resources.GetObject("GB_Setting.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Setting.Enabled = CType(resources.GetObject("GB_Setting.Enabled"), Boolean)
        Me.GB_Setting.Font = CType(resources.GetObject("GB_Setting.Font"), System.Drawing.Font)
        Me.GB_Setting.ImeMode = CType(resources.GetObject("GB_Setting.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Setting.Location = CType(resources.GetObject("GB_Setting.Location"), System.Drawing.Point)
        Me.GB_Setting.Name = "GB_Setting"
        Me.GB_Setting.RightToLeft = CType(resources.GetObject("GB_Setting.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Setting.Size = CType(resources.GetObject("GB_Setting.Size"), System.Drawing.Size)
        Me.GB_Setting.TabIndex = CType(resources.GetObject("GB_Setting.TabIndex"), Integer)
        Me.GB_Setting.TabStop = False
        Me.GB_Setting.Text = resources.GetString("GB_Setting.Text")
        Me.GB_Setting.Visible = CType(resources.GetObject("GB_Setting.Visible"), Boolean)
        '
        'L_SlaveAddr
        '
        Me.L_SlaveAddr.AccessibleDescription = CType(resources.GetObject("L_SlaveAddr.AccessibleDescription"), String)
        Me.L_SlaveAddr.AccessibleName = CType(resources.GetObject("L_SlaveAddr.AccessibleName"), String)
        Me.L_SlaveAddr.Anchor = CType(resources.GetObject("L_SlaveAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SlaveAddr.AutoSize = CType(resources.GetObject("L_SlaveAddr.AutoSize"), Boolean)
        Me.L_SlaveAddr.Dock = CType(resources.GetObject("L_SlaveAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SlaveAddr.Enabled = CType(resources.GetObject("L_SlaveAddr.Enabled"), Boolean)
        Me.L_SlaveAddr.Font = CType(resources.GetObject("L_SlaveAddr.Font"), System.Drawing.Font)
        Me.L_SlaveAddr.Image = CType(resources.GetObject("L_SlaveAddr.Image"), System.Drawing.Image)
        Me.L_SlaveAddr.ImageAlign = CType(resources.GetObject("L_SlaveAddr.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SlaveAddr.ImageIndex = CType(resources.GetObject("L_SlaveAddr.ImageIndex"), Integer)
        Me.L_SlaveAddr.ImeMode = CType(resources.GetObject("L_SlaveAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SlaveAddr.Location = CType(resources.GetObject("L_SlaveAddr.Location"), System.Drawing.Point)
        Me.L_SlaveAddr.Name = "L_SlaveAddr"
        Me.L_SlaveAddr.RightToLeft = CType(resources.GetObject("L_SlaveAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SlaveAddr.Size = CType(resources.GetObject("L_SlaveAddr.Size"), System.Drawing.Size)
        Me.L_SlaveAddr.TabIndex = CType(resources.GetObject("L_SlaveAddr.TabIndex"), Integer)
        Me.L_SlaveAddr.Text = resources.GetString("L_SlaveAddr.Text")
        Me.L_SlaveAddr.TextAlign = CType(resources.GetObject("L_SlaveAddr.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SlaveAddr.Visible = CType(resources.GetObject("L_SlaveAddr.Visible"), Boolean)
        '
        'NUD_SlaveAddr
        '
        Me.NUD_SlaveAddr.AccessibleDescription = CType(resources.GetObject("NUD_SlaveAddr.AccessibleDescription"), String)
        Me.NUD_SlaveAddr.AccessibleName = CType(resources.GetObject("NUD_SlaveAddr.AccessibleName"), String)
        Me.NUD_SlaveAddr.Anchor = CType(resources.GetObject("NUD_SlaveAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_SlaveAddr.Dock = CType(resources.GetObject("NUD_SlaveAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_SlaveAddr.Enabled = CType(resources.GetObject("NUD_SlaveAddr.Enabled"), Boolean)
        Me.NUD_SlaveAddr.Font = CType(resources.GetObject("NUD_SlaveAddr.Font"), System.Drawing.Font)
        Me.NUD_SlaveAddr.ImeMode = CType(resources.GetObject("NUD_SlaveAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_SlaveAddr.Location = CType(resources.GetObject("NUD_SlaveAddr.Location"), System.Drawing.Point)
        Me.NUD_SlaveAddr.Maximum = New Decimal(New Integer() {126, 0, 0, 0})
        Me.NUD_SlaveAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_SlaveAddr.Name = "NUD_SlaveAddr"
        Me.NUD_SlaveAddr.RightToLeft = CType(resources.GetObject("NUD_SlaveAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_SlaveAddr.Size = CType(resources.GetObject("NUD_SlaveAddr.Size"), System.Drawing.Size)
        Me.NUD_SlaveAddr.TabIndex = CType(resources.GetObject("NUD_SlaveAddr.TabIndex"), Integer)
        Me.NUD_SlaveAddr.TextAlign = CType(resources.GetObject("NUD_SlaveAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_SlaveAddr.ThousandsSeparator = CType(resources.GetObject("NUD_SlaveAddr.ThousandsSeparator"), Boolean)
        Me.NUD_SlaveAddr.UpDownAlign = CType(resources.GetObject("NUD_SlaveAddr.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_SlaveAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_SlaveAddr.Visible = CType(resources.GetObject("NUD_SlaveAddr.Visible"), Boolean)
        '
        'ParamProfibusGeneral
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Setting, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamProfibusAlg"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Setting.ResumeLayout(False)
        CType(Me.NUD_SlaveAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
