Partial Class ParamMotorAutoComm
    Inherits ND30Cfg.C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorAutoComm))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_AK_Gain = New System.Windows.Forms.GroupBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.CB_Freigabe0Bit2 = New System.Windows.Forms.CheckBox
        Me.LB1 = New System.Windows.Forms.Label
        Me.LB_AK_Gain = New System.Windows.Forms.Label
        Me.TB_AK_Gain = New System.Windows.Forms.TrackBar
        Me.GB_AK_Gain.SuspendLayout()
        CType(Me.TB_AK_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GB_AK_Gain
        '
        Me.GB_AK_Gain.AccessibleDescription = CType(resources.GetObject("GB_AK_Gain.AccessibleDescription"), String)
        Me.GB_AK_Gain.AccessibleName = CType(resources.GetObject("GB_AK_Gain.AccessibleName"), String)
        Me.GB_AK_Gain.Anchor = CType(resources.GetObject("GB_AK_Gain.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_AK_Gain.BackgroundImage = CType(resources.GetObject("GB_AK_Gain.BackgroundImage"), System.Drawing.Image)
        Me.GB_AK_Gain.Controls.AddRange(New System.Windows.Forms.Control() {Me.RichTextBox1, Me.CB_Freigabe0Bit2, Me.LB1, Me.LB_AK_Gain, Me.TB_AK_Gain})
        Me.GB_AK_Gain.Dock = CType(resources.GetObject("GB_AK_Gain.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_AK_Gain.Enabled = CType(resources.GetObject("GB_AK_Gain.Enabled"), Boolean)
        Me.GB_AK_Gain.Font = CType(resources.GetObject("GB_AK_Gain.Font"), System.Drawing.Font)
        Me.GB_AK_Gain.ImeMode = CType(resources.GetObject("GB_AK_Gain.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_AK_Gain.Location = CType(resources.GetObject("GB_AK_Gain.Location"), System.Drawing.Point)
        Me.GB_AK_Gain.Name = "GB_AK_Gain"
        Me.GB_AK_Gain.RightToLeft = CType(resources.GetObject("GB_AK_Gain.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_AK_Gain.Size = CType(resources.GetObject("GB_AK_Gain.Size"), System.Drawing.Size)
        Me.GB_AK_Gain.TabIndex = CType(resources.GetObject("GB_AK_Gain.TabIndex"), Integer)
        Me.GB_AK_Gain.TabStop = False
        Me.GB_AK_Gain.Text = resources.GetString("GB_AK_Gain.Text")
        Me.GB_AK_Gain.Visible = CType(resources.GetObject("GB_AK_Gain.Visible"), Boolean)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AccessibleDescription = CType(resources.GetObject("RichTextBox1.AccessibleDescription"), String)
        Me.RichTextBox1.AccessibleName = CType(resources.GetObject("RichTextBox1.AccessibleName"), String)
        Me.RichTextBox1.Anchor = CType(resources.GetObject("RichTextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.AutoSize = CType(resources.GetObject("RichTextBox1.AutoSize"), Boolean)
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BackgroundImage = CType(resources.GetObject("RichTextBox1.BackgroundImage"), System.Drawing.Image)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.BulletIndent = CType(resources.GetObject("RichTextBox1.BulletIndent"), Integer)
        Me.RichTextBox1.Dock = CType(resources.GetObject("RichTextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.RichTextBox1.Enabled = CType(resources.GetObject("RichTextBox1.Enabled"), Boolean)
        Me.RichTextBox1.Font = CType(resources.GetObject("RichTextBox1.Font"), System.Drawing.Font)
        Me.RichTextBox1.ImeMode = CType(resources.GetObject("RichTextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RichTextBox1.Location = CType(resources.GetObject("RichTextBox1.Location"), System.Drawing.Point)
        Me.RichTextBox1.MaxLength = CType(resources.GetObject("RichTextBox1.MaxLength"), Integer)
        Me.RichTextBox1.Multiline = CType(resources.GetObject("RichTextBox1.Multiline"), Boolean)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.RightMargin = CType(resources.GetObject("RichTextBox1.RightMargin"), Integer)
        Me.RichTextBox1.RightToLeft = CType(resources.GetObject("RichTextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RichTextBox1.ScrollBars = CType(resources.GetObject("RichTextBox1.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RichTextBox1.Size = CType(resources.GetObject("RichTextBox1.Size"), System.Drawing.Size)
        Me.RichTextBox1.TabIndex = CType(resources.GetObject("RichTextBox1.TabIndex"), Integer)
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = CType(resources.GetObject("RichTextBox1.Visible"), Boolean)
        Me.RichTextBox1.WordWrap = CType(resources.GetObject("RichTextBox1.WordWrap"), Boolean)
        Me.RichTextBox1.ZoomFactor = CType(resources.GetObject("RichTextBox1.ZoomFactor"), Single)
        '
        'CB_Freigabe0Bit2
        '
        Me.CB_Freigabe0Bit2.AccessibleDescription = CType(resources.GetObject("CB_Freigabe0Bit2.AccessibleDescription"), String)
        Me.CB_Freigabe0Bit2.AccessibleName = CType(resources.GetObject("CB_Freigabe0Bit2.AccessibleName"), String)
        Me.CB_Freigabe0Bit2.Anchor = CType(resources.GetObject("CB_Freigabe0Bit2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Freigabe0Bit2.Appearance = CType(resources.GetObject("CB_Freigabe0Bit2.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Freigabe0Bit2.BackgroundImage = CType(resources.GetObject("CB_Freigabe0Bit2.BackgroundImage"), System.Drawing.Image)
        Me.CB_Freigabe0Bit2.CheckAlign = CType(resources.GetObject("CB_Freigabe0Bit2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Freigabe0Bit2.Dock = CType(resources.GetObject("CB_Freigabe0Bit2.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Freigabe0Bit2.Enabled = CType(resources.GetObject("CB_Freigabe0Bit2.Enabled"), Boolean)
        Me.CB_Freigabe0Bit2.FlatStyle = CType(resources.GetObject("CB_Freigabe0Bit2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Freigabe0Bit2.Font = CType(resources.GetObject("CB_Freigabe0Bit2.Font"), System.Drawing.Font)
        Me.CB_Freigabe0Bit2.Image = CType(resources.GetObject("CB_Freigabe0Bit2.Image"), System.Drawing.Image)
        Me.CB_Freigabe0Bit2.ImageAlign = CType(resources.GetObject("CB_Freigabe0Bit2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Freigabe0Bit2.ImageIndex = CType(resources.GetObject("CB_Freigabe0Bit2.ImageIndex"), Integer)
        Me.CB_Freigabe0Bit2.ImeMode = CType(resources.GetObject("CB_Freigabe0Bit2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Freigabe0Bit2.Location = CType(resources.GetObject("CB_Freigabe0Bit2.Location"), System.Drawing.Point)
        Me.CB_Freigabe0Bit2.Name = "CB_Freigabe0Bit2"
        Me.CB_Freigabe0Bit2.RightToLeft = CType(resources.GetObject("CB_Freigabe0Bit2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Freigabe0Bit2.Size = CType(resources.GetObject("CB_Freigabe0Bit2.Size"), System.Drawing.Size)
        Me.CB_Freigabe0Bit2.TabIndex = CType(resources.GetObject("CB_Freigabe0Bit2.TabIndex"), Integer)
        Me.CB_Freigabe0Bit2.Text = resources.GetString("CB_Freigabe0Bit2.Text")
        Me.CB_Freigabe0Bit2.TextAlign = CType(resources.GetObject("CB_Freigabe0Bit2.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Freigabe0Bit2.Visible = CType(resources.GetObject("CB_Freigabe0Bit2.Visible"), Boolean)
        '
        'LB1
        '
        Me.LB1.AccessibleDescription = CType(resources.GetObject("LB1.AccessibleDescription"), String)
        Me.LB1.AccessibleName = CType(resources.GetObject("LB1.AccessibleName"), String)
        Me.LB1.Anchor = CType(resources.GetObject("LB1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB1.AutoSize = CType(resources.GetObject("LB1.AutoSize"), Boolean)
        Me.LB1.Dock = CType(resources.GetObject("LB1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB1.Enabled = CType(resources.GetObject("LB1.Enabled"), Boolean)
        Me.LB1.Font = CType(resources.GetObject("LB1.Font"), System.Drawing.Font)
        Me.LB1.Image = CType(resources.GetObject("LB1.Image"), System.Drawing.Image)
        Me.LB1.ImageAlign = CType(resources.GetObject("LB1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB1.ImageIndex = CType(resources.GetObject("LB1.ImageIndex"), Integer)
        Me.LB1.ImeMode = CType(resources.GetObject("LB1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB1.Location = CType(resources.GetObject("LB1.Location"), System.Drawing.Point)
        Me.LB1.Name = "LB1"
        Me.LB1.RightToLeft = CType(resources.GetObject("LB1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB1.Size = CType(resources.GetObject("LB1.Size"), System.Drawing.Size)
        Me.LB1.TabIndex = CType(resources.GetObject("LB1.TabIndex"), Integer)
        Me.LB1.Text = resources.GetString("LB1.Text")
        Me.LB1.TextAlign = CType(resources.GetObject("LB1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB1.Visible = CType(resources.GetObject("LB1.Visible"), Boolean)
        '
        'LB_AK_Gain
        '
        Me.LB_AK_Gain.AccessibleDescription = CType(resources.GetObject("LB_AK_Gain.AccessibleDescription"), String)
        Me.LB_AK_Gain.AccessibleName = CType(resources.GetObject("LB_AK_Gain.AccessibleName"), String)
        Me.LB_AK_Gain.Anchor = CType(resources.GetObject("LB_AK_Gain.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AK_Gain.AutoSize = CType(resources.GetObject("LB_AK_Gain.AutoSize"), Boolean)
        Me.LB_AK_Gain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AK_Gain.Dock = CType(resources.GetObject("LB_AK_Gain.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AK_Gain.Enabled = CType(resources.GetObject("LB_AK_Gain.Enabled"), Boolean)
        Me.LB_AK_Gain.Font = CType(resources.GetObject("LB_AK_Gain.Font"), System.Drawing.Font)
        Me.LB_AK_Gain.Image = CType(resources.GetObject("LB_AK_Gain.Image"), System.Drawing.Image)
        Me.LB_AK_Gain.ImageAlign = CType(resources.GetObject("LB_AK_Gain.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AK_Gain.ImageIndex = CType(resources.GetObject("LB_AK_Gain.ImageIndex"), Integer)
        Me.LB_AK_Gain.ImeMode = CType(resources.GetObject("LB_AK_Gain.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AK_Gain.Location = CType(resources.GetObject("LB_AK_Gain.Location"), System.Drawing.Point)
        Me.LB_AK_Gain.Name = "LB_AK_Gain"
        Me.LB_AK_Gain.RightToLeft = CType(resources.GetObject("LB_AK_Gain.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AK_Gain.Size = CType(resources.GetObject("LB_AK_Gain.Size"), System.Drawing.Size)
        Me.LB_AK_Gain.TabIndex = CType(resources.GetObject("LB_AK_Gain.TabIndex"), Integer)
        Me.LB_AK_Gain.Text = resources.GetString("LB_AK_Gain.Text")
        Me.LB_AK_Gain.TextAlign = CType(resources.GetObject("LB_AK_Gain.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AK_Gain.Visible = CType(resources.GetObject("LB_AK_Gain.Visible"), Boolean)
        '
        'TB_AK_Gain
        '
        Me.TB_AK_Gain.AccessibleDescription = CType(resources.GetObject("TB_AK_Gain.AccessibleDescription"), String)
        Me.TB_AK_Gain.AccessibleName = CType(resources.GetObject("TB_AK_Gain.AccessibleName"), String)
        Me.TB_AK_Gain.Anchor = CType(resources.GetObject("TB_AK_Gain.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_AK_Gain.BackgroundImage = CType(resources.GetObject("TB_AK_Gain.BackgroundImage"), System.Drawing.Image)
        Me.TB_AK_Gain.Dock = CType(resources.GetObject("TB_AK_Gain.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_AK_Gain.Enabled = CType(resources.GetObject("TB_AK_Gain.Enabled"), Boolean)
        Me.TB_AK_Gain.Font = CType(resources.GetObject("TB_AK_Gain.Font"), System.Drawing.Font)
        Me.TB_AK_Gain.ImeMode = CType(resources.GetObject("TB_AK_Gain.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_AK_Gain.Location = CType(resources.GetObject("TB_AK_Gain.Location"), System.Drawing.Point)
        Me.TB_AK_Gain.Maximum = 127
        Me.TB_AK_Gain.Name = "TB_AK_Gain"
        Me.TB_AK_Gain.Orientation = CType(resources.GetObject("TB_AK_Gain.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_AK_Gain.RightToLeft = CType(resources.GetObject("TB_AK_Gain.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_AK_Gain.Size = CType(resources.GetObject("TB_AK_Gain.Size"), System.Drawing.Size)
        Me.TB_AK_Gain.TabIndex = CType(resources.GetObject("TB_AK_Gain.TabIndex"), Integer)
        Me.TB_AK_Gain.Text = resources.GetString("TB_AK_Gain.Text")
        Me.TB_AK_Gain.TickFrequency = 4
        Me.TB_AK_Gain.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_AK_Gain.Visible = CType(resources.GetObject("TB_AK_Gain.Visible"), Boolean)
        '
        'ParamAutoKomm
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_AK_Gain, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAutoKomm"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_AK_Gain.ResumeLayout(False)
        CType(Me.TB_AK_Gain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_AK_Gain As System.Windows.Forms.GroupBox
    Friend WithEvents TB_AK_Gain As System.Windows.Forms.TrackBar
    Friend WithEvents LB_AK_Gain As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CB_Freigabe0Bit2 As System.Windows.Forms.CheckBox

End Class
