Partial Class ParamTestEndatJustage
    Inherits C_ParamPage

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GB_ResolverAdjust As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_StartStop As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_Winkel As System.Windows.Forms.Label
    Friend WithEvents LB_AmpEff As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestEndatJustage))
        Me.GB_ResolverAdjust = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CB_StartStop = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LB_Winkel = New System.Windows.Forms.Label
        Me.LB_AmpEff = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_ResolverAdjust.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_ResolverAdjust
        '
        Me.GB_ResolverAdjust.AccessibleDescription = CType(resources.GetObject("GB_ResolverAdjust.AccessibleDescription"), String)
        Me.GB_ResolverAdjust.AccessibleName = CType(resources.GetObject("GB_ResolverAdjust.AccessibleName"), String)
        Me.GB_ResolverAdjust.Anchor = CType(resources.GetObject("GB_ResolverAdjust.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ResolverAdjust.BackgroundImage = CType(resources.GetObject("GB_ResolverAdjust.BackgroundImage"), System.Drawing.Image)
        Me.GB_ResolverAdjust.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.CB_StartStop, Me.Label1, Me.LB_Winkel, Me.LB_AmpEff, Me.Label4})
        Me.GB_ResolverAdjust.Dock = CType(resources.GetObject("GB_ResolverAdjust.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ResolverAdjust.Enabled = CType(resources.GetObject("GB_ResolverAdjust.Enabled"), Boolean)
        Me.GB_ResolverAdjust.Font = CType(resources.GetObject("GB_ResolverAdjust.Font"), System.Drawing.Font)
        Me.GB_ResolverAdjust.ImeMode = CType(resources.GetObject("GB_ResolverAdjust.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ResolverAdjust.Location = CType(resources.GetObject("GB_ResolverAdjust.Location"), System.Drawing.Point)
        Me.GB_ResolverAdjust.Name = "GB_ResolverAdjust"
        Me.GB_ResolverAdjust.RightToLeft = CType(resources.GetObject("GB_ResolverAdjust.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ResolverAdjust.Size = CType(resources.GetObject("GB_ResolverAdjust.Size"), System.Drawing.Size)
        Me.GB_ResolverAdjust.TabIndex = CType(resources.GetObject("GB_ResolverAdjust.TabIndex"), Integer)
        Me.GB_ResolverAdjust.TabStop = False
        Me.GB_ResolverAdjust.Text = resources.GetString("GB_ResolverAdjust.Text")
        Me.GB_ResolverAdjust.Visible = CType(resources.GetObject("GB_ResolverAdjust.Visible"), Boolean)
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
        'CB_StartStop
        '
        Me.CB_StartStop.AccessibleDescription = CType(resources.GetObject("CB_StartStop.AccessibleDescription"), String)
        Me.CB_StartStop.AccessibleName = CType(resources.GetObject("CB_StartStop.AccessibleName"), String)
        Me.CB_StartStop.Anchor = CType(resources.GetObject("CB_StartStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_StartStop.Appearance = CType(resources.GetObject("CB_StartStop.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_StartStop.BackgroundImage = CType(resources.GetObject("CB_StartStop.BackgroundImage"), System.Drawing.Image)
        Me.CB_StartStop.CheckAlign = CType(resources.GetObject("CB_StartStop.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_StartStop.Dock = CType(resources.GetObject("CB_StartStop.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_StartStop.Enabled = CType(resources.GetObject("CB_StartStop.Enabled"), Boolean)
        Me.CB_StartStop.FlatStyle = CType(resources.GetObject("CB_StartStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_StartStop.Font = CType(resources.GetObject("CB_StartStop.Font"), System.Drawing.Font)
        Me.CB_StartStop.Image = CType(resources.GetObject("CB_StartStop.Image"), System.Drawing.Image)
        Me.CB_StartStop.ImageAlign = CType(resources.GetObject("CB_StartStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_StartStop.ImageIndex = CType(resources.GetObject("CB_StartStop.ImageIndex"), Integer)
        Me.CB_StartStop.ImeMode = CType(resources.GetObject("CB_StartStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_StartStop.Location = CType(resources.GetObject("CB_StartStop.Location"), System.Drawing.Point)
        Me.CB_StartStop.Name = "CB_StartStop"
        Me.CB_StartStop.RightToLeft = CType(resources.GetObject("CB_StartStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_StartStop.Size = CType(resources.GetObject("CB_StartStop.Size"), System.Drawing.Size)
        Me.CB_StartStop.TabIndex = CType(resources.GetObject("CB_StartStop.TabIndex"), Integer)
        Me.CB_StartStop.Text = resources.GetString("CB_StartStop.Text")
        Me.CB_StartStop.TextAlign = CType(resources.GetObject("CB_StartStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_StartStop.Visible = CType(resources.GetObject("CB_StartStop.Visible"), Boolean)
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
        'LB_Winkel
        '
        Me.LB_Winkel.AccessibleDescription = CType(resources.GetObject("LB_Winkel.AccessibleDescription"), String)
        Me.LB_Winkel.AccessibleName = CType(resources.GetObject("LB_Winkel.AccessibleName"), String)
        Me.LB_Winkel.Anchor = CType(resources.GetObject("LB_Winkel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Winkel.AutoSize = CType(resources.GetObject("LB_Winkel.AutoSize"), Boolean)
        Me.LB_Winkel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Winkel.Dock = CType(resources.GetObject("LB_Winkel.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Winkel.Enabled = CType(resources.GetObject("LB_Winkel.Enabled"), Boolean)
        Me.LB_Winkel.Font = CType(resources.GetObject("LB_Winkel.Font"), System.Drawing.Font)
        Me.LB_Winkel.Image = CType(resources.GetObject("LB_Winkel.Image"), System.Drawing.Image)
        Me.LB_Winkel.ImageAlign = CType(resources.GetObject("LB_Winkel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Winkel.ImageIndex = CType(resources.GetObject("LB_Winkel.ImageIndex"), Integer)
        Me.LB_Winkel.ImeMode = CType(resources.GetObject("LB_Winkel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Winkel.Location = CType(resources.GetObject("LB_Winkel.Location"), System.Drawing.Point)
        Me.LB_Winkel.Name = "LB_Winkel"
        Me.LB_Winkel.RightToLeft = CType(resources.GetObject("LB_Winkel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Winkel.Size = CType(resources.GetObject("LB_Winkel.Size"), System.Drawing.Size)
        Me.LB_Winkel.TabIndex = CType(resources.GetObject("LB_Winkel.TabIndex"), Integer)
        Me.LB_Winkel.Text = resources.GetString("LB_Winkel.Text")
        Me.LB_Winkel.TextAlign = CType(resources.GetObject("LB_Winkel.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Winkel.Visible = CType(resources.GetObject("LB_Winkel.Visible"), Boolean)
        '
        'LB_AmpEff
        '
        Me.LB_AmpEff.AccessibleDescription = CType(resources.GetObject("LB_AmpEff.AccessibleDescription"), String)
        Me.LB_AmpEff.AccessibleName = CType(resources.GetObject("LB_AmpEff.AccessibleName"), String)
        Me.LB_AmpEff.Anchor = CType(resources.GetObject("LB_AmpEff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AmpEff.AutoSize = CType(resources.GetObject("LB_AmpEff.AutoSize"), Boolean)
        Me.LB_AmpEff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AmpEff.Dock = CType(resources.GetObject("LB_AmpEff.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AmpEff.Enabled = CType(resources.GetObject("LB_AmpEff.Enabled"), Boolean)
        Me.LB_AmpEff.Font = CType(resources.GetObject("LB_AmpEff.Font"), System.Drawing.Font)
        Me.LB_AmpEff.Image = CType(resources.GetObject("LB_AmpEff.Image"), System.Drawing.Image)
        Me.LB_AmpEff.ImageAlign = CType(resources.GetObject("LB_AmpEff.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AmpEff.ImageIndex = CType(resources.GetObject("LB_AmpEff.ImageIndex"), Integer)
        Me.LB_AmpEff.ImeMode = CType(resources.GetObject("LB_AmpEff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AmpEff.Location = CType(resources.GetObject("LB_AmpEff.Location"), System.Drawing.Point)
        Me.LB_AmpEff.Name = "LB_AmpEff"
        Me.LB_AmpEff.RightToLeft = CType(resources.GetObject("LB_AmpEff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AmpEff.Size = CType(resources.GetObject("LB_AmpEff.Size"), System.Drawing.Size)
        Me.LB_AmpEff.TabIndex = CType(resources.GetObject("LB_AmpEff.TabIndex"), Integer)
        Me.LB_AmpEff.Text = resources.GetString("LB_AmpEff.Text")
        Me.LB_AmpEff.TextAlign = CType(resources.GetObject("LB_AmpEff.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AmpEff.Visible = CType(resources.GetObject("LB_AmpEff.Visible"), Boolean)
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
        'ParamTestEndatJustage
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_ResolverAdjust, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEndatJustage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_ResolverAdjust.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
