Partial Class ParamIOAnalogInput1
    Inherits C_ParamPage

    Private components As System.ComponentModel.IContainer
    Friend WithEvents GB_Analogeingang1 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_An1_Offset As System.Windows.Forms.TrackBar
    Friend WithEvents TB_An1_Skalierung As System.Windows.Forms.TrackBar
    Friend WithEvents BN_Offset_An1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_An1_Offset As System.Windows.Forms.Label
    Friend WithEvents LB_An1_Skal As System.Windows.Forms.Label
    Friend WithEvents LB_Sollwert As System.Windows.Forms.Label
    Friend WithEvents LB_Eingangsspannung As System.Windows.Forms.Label
    Friend WithEvents L_Upm As System.Windows.Forms.Label
    Friend WithEvents L_MSoll As System.Windows.Forms.Label
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox
    Friend WithEvents CB_AnEingangAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents L_An1_Offset As System.Windows.Forms.Label
    Friend WithEvents L_An1_Skal As System.Windows.Forms.Label

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamIOAnalogInput1))
        Me.GB_Analogeingang1 = New System.Windows.Forms.GroupBox
        Me.L_An1_Offset = New System.Windows.Forms.Label
        Me.L_An1_Skal = New System.Windows.Forms.Label
        Me.LB_An1_Offset = New System.Windows.Forms.Label
        Me.LB_An1_Skal = New System.Windows.Forms.Label
        Me.TB_An1_Offset = New System.Windows.Forms.TrackBar
        Me.TB_An1_Skalierung = New System.Windows.Forms.TrackBar
        Me.BN_Offset_An1 = New System.Windows.Forms.Button
        Me.LB_Sollwert = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LB_Eingangsspannung = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.L_Upm = New System.Windows.Forms.Label
        Me.L_MSoll = New System.Windows.Forms.Label
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.CB_AnEingangAktiv = New System.Windows.Forms.CheckBox
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Analogeingang1.SuspendLayout()
        CType(Me.TB_An1_Offset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_An1_Skalierung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB_Analogeingang1
        '
        Me.GB_Analogeingang1.AccessibleDescription = CType(resources.GetObject("GB_Analogeingang1.AccessibleDescription"), String)
        Me.GB_Analogeingang1.AccessibleName = CType(resources.GetObject("GB_Analogeingang1.AccessibleName"), String)
        Me.GB_Analogeingang1.Anchor = CType(resources.GetObject("GB_Analogeingang1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Analogeingang1.BackgroundImage = CType(resources.GetObject("GB_Analogeingang1.BackgroundImage"), System.Drawing.Image)
        Me.GB_Analogeingang1.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_An1_Offset, Me.L_An1_Skal, Me.LB_An1_Offset, Me.LB_An1_Skal, Me.TB_An1_Offset, Me.TB_An1_Skalierung})
        Me.GB_Analogeingang1.Dock = CType(resources.GetObject("GB_Analogeingang1.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Analogeingang1.Enabled = CType(resources.GetObject("GB_Analogeingang1.Enabled"), Boolean)
        Me.GB_Analogeingang1.Font = CType(resources.GetObject("GB_Analogeingang1.Font"), System.Drawing.Font)
        Me.GB_Analogeingang1.ImeMode = CType(resources.GetObject("GB_Analogeingang1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Analogeingang1.Location = CType(resources.GetObject("GB_Analogeingang1.Location"), System.Drawing.Point)
        Me.GB_Analogeingang1.Name = "GB_Analogeingang1"
        Me.GB_Analogeingang1.RightToLeft = CType(resources.GetObject("GB_Analogeingang1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Analogeingang1.Size = CType(resources.GetObject("GB_Analogeingang1.Size"), System.Drawing.Size)
        Me.GB_Analogeingang1.TabIndex = CType(resources.GetObject("GB_Analogeingang1.TabIndex"), Integer)
        Me.GB_Analogeingang1.TabStop = False
        Me.GB_Analogeingang1.Text = resources.GetString("GB_Analogeingang1.Text")
        Me.GB_Analogeingang1.Visible = CType(resources.GetObject("GB_Analogeingang1.Visible"), Boolean)
        '
        'L_An1_Offset
        '
        Me.L_An1_Offset.AccessibleDescription = CType(resources.GetObject("L_An1_Offset.AccessibleDescription"), String)
        Me.L_An1_Offset.AccessibleName = CType(resources.GetObject("L_An1_Offset.AccessibleName"), String)
        Me.L_An1_Offset.Anchor = CType(resources.GetObject("L_An1_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_An1_Offset.AutoSize = CType(resources.GetObject("L_An1_Offset.AutoSize"), Boolean)
        Me.L_An1_Offset.Dock = CType(resources.GetObject("L_An1_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.L_An1_Offset.Enabled = CType(resources.GetObject("L_An1_Offset.Enabled"), Boolean)
        Me.L_An1_Offset.Font = CType(resources.GetObject("L_An1_Offset.Font"), System.Drawing.Font)
        Me.L_An1_Offset.Image = CType(resources.GetObject("L_An1_Offset.Image"), System.Drawing.Image)
        Me.L_An1_Offset.ImageAlign = CType(resources.GetObject("L_An1_Offset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_An1_Offset.ImageIndex = CType(resources.GetObject("L_An1_Offset.ImageIndex"), Integer)
        Me.L_An1_Offset.ImeMode = CType(resources.GetObject("L_An1_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_An1_Offset.Location = CType(resources.GetObject("L_An1_Offset.Location"), System.Drawing.Point)
        Me.L_An1_Offset.Name = "L_An1_Offset"
        Me.L_An1_Offset.RightToLeft = CType(resources.GetObject("L_An1_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_An1_Offset.Size = CType(resources.GetObject("L_An1_Offset.Size"), System.Drawing.Size)
        Me.L_An1_Offset.TabIndex = CType(resources.GetObject("L_An1_Offset.TabIndex"), Integer)
        Me.L_An1_Offset.Text = resources.GetString("L_An1_Offset.Text")
        Me.L_An1_Offset.TextAlign = CType(resources.GetObject("L_An1_Offset.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_An1_Offset.Visible = CType(resources.GetObject("L_An1_Offset.Visible"), Boolean)
        '
        'L_An1_Skal
        '
        Me.L_An1_Skal.AccessibleDescription = CType(resources.GetObject("L_An1_Skal.AccessibleDescription"), String)
        Me.L_An1_Skal.AccessibleName = CType(resources.GetObject("L_An1_Skal.AccessibleName"), String)
        Me.L_An1_Skal.Anchor = CType(resources.GetObject("L_An1_Skal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_An1_Skal.AutoSize = CType(resources.GetObject("L_An1_Skal.AutoSize"), Boolean)
        Me.L_An1_Skal.Dock = CType(resources.GetObject("L_An1_Skal.Dock"), System.Windows.Forms.DockStyle)
        Me.L_An1_Skal.Enabled = CType(resources.GetObject("L_An1_Skal.Enabled"), Boolean)
        Me.L_An1_Skal.Font = CType(resources.GetObject("L_An1_Skal.Font"), System.Drawing.Font)
        Me.L_An1_Skal.Image = CType(resources.GetObject("L_An1_Skal.Image"), System.Drawing.Image)
        Me.L_An1_Skal.ImageAlign = CType(resources.GetObject("L_An1_Skal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_An1_Skal.ImageIndex = CType(resources.GetObject("L_An1_Skal.ImageIndex"), Integer)
        Me.L_An1_Skal.ImeMode = CType(resources.GetObject("L_An1_Skal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_An1_Skal.Location = CType(resources.GetObject("L_An1_Skal.Location"), System.Drawing.Point)
        Me.L_An1_Skal.Name = "L_An1_Skal"
        Me.L_An1_Skal.RightToLeft = CType(resources.GetObject("L_An1_Skal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_An1_Skal.Size = CType(resources.GetObject("L_An1_Skal.Size"), System.Drawing.Size)
        Me.L_An1_Skal.TabIndex = CType(resources.GetObject("L_An1_Skal.TabIndex"), Integer)
        Me.L_An1_Skal.Text = resources.GetString("L_An1_Skal.Text")
        Me.L_An1_Skal.TextAlign = CType(resources.GetObject("L_An1_Skal.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_An1_Skal.Visible = CType(resources.GetObject("L_An1_Skal.Visible"), Boolean)
        '
        'LB_An1_Offset
        '
        Me.LB_An1_Offset.AccessibleDescription = CType(resources.GetObject("LB_An1_Offset.AccessibleDescription"), String)
        Me.LB_An1_Offset.AccessibleName = CType(resources.GetObject("LB_An1_Offset.AccessibleName"), String)
        Me.LB_An1_Offset.Anchor = CType(resources.GetObject("LB_An1_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_An1_Offset.AutoSize = CType(resources.GetObject("LB_An1_Offset.AutoSize"), Boolean)
        Me.LB_An1_Offset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_An1_Offset.Dock = CType(resources.GetObject("LB_An1_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_An1_Offset.Enabled = CType(resources.GetObject("LB_An1_Offset.Enabled"), Boolean)
        Me.LB_An1_Offset.Font = CType(resources.GetObject("LB_An1_Offset.Font"), System.Drawing.Font)
        Me.LB_An1_Offset.Image = CType(resources.GetObject("LB_An1_Offset.Image"), System.Drawing.Image)
        Me.LB_An1_Offset.ImageAlign = CType(resources.GetObject("LB_An1_Offset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_An1_Offset.ImageIndex = CType(resources.GetObject("LB_An1_Offset.ImageIndex"), Integer)
        Me.LB_An1_Offset.ImeMode = CType(resources.GetObject("LB_An1_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_An1_Offset.Location = CType(resources.GetObject("LB_An1_Offset.Location"), System.Drawing.Point)
        Me.LB_An1_Offset.Name = "LB_An1_Offset"
        Me.LB_An1_Offset.RightToLeft = CType(resources.GetObject("LB_An1_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_An1_Offset.Size = CType(resources.GetObject("LB_An1_Offset.Size"), System.Drawing.Size)
        Me.LB_An1_Offset.TabIndex = CType(resources.GetObject("LB_An1_Offset.TabIndex"), Integer)
        Me.LB_An1_Offset.Text = resources.GetString("LB_An1_Offset.Text")
        Me.LB_An1_Offset.TextAlign = CType(resources.GetObject("LB_An1_Offset.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_An1_Offset.Visible = CType(resources.GetObject("LB_An1_Offset.Visible"), Boolean)
        '
        'LB_An1_Skal
        '
        Me.LB_An1_Skal.AccessibleDescription = CType(resources.GetObject("LB_An1_Skal.AccessibleDescription"), String)
        Me.LB_An1_Skal.AccessibleName = CType(resources.GetObject("LB_An1_Skal.AccessibleName"), String)
        Me.LB_An1_Skal.Anchor = CType(resources.GetObject("LB_An1_Skal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_An1_Skal.AutoSize = CType(resources.GetObject("LB_An1_Skal.AutoSize"), Boolean)
        Me.LB_An1_Skal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_An1_Skal.Dock = CType(resources.GetObject("LB_An1_Skal.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_An1_Skal.Enabled = CType(resources.GetObject("LB_An1_Skal.Enabled"), Boolean)
        Me.LB_An1_Skal.Font = CType(resources.GetObject("LB_An1_Skal.Font"), System.Drawing.Font)
        Me.LB_An1_Skal.Image = CType(resources.GetObject("LB_An1_Skal.Image"), System.Drawing.Image)
        Me.LB_An1_Skal.ImageAlign = CType(resources.GetObject("LB_An1_Skal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_An1_Skal.ImageIndex = CType(resources.GetObject("LB_An1_Skal.ImageIndex"), Integer)
        Me.LB_An1_Skal.ImeMode = CType(resources.GetObject("LB_An1_Skal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_An1_Skal.Location = CType(resources.GetObject("LB_An1_Skal.Location"), System.Drawing.Point)
        Me.LB_An1_Skal.Name = "LB_An1_Skal"
        Me.LB_An1_Skal.RightToLeft = CType(resources.GetObject("LB_An1_Skal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_An1_Skal.Size = CType(resources.GetObject("LB_An1_Skal.Size"), System.Drawing.Size)
        Me.LB_An1_Skal.TabIndex = CType(resources.GetObject("LB_An1_Skal.TabIndex"), Integer)
        Me.LB_An1_Skal.Text = resources.GetString("LB_An1_Skal.Text")
        Me.LB_An1_Skal.TextAlign = CType(resources.GetObject("LB_An1_Skal.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_An1_Skal.Visible = CType(resources.GetObject("LB_An1_Skal.Visible"), Boolean)
        '
        'TB_An1_Offset
        '
        Me.TB_An1_Offset.AccessibleDescription = CType(resources.GetObject("TB_An1_Offset.AccessibleDescription"), String)
        Me.TB_An1_Offset.AccessibleName = CType(resources.GetObject("TB_An1_Offset.AccessibleName"), String)
        Me.TB_An1_Offset.Anchor = CType(resources.GetObject("TB_An1_Offset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_An1_Offset.BackgroundImage = CType(resources.GetObject("TB_An1_Offset.BackgroundImage"), System.Drawing.Image)
        Me.TB_An1_Offset.Dock = CType(resources.GetObject("TB_An1_Offset.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_An1_Offset.Enabled = CType(resources.GetObject("TB_An1_Offset.Enabled"), Boolean)
        Me.TB_An1_Offset.Font = CType(resources.GetObject("TB_An1_Offset.Font"), System.Drawing.Font)
        Me.TB_An1_Offset.ImeMode = CType(resources.GetObject("TB_An1_Offset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_An1_Offset.LargeChange = 32
        Me.TB_An1_Offset.Location = CType(resources.GetObject("TB_An1_Offset.Location"), System.Drawing.Point)
        Me.TB_An1_Offset.Maximum = 65535
        Me.TB_An1_Offset.Name = "TB_An1_Offset"
        Me.TB_An1_Offset.Orientation = CType(resources.GetObject("TB_An1_Offset.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_An1_Offset.RightToLeft = CType(resources.GetObject("TB_An1_Offset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_An1_Offset.Size = CType(resources.GetObject("TB_An1_Offset.Size"), System.Drawing.Size)
        Me.TB_An1_Offset.TabIndex = CType(resources.GetObject("TB_An1_Offset.TabIndex"), Integer)
        Me.TB_An1_Offset.Text = resources.GetString("TB_An1_Offset.Text")
        Me.TB_An1_Offset.TickFrequency = 4096
        Me.TB_An1_Offset.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_An1_Offset.Visible = CType(resources.GetObject("TB_An1_Offset.Visible"), Boolean)
        '
        'TB_An1_Skalierung
        '
        Me.TB_An1_Skalierung.AccessibleDescription = CType(resources.GetObject("TB_An1_Skalierung.AccessibleDescription"), String)
        Me.TB_An1_Skalierung.AccessibleName = CType(resources.GetObject("TB_An1_Skalierung.AccessibleName"), String)
        Me.TB_An1_Skalierung.Anchor = CType(resources.GetObject("TB_An1_Skalierung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_An1_Skalierung.BackgroundImage = CType(resources.GetObject("TB_An1_Skalierung.BackgroundImage"), System.Drawing.Image)
        Me.TB_An1_Skalierung.Dock = CType(resources.GetObject("TB_An1_Skalierung.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_An1_Skalierung.Enabled = CType(resources.GetObject("TB_An1_Skalierung.Enabled"), Boolean)
        Me.TB_An1_Skalierung.Font = CType(resources.GetObject("TB_An1_Skalierung.Font"), System.Drawing.Font)
        Me.TB_An1_Skalierung.ImeMode = CType(resources.GetObject("TB_An1_Skalierung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_An1_Skalierung.Location = CType(resources.GetObject("TB_An1_Skalierung.Location"), System.Drawing.Point)
        Me.TB_An1_Skalierung.Maximum = 127
        Me.TB_An1_Skalierung.Name = "TB_An1_Skalierung"
        Me.TB_An1_Skalierung.Orientation = CType(resources.GetObject("TB_An1_Skalierung.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_An1_Skalierung.RightToLeft = CType(resources.GetObject("TB_An1_Skalierung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_An1_Skalierung.Size = CType(resources.GetObject("TB_An1_Skalierung.Size"), System.Drawing.Size)
        Me.TB_An1_Skalierung.TabIndex = CType(resources.GetObject("TB_An1_Skalierung.TabIndex"), Integer)
        Me.TB_An1_Skalierung.Text = resources.GetString("TB_An1_Skalierung.Text")
        Me.TB_An1_Skalierung.TickFrequency = 8
        Me.TB_An1_Skalierung.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_An1_Skalierung.Visible = CType(resources.GetObject("TB_An1_Skalierung.Visible"), Boolean)
        '
        'BN_Offset_An1
        '
        Me.BN_Offset_An1.AccessibleDescription = CType(resources.GetObject("BN_Offset_An1.AccessibleDescription"), String)
        Me.BN_Offset_An1.AccessibleName = CType(resources.GetObject("BN_Offset_An1.AccessibleName"), String)
        Me.BN_Offset_An1.Anchor = CType(resources.GetObject("BN_Offset_An1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Offset_An1.BackgroundImage = CType(resources.GetObject("BN_Offset_An1.BackgroundImage"), System.Drawing.Image)
        Me.BN_Offset_An1.Dock = CType(resources.GetObject("BN_Offset_An1.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Offset_An1.Enabled = CType(resources.GetObject("BN_Offset_An1.Enabled"), Boolean)
        Me.BN_Offset_An1.FlatStyle = CType(resources.GetObject("BN_Offset_An1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Offset_An1.Font = CType(resources.GetObject("BN_Offset_An1.Font"), System.Drawing.Font)
        Me.BN_Offset_An1.Image = CType(resources.GetObject("BN_Offset_An1.Image"), System.Drawing.Image)
        Me.BN_Offset_An1.ImageAlign = CType(resources.GetObject("BN_Offset_An1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Offset_An1.ImageIndex = CType(resources.GetObject("BN_Offset_An1.ImageIndex"), Integer)
        Me.BN_Offset_An1.ImeMode = CType(resources.GetObject("BN_Offset_An1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Offset_An1.Location = CType(resources.GetObject("BN_Offset_An1.Location"), System.Drawing.Point)
        Me.BN_Offset_An1.Name = "BN_Offset_An1"
        Me.BN_Offset_An1.RightToLeft = CType(resources.GetObject("BN_Offset_An1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Offset_An1.Size = CType(resources.GetObject("BN_Offset_An1.Size"), System.Drawing.Size)
        Me.BN_Offset_An1.TabIndex = CType(resources.GetObject("BN_Offset_An1.TabIndex"), Integer)
        Me.BN_Offset_An1.Text = resources.GetString("BN_Offset_An1.Text")
        Me.BN_Offset_An1.TextAlign = CType(resources.GetObject("BN_Offset_An1.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Offset_An1.Visible = CType(resources.GetObject("BN_Offset_An1.Visible"), Boolean)
        '
        'LB_Sollwert
        '
        Me.LB_Sollwert.AccessibleDescription = CType(resources.GetObject("LB_Sollwert.AccessibleDescription"), String)
        Me.LB_Sollwert.AccessibleName = CType(resources.GetObject("LB_Sollwert.AccessibleName"), String)
        Me.LB_Sollwert.Anchor = CType(resources.GetObject("LB_Sollwert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Sollwert.AutoSize = CType(resources.GetObject("LB_Sollwert.AutoSize"), Boolean)
        Me.LB_Sollwert.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Sollwert.Dock = CType(resources.GetObject("LB_Sollwert.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Sollwert.Enabled = CType(resources.GetObject("LB_Sollwert.Enabled"), Boolean)
        Me.LB_Sollwert.Font = CType(resources.GetObject("LB_Sollwert.Font"), System.Drawing.Font)
        Me.LB_Sollwert.Image = CType(resources.GetObject("LB_Sollwert.Image"), System.Drawing.Image)
        Me.LB_Sollwert.ImageAlign = CType(resources.GetObject("LB_Sollwert.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Sollwert.ImageIndex = CType(resources.GetObject("LB_Sollwert.ImageIndex"), Integer)
        Me.LB_Sollwert.ImeMode = CType(resources.GetObject("LB_Sollwert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Sollwert.Location = CType(resources.GetObject("LB_Sollwert.Location"), System.Drawing.Point)
        Me.LB_Sollwert.Name = "LB_Sollwert"
        Me.LB_Sollwert.RightToLeft = CType(resources.GetObject("LB_Sollwert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Sollwert.Size = CType(resources.GetObject("LB_Sollwert.Size"), System.Drawing.Size)
        Me.LB_Sollwert.TabIndex = CType(resources.GetObject("LB_Sollwert.TabIndex"), Integer)
        Me.LB_Sollwert.Text = resources.GetString("LB_Sollwert.Text")
        Me.LB_Sollwert.TextAlign = CType(resources.GetObject("LB_Sollwert.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Sollwert.Visible = CType(resources.GetObject("LB_Sollwert.Visible"), Boolean)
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
        'LB_Eingangsspannung
        '
        Me.LB_Eingangsspannung.AccessibleDescription = CType(resources.GetObject("LB_Eingangsspannung.AccessibleDescription"), String)
        Me.LB_Eingangsspannung.AccessibleName = CType(resources.GetObject("LB_Eingangsspannung.AccessibleName"), String)
        Me.LB_Eingangsspannung.Anchor = CType(resources.GetObject("LB_Eingangsspannung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Eingangsspannung.AutoSize = CType(resources.GetObject("LB_Eingangsspannung.AutoSize"), Boolean)
        Me.LB_Eingangsspannung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Eingangsspannung.Dock = CType(resources.GetObject("LB_Eingangsspannung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Eingangsspannung.Enabled = CType(resources.GetObject("LB_Eingangsspannung.Enabled"), Boolean)
        Me.LB_Eingangsspannung.Font = CType(resources.GetObject("LB_Eingangsspannung.Font"), System.Drawing.Font)
        Me.LB_Eingangsspannung.Image = CType(resources.GetObject("LB_Eingangsspannung.Image"), System.Drawing.Image)
        Me.LB_Eingangsspannung.ImageAlign = CType(resources.GetObject("LB_Eingangsspannung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Eingangsspannung.ImageIndex = CType(resources.GetObject("LB_Eingangsspannung.ImageIndex"), Integer)
        Me.LB_Eingangsspannung.ImeMode = CType(resources.GetObject("LB_Eingangsspannung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Eingangsspannung.Location = CType(resources.GetObject("LB_Eingangsspannung.Location"), System.Drawing.Point)
        Me.LB_Eingangsspannung.Name = "LB_Eingangsspannung"
        Me.LB_Eingangsspannung.RightToLeft = CType(resources.GetObject("LB_Eingangsspannung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Eingangsspannung.Size = CType(resources.GetObject("LB_Eingangsspannung.Size"), System.Drawing.Size)
        Me.LB_Eingangsspannung.TabIndex = CType(resources.GetObject("LB_Eingangsspannung.TabIndex"), Integer)
        Me.LB_Eingangsspannung.Text = resources.GetString("LB_Eingangsspannung.Text")
        Me.LB_Eingangsspannung.TextAlign = CType(resources.GetObject("LB_Eingangsspannung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Eingangsspannung.Visible = CType(resources.GetObject("LB_Eingangsspannung.Visible"), Boolean)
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
        'L_Upm
        '
        Me.L_Upm.AccessibleDescription = CType(resources.GetObject("L_Upm.AccessibleDescription"), String)
        Me.L_Upm.AccessibleName = CType(resources.GetObject("L_Upm.AccessibleName"), String)
        Me.L_Upm.Anchor = CType(resources.GetObject("L_Upm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Upm.AutoSize = CType(resources.GetObject("L_Upm.AutoSize"), Boolean)
        Me.L_Upm.Dock = CType(resources.GetObject("L_Upm.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Upm.Enabled = CType(resources.GetObject("L_Upm.Enabled"), Boolean)
        Me.L_Upm.Font = CType(resources.GetObject("L_Upm.Font"), System.Drawing.Font)
        Me.L_Upm.Image = CType(resources.GetObject("L_Upm.Image"), System.Drawing.Image)
        Me.L_Upm.ImageAlign = CType(resources.GetObject("L_Upm.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Upm.ImageIndex = CType(resources.GetObject("L_Upm.ImageIndex"), Integer)
        Me.L_Upm.ImeMode = CType(resources.GetObject("L_Upm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Upm.Location = CType(resources.GetObject("L_Upm.Location"), System.Drawing.Point)
        Me.L_Upm.Name = "L_Upm"
        Me.L_Upm.RightToLeft = CType(resources.GetObject("L_Upm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Upm.Size = CType(resources.GetObject("L_Upm.Size"), System.Drawing.Size)
        Me.L_Upm.TabIndex = CType(resources.GetObject("L_Upm.TabIndex"), Integer)
        Me.L_Upm.Text = resources.GetString("L_Upm.Text")
        Me.L_Upm.TextAlign = CType(resources.GetObject("L_Upm.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Upm.Visible = CType(resources.GetObject("L_Upm.Visible"), Boolean)
        '
        'L_MSoll
        '
        Me.L_MSoll.AccessibleDescription = CType(resources.GetObject("L_MSoll.AccessibleDescription"), String)
        Me.L_MSoll.AccessibleName = CType(resources.GetObject("L_MSoll.AccessibleName"), String)
        Me.L_MSoll.Anchor = CType(resources.GetObject("L_MSoll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_MSoll.AutoSize = CType(resources.GetObject("L_MSoll.AutoSize"), Boolean)
        Me.L_MSoll.Dock = CType(resources.GetObject("L_MSoll.Dock"), System.Windows.Forms.DockStyle)
        Me.L_MSoll.Enabled = CType(resources.GetObject("L_MSoll.Enabled"), Boolean)
        Me.L_MSoll.Font = CType(resources.GetObject("L_MSoll.Font"), System.Drawing.Font)
        Me.L_MSoll.Image = CType(resources.GetObject("L_MSoll.Image"), System.Drawing.Image)
        Me.L_MSoll.ImageAlign = CType(resources.GetObject("L_MSoll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_MSoll.ImageIndex = CType(resources.GetObject("L_MSoll.ImageIndex"), Integer)
        Me.L_MSoll.ImeMode = CType(resources.GetObject("L_MSoll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_MSoll.Location = CType(resources.GetObject("L_MSoll.Location"), System.Drawing.Point)
        Me.L_MSoll.Name = "L_MSoll"
        Me.L_MSoll.RightToLeft = CType(resources.GetObject("L_MSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_MSoll.Size = CType(resources.GetObject("L_MSoll.Size"), System.Drawing.Size)
        Me.L_MSoll.TabIndex = CType(resources.GetObject("L_MSoll.TabIndex"), Integer)
        Me.L_MSoll.Text = resources.GetString("L_MSoll.Text")
        Me.L_MSoll.TextAlign = CType(resources.GetObject("L_MSoll.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_MSoll.Visible = CType(resources.GetObject("L_MSoll.Visible"), Boolean)
        '
        'RTB_Note
        '
        Me.RTB_Note.AccessibleDescription = CType(resources.GetObject("RTB_Note.AccessibleDescription"), String)
        Me.RTB_Note.AccessibleName = CType(resources.GetObject("RTB_Note.AccessibleName"), String)
        Me.RTB_Note.Anchor = CType(resources.GetObject("RTB_Note.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RTB_Note.AutoSize = CType(resources.GetObject("RTB_Note.AutoSize"), Boolean)
        Me.RTB_Note.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Note.BackgroundImage = CType(resources.GetObject("RTB_Note.BackgroundImage"), System.Drawing.Image)
        Me.RTB_Note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_Note.BulletIndent = CType(resources.GetObject("RTB_Note.BulletIndent"), Integer)
        Me.RTB_Note.CausesValidation = False
        Me.RTB_Note.Cursor = System.Windows.Forms.Cursors.Default
        Me.RTB_Note.Dock = CType(resources.GetObject("RTB_Note.Dock"), System.Windows.Forms.DockStyle)
        Me.RTB_Note.Enabled = CType(resources.GetObject("RTB_Note.Enabled"), Boolean)
        Me.RTB_Note.Font = CType(resources.GetObject("RTB_Note.Font"), System.Drawing.Font)
        Me.RTB_Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RTB_Note.ImeMode = CType(resources.GetObject("RTB_Note.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RTB_Note.Location = CType(resources.GetObject("RTB_Note.Location"), System.Drawing.Point)
        Me.RTB_Note.MaxLength = CType(resources.GetObject("RTB_Note.MaxLength"), Integer)
        Me.RTB_Note.Multiline = CType(resources.GetObject("RTB_Note.Multiline"), Boolean)
        Me.RTB_Note.Name = "RTB_Note"
        Me.RTB_Note.ReadOnly = True
        Me.RTB_Note.RightMargin = CType(resources.GetObject("RTB_Note.RightMargin"), Integer)
        Me.RTB_Note.RightToLeft = CType(resources.GetObject("RTB_Note.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RTB_Note.ScrollBars = CType(resources.GetObject("RTB_Note.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RTB_Note.ShowSelectionMargin = True
        Me.RTB_Note.Size = CType(resources.GetObject("RTB_Note.Size"), System.Drawing.Size)
        Me.RTB_Note.TabIndex = CType(resources.GetObject("RTB_Note.TabIndex"), Integer)
        Me.RTB_Note.Text = resources.GetString("RTB_Note.Text")
        Me.RTB_Note.Visible = CType(resources.GetObject("RTB_Note.Visible"), Boolean)
        Me.RTB_Note.WordWrap = CType(resources.GetObject("RTB_Note.WordWrap"), Boolean)
        Me.RTB_Note.ZoomFactor = CType(resources.GetObject("RTB_Note.ZoomFactor"), Single)
        '
        'CB_AnEingangAktiv
        '
        Me.CB_AnEingangAktiv.AccessibleDescription = CType(resources.GetObject("CB_AnEingangAktiv.AccessibleDescription"), String)
        Me.CB_AnEingangAktiv.AccessibleName = CType(resources.GetObject("CB_AnEingangAktiv.AccessibleName"), String)
        Me.CB_AnEingangAktiv.Anchor = CType(resources.GetObject("CB_AnEingangAktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_AnEingangAktiv.Appearance = CType(resources.GetObject("CB_AnEingangAktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_AnEingangAktiv.BackgroundImage = CType(resources.GetObject("CB_AnEingangAktiv.BackgroundImage"), System.Drawing.Image)
        Me.CB_AnEingangAktiv.CheckAlign = CType(resources.GetObject("CB_AnEingangAktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_AnEingangAktiv.Dock = CType(resources.GetObject("CB_AnEingangAktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_AnEingangAktiv.Enabled = CType(resources.GetObject("CB_AnEingangAktiv.Enabled"), Boolean)
        Me.CB_AnEingangAktiv.FlatStyle = CType(resources.GetObject("CB_AnEingangAktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_AnEingangAktiv.Font = CType(resources.GetObject("CB_AnEingangAktiv.Font"), System.Drawing.Font)
        Me.CB_AnEingangAktiv.Image = CType(resources.GetObject("CB_AnEingangAktiv.Image"), System.Drawing.Image)
        Me.CB_AnEingangAktiv.ImageAlign = CType(resources.GetObject("CB_AnEingangAktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_AnEingangAktiv.ImageIndex = CType(resources.GetObject("CB_AnEingangAktiv.ImageIndex"), Integer)
        Me.CB_AnEingangAktiv.ImeMode = CType(resources.GetObject("CB_AnEingangAktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_AnEingangAktiv.Location = CType(resources.GetObject("CB_AnEingangAktiv.Location"), System.Drawing.Point)
        Me.CB_AnEingangAktiv.Name = "CB_AnEingangAktiv"
        Me.CB_AnEingangAktiv.RightToLeft = CType(resources.GetObject("CB_AnEingangAktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_AnEingangAktiv.Size = CType(resources.GetObject("CB_AnEingangAktiv.Size"), System.Drawing.Size)
        Me.CB_AnEingangAktiv.TabIndex = CType(resources.GetObject("CB_AnEingangAktiv.TabIndex"), Integer)
        Me.CB_AnEingangAktiv.Text = resources.GetString("CB_AnEingangAktiv.Text")
        Me.CB_AnEingangAktiv.TextAlign = CType(resources.GetObject("CB_AnEingangAktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_AnEingangAktiv.Visible = CType(resources.GetObject("CB_AnEingangAktiv.Visible"), Boolean)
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
        'ParamIOAnalogInput1
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CausesValidation = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.CB_AnEingangAktiv, Me.GB_Analogeingang1, Me.Label4, Me.RTB_Note, Me.BN_Offset_An1, Me.LB_Eingangsspannung, Me.L_Upm, Me.Label2, Me.LB_Sollwert, Me.L_MSoll})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAnalogeingang1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Analogeingang1.ResumeLayout(False)
        CType(Me.TB_An1_Offset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_An1_Skalierung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
