Partial Class ParamControlCurrent
    Inherits ND30Cfg.C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamControlCurrent))
        Me.LB_EMK = New System.Windows.Forms.Label
        Me.LB_iKi = New System.Windows.Forms.Label
        Me.LB_iKp = New System.Windows.Forms.Label
        Me.Label_EMK = New System.Windows.Forms.Label
        Me.Label_iKi = New System.Windows.Forms.Label
        Me.Label_iKp = New System.Windows.Forms.Label
        Me.Track_EMK = New System.Windows.Forms.TrackBar
        Me.Track_iKi = New System.Windows.Forms.TrackBar
        Me.Track_iKp = New System.Windows.Forms.TrackBar
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_CurrentControl = New System.Windows.Forms.GroupBox
        CType(Me.Track_EMK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Track_iKi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Track_iKp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_CurrentControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_EMK
        '
        Me.LB_EMK.AccessibleDescription = CType(resources.GetObject("LB_EMK.AccessibleDescription"), String)
        Me.LB_EMK.AccessibleName = CType(resources.GetObject("LB_EMK.AccessibleName"), String)
        Me.LB_EMK.Anchor = CType(resources.GetObject("LB_EMK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EMK.AutoSize = CType(resources.GetObject("LB_EMK.AutoSize"), Boolean)
        Me.LB_EMK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EMK.Dock = CType(resources.GetObject("LB_EMK.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EMK.Enabled = CType(resources.GetObject("LB_EMK.Enabled"), Boolean)
        Me.LB_EMK.Font = CType(resources.GetObject("LB_EMK.Font"), System.Drawing.Font)
        Me.LB_EMK.Image = CType(resources.GetObject("LB_EMK.Image"), System.Drawing.Image)
        Me.LB_EMK.ImageAlign = CType(resources.GetObject("LB_EMK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK.ImageIndex = CType(resources.GetObject("LB_EMK.ImageIndex"), Integer)
        Me.LB_EMK.ImeMode = CType(resources.GetObject("LB_EMK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EMK.Location = CType(resources.GetObject("LB_EMK.Location"), System.Drawing.Point)
        Me.LB_EMK.Name = "LB_EMK"
        Me.LB_EMK.RightToLeft = CType(resources.GetObject("LB_EMK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EMK.Size = CType(resources.GetObject("LB_EMK.Size"), System.Drawing.Size)
        Me.LB_EMK.TabIndex = CType(resources.GetObject("LB_EMK.TabIndex"), Integer)
        Me.LB_EMK.Text = resources.GetString("LB_EMK.Text")
        Me.LB_EMK.TextAlign = CType(resources.GetObject("LB_EMK.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EMK.Visible = CType(resources.GetObject("LB_EMK.Visible"), Boolean)
        '
        'LB_iKi
        '
        Me.LB_iKi.AccessibleDescription = CType(resources.GetObject("LB_iKi.AccessibleDescription"), String)
        Me.LB_iKi.AccessibleName = CType(resources.GetObject("LB_iKi.AccessibleName"), String)
        Me.LB_iKi.Anchor = CType(resources.GetObject("LB_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKi.AutoSize = CType(resources.GetObject("LB_iKi.AutoSize"), Boolean)
        Me.LB_iKi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKi.Dock = CType(resources.GetObject("LB_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKi.Enabled = CType(resources.GetObject("LB_iKi.Enabled"), Boolean)
        Me.LB_iKi.Font = CType(resources.GetObject("LB_iKi.Font"), System.Drawing.Font)
        Me.LB_iKi.Image = CType(resources.GetObject("LB_iKi.Image"), System.Drawing.Image)
        Me.LB_iKi.ImageAlign = CType(resources.GetObject("LB_iKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi.ImageIndex = CType(resources.GetObject("LB_iKi.ImageIndex"), Integer)
        Me.LB_iKi.ImeMode = CType(resources.GetObject("LB_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKi.Location = CType(resources.GetObject("LB_iKi.Location"), System.Drawing.Point)
        Me.LB_iKi.Name = "LB_iKi"
        Me.LB_iKi.RightToLeft = CType(resources.GetObject("LB_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKi.Size = CType(resources.GetObject("LB_iKi.Size"), System.Drawing.Size)
        Me.LB_iKi.TabIndex = CType(resources.GetObject("LB_iKi.TabIndex"), Integer)
        Me.LB_iKi.Text = resources.GetString("LB_iKi.Text")
        Me.LB_iKi.TextAlign = CType(resources.GetObject("LB_iKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKi.Visible = CType(resources.GetObject("LB_iKi.Visible"), Boolean)
        '
        'LB_iKp
        '
        Me.LB_iKp.AccessibleDescription = CType(resources.GetObject("LB_iKp.AccessibleDescription"), String)
        Me.LB_iKp.AccessibleName = CType(resources.GetObject("LB_iKp.AccessibleName"), String)
        Me.LB_iKp.Anchor = CType(resources.GetObject("LB_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_iKp.AutoSize = CType(resources.GetObject("LB_iKp.AutoSize"), Boolean)
        Me.LB_iKp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_iKp.Dock = CType(resources.GetObject("LB_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_iKp.Enabled = CType(resources.GetObject("LB_iKp.Enabled"), Boolean)
        Me.LB_iKp.Font = CType(resources.GetObject("LB_iKp.Font"), System.Drawing.Font)
        Me.LB_iKp.Image = CType(resources.GetObject("LB_iKp.Image"), System.Drawing.Image)
        Me.LB_iKp.ImageAlign = CType(resources.GetObject("LB_iKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp.ImageIndex = CType(resources.GetObject("LB_iKp.ImageIndex"), Integer)
        Me.LB_iKp.ImeMode = CType(resources.GetObject("LB_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_iKp.Location = CType(resources.GetObject("LB_iKp.Location"), System.Drawing.Point)
        Me.LB_iKp.Name = "LB_iKp"
        Me.LB_iKp.RightToLeft = CType(resources.GetObject("LB_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_iKp.Size = CType(resources.GetObject("LB_iKp.Size"), System.Drawing.Size)
        Me.LB_iKp.TabIndex = CType(resources.GetObject("LB_iKp.TabIndex"), Integer)
        Me.LB_iKp.Text = resources.GetString("LB_iKp.Text")
        Me.LB_iKp.TextAlign = CType(resources.GetObject("LB_iKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_iKp.Visible = CType(resources.GetObject("LB_iKp.Visible"), Boolean)
        '
        'Label_EMK
        '
        Me.Label_EMK.AccessibleDescription = CType(resources.GetObject("Label_EMK.AccessibleDescription"), String)
        Me.Label_EMK.AccessibleName = CType(resources.GetObject("Label_EMK.AccessibleName"), String)
        Me.Label_EMK.Anchor = CType(resources.GetObject("Label_EMK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_EMK.AutoSize = CType(resources.GetObject("Label_EMK.AutoSize"), Boolean)
        Me.Label_EMK.Dock = CType(resources.GetObject("Label_EMK.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_EMK.Enabled = CType(resources.GetObject("Label_EMK.Enabled"), Boolean)
        Me.Label_EMK.Font = CType(resources.GetObject("Label_EMK.Font"), System.Drawing.Font)
        Me.Label_EMK.Image = CType(resources.GetObject("Label_EMK.Image"), System.Drawing.Image)
        Me.Label_EMK.ImageAlign = CType(resources.GetObject("Label_EMK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_EMK.ImageIndex = CType(resources.GetObject("Label_EMK.ImageIndex"), Integer)
        Me.Label_EMK.ImeMode = CType(resources.GetObject("Label_EMK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_EMK.Location = CType(resources.GetObject("Label_EMK.Location"), System.Drawing.Point)
        Me.Label_EMK.Name = "Label_EMK"
        Me.Label_EMK.RightToLeft = CType(resources.GetObject("Label_EMK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_EMK.Size = CType(resources.GetObject("Label_EMK.Size"), System.Drawing.Size)
        Me.Label_EMK.TabIndex = CType(resources.GetObject("Label_EMK.TabIndex"), Integer)
        Me.Label_EMK.Text = resources.GetString("Label_EMK.Text")
        Me.Label_EMK.TextAlign = CType(resources.GetObject("Label_EMK.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_EMK.Visible = CType(resources.GetObject("Label_EMK.Visible"), Boolean)
        '
        'Label_iKi
        '
        Me.Label_iKi.AccessibleDescription = CType(resources.GetObject("Label_iKi.AccessibleDescription"), String)
        Me.Label_iKi.AccessibleName = CType(resources.GetObject("Label_iKi.AccessibleName"), String)
        Me.Label_iKi.Anchor = CType(resources.GetObject("Label_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_iKi.AutoSize = CType(resources.GetObject("Label_iKi.AutoSize"), Boolean)
        Me.Label_iKi.Dock = CType(resources.GetObject("Label_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_iKi.Enabled = CType(resources.GetObject("Label_iKi.Enabled"), Boolean)
        Me.Label_iKi.Font = CType(resources.GetObject("Label_iKi.Font"), System.Drawing.Font)
        Me.Label_iKi.Image = CType(resources.GetObject("Label_iKi.Image"), System.Drawing.Image)
        Me.Label_iKi.ImageAlign = CType(resources.GetObject("Label_iKi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKi.ImageIndex = CType(resources.GetObject("Label_iKi.ImageIndex"), Integer)
        Me.Label_iKi.ImeMode = CType(resources.GetObject("Label_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_iKi.Location = CType(resources.GetObject("Label_iKi.Location"), System.Drawing.Point)
        Me.Label_iKi.Name = "Label_iKi"
        Me.Label_iKi.RightToLeft = CType(resources.GetObject("Label_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_iKi.Size = CType(resources.GetObject("Label_iKi.Size"), System.Drawing.Size)
        Me.Label_iKi.TabIndex = CType(resources.GetObject("Label_iKi.TabIndex"), Integer)
        Me.Label_iKi.Text = resources.GetString("Label_iKi.Text")
        Me.Label_iKi.TextAlign = CType(resources.GetObject("Label_iKi.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKi.Visible = CType(resources.GetObject("Label_iKi.Visible"), Boolean)
        '
        'Label_iKp
        '
        Me.Label_iKp.AccessibleDescription = CType(resources.GetObject("Label_iKp.AccessibleDescription"), String)
        Me.Label_iKp.AccessibleName = CType(resources.GetObject("Label_iKp.AccessibleName"), String)
        Me.Label_iKp.Anchor = CType(resources.GetObject("Label_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_iKp.AutoSize = CType(resources.GetObject("Label_iKp.AutoSize"), Boolean)
        Me.Label_iKp.Dock = CType(resources.GetObject("Label_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_iKp.Enabled = CType(resources.GetObject("Label_iKp.Enabled"), Boolean)
        Me.Label_iKp.Font = CType(resources.GetObject("Label_iKp.Font"), System.Drawing.Font)
        Me.Label_iKp.Image = CType(resources.GetObject("Label_iKp.Image"), System.Drawing.Image)
        Me.Label_iKp.ImageAlign = CType(resources.GetObject("Label_iKp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKp.ImageIndex = CType(resources.GetObject("Label_iKp.ImageIndex"), Integer)
        Me.Label_iKp.ImeMode = CType(resources.GetObject("Label_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_iKp.Location = CType(resources.GetObject("Label_iKp.Location"), System.Drawing.Point)
        Me.Label_iKp.Name = "Label_iKp"
        Me.Label_iKp.RightToLeft = CType(resources.GetObject("Label_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_iKp.Size = CType(resources.GetObject("Label_iKp.Size"), System.Drawing.Size)
        Me.Label_iKp.TabIndex = CType(resources.GetObject("Label_iKp.TabIndex"), Integer)
        Me.Label_iKp.Text = resources.GetString("Label_iKp.Text")
        Me.Label_iKp.TextAlign = CType(resources.GetObject("Label_iKp.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_iKp.Visible = CType(resources.GetObject("Label_iKp.Visible"), Boolean)
        '
        'Track_EMK
        '
        Me.Track_EMK.AccessibleDescription = CType(resources.GetObject("Track_EMK.AccessibleDescription"), String)
        Me.Track_EMK.AccessibleName = CType(resources.GetObject("Track_EMK.AccessibleName"), String)
        Me.Track_EMK.Anchor = CType(resources.GetObject("Track_EMK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Track_EMK.BackgroundImage = CType(resources.GetObject("Track_EMK.BackgroundImage"), System.Drawing.Image)
        Me.Track_EMK.Dock = CType(resources.GetObject("Track_EMK.Dock"), System.Windows.Forms.DockStyle)
        Me.Track_EMK.Enabled = CType(resources.GetObject("Track_EMK.Enabled"), Boolean)
        Me.Track_EMK.Font = CType(resources.GetObject("Track_EMK.Font"), System.Drawing.Font)
        Me.Track_EMK.ImeMode = CType(resources.GetObject("Track_EMK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Track_EMK.Location = CType(resources.GetObject("Track_EMK.Location"), System.Drawing.Point)
        Me.Track_EMK.Maximum = 127
        Me.Track_EMK.Name = "Track_EMK"
        Me.Track_EMK.Orientation = CType(resources.GetObject("Track_EMK.Orientation"), System.Windows.Forms.Orientation)
        Me.Track_EMK.RightToLeft = CType(resources.GetObject("Track_EMK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Track_EMK.Size = CType(resources.GetObject("Track_EMK.Size"), System.Drawing.Size)
        Me.Track_EMK.TabIndex = CType(resources.GetObject("Track_EMK.TabIndex"), Integer)
        Me.Track_EMK.Text = resources.GetString("Track_EMK.Text")
        Me.Track_EMK.TickFrequency = 4
        Me.Track_EMK.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Track_EMK.Visible = CType(resources.GetObject("Track_EMK.Visible"), Boolean)
        '
        'Track_iKi
        '
        Me.Track_iKi.AccessibleDescription = CType(resources.GetObject("Track_iKi.AccessibleDescription"), String)
        Me.Track_iKi.AccessibleName = CType(resources.GetObject("Track_iKi.AccessibleName"), String)
        Me.Track_iKi.Anchor = CType(resources.GetObject("Track_iKi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Track_iKi.BackgroundImage = CType(resources.GetObject("Track_iKi.BackgroundImage"), System.Drawing.Image)
        Me.Track_iKi.Dock = CType(resources.GetObject("Track_iKi.Dock"), System.Windows.Forms.DockStyle)
        Me.Track_iKi.Enabled = CType(resources.GetObject("Track_iKi.Enabled"), Boolean)
        Me.Track_iKi.Font = CType(resources.GetObject("Track_iKi.Font"), System.Drawing.Font)
        Me.Track_iKi.ImeMode = CType(resources.GetObject("Track_iKi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Track_iKi.Location = CType(resources.GetObject("Track_iKi.Location"), System.Drawing.Point)
        Me.Track_iKi.Maximum = 255
        Me.Track_iKi.Name = "Track_iKi"
        Me.Track_iKi.Orientation = CType(resources.GetObject("Track_iKi.Orientation"), System.Windows.Forms.Orientation)
        Me.Track_iKi.RightToLeft = CType(resources.GetObject("Track_iKi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Track_iKi.Size = CType(resources.GetObject("Track_iKi.Size"), System.Drawing.Size)
        Me.Track_iKi.TabIndex = CType(resources.GetObject("Track_iKi.TabIndex"), Integer)
        Me.Track_iKi.Text = resources.GetString("Track_iKi.Text")
        Me.Track_iKi.TickFrequency = 8
        Me.Track_iKi.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Track_iKi.Visible = CType(resources.GetObject("Track_iKi.Visible"), Boolean)
        '
        'Track_iKp
        '
        Me.Track_iKp.AccessibleDescription = CType(resources.GetObject("Track_iKp.AccessibleDescription"), String)
        Me.Track_iKp.AccessibleName = CType(resources.GetObject("Track_iKp.AccessibleName"), String)
        Me.Track_iKp.Anchor = CType(resources.GetObject("Track_iKp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Track_iKp.BackgroundImage = CType(resources.GetObject("Track_iKp.BackgroundImage"), System.Drawing.Image)
        Me.Track_iKp.Dock = CType(resources.GetObject("Track_iKp.Dock"), System.Windows.Forms.DockStyle)
        Me.Track_iKp.Enabled = CType(resources.GetObject("Track_iKp.Enabled"), Boolean)
        Me.Track_iKp.Font = CType(resources.GetObject("Track_iKp.Font"), System.Drawing.Font)
        Me.Track_iKp.ImeMode = CType(resources.GetObject("Track_iKp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Track_iKp.Location = CType(resources.GetObject("Track_iKp.Location"), System.Drawing.Point)
        Me.Track_iKp.Maximum = 255
        Me.Track_iKp.Name = "Track_iKp"
        Me.Track_iKp.Orientation = CType(resources.GetObject("Track_iKp.Orientation"), System.Windows.Forms.Orientation)
        Me.Track_iKp.RightToLeft = CType(resources.GetObject("Track_iKp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Track_iKp.Size = CType(resources.GetObject("Track_iKp.Size"), System.Drawing.Size)
        Me.Track_iKp.TabIndex = CType(resources.GetObject("Track_iKp.TabIndex"), Integer)
        Me.Track_iKp.Text = resources.GetString("Track_iKp.Text")
        Me.Track_iKp.TickFrequency = 8
        Me.Track_iKp.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Track_iKp.Visible = CType(resources.GetObject("Track_iKp.Visible"), Boolean)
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
        'GB_CurrentControl
        '
        Me.GB_CurrentControl.AccessibleDescription = CType(resources.GetObject("GB_CurrentControl.AccessibleDescription"), String)
        Me.GB_CurrentControl.AccessibleName = CType(resources.GetObject("GB_CurrentControl.AccessibleName"), String)
        Me.GB_CurrentControl.Anchor = CType(resources.GetObject("GB_CurrentControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_CurrentControl.BackgroundImage = CType(resources.GetObject("GB_CurrentControl.BackgroundImage"), System.Drawing.Image)
        Me.GB_CurrentControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.Track_iKi, Me.Track_EMK, Me.Label_iKp, Me.Label_iKi, Me.LB_iKp, Me.LB_iKi, Me.Track_iKp, Me.LB_EMK, Me.Label_EMK})
        Me.GB_CurrentControl.Dock = CType(resources.GetObject("GB_CurrentControl.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_CurrentControl.Enabled = CType(resources.GetObject("GB_CurrentControl.Enabled"), Boolean)
        Me.GB_CurrentControl.Font = CType(resources.GetObject("GB_CurrentControl.Font"), System.Drawing.Font)
        Me.GB_CurrentControl.ImeMode = CType(resources.GetObject("GB_CurrentControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_CurrentControl.Location = CType(resources.GetObject("GB_CurrentControl.Location"), System.Drawing.Point)
        Me.GB_CurrentControl.Name = "GB_CurrentControl"
        Me.GB_CurrentControl.RightToLeft = CType(resources.GetObject("GB_CurrentControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_CurrentControl.Size = CType(resources.GetObject("GB_CurrentControl.Size"), System.Drawing.Size)
        Me.GB_CurrentControl.TabIndex = CType(resources.GetObject("GB_CurrentControl.TabIndex"), Integer)
        Me.GB_CurrentControl.TabStop = False
        Me.GB_CurrentControl.Text = resources.GetString("GB_CurrentControl.Text")
        Me.GB_CurrentControl.Visible = CType(resources.GetObject("GB_CurrentControl.Visible"), Boolean)
        '
        'ParamStromregler
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_CurrentControl})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamStromregler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.Track_EMK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Track_iKi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Track_iKp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_CurrentControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_EMK As System.Windows.Forms.Label
    Friend WithEvents LB_iKi As System.Windows.Forms.Label
    Friend WithEvents LB_iKp As System.Windows.Forms.Label
    Friend WithEvents Label_EMK As System.Windows.Forms.Label
    Friend WithEvents Label_iKi As System.Windows.Forms.Label
    Friend WithEvents Label_iKp As System.Windows.Forms.Label
    Friend WithEvents Track_EMK As System.Windows.Forms.TrackBar
    Friend WithEvents Track_iKi As System.Windows.Forms.TrackBar
    Friend WithEvents Track_iKp As System.Windows.Forms.TrackBar
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_CurrentControl As System.Windows.Forms.GroupBox

End Class
