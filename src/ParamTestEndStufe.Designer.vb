Partial Class ParamTestEndStufe
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents LB_PageName As System.Windows.Forms.Label
	Friend WithEvents GB_EndPhaseTest As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestEndStufe))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_EndPhaseTest = New System.Windows.Forms.GroupBox
        Me.CB_StartStop = New System.Windows.Forms.CheckBox
        Me.GB_EndPhaseTest.SuspendLayout()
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
        'GB_EndPhaseTest
        '
        Me.GB_EndPhaseTest.AccessibleDescription = CType(resources.GetObject("GB_EndPhaseTest.AccessibleDescription"), String)
        Me.GB_EndPhaseTest.AccessibleName = CType(resources.GetObject("GB_EndPhaseTest.AccessibleName"), String)
        Me.GB_EndPhaseTest.Anchor = CType(resources.GetObject("GB_EndPhaseTest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_EndPhaseTest.BackgroundImage = CType(resources.GetObject("GB_EndPhaseTest.BackgroundImage"), System.Drawing.Image)
        Me.GB_EndPhaseTest.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_StartStop})
        Me.GB_EndPhaseTest.Dock = CType(resources.GetObject("GB_EndPhaseTest.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_EndPhaseTest.Enabled = CType(resources.GetObject("GB_EndPhaseTest.Enabled"), Boolean)
        Me.GB_EndPhaseTest.Font = CType(resources.GetObject("GB_EndPhaseTest.Font"), System.Drawing.Font)
        Me.GB_EndPhaseTest.ImeMode = CType(resources.GetObject("GB_EndPhaseTest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_EndPhaseTest.Location = CType(resources.GetObject("GB_EndPhaseTest.Location"), System.Drawing.Point)
        Me.GB_EndPhaseTest.Name = "GB_EndPhaseTest"
        Me.GB_EndPhaseTest.RightToLeft = CType(resources.GetObject("GB_EndPhaseTest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_EndPhaseTest.Size = CType(resources.GetObject("GB_EndPhaseTest.Size"), System.Drawing.Size)
        Me.GB_EndPhaseTest.TabIndex = CType(resources.GetObject("GB_EndPhaseTest.TabIndex"), Integer)
        Me.GB_EndPhaseTest.TabStop = False
        Me.GB_EndPhaseTest.Text = resources.GetString("GB_EndPhaseTest.Text")
        Me.GB_EndPhaseTest.Visible = CType(resources.GetObject("GB_EndPhaseTest.Visible"), Boolean)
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
        'ParamTestEndStufe
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_EndPhaseTest, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEndStufeTest"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_EndPhaseTest.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
	Friend WithEvents CB_StartStop As System.Windows.Forms.CheckBox
#End Region

End Class
