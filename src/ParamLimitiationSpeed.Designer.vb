<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamLimitiationSpeed
    Inherits C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TB_MaxDrehzahl As System.Windows.Forms.TrackBar
    Friend WithEvents GB_MaxSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents LB_SpeedVal As System.Windows.Forms.Label
    Friend WithEvents CB_SpeedMoniAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents LB_ErrorLimit As System.Windows.Forms.Label
    Friend WithEvents LB_Upm2 As System.Windows.Forms.Label
    Friend WithEvents LB_Upm1 As System.Windows.Forms.Label
    Friend WithEvents L_SpeedVal As System.Windows.Forms.Label
    Friend WithEvents L_ErrorLimit As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamLimitiationSpeed))
        Me.TB_MaxDrehzahl = New System.Windows.Forms.TrackBar
        Me.GB_MaxSpeed = New System.Windows.Forms.GroupBox
        Me.L_SpeedVal = New System.Windows.Forms.Label
        Me.LB_SpeedVal = New System.Windows.Forms.Label
        Me.LB_Upm1 = New System.Windows.Forms.Label
        Me.L_ErrorLimit = New System.Windows.Forms.Label
        Me.LB_Upm2 = New System.Windows.Forms.Label
        Me.CB_SpeedMoniAktiv = New System.Windows.Forms.CheckBox
        Me.LB_ErrorLimit = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_MaxDrehzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_MaxSpeed.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_MaxDrehzahl
        '
        Me.TB_MaxDrehzahl.AccessibleDescription = CType(resources.GetObject("TB_MaxDrehzahl.AccessibleDescription"), String)
        Me.TB_MaxDrehzahl.AccessibleName = CType(resources.GetObject("TB_MaxDrehzahl.AccessibleName"), String)
        Me.TB_MaxDrehzahl.Anchor = CType(resources.GetObject("TB_MaxDrehzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_MaxDrehzahl.BackgroundImage = CType(resources.GetObject("TB_MaxDrehzahl.BackgroundImage"), System.Drawing.Image)
        Me.TB_MaxDrehzahl.Dock = CType(resources.GetObject("TB_MaxDrehzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_MaxDrehzahl.Enabled = CType(resources.GetObject("TB_MaxDrehzahl.Enabled"), Boolean)
        Me.TB_MaxDrehzahl.Font = CType(resources.GetObject("TB_MaxDrehzahl.Font"), System.Drawing.Font)
        Me.TB_MaxDrehzahl.ImeMode = CType(resources.GetObject("TB_MaxDrehzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_MaxDrehzahl.LargeChange = 600
        Me.TB_MaxDrehzahl.Location = CType(resources.GetObject("TB_MaxDrehzahl.Location"), System.Drawing.Point)
        Me.TB_MaxDrehzahl.Maximum = 6000
        Me.TB_MaxDrehzahl.Name = "TB_MaxDrehzahl"
        Me.TB_MaxDrehzahl.Orientation = CType(resources.GetObject("TB_MaxDrehzahl.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_MaxDrehzahl.RightToLeft = CType(resources.GetObject("TB_MaxDrehzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_MaxDrehzahl.Size = CType(resources.GetObject("TB_MaxDrehzahl.Size"), System.Drawing.Size)
        Me.TB_MaxDrehzahl.SmallChange = 100
        Me.TB_MaxDrehzahl.TabIndex = CType(resources.GetObject("TB_MaxDrehzahl.TabIndex"), Integer)
        Me.TB_MaxDrehzahl.Text = resources.GetString("TB_MaxDrehzahl.Text")
        Me.TB_MaxDrehzahl.TickFrequency = 300
        Me.TB_MaxDrehzahl.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_MaxDrehzahl.Visible = CType(resources.GetObject("TB_MaxDrehzahl.Visible"), Boolean)
        '
        'GB_MaxSpeed
        '
        Me.GB_MaxSpeed.AccessibleDescription = CType(resources.GetObject("GB_MaxSpeed.AccessibleDescription"), String)
        Me.GB_MaxSpeed.AccessibleName = CType(resources.GetObject("GB_MaxSpeed.AccessibleName"), String)
        Me.GB_MaxSpeed.Anchor = CType(resources.GetObject("GB_MaxSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_MaxSpeed.BackgroundImage = CType(resources.GetObject("GB_MaxSpeed.BackgroundImage"), System.Drawing.Image)
        Me.GB_MaxSpeed.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_SpeedVal, Me.LB_SpeedVal, Me.TB_MaxDrehzahl, Me.LB_Upm1, Me.L_ErrorLimit, Me.LB_Upm2, Me.CB_SpeedMoniAktiv, Me.LB_ErrorLimit})
        Me.GB_MaxSpeed.Dock = CType(resources.GetObject("GB_MaxSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_MaxSpeed.Enabled = CType(resources.GetObject("GB_MaxSpeed.Enabled"), Boolean)
        Me.GB_MaxSpeed.Font = CType(resources.GetObject("GB_MaxSpeed.Font"), System.Drawing.Font)
        Me.GB_MaxSpeed.ImeMode = CType(resources.GetObject("GB_MaxSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_MaxSpeed.Location = CType(resources.GetObject("GB_MaxSpeed.Location"), System.Drawing.Point)
        Me.GB_MaxSpeed.Name = "GB_MaxSpeed"
        Me.GB_MaxSpeed.RightToLeft = CType(resources.GetObject("GB_MaxSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_MaxSpeed.Size = CType(resources.GetObject("GB_MaxSpeed.Size"), System.Drawing.Size)
        Me.GB_MaxSpeed.TabIndex = CType(resources.GetObject("GB_MaxSpeed.TabIndex"), Integer)
        Me.GB_MaxSpeed.TabStop = False
        Me.GB_MaxSpeed.Text = resources.GetString("GB_MaxSpeed.Text")
        Me.GB_MaxSpeed.Visible = CType(resources.GetObject("GB_MaxSpeed.Visible"), Boolean)
        '
        'L_SpeedVal
        '
        Me.L_SpeedVal.AccessibleDescription = CType(resources.GetObject("L_SpeedVal.AccessibleDescription"), String)
        Me.L_SpeedVal.AccessibleName = CType(resources.GetObject("L_SpeedVal.AccessibleName"), String)
        Me.L_SpeedVal.Anchor = CType(resources.GetObject("L_SpeedVal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_SpeedVal.AutoSize = CType(resources.GetObject("L_SpeedVal.AutoSize"), Boolean)
        Me.L_SpeedVal.Dock = CType(resources.GetObject("L_SpeedVal.Dock"), System.Windows.Forms.DockStyle)
        Me.L_SpeedVal.Enabled = CType(resources.GetObject("L_SpeedVal.Enabled"), Boolean)
        Me.L_SpeedVal.Font = CType(resources.GetObject("L_SpeedVal.Font"), System.Drawing.Font)
        Me.L_SpeedVal.Image = CType(resources.GetObject("L_SpeedVal.Image"), System.Drawing.Image)
        Me.L_SpeedVal.ImageAlign = CType(resources.GetObject("L_SpeedVal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_SpeedVal.ImageIndex = CType(resources.GetObject("L_SpeedVal.ImageIndex"), Integer)
        Me.L_SpeedVal.ImeMode = CType(resources.GetObject("L_SpeedVal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_SpeedVal.Location = CType(resources.GetObject("L_SpeedVal.Location"), System.Drawing.Point)
        Me.L_SpeedVal.Name = "L_SpeedVal"
        Me.L_SpeedVal.RightToLeft = CType(resources.GetObject("L_SpeedVal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_SpeedVal.Size = CType(resources.GetObject("L_SpeedVal.Size"), System.Drawing.Size)
        Me.L_SpeedVal.TabIndex = CType(resources.GetObject("L_SpeedVal.TabIndex"), Integer)
        Me.L_SpeedVal.Text = resources.GetString("L_SpeedVal.Text")
        Me.L_SpeedVal.TextAlign = CType(resources.GetObject("L_SpeedVal.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_SpeedVal.Visible = CType(resources.GetObject("L_SpeedVal.Visible"), Boolean)
        '
        'LB_SpeedVal
        '
        Me.LB_SpeedVal.AccessibleDescription = CType(resources.GetObject("LB_SpeedVal.AccessibleDescription"), String)
        Me.LB_SpeedVal.AccessibleName = CType(resources.GetObject("LB_SpeedVal.AccessibleName"), String)
        Me.LB_SpeedVal.Anchor = CType(resources.GetObject("LB_SpeedVal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SpeedVal.AutoSize = CType(resources.GetObject("LB_SpeedVal.AutoSize"), Boolean)
        Me.LB_SpeedVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_SpeedVal.Dock = CType(resources.GetObject("LB_SpeedVal.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SpeedVal.Enabled = CType(resources.GetObject("LB_SpeedVal.Enabled"), Boolean)
        Me.LB_SpeedVal.Font = CType(resources.GetObject("LB_SpeedVal.Font"), System.Drawing.Font)
        Me.LB_SpeedVal.Image = CType(resources.GetObject("LB_SpeedVal.Image"), System.Drawing.Image)
        Me.LB_SpeedVal.ImageAlign = CType(resources.GetObject("LB_SpeedVal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpeedVal.ImageIndex = CType(resources.GetObject("LB_SpeedVal.ImageIndex"), Integer)
        Me.LB_SpeedVal.ImeMode = CType(resources.GetObject("LB_SpeedVal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SpeedVal.Location = CType(resources.GetObject("LB_SpeedVal.Location"), System.Drawing.Point)
        Me.LB_SpeedVal.Name = "LB_SpeedVal"
        Me.LB_SpeedVal.RightToLeft = CType(resources.GetObject("LB_SpeedVal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SpeedVal.Size = CType(resources.GetObject("LB_SpeedVal.Size"), System.Drawing.Size)
        Me.LB_SpeedVal.TabIndex = CType(resources.GetObject("LB_SpeedVal.TabIndex"), Integer)
        Me.LB_SpeedVal.Text = resources.GetString("LB_SpeedVal.Text")
        Me.LB_SpeedVal.TextAlign = CType(resources.GetObject("LB_SpeedVal.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpeedVal.Visible = CType(resources.GetObject("LB_SpeedVal.Visible"), Boolean)
        '
        'LB_Upm1
        '
        Me.LB_Upm1.AccessibleDescription = CType(resources.GetObject("LB_Upm1.AccessibleDescription"), String)
        Me.LB_Upm1.AccessibleName = CType(resources.GetObject("LB_Upm1.AccessibleName"), String)
        Me.LB_Upm1.Anchor = CType(resources.GetObject("LB_Upm1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Upm1.AutoSize = CType(resources.GetObject("LB_Upm1.AutoSize"), Boolean)
        Me.LB_Upm1.Dock = CType(resources.GetObject("LB_Upm1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Upm1.Enabled = CType(resources.GetObject("LB_Upm1.Enabled"), Boolean)
        Me.LB_Upm1.Font = CType(resources.GetObject("LB_Upm1.Font"), System.Drawing.Font)
        Me.LB_Upm1.Image = CType(resources.GetObject("LB_Upm1.Image"), System.Drawing.Image)
        Me.LB_Upm1.ImageAlign = CType(resources.GetObject("LB_Upm1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm1.ImageIndex = CType(resources.GetObject("LB_Upm1.ImageIndex"), Integer)
        Me.LB_Upm1.ImeMode = CType(resources.GetObject("LB_Upm1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Upm1.Location = CType(resources.GetObject("LB_Upm1.Location"), System.Drawing.Point)
        Me.LB_Upm1.Name = "LB_Upm1"
        Me.LB_Upm1.RightToLeft = CType(resources.GetObject("LB_Upm1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Upm1.Size = CType(resources.GetObject("LB_Upm1.Size"), System.Drawing.Size)
        Me.LB_Upm1.TabIndex = CType(resources.GetObject("LB_Upm1.TabIndex"), Integer)
        Me.LB_Upm1.Text = resources.GetString("LB_Upm1.Text")
        Me.LB_Upm1.TextAlign = CType(resources.GetObject("LB_Upm1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm1.Visible = CType(resources.GetObject("LB_Upm1.Visible"), Boolean)
        '
        'L_ErrorLimit
        '
        Me.L_ErrorLimit.AccessibleDescription = CType(resources.GetObject("L_ErrorLimit.AccessibleDescription"), String)
        Me.L_ErrorLimit.AccessibleName = CType(resources.GetObject("L_ErrorLimit.AccessibleName"), String)
        Me.L_ErrorLimit.Anchor = CType(resources.GetObject("L_ErrorLimit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_ErrorLimit.AutoSize = CType(resources.GetObject("L_ErrorLimit.AutoSize"), Boolean)
        Me.L_ErrorLimit.Dock = CType(resources.GetObject("L_ErrorLimit.Dock"), System.Windows.Forms.DockStyle)
        Me.L_ErrorLimit.Enabled = CType(resources.GetObject("L_ErrorLimit.Enabled"), Boolean)
        Me.L_ErrorLimit.Font = CType(resources.GetObject("L_ErrorLimit.Font"), System.Drawing.Font)
        Me.L_ErrorLimit.Image = CType(resources.GetObject("L_ErrorLimit.Image"), System.Drawing.Image)
        Me.L_ErrorLimit.ImageAlign = CType(resources.GetObject("L_ErrorLimit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrorLimit.ImageIndex = CType(resources.GetObject("L_ErrorLimit.ImageIndex"), Integer)
        Me.L_ErrorLimit.ImeMode = CType(resources.GetObject("L_ErrorLimit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_ErrorLimit.Location = CType(resources.GetObject("L_ErrorLimit.Location"), System.Drawing.Point)
        Me.L_ErrorLimit.Name = "L_ErrorLimit"
        Me.L_ErrorLimit.RightToLeft = CType(resources.GetObject("L_ErrorLimit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_ErrorLimit.Size = CType(resources.GetObject("L_ErrorLimit.Size"), System.Drawing.Size)
        Me.L_ErrorLimit.TabIndex = CType(resources.GetObject("L_ErrorLimit.TabIndex"), Integer)
        Me.L_ErrorLimit.Text = resources.GetString("L_ErrorLimit.Text")
        Me.L_ErrorLimit.TextAlign = CType(resources.GetObject("L_ErrorLimit.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_ErrorLimit.Visible = CType(resources.GetObject("L_ErrorLimit.Visible"), Boolean)
        '
        'LB_Upm2
        '
        Me.LB_Upm2.AccessibleDescription = CType(resources.GetObject("LB_Upm2.AccessibleDescription"), String)
        Me.LB_Upm2.AccessibleName = CType(resources.GetObject("LB_Upm2.AccessibleName"), String)
        Me.LB_Upm2.Anchor = CType(resources.GetObject("LB_Upm2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Upm2.AutoSize = CType(resources.GetObject("LB_Upm2.AutoSize"), Boolean)
        Me.LB_Upm2.Dock = CType(resources.GetObject("LB_Upm2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Upm2.Enabled = CType(resources.GetObject("LB_Upm2.Enabled"), Boolean)
        Me.LB_Upm2.Font = CType(resources.GetObject("LB_Upm2.Font"), System.Drawing.Font)
        Me.LB_Upm2.Image = CType(resources.GetObject("LB_Upm2.Image"), System.Drawing.Image)
        Me.LB_Upm2.ImageAlign = CType(resources.GetObject("LB_Upm2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm2.ImageIndex = CType(resources.GetObject("LB_Upm2.ImageIndex"), Integer)
        Me.LB_Upm2.ImeMode = CType(resources.GetObject("LB_Upm2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Upm2.Location = CType(resources.GetObject("LB_Upm2.Location"), System.Drawing.Point)
        Me.LB_Upm2.Name = "LB_Upm2"
        Me.LB_Upm2.RightToLeft = CType(resources.GetObject("LB_Upm2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Upm2.Size = CType(resources.GetObject("LB_Upm2.Size"), System.Drawing.Size)
        Me.LB_Upm2.TabIndex = CType(resources.GetObject("LB_Upm2.TabIndex"), Integer)
        Me.LB_Upm2.Text = resources.GetString("LB_Upm2.Text")
        Me.LB_Upm2.TextAlign = CType(resources.GetObject("LB_Upm2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Upm2.Visible = CType(resources.GetObject("LB_Upm2.Visible"), Boolean)
        '
        'CB_SpeedMoniAktiv
        '
        Me.CB_SpeedMoniAktiv.AccessibleDescription = CType(resources.GetObject("CB_SpeedMoniAktiv.AccessibleDescription"), String)
        Me.CB_SpeedMoniAktiv.AccessibleName = CType(resources.GetObject("CB_SpeedMoniAktiv.AccessibleName"), String)
        Me.CB_SpeedMoniAktiv.Anchor = CType(resources.GetObject("CB_SpeedMoniAktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_SpeedMoniAktiv.Appearance = CType(resources.GetObject("CB_SpeedMoniAktiv.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_SpeedMoniAktiv.BackgroundImage = CType(resources.GetObject("CB_SpeedMoniAktiv.BackgroundImage"), System.Drawing.Image)
        Me.CB_SpeedMoniAktiv.CheckAlign = CType(resources.GetObject("CB_SpeedMoniAktiv.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpeedMoniAktiv.Dock = CType(resources.GetObject("CB_SpeedMoniAktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_SpeedMoniAktiv.Enabled = CType(resources.GetObject("CB_SpeedMoniAktiv.Enabled"), Boolean)
        Me.CB_SpeedMoniAktiv.FlatStyle = CType(resources.GetObject("CB_SpeedMoniAktiv.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_SpeedMoniAktiv.Font = CType(resources.GetObject("CB_SpeedMoniAktiv.Font"), System.Drawing.Font)
        Me.CB_SpeedMoniAktiv.Image = CType(resources.GetObject("CB_SpeedMoniAktiv.Image"), System.Drawing.Image)
        Me.CB_SpeedMoniAktiv.ImageAlign = CType(resources.GetObject("CB_SpeedMoniAktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpeedMoniAktiv.ImageIndex = CType(resources.GetObject("CB_SpeedMoniAktiv.ImageIndex"), Integer)
        Me.CB_SpeedMoniAktiv.ImeMode = CType(resources.GetObject("CB_SpeedMoniAktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_SpeedMoniAktiv.Location = CType(resources.GetObject("CB_SpeedMoniAktiv.Location"), System.Drawing.Point)
        Me.CB_SpeedMoniAktiv.Name = "CB_SpeedMoniAktiv"
        Me.CB_SpeedMoniAktiv.RightToLeft = CType(resources.GetObject("CB_SpeedMoniAktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_SpeedMoniAktiv.Size = CType(resources.GetObject("CB_SpeedMoniAktiv.Size"), System.Drawing.Size)
        Me.CB_SpeedMoniAktiv.TabIndex = CType(resources.GetObject("CB_SpeedMoniAktiv.TabIndex"), Integer)
        Me.CB_SpeedMoniAktiv.Text = resources.GetString("CB_SpeedMoniAktiv.Text")
        Me.CB_SpeedMoniAktiv.TextAlign = CType(resources.GetObject("CB_SpeedMoniAktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_SpeedMoniAktiv.Visible = CType(resources.GetObject("CB_SpeedMoniAktiv.Visible"), Boolean)
        '
        'LB_ErrorLimit
        '
        Me.LB_ErrorLimit.AccessibleDescription = CType(resources.GetObject("LB_ErrorLimit.AccessibleDescription"), String)
        Me.LB_ErrorLimit.AccessibleName = CType(resources.GetObject("LB_ErrorLimit.AccessibleName"), String)
        Me.LB_ErrorLimit.Anchor = CType(resources.GetObject("LB_ErrorLimit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ErrorLimit.AutoSize = CType(resources.GetObject("LB_ErrorLimit.AutoSize"), Boolean)
        Me.LB_ErrorLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ErrorLimit.Dock = CType(resources.GetObject("LB_ErrorLimit.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ErrorLimit.Enabled = CType(resources.GetObject("LB_ErrorLimit.Enabled"), Boolean)
        Me.LB_ErrorLimit.Font = CType(resources.GetObject("LB_ErrorLimit.Font"), System.Drawing.Font)
        Me.LB_ErrorLimit.Image = CType(resources.GetObject("LB_ErrorLimit.Image"), System.Drawing.Image)
        Me.LB_ErrorLimit.ImageAlign = CType(resources.GetObject("LB_ErrorLimit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ErrorLimit.ImageIndex = CType(resources.GetObject("LB_ErrorLimit.ImageIndex"), Integer)
        Me.LB_ErrorLimit.ImeMode = CType(resources.GetObject("LB_ErrorLimit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ErrorLimit.Location = CType(resources.GetObject("LB_ErrorLimit.Location"), System.Drawing.Point)
        Me.LB_ErrorLimit.Name = "LB_ErrorLimit"
        Me.LB_ErrorLimit.RightToLeft = CType(resources.GetObject("LB_ErrorLimit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ErrorLimit.Size = CType(resources.GetObject("LB_ErrorLimit.Size"), System.Drawing.Size)
        Me.LB_ErrorLimit.TabIndex = CType(resources.GetObject("LB_ErrorLimit.TabIndex"), Integer)
        Me.LB_ErrorLimit.Text = resources.GetString("LB_ErrorLimit.Text")
        Me.LB_ErrorLimit.TextAlign = CType(resources.GetObject("LB_ErrorLimit.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_ErrorLimit.Visible = CType(resources.GetObject("LB_ErrorLimit.Visible"), Boolean)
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
        'ParamDrehzahlMax
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_MaxSpeed})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamDrehzahlMax"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_MaxDrehzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_MaxSpeed.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
