<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamSoftwareFlowControlGPIN
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LV_GPIN As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents NUD_Group As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BN_Clear As System.Windows.Forms.Button

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareFlowControlGPIN))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.NUD_Group = New System.Windows.Forms.NumericUpDown
        Me.LV_GPIN = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BN_Clear = New System.Windows.Forms.Button
        CType(Me.NUD_Group, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'NUD_Group
        '
        Me.NUD_Group.AccessibleDescription = CType(resources.GetObject("NUD_Group.AccessibleDescription"), String)
        Me.NUD_Group.AccessibleName = CType(resources.GetObject("NUD_Group.AccessibleName"), String)
        Me.NUD_Group.Anchor = CType(resources.GetObject("NUD_Group.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_Group.Dock = CType(resources.GetObject("NUD_Group.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_Group.Enabled = CType(resources.GetObject("NUD_Group.Enabled"), Boolean)
        Me.NUD_Group.Font = CType(resources.GetObject("NUD_Group.Font"), System.Drawing.Font)
        Me.NUD_Group.ImeMode = CType(resources.GetObject("NUD_Group.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_Group.Location = CType(resources.GetObject("NUD_Group.Location"), System.Drawing.Point)
        Me.NUD_Group.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.NUD_Group.Name = "NUD_Group"
        Me.NUD_Group.RightToLeft = CType(resources.GetObject("NUD_Group.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_Group.Size = CType(resources.GetObject("NUD_Group.Size"), System.Drawing.Size)
        Me.NUD_Group.TabIndex = CType(resources.GetObject("NUD_Group.TabIndex"), Integer)
        Me.NUD_Group.TextAlign = CType(resources.GetObject("NUD_Group.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_Group.ThousandsSeparator = CType(resources.GetObject("NUD_Group.ThousandsSeparator"), Boolean)
        Me.NUD_Group.UpDownAlign = CType(resources.GetObject("NUD_Group.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_Group.Visible = CType(resources.GetObject("NUD_Group.Visible"), Boolean)
        '
        'LV_GPIN
        '
        Me.LV_GPIN.AccessibleDescription = CType(resources.GetObject("LV_GPIN.AccessibleDescription"), String)
        Me.LV_GPIN.AccessibleName = CType(resources.GetObject("LV_GPIN.AccessibleName"), String)
        Me.LV_GPIN.Alignment = CType(resources.GetObject("LV_GPIN.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.LV_GPIN.Anchor = CType(resources.GetObject("LV_GPIN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LV_GPIN.AutoArrange = False
        Me.LV_GPIN.BackgroundImage = CType(resources.GetObject("LV_GPIN.BackgroundImage"), System.Drawing.Image)
        Me.LV_GPIN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6})
        Me.LV_GPIN.Dock = CType(resources.GetObject("LV_GPIN.Dock"), System.Windows.Forms.DockStyle)
        Me.LV_GPIN.Enabled = CType(resources.GetObject("LV_GPIN.Enabled"), Boolean)
        Me.LV_GPIN.Font = CType(resources.GetObject("LV_GPIN.Font"), System.Drawing.Font)
        Me.LV_GPIN.GridLines = True
        Me.LV_GPIN.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LV_GPIN.ImeMode = CType(resources.GetObject("LV_GPIN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LV_GPIN.LabelEdit = True
        Me.LV_GPIN.LabelWrap = CType(resources.GetObject("LV_GPIN.LabelWrap"), Boolean)
        Me.LV_GPIN.Location = CType(resources.GetObject("LV_GPIN.Location"), System.Drawing.Point)
        Me.LV_GPIN.MultiSelect = False
        Me.LV_GPIN.Name = "LV_GPIN"
        Me.LV_GPIN.RightToLeft = CType(resources.GetObject("LV_GPIN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LV_GPIN.Size = CType(resources.GetObject("LV_GPIN.Size"), System.Drawing.Size)
        Me.LV_GPIN.TabIndex = CType(resources.GetObject("LV_GPIN.TabIndex"), Integer)
        Me.LV_GPIN.Text = resources.GetString("LV_GPIN.Text")
        Me.LV_GPIN.View = System.Windows.Forms.View.Details
        Me.LV_GPIN.Visible = CType(resources.GetObject("LV_GPIN.Visible"), Boolean)
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = resources.GetString("ColumnHeader5.Text")
        Me.ColumnHeader5.TextAlign = CType(resources.GetObject("ColumnHeader5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader5.Width = CType(resources.GetObject("ColumnHeader5.Width"), Integer)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = resources.GetString("ColumnHeader6.Text")
        Me.ColumnHeader6.TextAlign = CType(resources.GetObject("ColumnHeader6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader6.Width = CType(resources.GetObject("ColumnHeader6.Width"), Integer)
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
        'BN_Clear
        '
        Me.BN_Clear.AccessibleDescription = CType(resources.GetObject("BN_Clear.AccessibleDescription"), String)
        Me.BN_Clear.AccessibleName = CType(resources.GetObject("BN_Clear.AccessibleName"), String)
        Me.BN_Clear.Anchor = CType(resources.GetObject("BN_Clear.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Clear.BackgroundImage = CType(resources.GetObject("BN_Clear.BackgroundImage"), System.Drawing.Image)
        Me.BN_Clear.Dock = CType(resources.GetObject("BN_Clear.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Clear.Enabled = CType(resources.GetObject("BN_Clear.Enabled"), Boolean)
        Me.BN_Clear.FlatStyle = CType(resources.GetObject("BN_Clear.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Clear.Font = CType(resources.GetObject("BN_Clear.Font"), System.Drawing.Font)
        Me.BN_Clear.Image = CType(resources.GetObject("BN_Clear.Image"), System.Drawing.Image)
        Me.BN_Clear.ImageAlign = CType(resources.GetObject("BN_Clear.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Clear.ImageIndex = CType(resources.GetObject("BN_Clear.ImageIndex"), Integer)
        Me.BN_Clear.ImeMode = CType(resources.GetObject("BN_Clear.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Clear.Location = CType(resources.GetObject("BN_Clear.Location"), System.Drawing.Point)
        Me.BN_Clear.Name = "BN_Clear"
        Me.BN_Clear.RightToLeft = CType(resources.GetObject("BN_Clear.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Clear.Size = CType(resources.GetObject("BN_Clear.Size"), System.Drawing.Size)
        Me.BN_Clear.TabIndex = CType(resources.GetObject("BN_Clear.TabIndex"), Integer)
        Me.BN_Clear.Text = resources.GetString("BN_Clear.Text")
        Me.BN_Clear.TextAlign = CType(resources.GetObject("BN_Clear.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Clear.Visible = CType(resources.GetObject("BN_Clear.Visible"), Boolean)
        '
        'ParamSoftwareFlowControlGPIN
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Clear, Me.Label1, Me.LV_GPIN, Me.NUD_Group, Me.LB_PageName, Me.Label3})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAblaufSteuerungGPIN"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.NUD_Group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
