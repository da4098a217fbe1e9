<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamMotorTemperature
    Inherits C_ParamPage

    Private components As System.ComponentModel.IContainer

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LB_MaxBal As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents LB_MaxMotTemp As System.Windows.Forms.Label
    Friend WithEvents LB_MTM As System.Windows.Forms.Label
    Friend WithEvents TB_MaxTempMot As System.Windows.Forms.TrackBar
    Friend WithEvents LB_MotTemp As System.Windows.Forms.Label
    Friend WithEvents RB_Resolverkabel As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Motorkabel As System.Windows.Forms.RadioButton
    Friend WithEvents PBV_MotTemp As ND30Cfg.ProgressBarVertical
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Motorfuehleranschluss As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorTemperature))
        Me.LB_MaxBal = New System.Windows.Forms.Label
        Me.LB_MotTemp = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LB_MaxMotTemp = New System.Windows.Forms.Label
        Me.LB_MTM = New System.Windows.Forms.Label
        Me.TB_MaxTempMot = New System.Windows.Forms.TrackBar
        Me.GB_Motorfuehleranschluss = New System.Windows.Forms.GroupBox
        Me.RB_Motorkabel = New System.Windows.Forms.RadioButton
        Me.RB_Resolverkabel = New System.Windows.Forms.RadioButton
        Me.PBV_MotTemp = New ND30Cfg.ProgressBarVertical
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_MaxTempMot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Motorfuehleranschluss.SuspendLayout()
        Me.SuspendLayout()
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
        'LB_MotTemp
        '
        Me.LB_MotTemp.AccessibleDescription = CType(resources.GetObject("LB_MotTemp.AccessibleDescription"), String)
        Me.LB_MotTemp.AccessibleName = CType(resources.GetObject("LB_MotTemp.AccessibleName"), String)
        Me.LB_MotTemp.Anchor = CType(resources.GetObject("LB_MotTemp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MotTemp.AutoSize = CType(resources.GetObject("LB_MotTemp.AutoSize"), Boolean)
        Me.LB_MotTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MotTemp.Dock = CType(resources.GetObject("LB_MotTemp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MotTemp.Enabled = CType(resources.GetObject("LB_MotTemp.Enabled"), Boolean)
        Me.LB_MotTemp.Font = CType(resources.GetObject("LB_MotTemp.Font"), System.Drawing.Font)
        Me.LB_MotTemp.Image = CType(resources.GetObject("LB_MotTemp.Image"), System.Drawing.Image)
        Me.LB_MotTemp.ImageAlign = CType(resources.GetObject("LB_MotTemp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MotTemp.ImageIndex = CType(resources.GetObject("LB_MotTemp.ImageIndex"), Integer)
        Me.LB_MotTemp.ImeMode = CType(resources.GetObject("LB_MotTemp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MotTemp.Location = CType(resources.GetObject("LB_MotTemp.Location"), System.Drawing.Point)
        Me.LB_MotTemp.Name = "LB_MotTemp"
        Me.LB_MotTemp.RightToLeft = CType(resources.GetObject("LB_MotTemp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MotTemp.Size = CType(resources.GetObject("LB_MotTemp.Size"), System.Drawing.Size)
        Me.LB_MotTemp.TabIndex = CType(resources.GetObject("LB_MotTemp.TabIndex"), Integer)
        Me.LB_MotTemp.Text = resources.GetString("LB_MotTemp.Text")
        Me.LB_MotTemp.TextAlign = CType(resources.GetObject("LB_MotTemp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MotTemp.Visible = CType(resources.GetObject("LB_MotTemp.Visible"), Boolean)
        '
        'Label32
        '
        Me.Label32.AccessibleDescription = CType(resources.GetObject("Label32.AccessibleDescription"), String)
        Me.Label32.AccessibleName = CType(resources.GetObject("Label32.AccessibleName"), String)
        Me.Label32.Anchor = CType(resources.GetObject("Label32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = CType(resources.GetObject("Label32.AutoSize"), Boolean)
        Me.Label32.Dock = CType(resources.GetObject("Label32.Dock"), System.Windows.Forms.DockStyle)
        Me.Label32.Enabled = CType(resources.GetObject("Label32.Enabled"), Boolean)
        Me.Label32.Font = CType(resources.GetObject("Label32.Font"), System.Drawing.Font)
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.ImageAlign = CType(resources.GetObject("Label32.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label32.ImageIndex = CType(resources.GetObject("Label32.ImageIndex"), Integer)
        Me.Label32.ImeMode = CType(resources.GetObject("Label32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label32.Location = CType(resources.GetObject("Label32.Location"), System.Drawing.Point)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = CType(resources.GetObject("Label32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label32.Size = CType(resources.GetObject("Label32.Size"), System.Drawing.Size)
        Me.Label32.TabIndex = CType(resources.GetObject("Label32.TabIndex"), Integer)
        Me.Label32.Text = resources.GetString("Label32.Text")
        Me.Label32.TextAlign = CType(resources.GetObject("Label32.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label32.Visible = CType(resources.GetObject("Label32.Visible"), Boolean)
        '
        'LB_MaxMotTemp
        '
        Me.LB_MaxMotTemp.AccessibleDescription = CType(resources.GetObject("LB_MaxMotTemp.AccessibleDescription"), String)
        Me.LB_MaxMotTemp.AccessibleName = CType(resources.GetObject("LB_MaxMotTemp.AccessibleName"), String)
        Me.LB_MaxMotTemp.Anchor = CType(resources.GetObject("LB_MaxMotTemp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxMotTemp.AutoSize = CType(resources.GetObject("LB_MaxMotTemp.AutoSize"), Boolean)
        Me.LB_MaxMotTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MaxMotTemp.Dock = CType(resources.GetObject("LB_MaxMotTemp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxMotTemp.Enabled = CType(resources.GetObject("LB_MaxMotTemp.Enabled"), Boolean)
        Me.LB_MaxMotTemp.Font = CType(resources.GetObject("LB_MaxMotTemp.Font"), System.Drawing.Font)
        Me.LB_MaxMotTemp.Image = CType(resources.GetObject("LB_MaxMotTemp.Image"), System.Drawing.Image)
        Me.LB_MaxMotTemp.ImageAlign = CType(resources.GetObject("LB_MaxMotTemp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxMotTemp.ImageIndex = CType(resources.GetObject("LB_MaxMotTemp.ImageIndex"), Integer)
        Me.LB_MaxMotTemp.ImeMode = CType(resources.GetObject("LB_MaxMotTemp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxMotTemp.Location = CType(resources.GetObject("LB_MaxMotTemp.Location"), System.Drawing.Point)
        Me.LB_MaxMotTemp.Name = "LB_MaxMotTemp"
        Me.LB_MaxMotTemp.RightToLeft = CType(resources.GetObject("LB_MaxMotTemp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxMotTemp.Size = CType(resources.GetObject("LB_MaxMotTemp.Size"), System.Drawing.Size)
        Me.LB_MaxMotTemp.TabIndex = CType(resources.GetObject("LB_MaxMotTemp.TabIndex"), Integer)
        Me.LB_MaxMotTemp.Text = resources.GetString("LB_MaxMotTemp.Text")
        Me.LB_MaxMotTemp.TextAlign = CType(resources.GetObject("LB_MaxMotTemp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxMotTemp.Visible = CType(resources.GetObject("LB_MaxMotTemp.Visible"), Boolean)
        '
        'LB_MTM
        '
        Me.LB_MTM.AccessibleDescription = CType(resources.GetObject("LB_MTM.AccessibleDescription"), String)
        Me.LB_MTM.AccessibleName = CType(resources.GetObject("LB_MTM.AccessibleName"), String)
        Me.LB_MTM.Anchor = CType(resources.GetObject("LB_MTM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MTM.AutoSize = CType(resources.GetObject("LB_MTM.AutoSize"), Boolean)
        Me.LB_MTM.Dock = CType(resources.GetObject("LB_MTM.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MTM.Enabled = CType(resources.GetObject("LB_MTM.Enabled"), Boolean)
        Me.LB_MTM.Font = CType(resources.GetObject("LB_MTM.Font"), System.Drawing.Font)
        Me.LB_MTM.Image = CType(resources.GetObject("LB_MTM.Image"), System.Drawing.Image)
        Me.LB_MTM.ImageAlign = CType(resources.GetObject("LB_MTM.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MTM.ImageIndex = CType(resources.GetObject("LB_MTM.ImageIndex"), Integer)
        Me.LB_MTM.ImeMode = CType(resources.GetObject("LB_MTM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MTM.Location = CType(resources.GetObject("LB_MTM.Location"), System.Drawing.Point)
        Me.LB_MTM.Name = "LB_MTM"
        Me.LB_MTM.RightToLeft = CType(resources.GetObject("LB_MTM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MTM.Size = CType(resources.GetObject("LB_MTM.Size"), System.Drawing.Size)
        Me.LB_MTM.TabIndex = CType(resources.GetObject("LB_MTM.TabIndex"), Integer)
        Me.LB_MTM.Text = resources.GetString("LB_MTM.Text")
        Me.LB_MTM.TextAlign = CType(resources.GetObject("LB_MTM.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MTM.Visible = CType(resources.GetObject("LB_MTM.Visible"), Boolean)
        '
        'TB_MaxTempMot
        '
        Me.TB_MaxTempMot.AccessibleDescription = CType(resources.GetObject("TB_MaxTempMot.AccessibleDescription"), String)
        Me.TB_MaxTempMot.AccessibleName = CType(resources.GetObject("TB_MaxTempMot.AccessibleName"), String)
        Me.TB_MaxTempMot.Anchor = CType(resources.GetObject("TB_MaxTempMot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_MaxTempMot.BackgroundImage = CType(resources.GetObject("TB_MaxTempMot.BackgroundImage"), System.Drawing.Image)
        Me.TB_MaxTempMot.Dock = CType(resources.GetObject("TB_MaxTempMot.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_MaxTempMot.Enabled = CType(resources.GetObject("TB_MaxTempMot.Enabled"), Boolean)
        Me.TB_MaxTempMot.Font = CType(resources.GetObject("TB_MaxTempMot.Font"), System.Drawing.Font)
        Me.TB_MaxTempMot.ImeMode = CType(resources.GetObject("TB_MaxTempMot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_MaxTempMot.Location = CType(resources.GetObject("TB_MaxTempMot.Location"), System.Drawing.Point)
        Me.TB_MaxTempMot.Maximum = 255
        Me.TB_MaxTempMot.Name = "TB_MaxTempMot"
        Me.TB_MaxTempMot.Orientation = CType(resources.GetObject("TB_MaxTempMot.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_MaxTempMot.RightToLeft = CType(resources.GetObject("TB_MaxTempMot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_MaxTempMot.Size = CType(resources.GetObject("TB_MaxTempMot.Size"), System.Drawing.Size)
        Me.TB_MaxTempMot.TabIndex = CType(resources.GetObject("TB_MaxTempMot.TabIndex"), Integer)
        Me.TB_MaxTempMot.Text = resources.GetString("TB_MaxTempMot.Text")
        Me.TB_MaxTempMot.TickFrequency = 8
        Me.TB_MaxTempMot.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_MaxTempMot.Visible = CType(resources.GetObject("TB_MaxTempMot.Visible"), Boolean)
        '
        'GB_Motorfuehleranschluss
        '
        Me.GB_Motorfuehleranschluss.AccessibleDescription = CType(resources.GetObject("GB_Motorfuehleranschluss.AccessibleDescription"), String)
        Me.GB_Motorfuehleranschluss.AccessibleName = CType(resources.GetObject("GB_Motorfuehleranschluss.AccessibleName"), String)
        Me.GB_Motorfuehleranschluss.Anchor = CType(resources.GetObject("GB_Motorfuehleranschluss.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Motorfuehleranschluss.BackgroundImage = CType(resources.GetObject("GB_Motorfuehleranschluss.BackgroundImage"), System.Drawing.Image)
        Me.GB_Motorfuehleranschluss.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Motorkabel, Me.RB_Resolverkabel})
        Me.GB_Motorfuehleranschluss.Dock = CType(resources.GetObject("GB_Motorfuehleranschluss.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Motorfuehleranschluss.Enabled = CType(resources.GetObject("GB_Motorfuehleranschluss.Enabled"), Boolean)
        Me.GB_Motorfuehleranschluss.Font = CType(resources.GetObject("GB_Motorfuehleranschluss.Font"), System.Drawing.Font)
        Me.GB_Motorfuehleranschluss.ImeMode = CType(resources.GetObject("GB_Motorfuehleranschluss.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Motorfuehleranschluss.Location = CType(resources.GetObject("GB_Motorfuehleranschluss.Location"), System.Drawing.Point)
        Me.GB_Motorfuehleranschluss.Name = "GB_Motorfuehleranschluss"
        Me.GB_Motorfuehleranschluss.RightToLeft = CType(resources.GetObject("GB_Motorfuehleranschluss.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Motorfuehleranschluss.Size = CType(resources.GetObject("GB_Motorfuehleranschluss.Size"), System.Drawing.Size)
        Me.GB_Motorfuehleranschluss.TabIndex = CType(resources.GetObject("GB_Motorfuehleranschluss.TabIndex"), Integer)
        Me.GB_Motorfuehleranschluss.TabStop = False
        Me.GB_Motorfuehleranschluss.Text = resources.GetString("GB_Motorfuehleranschluss.Text")
        Me.GB_Motorfuehleranschluss.Visible = CType(resources.GetObject("GB_Motorfuehleranschluss.Visible"), Boolean)
        '
        'RB_Motorkabel
        '
        Me.RB_Motorkabel.AccessibleDescription = CType(resources.GetObject("RB_Motorkabel.AccessibleDescription"), String)
        Me.RB_Motorkabel.AccessibleName = CType(resources.GetObject("RB_Motorkabel.AccessibleName"), String)
        Me.RB_Motorkabel.Anchor = CType(resources.GetObject("RB_Motorkabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Motorkabel.Appearance = CType(resources.GetObject("RB_Motorkabel.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Motorkabel.BackgroundImage = CType(resources.GetObject("RB_Motorkabel.BackgroundImage"), System.Drawing.Image)
        Me.RB_Motorkabel.CheckAlign = CType(resources.GetObject("RB_Motorkabel.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Motorkabel.Dock = CType(resources.GetObject("RB_Motorkabel.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Motorkabel.Enabled = CType(resources.GetObject("RB_Motorkabel.Enabled"), Boolean)
        Me.RB_Motorkabel.FlatStyle = CType(resources.GetObject("RB_Motorkabel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Motorkabel.Font = CType(resources.GetObject("RB_Motorkabel.Font"), System.Drawing.Font)
        Me.RB_Motorkabel.Image = CType(resources.GetObject("RB_Motorkabel.Image"), System.Drawing.Image)
        Me.RB_Motorkabel.ImageAlign = CType(resources.GetObject("RB_Motorkabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Motorkabel.ImageIndex = CType(resources.GetObject("RB_Motorkabel.ImageIndex"), Integer)
        Me.RB_Motorkabel.ImeMode = CType(resources.GetObject("RB_Motorkabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Motorkabel.Location = CType(resources.GetObject("RB_Motorkabel.Location"), System.Drawing.Point)
        Me.RB_Motorkabel.Name = "RB_Motorkabel"
        Me.RB_Motorkabel.RightToLeft = CType(resources.GetObject("RB_Motorkabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Motorkabel.Size = CType(resources.GetObject("RB_Motorkabel.Size"), System.Drawing.Size)
        Me.RB_Motorkabel.TabIndex = CType(resources.GetObject("RB_Motorkabel.TabIndex"), Integer)
        Me.RB_Motorkabel.Text = resources.GetString("RB_Motorkabel.Text")
        Me.RB_Motorkabel.TextAlign = CType(resources.GetObject("RB_Motorkabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Motorkabel.Visible = CType(resources.GetObject("RB_Motorkabel.Visible"), Boolean)
        '
        'RB_Resolverkabel
        '
        Me.RB_Resolverkabel.AccessibleDescription = CType(resources.GetObject("RB_Resolverkabel.AccessibleDescription"), String)
        Me.RB_Resolverkabel.AccessibleName = CType(resources.GetObject("RB_Resolverkabel.AccessibleName"), String)
        Me.RB_Resolverkabel.Anchor = CType(resources.GetObject("RB_Resolverkabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Resolverkabel.Appearance = CType(resources.GetObject("RB_Resolverkabel.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Resolverkabel.BackgroundImage = CType(resources.GetObject("RB_Resolverkabel.BackgroundImage"), System.Drawing.Image)
        Me.RB_Resolverkabel.CheckAlign = CType(resources.GetObject("RB_Resolverkabel.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolverkabel.Dock = CType(resources.GetObject("RB_Resolverkabel.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Resolverkabel.Enabled = CType(resources.GetObject("RB_Resolverkabel.Enabled"), Boolean)
        Me.RB_Resolverkabel.FlatStyle = CType(resources.GetObject("RB_Resolverkabel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Resolverkabel.Font = CType(resources.GetObject("RB_Resolverkabel.Font"), System.Drawing.Font)
        Me.RB_Resolverkabel.Image = CType(resources.GetObject("RB_Resolverkabel.Image"), System.Drawing.Image)
        Me.RB_Resolverkabel.ImageAlign = CType(resources.GetObject("RB_Resolverkabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolverkabel.ImageIndex = CType(resources.GetObject("RB_Resolverkabel.ImageIndex"), Integer)
        Me.RB_Resolverkabel.ImeMode = CType(resources.GetObject("RB_Resolverkabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Resolverkabel.Location = CType(resources.GetObject("RB_Resolverkabel.Location"), System.Drawing.Point)
        Me.RB_Resolverkabel.Name = "RB_Resolverkabel"
        Me.RB_Resolverkabel.RightToLeft = CType(resources.GetObject("RB_Resolverkabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Resolverkabel.Size = CType(resources.GetObject("RB_Resolverkabel.Size"), System.Drawing.Size)
        Me.RB_Resolverkabel.TabIndex = CType(resources.GetObject("RB_Resolverkabel.TabIndex"), Integer)
        Me.RB_Resolverkabel.Text = resources.GetString("RB_Resolverkabel.Text")
        Me.RB_Resolverkabel.TextAlign = CType(resources.GetObject("RB_Resolverkabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolverkabel.Visible = CType(resources.GetObject("RB_Resolverkabel.Visible"), Boolean)
        '
        'PBV_MotTemp
        '
        Me.PBV_MotTemp.AccessibleDescription = CType(resources.GetObject("PBV_MotTemp.AccessibleDescription"), String)
        Me.PBV_MotTemp.AccessibleName = CType(resources.GetObject("PBV_MotTemp.AccessibleName"), String)
        Me.PBV_MotTemp.Anchor = CType(resources.GetObject("PBV_MotTemp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PBV_MotTemp.AutoScroll = CType(resources.GetObject("PBV_MotTemp.AutoScroll"), Boolean)
        Me.PBV_MotTemp.AutoScrollMargin = CType(resources.GetObject("PBV_MotTemp.AutoScrollMargin"), System.Drawing.Size)
        Me.PBV_MotTemp.AutoScrollMinSize = CType(resources.GetObject("PBV_MotTemp.AutoScrollMinSize"), System.Drawing.Size)
        Me.PBV_MotTemp.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PBV_MotTemp.BackgroundImage = CType(resources.GetObject("PBV_MotTemp.BackgroundImage"), System.Drawing.Image)
        Me.PBV_MotTemp.Dock = CType(resources.GetObject("PBV_MotTemp.Dock"), System.Windows.Forms.DockStyle)
        Me.PBV_MotTemp.Enabled = CType(resources.GetObject("PBV_MotTemp.Enabled"), Boolean)
        Me.PBV_MotTemp.Font = CType(resources.GetObject("PBV_MotTemp.Font"), System.Drawing.Font)
        Me.PBV_MotTemp.ImeMode = CType(resources.GetObject("PBV_MotTemp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PBV_MotTemp.Location = CType(resources.GetObject("PBV_MotTemp.Location"), System.Drawing.Point)
        Me.PBV_MotTemp.Name = "PBV_MotTemp"
        Me.PBV_MotTemp.RightToLeft = CType(resources.GetObject("PBV_MotTemp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PBV_MotTemp.Size = CType(resources.GetObject("PBV_MotTemp.Size"), System.Drawing.Size)
        Me.PBV_MotTemp.TabIndex = CType(resources.GetObject("PBV_MotTemp.TabIndex"), Integer)
        Me.PBV_MotTemp.Visible = CType(resources.GetObject("PBV_MotTemp.Visible"), Boolean)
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
        'ParamMotorTemperature
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.PBV_MotTemp, Me.GB_Motorfuehleranschluss, Me.LB_MotTemp, Me.Label32, Me.LB_MaxMotTemp, Me.LB_MTM, Me.TB_MaxTempMot, Me.LB_MaxBal})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamMotorTemperaturFühler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_MaxTempMot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Motorfuehleranschluss.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
