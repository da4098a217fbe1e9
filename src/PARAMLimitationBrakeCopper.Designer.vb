<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamLimitationBrakeCopper
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_MaxBalCnt0 As System.Windows.Forms.Label
    Friend WithEvents LB_MaxBal As System.Windows.Forms.Label
    Friend WithEvents TB_MaxBalCnt0 As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LB_BalCnt0 As System.Windows.Forms.Label
    Friend WithEvents PBV_BalCnt0 As ND30Cfg.ProgressBarVertical
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Ballastschaltung As System.Windows.Forms.GroupBox
    Friend WithEvents LB_Status_Ballast1 As System.Windows.Forms.Label
    Friend WithEvents LB_Status_Ballast2 As System.Windows.Forms.Label
    Friend WithEvents LB_Status_Ballast3 As System.Windows.Forms.Label
    Friend WithEvents L_MaxBalCnt0 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamLimitationBrakeCopper))
        Me.LB_MaxBalCnt0 = New System.Windows.Forms.Label
        Me.LB_MaxBal = New System.Windows.Forms.Label
        Me.TB_MaxBalCnt0 = New System.Windows.Forms.TrackBar
        Me.L_MaxBalCnt0 = New System.Windows.Forms.Label
        Me.LB_Status_Ballast1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LB_BalCnt0 = New System.Windows.Forms.Label
        Me.PBV_BalCnt0 = New ND30Cfg.ProgressBarVertical
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Ballastschaltung = New System.Windows.Forms.GroupBox
        Me.LB_Status_Ballast2 = New System.Windows.Forms.Label
        Me.LB_Status_Ballast3 = New System.Windows.Forms.Label
        CType(Me.TB_MaxBalCnt0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Ballastschaltung.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_MaxBalCnt0
        '
        Me.LB_MaxBalCnt0.AccessibleDescription = CType(resources.GetObject("LB_MaxBalCnt0.AccessibleDescription"), String)
        Me.LB_MaxBalCnt0.AccessibleName = CType(resources.GetObject("LB_MaxBalCnt0.AccessibleName"), String)
        Me.LB_MaxBalCnt0.Anchor = CType(resources.GetObject("LB_MaxBalCnt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxBalCnt0.AutoSize = CType(resources.GetObject("LB_MaxBalCnt0.AutoSize"), Boolean)
        Me.LB_MaxBalCnt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MaxBalCnt0.Dock = CType(resources.GetObject("LB_MaxBalCnt0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxBalCnt0.Enabled = CType(resources.GetObject("LB_MaxBalCnt0.Enabled"), Boolean)
        Me.LB_MaxBalCnt0.Font = CType(resources.GetObject("LB_MaxBalCnt0.Font"), System.Drawing.Font)
        Me.LB_MaxBalCnt0.Image = CType(resources.GetObject("LB_MaxBalCnt0.Image"), System.Drawing.Image)
        Me.LB_MaxBalCnt0.ImageAlign = CType(resources.GetObject("LB_MaxBalCnt0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxBalCnt0.ImageIndex = CType(resources.GetObject("LB_MaxBalCnt0.ImageIndex"), Integer)
        Me.LB_MaxBalCnt0.ImeMode = CType(resources.GetObject("LB_MaxBalCnt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxBalCnt0.Location = CType(resources.GetObject("LB_MaxBalCnt0.Location"), System.Drawing.Point)
        Me.LB_MaxBalCnt0.Name = "LB_MaxBalCnt0"
        Me.LB_MaxBalCnt0.RightToLeft = CType(resources.GetObject("LB_MaxBalCnt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxBalCnt0.Size = CType(resources.GetObject("LB_MaxBalCnt0.Size"), System.Drawing.Size)
        Me.LB_MaxBalCnt0.TabIndex = CType(resources.GetObject("LB_MaxBalCnt0.TabIndex"), Integer)
        Me.LB_MaxBalCnt0.Text = resources.GetString("LB_MaxBalCnt0.Text")
        Me.LB_MaxBalCnt0.TextAlign = CType(resources.GetObject("LB_MaxBalCnt0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxBalCnt0.Visible = CType(resources.GetObject("LB_MaxBalCnt0.Visible"), Boolean)
        '
        'LB_MaxBal
        '
        Me.LB_MaxBal.AccessibleDescription = CType(resources.GetObject("LB_MaxBal.AccessibleDescription"), String)
        Me.LB_MaxBal.AccessibleName = CType(resources.GetObject("LB_MaxBal.AccessibleName"), String)
        Me.LB_MaxBal.Anchor = CType(resources.GetObject("LB_MaxBal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxBal.AutoSize = CType(resources.GetObject("LB_MaxBal.AutoSize"), Boolean)
        Me.LB_MaxBal.Dock = CType(resources.GetObject("LB_MaxBal.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxBal.Enabled = CType(resources.GetObject("LB_MaxBal.Enabled"), Boolean)
        Me.LB_MaxBal.Font = CType(resources.GetObject("LB_MaxBal.Font"), System.Drawing.Font)
        Me.LB_MaxBal.Image = CType(resources.GetObject("LB_MaxBal.Image"), System.Drawing.Image)
        Me.LB_MaxBal.ImageAlign = CType(resources.GetObject("LB_MaxBal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxBal.ImageIndex = CType(resources.GetObject("LB_MaxBal.ImageIndex"), Integer)
        Me.LB_MaxBal.ImeMode = CType(resources.GetObject("LB_MaxBal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxBal.Location = CType(resources.GetObject("LB_MaxBal.Location"), System.Drawing.Point)
        Me.LB_MaxBal.Name = "LB_MaxBal"
        Me.LB_MaxBal.RightToLeft = CType(resources.GetObject("LB_MaxBal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxBal.Size = CType(resources.GetObject("LB_MaxBal.Size"), System.Drawing.Size)
        Me.LB_MaxBal.TabIndex = CType(resources.GetObject("LB_MaxBal.TabIndex"), Integer)
        Me.LB_MaxBal.Text = resources.GetString("LB_MaxBal.Text")
        Me.LB_MaxBal.TextAlign = CType(resources.GetObject("LB_MaxBal.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxBal.Visible = CType(resources.GetObject("LB_MaxBal.Visible"), Boolean)
        '
        'TB_MaxBalCnt0
        '
        Me.TB_MaxBalCnt0.AccessibleDescription = CType(resources.GetObject("TB_MaxBalCnt0.AccessibleDescription"), String)
        Me.TB_MaxBalCnt0.AccessibleName = CType(resources.GetObject("TB_MaxBalCnt0.AccessibleName"), String)
        Me.TB_MaxBalCnt0.Anchor = CType(resources.GetObject("TB_MaxBalCnt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_MaxBalCnt0.BackgroundImage = CType(resources.GetObject("TB_MaxBalCnt0.BackgroundImage"), System.Drawing.Image)
        Me.TB_MaxBalCnt0.Dock = CType(resources.GetObject("TB_MaxBalCnt0.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_MaxBalCnt0.Enabled = CType(resources.GetObject("TB_MaxBalCnt0.Enabled"), Boolean)
        Me.TB_MaxBalCnt0.Font = CType(resources.GetObject("TB_MaxBalCnt0.Font"), System.Drawing.Font)
        Me.TB_MaxBalCnt0.ImeMode = CType(resources.GetObject("TB_MaxBalCnt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_MaxBalCnt0.Location = CType(resources.GetObject("TB_MaxBalCnt0.Location"), System.Drawing.Point)
        Me.TB_MaxBalCnt0.Maximum = 255
        Me.TB_MaxBalCnt0.Name = "TB_MaxBalCnt0"
        Me.TB_MaxBalCnt0.Orientation = CType(resources.GetObject("TB_MaxBalCnt0.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_MaxBalCnt0.RightToLeft = CType(resources.GetObject("TB_MaxBalCnt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_MaxBalCnt0.Size = CType(resources.GetObject("TB_MaxBalCnt0.Size"), System.Drawing.Size)
        Me.TB_MaxBalCnt0.TabIndex = CType(resources.GetObject("TB_MaxBalCnt0.TabIndex"), Integer)
        Me.TB_MaxBalCnt0.Text = resources.GetString("TB_MaxBalCnt0.Text")
        Me.TB_MaxBalCnt0.TickFrequency = 8
        Me.TB_MaxBalCnt0.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_MaxBalCnt0.Visible = CType(resources.GetObject("TB_MaxBalCnt0.Visible"), Boolean)
        '
        'L_MaxBalCnt0
        '
        Me.L_MaxBalCnt0.AccessibleDescription = CType(resources.GetObject("L_MaxBalCnt0.AccessibleDescription"), String)
        Me.L_MaxBalCnt0.AccessibleName = CType(resources.GetObject("L_MaxBalCnt0.AccessibleName"), String)
        Me.L_MaxBalCnt0.Anchor = CType(resources.GetObject("L_MaxBalCnt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_MaxBalCnt0.AutoSize = CType(resources.GetObject("L_MaxBalCnt0.AutoSize"), Boolean)
        Me.L_MaxBalCnt0.Dock = CType(resources.GetObject("L_MaxBalCnt0.Dock"), System.Windows.Forms.DockStyle)
        Me.L_MaxBalCnt0.Enabled = CType(resources.GetObject("L_MaxBalCnt0.Enabled"), Boolean)
        Me.L_MaxBalCnt0.Font = CType(resources.GetObject("L_MaxBalCnt0.Font"), System.Drawing.Font)
        Me.L_MaxBalCnt0.Image = CType(resources.GetObject("L_MaxBalCnt0.Image"), System.Drawing.Image)
        Me.L_MaxBalCnt0.ImageAlign = CType(resources.GetObject("L_MaxBalCnt0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_MaxBalCnt0.ImageIndex = CType(resources.GetObject("L_MaxBalCnt0.ImageIndex"), Integer)
        Me.L_MaxBalCnt0.ImeMode = CType(resources.GetObject("L_MaxBalCnt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_MaxBalCnt0.Location = CType(resources.GetObject("L_MaxBalCnt0.Location"), System.Drawing.Point)
        Me.L_MaxBalCnt0.Name = "L_MaxBalCnt0"
        Me.L_MaxBalCnt0.RightToLeft = CType(resources.GetObject("L_MaxBalCnt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_MaxBalCnt0.Size = CType(resources.GetObject("L_MaxBalCnt0.Size"), System.Drawing.Size)
        Me.L_MaxBalCnt0.TabIndex = CType(resources.GetObject("L_MaxBalCnt0.TabIndex"), Integer)
        Me.L_MaxBalCnt0.Text = resources.GetString("L_MaxBalCnt0.Text")
        Me.L_MaxBalCnt0.TextAlign = CType(resources.GetObject("L_MaxBalCnt0.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_MaxBalCnt0.Visible = CType(resources.GetObject("L_MaxBalCnt0.Visible"), Boolean)
        '
        'LB_Status_Ballast1
        '
        Me.LB_Status_Ballast1.AccessibleDescription = CType(resources.GetObject("LB_Status_Ballast1.AccessibleDescription"), String)
        Me.LB_Status_Ballast1.AccessibleName = CType(resources.GetObject("LB_Status_Ballast1.AccessibleName"), String)
        Me.LB_Status_Ballast1.Anchor = CType(resources.GetObject("LB_Status_Ballast1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Status_Ballast1.AutoSize = CType(resources.GetObject("LB_Status_Ballast1.AutoSize"), Boolean)
        Me.LB_Status_Ballast1.Dock = CType(resources.GetObject("LB_Status_Ballast1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Status_Ballast1.Enabled = CType(resources.GetObject("LB_Status_Ballast1.Enabled"), Boolean)
        Me.LB_Status_Ballast1.Font = CType(resources.GetObject("LB_Status_Ballast1.Font"), System.Drawing.Font)
        Me.LB_Status_Ballast1.Image = CType(resources.GetObject("LB_Status_Ballast1.Image"), System.Drawing.Image)
        Me.LB_Status_Ballast1.ImageAlign = CType(resources.GetObject("LB_Status_Ballast1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast1.ImageIndex = CType(resources.GetObject("LB_Status_Ballast1.ImageIndex"), Integer)
        Me.LB_Status_Ballast1.ImeMode = CType(resources.GetObject("LB_Status_Ballast1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Status_Ballast1.Location = CType(resources.GetObject("LB_Status_Ballast1.Location"), System.Drawing.Point)
        Me.LB_Status_Ballast1.Name = "LB_Status_Ballast1"
        Me.LB_Status_Ballast1.RightToLeft = CType(resources.GetObject("LB_Status_Ballast1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Status_Ballast1.Size = CType(resources.GetObject("LB_Status_Ballast1.Size"), System.Drawing.Size)
        Me.LB_Status_Ballast1.TabIndex = CType(resources.GetObject("LB_Status_Ballast1.TabIndex"), Integer)
        Me.LB_Status_Ballast1.Text = resources.GetString("LB_Status_Ballast1.Text")
        Me.LB_Status_Ballast1.TextAlign = CType(resources.GetObject("LB_Status_Ballast1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast1.Visible = CType(resources.GetObject("LB_Status_Ballast1.Visible"), Boolean)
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
        'LB_BalCnt0
        '
        Me.LB_BalCnt0.AccessibleDescription = CType(resources.GetObject("LB_BalCnt0.AccessibleDescription"), String)
        Me.LB_BalCnt0.AccessibleName = CType(resources.GetObject("LB_BalCnt0.AccessibleName"), String)
        Me.LB_BalCnt0.Anchor = CType(resources.GetObject("LB_BalCnt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_BalCnt0.AutoSize = CType(resources.GetObject("LB_BalCnt0.AutoSize"), Boolean)
        Me.LB_BalCnt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_BalCnt0.Dock = CType(resources.GetObject("LB_BalCnt0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_BalCnt0.Enabled = CType(resources.GetObject("LB_BalCnt0.Enabled"), Boolean)
        Me.LB_BalCnt0.Font = CType(resources.GetObject("LB_BalCnt0.Font"), System.Drawing.Font)
        Me.LB_BalCnt0.Image = CType(resources.GetObject("LB_BalCnt0.Image"), System.Drawing.Image)
        Me.LB_BalCnt0.ImageAlign = CType(resources.GetObject("LB_BalCnt0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_BalCnt0.ImageIndex = CType(resources.GetObject("LB_BalCnt0.ImageIndex"), Integer)
        Me.LB_BalCnt0.ImeMode = CType(resources.GetObject("LB_BalCnt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_BalCnt0.Location = CType(resources.GetObject("LB_BalCnt0.Location"), System.Drawing.Point)
        Me.LB_BalCnt0.Name = "LB_BalCnt0"
        Me.LB_BalCnt0.RightToLeft = CType(resources.GetObject("LB_BalCnt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_BalCnt0.Size = CType(resources.GetObject("LB_BalCnt0.Size"), System.Drawing.Size)
        Me.LB_BalCnt0.TabIndex = CType(resources.GetObject("LB_BalCnt0.TabIndex"), Integer)
        Me.LB_BalCnt0.Text = resources.GetString("LB_BalCnt0.Text")
        Me.LB_BalCnt0.TextAlign = CType(resources.GetObject("LB_BalCnt0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_BalCnt0.Visible = CType(resources.GetObject("LB_BalCnt0.Visible"), Boolean)
        '
        'PBV_BalCnt0
        '
        Me.PBV_BalCnt0.AccessibleDescription = CType(resources.GetObject("PBV_BalCnt0.AccessibleDescription"), String)
        Me.PBV_BalCnt0.AccessibleName = CType(resources.GetObject("PBV_BalCnt0.AccessibleName"), String)
        Me.PBV_BalCnt0.Anchor = CType(resources.GetObject("PBV_BalCnt0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PBV_BalCnt0.AutoScroll = CType(resources.GetObject("PBV_BalCnt0.AutoScroll"), Boolean)
        Me.PBV_BalCnt0.AutoScrollMargin = CType(resources.GetObject("PBV_BalCnt0.AutoScrollMargin"), System.Drawing.Size)
        Me.PBV_BalCnt0.AutoScrollMinSize = CType(resources.GetObject("PBV_BalCnt0.AutoScrollMinSize"), System.Drawing.Size)
        Me.PBV_BalCnt0.BackgroundImage = CType(resources.GetObject("PBV_BalCnt0.BackgroundImage"), System.Drawing.Image)
        Me.PBV_BalCnt0.Dock = CType(resources.GetObject("PBV_BalCnt0.Dock"), System.Windows.Forms.DockStyle)
        Me.PBV_BalCnt0.Enabled = CType(resources.GetObject("PBV_BalCnt0.Enabled"), Boolean)
        Me.PBV_BalCnt0.Font = CType(resources.GetObject("PBV_BalCnt0.Font"), System.Drawing.Font)
        Me.PBV_BalCnt0.ImeMode = CType(resources.GetObject("PBV_BalCnt0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PBV_BalCnt0.Location = CType(resources.GetObject("PBV_BalCnt0.Location"), System.Drawing.Point)
        Me.PBV_BalCnt0.Name = "PBV_BalCnt0"
        Me.PBV_BalCnt0.RightToLeft = CType(resources.GetObject("PBV_BalCnt0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PBV_BalCnt0.Size = CType(resources.GetObject("PBV_BalCnt0.Size"), System.Drawing.Size)
        Me.PBV_BalCnt0.TabIndex = CType(resources.GetObject("PBV_BalCnt0.TabIndex"), Integer)
        Me.PBV_BalCnt0.Visible = CType(resources.GetObject("PBV_BalCnt0.Visible"), Boolean)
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
        'GB_Ballastschaltung
        '
        Me.GB_Ballastschaltung.AccessibleDescription = CType(resources.GetObject("GB_Ballastschaltung.AccessibleDescription"), String)
        Me.GB_Ballastschaltung.AccessibleName = CType(resources.GetObject("GB_Ballastschaltung.AccessibleName"), String)
        Me.GB_Ballastschaltung.Anchor = CType(resources.GetObject("GB_Ballastschaltung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Ballastschaltung.BackgroundImage = CType(resources.GetObject("GB_Ballastschaltung.BackgroundImage"), System.Drawing.Image)
        Me.GB_Ballastschaltung.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_MaxBalCnt0, Me.L_MaxBalCnt0, Me.LB_Status_Ballast1, Me.Label2, Me.PBV_BalCnt0, Me.LB_BalCnt0, Me.LB_MaxBalCnt0, Me.LB_Status_Ballast2, Me.LB_Status_Ballast3})
        Me.GB_Ballastschaltung.Dock = CType(resources.GetObject("GB_Ballastschaltung.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Ballastschaltung.Enabled = CType(resources.GetObject("GB_Ballastschaltung.Enabled"), Boolean)
        Me.GB_Ballastschaltung.Font = CType(resources.GetObject("GB_Ballastschaltung.Font"), System.Drawing.Font)
        Me.GB_Ballastschaltung.ImeMode = CType(resources.GetObject("GB_Ballastschaltung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Ballastschaltung.Location = CType(resources.GetObject("GB_Ballastschaltung.Location"), System.Drawing.Point)
        Me.GB_Ballastschaltung.Name = "GB_Ballastschaltung"
        Me.GB_Ballastschaltung.RightToLeft = CType(resources.GetObject("GB_Ballastschaltung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Ballastschaltung.Size = CType(resources.GetObject("GB_Ballastschaltung.Size"), System.Drawing.Size)
        Me.GB_Ballastschaltung.TabIndex = CType(resources.GetObject("GB_Ballastschaltung.TabIndex"), Integer)
        Me.GB_Ballastschaltung.TabStop = False
        Me.GB_Ballastschaltung.Text = resources.GetString("GB_Ballastschaltung.Text")
        Me.GB_Ballastschaltung.Visible = CType(resources.GetObject("GB_Ballastschaltung.Visible"), Boolean)
        '
        'LB_Status_Ballast2
        '
        Me.LB_Status_Ballast2.AccessibleDescription = CType(resources.GetObject("LB_Status_Ballast2.AccessibleDescription"), String)
        Me.LB_Status_Ballast2.AccessibleName = CType(resources.GetObject("LB_Status_Ballast2.AccessibleName"), String)
        Me.LB_Status_Ballast2.Anchor = CType(resources.GetObject("LB_Status_Ballast2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Status_Ballast2.AutoSize = CType(resources.GetObject("LB_Status_Ballast2.AutoSize"), Boolean)
        Me.LB_Status_Ballast2.Dock = CType(resources.GetObject("LB_Status_Ballast2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Status_Ballast2.Enabled = CType(resources.GetObject("LB_Status_Ballast2.Enabled"), Boolean)
        Me.LB_Status_Ballast2.Font = CType(resources.GetObject("LB_Status_Ballast2.Font"), System.Drawing.Font)
        Me.LB_Status_Ballast2.Image = CType(resources.GetObject("LB_Status_Ballast2.Image"), System.Drawing.Image)
        Me.LB_Status_Ballast2.ImageAlign = CType(resources.GetObject("LB_Status_Ballast2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast2.ImageIndex = CType(resources.GetObject("LB_Status_Ballast2.ImageIndex"), Integer)
        Me.LB_Status_Ballast2.ImeMode = CType(resources.GetObject("LB_Status_Ballast2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Status_Ballast2.Location = CType(resources.GetObject("LB_Status_Ballast2.Location"), System.Drawing.Point)
        Me.LB_Status_Ballast2.Name = "LB_Status_Ballast2"
        Me.LB_Status_Ballast2.RightToLeft = CType(resources.GetObject("LB_Status_Ballast2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Status_Ballast2.Size = CType(resources.GetObject("LB_Status_Ballast2.Size"), System.Drawing.Size)
        Me.LB_Status_Ballast2.TabIndex = CType(resources.GetObject("LB_Status_Ballast2.TabIndex"), Integer)
        Me.LB_Status_Ballast2.Text = resources.GetString("LB_Status_Ballast2.Text")
        Me.LB_Status_Ballast2.TextAlign = CType(resources.GetObject("LB_Status_Ballast2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast2.Visible = CType(resources.GetObject("LB_Status_Ballast2.Visible"), Boolean)
        '
        'LB_Status_Ballast3
        '
        Me.LB_Status_Ballast3.AccessibleDescription = CType(resources.GetObject("LB_Status_Ballast3.AccessibleDescription"), String)
        Me.LB_Status_Ballast3.AccessibleName = CType(resources.GetObject("LB_Status_Ballast3.AccessibleName"), String)
        Me.LB_Status_Ballast3.Anchor = CType(resources.GetObject("LB_Status_Ballast3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Status_Ballast3.AutoSize = CType(resources.GetObject("LB_Status_Ballast3.AutoSize"), Boolean)
        Me.LB_Status_Ballast3.Dock = CType(resources.GetObject("LB_Status_Ballast3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Status_Ballast3.Enabled = CType(resources.GetObject("LB_Status_Ballast3.Enabled"), Boolean)
        Me.LB_Status_Ballast3.Font = CType(resources.GetObject("LB_Status_Ballast3.Font"), System.Drawing.Font)
        Me.LB_Status_Ballast3.Image = CType(resources.GetObject("LB_Status_Ballast3.Image"), System.Drawing.Image)
        Me.LB_Status_Ballast3.ImageAlign = CType(resources.GetObject("LB_Status_Ballast3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast3.ImageIndex = CType(resources.GetObject("LB_Status_Ballast3.ImageIndex"), Integer)
        Me.LB_Status_Ballast3.ImeMode = CType(resources.GetObject("LB_Status_Ballast3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Status_Ballast3.Location = CType(resources.GetObject("LB_Status_Ballast3.Location"), System.Drawing.Point)
        Me.LB_Status_Ballast3.Name = "LB_Status_Ballast3"
        Me.LB_Status_Ballast3.RightToLeft = CType(resources.GetObject("LB_Status_Ballast3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Status_Ballast3.Size = CType(resources.GetObject("LB_Status_Ballast3.Size"), System.Drawing.Size)
        Me.LB_Status_Ballast3.TabIndex = CType(resources.GetObject("LB_Status_Ballast3.TabIndex"), Integer)
        Me.LB_Status_Ballast3.Text = resources.GetString("LB_Status_Ballast3.Text")
        Me.LB_Status_Ballast3.TextAlign = CType(resources.GetObject("LB_Status_Ballast3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Status_Ballast3.Visible = CType(resources.GetObject("LB_Status_Ballast3.Visible"), Boolean)
        '
        'ParamLimitationBrakeCopper
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Ballastschaltung, Me.LB_PageName, Me.LB_MaxBal})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamBallast"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_MaxBalCnt0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Ballastschaltung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
