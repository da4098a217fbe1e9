Partial Class ParamMonitorTroubleShooting
    Inherits ND30Cfg.C_ParamPage

    'UserControl1 überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_RunMotor As System.Windows.Forms.GroupBox
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_WaitDisable As System.Windows.Forms.Label
    Friend WithEvents LB_NBContStop As System.Windows.Forms.Label
    Friend WithEvents LB_CANContStop As System.Windows.Forms.Label
    Friend WithEvents LB_SPSContStop As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LB_HwStop As System.Windows.Forms.Label
    Friend WithEvents LB_Blockiert As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LB_UZK As System.Windows.Forms.Label
    Friend WithEvents LB_ErrState As System.Windows.Forms.Label
    Friend WithEvents LB_DesVal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB_LimitSw As System.Windows.Forms.Label
    Friend WithEvents LB_NBContDisable As System.Windows.Forms.Label
    Friend WithEvents LB_CANContDisable As System.Windows.Forms.Label
    Friend WithEvents LB_SPSContDisable As System.Windows.Forms.Label
    Friend WithEvents LB_HwDisabled As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LB_Volt As System.Windows.Forms.Label
    Friend WithEvents LB_rpm As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMonitorTroubleShooting))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_RunMotor = New System.Windows.Forms.GroupBox
        Me.LB_WaitDisable = New System.Windows.Forms.Label
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_Blockiert = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LB_UZK = New System.Windows.Forms.Label
        Me.LB_ErrState = New System.Windows.Forms.Label
        Me.LB_Volt = New System.Windows.Forms.Label
        Me.LB_DesVal = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LB_rpm = New System.Windows.Forms.Label
        Me.LB_LimitSw = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LB_NBContStop = New System.Windows.Forms.Label
        Me.LB_CANContStop = New System.Windows.Forms.Label
        Me.LB_SPSContStop = New System.Windows.Forms.Label
        Me.LB_HwStop = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LB_HwDisabled = New System.Windows.Forms.Label
        Me.LB_SPSContDisable = New System.Windows.Forms.Label
        Me.LB_NBContDisable = New System.Windows.Forms.Label
        Me.LB_CANContDisable = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GB_RunMotor.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        'GB_RunMotor
        '
        Me.GB_RunMotor.AccessibleDescription = CType(resources.GetObject("GB_RunMotor.AccessibleDescription"), String)
        Me.GB_RunMotor.AccessibleName = CType(resources.GetObject("GB_RunMotor.AccessibleName"), String)
        Me.GB_RunMotor.Anchor = CType(resources.GetObject("GB_RunMotor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_RunMotor.BackgroundImage = CType(resources.GetObject("GB_RunMotor.BackgroundImage"), System.Drawing.Image)
        Me.GB_RunMotor.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_WaitDisable, Me.LB_Blockiert, Me.Label2, Me.LB_UZK, Me.LB_ErrState, Me.LB_Volt, Me.LB_DesVal, Me.Label4, Me.LB_rpm, Me.LB_LimitSw})
        Me.GB_RunMotor.Dock = CType(resources.GetObject("GB_RunMotor.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_RunMotor.Enabled = CType(resources.GetObject("GB_RunMotor.Enabled"), Boolean)
        Me.GB_RunMotor.Font = CType(resources.GetObject("GB_RunMotor.Font"), System.Drawing.Font)
        Me.GB_RunMotor.ImeMode = CType(resources.GetObject("GB_RunMotor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_RunMotor.Location = CType(resources.GetObject("GB_RunMotor.Location"), System.Drawing.Point)
        Me.GB_RunMotor.Name = "GB_RunMotor"
        Me.GB_RunMotor.RightToLeft = CType(resources.GetObject("GB_RunMotor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_RunMotor.Size = CType(resources.GetObject("GB_RunMotor.Size"), System.Drawing.Size)
        Me.GB_RunMotor.TabIndex = CType(resources.GetObject("GB_RunMotor.TabIndex"), Integer)
        Me.GB_RunMotor.TabStop = False
        Me.GB_RunMotor.Text = resources.GetString("GB_RunMotor.Text")
        Me.GB_RunMotor.Visible = CType(resources.GetObject("GB_RunMotor.Visible"), Boolean)
        '
        'LB_WaitDisable
        '
        Me.LB_WaitDisable.AccessibleDescription = CType(resources.GetObject("LB_WaitDisable.AccessibleDescription"), String)
        Me.LB_WaitDisable.AccessibleName = CType(resources.GetObject("LB_WaitDisable.AccessibleName"), String)
        Me.LB_WaitDisable.Anchor = CType(resources.GetObject("LB_WaitDisable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_WaitDisable.AutoSize = CType(resources.GetObject("LB_WaitDisable.AutoSize"), Boolean)
        Me.LB_WaitDisable.Dock = CType(resources.GetObject("LB_WaitDisable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_WaitDisable.Enabled = CType(resources.GetObject("LB_WaitDisable.Enabled"), Boolean)
        Me.LB_WaitDisable.Font = CType(resources.GetObject("LB_WaitDisable.Font"), System.Drawing.Font)
        Me.LB_WaitDisable.Image = CType(resources.GetObject("LB_WaitDisable.Image"), System.Drawing.Bitmap)
        Me.LB_WaitDisable.ImageAlign = CType(resources.GetObject("LB_WaitDisable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_WaitDisable.ImageIndex = CType(resources.GetObject("LB_WaitDisable.ImageIndex"), Integer)
        Me.LB_WaitDisable.ImageList = Me.ImageList
        Me.LB_WaitDisable.ImeMode = CType(resources.GetObject("LB_WaitDisable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_WaitDisable.Location = CType(resources.GetObject("LB_WaitDisable.Location"), System.Drawing.Point)
        Me.LB_WaitDisable.Name = "LB_WaitDisable"
        Me.LB_WaitDisable.RightToLeft = CType(resources.GetObject("LB_WaitDisable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_WaitDisable.Size = CType(resources.GetObject("LB_WaitDisable.Size"), System.Drawing.Size)
        Me.LB_WaitDisable.TabIndex = CType(resources.GetObject("LB_WaitDisable.TabIndex"), Integer)
        Me.LB_WaitDisable.Text = resources.GetString("LB_WaitDisable.Text")
        Me.LB_WaitDisable.TextAlign = CType(resources.GetObject("LB_WaitDisable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_WaitDisable.Visible = CType(resources.GetObject("LB_WaitDisable.Visible"), Boolean)
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_Blockiert
        '
        Me.LB_Blockiert.AccessibleDescription = CType(resources.GetObject("LB_Blockiert.AccessibleDescription"), String)
        Me.LB_Blockiert.AccessibleName = CType(resources.GetObject("LB_Blockiert.AccessibleName"), String)
        Me.LB_Blockiert.Anchor = CType(resources.GetObject("LB_Blockiert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Blockiert.AutoSize = CType(resources.GetObject("LB_Blockiert.AutoSize"), Boolean)
        Me.LB_Blockiert.Dock = CType(resources.GetObject("LB_Blockiert.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Blockiert.Enabled = CType(resources.GetObject("LB_Blockiert.Enabled"), Boolean)
        Me.LB_Blockiert.Font = CType(resources.GetObject("LB_Blockiert.Font"), System.Drawing.Font)
        Me.LB_Blockiert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LB_Blockiert.Image = CType(resources.GetObject("LB_Blockiert.Image"), System.Drawing.Bitmap)
        Me.LB_Blockiert.ImageAlign = CType(resources.GetObject("LB_Blockiert.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Blockiert.ImageIndex = CType(resources.GetObject("LB_Blockiert.ImageIndex"), Integer)
        Me.LB_Blockiert.ImageList = Me.ImageList
        Me.LB_Blockiert.ImeMode = CType(resources.GetObject("LB_Blockiert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Blockiert.Location = CType(resources.GetObject("LB_Blockiert.Location"), System.Drawing.Point)
        Me.LB_Blockiert.Name = "LB_Blockiert"
        Me.LB_Blockiert.RightToLeft = CType(resources.GetObject("LB_Blockiert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Blockiert.Size = CType(resources.GetObject("LB_Blockiert.Size"), System.Drawing.Size)
        Me.LB_Blockiert.TabIndex = CType(resources.GetObject("LB_Blockiert.TabIndex"), Integer)
        Me.LB_Blockiert.Text = resources.GetString("LB_Blockiert.Text")
        Me.LB_Blockiert.TextAlign = CType(resources.GetObject("LB_Blockiert.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Blockiert.Visible = CType(resources.GetObject("LB_Blockiert.Visible"), Boolean)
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
        'LB_UZK
        '
        Me.LB_UZK.AccessibleDescription = CType(resources.GetObject("LB_UZK.AccessibleDescription"), String)
        Me.LB_UZK.AccessibleName = CType(resources.GetObject("LB_UZK.AccessibleName"), String)
        Me.LB_UZK.Anchor = CType(resources.GetObject("LB_UZK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_UZK.AutoSize = CType(resources.GetObject("LB_UZK.AutoSize"), Boolean)
        Me.LB_UZK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_UZK.Dock = CType(resources.GetObject("LB_UZK.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_UZK.Enabled = CType(resources.GetObject("LB_UZK.Enabled"), Boolean)
        Me.LB_UZK.Font = CType(resources.GetObject("LB_UZK.Font"), System.Drawing.Font)
        Me.LB_UZK.Image = CType(resources.GetObject("LB_UZK.Image"), System.Drawing.Image)
        Me.LB_UZK.ImageAlign = CType(resources.GetObject("LB_UZK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_UZK.ImageIndex = CType(resources.GetObject("LB_UZK.ImageIndex"), Integer)
        Me.LB_UZK.ImeMode = CType(resources.GetObject("LB_UZK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_UZK.Location = CType(resources.GetObject("LB_UZK.Location"), System.Drawing.Point)
        Me.LB_UZK.Name = "LB_UZK"
        Me.LB_UZK.RightToLeft = CType(resources.GetObject("LB_UZK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_UZK.Size = CType(resources.GetObject("LB_UZK.Size"), System.Drawing.Size)
        Me.LB_UZK.TabIndex = CType(resources.GetObject("LB_UZK.TabIndex"), Integer)
        Me.LB_UZK.Text = resources.GetString("LB_UZK.Text")
        Me.LB_UZK.TextAlign = CType(resources.GetObject("LB_UZK.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_UZK.Visible = CType(resources.GetObject("LB_UZK.Visible"), Boolean)
        '
        'LB_ErrState
        '
        Me.LB_ErrState.AccessibleDescription = CType(resources.GetObject("LB_ErrState.AccessibleDescription"), String)
        Me.LB_ErrState.AccessibleName = CType(resources.GetObject("LB_ErrState.AccessibleName"), String)
        Me.LB_ErrState.Anchor = CType(resources.GetObject("LB_ErrState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ErrState.AutoSize = CType(resources.GetObject("LB_ErrState.AutoSize"), Boolean)
        Me.LB_ErrState.Dock = CType(resources.GetObject("LB_ErrState.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ErrState.Enabled = CType(resources.GetObject("LB_ErrState.Enabled"), Boolean)
        Me.LB_ErrState.Font = CType(resources.GetObject("LB_ErrState.Font"), System.Drawing.Font)
        Me.LB_ErrState.Image = CType(resources.GetObject("LB_ErrState.Image"), System.Drawing.Bitmap)
        Me.LB_ErrState.ImageAlign = CType(resources.GetObject("LB_ErrState.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ErrState.ImageIndex = CType(resources.GetObject("LB_ErrState.ImageIndex"), Integer)
        Me.LB_ErrState.ImageList = Me.ImageList
        Me.LB_ErrState.ImeMode = CType(resources.GetObject("LB_ErrState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ErrState.Location = CType(resources.GetObject("LB_ErrState.Location"), System.Drawing.Point)
        Me.LB_ErrState.Name = "LB_ErrState"
        Me.LB_ErrState.RightToLeft = CType(resources.GetObject("LB_ErrState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ErrState.Size = CType(resources.GetObject("LB_ErrState.Size"), System.Drawing.Size)
        Me.LB_ErrState.TabIndex = CType(resources.GetObject("LB_ErrState.TabIndex"), Integer)
        Me.LB_ErrState.Text = resources.GetString("LB_ErrState.Text")
        Me.LB_ErrState.TextAlign = CType(resources.GetObject("LB_ErrState.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_ErrState.Visible = CType(resources.GetObject("LB_ErrState.Visible"), Boolean)
        '
        'LB_Volt
        '
        Me.LB_Volt.AccessibleDescription = CType(resources.GetObject("LB_Volt.AccessibleDescription"), String)
        Me.LB_Volt.AccessibleName = CType(resources.GetObject("LB_Volt.AccessibleName"), String)
        Me.LB_Volt.Anchor = CType(resources.GetObject("LB_Volt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Volt.AutoSize = CType(resources.GetObject("LB_Volt.AutoSize"), Boolean)
        Me.LB_Volt.Dock = CType(resources.GetObject("LB_Volt.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Volt.Enabled = CType(resources.GetObject("LB_Volt.Enabled"), Boolean)
        Me.LB_Volt.Font = CType(resources.GetObject("LB_Volt.Font"), System.Drawing.Font)
        Me.LB_Volt.Image = CType(resources.GetObject("LB_Volt.Image"), System.Drawing.Bitmap)
        Me.LB_Volt.ImageAlign = CType(resources.GetObject("LB_Volt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Volt.ImageIndex = CType(resources.GetObject("LB_Volt.ImageIndex"), Integer)
        Me.LB_Volt.ImageList = Me.ImageList
        Me.LB_Volt.ImeMode = CType(resources.GetObject("LB_Volt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Volt.Location = CType(resources.GetObject("LB_Volt.Location"), System.Drawing.Point)
        Me.LB_Volt.Name = "LB_Volt"
        Me.LB_Volt.RightToLeft = CType(resources.GetObject("LB_Volt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Volt.Size = CType(resources.GetObject("LB_Volt.Size"), System.Drawing.Size)
        Me.LB_Volt.TabIndex = CType(resources.GetObject("LB_Volt.TabIndex"), Integer)
        Me.LB_Volt.Text = resources.GetString("LB_Volt.Text")
        Me.LB_Volt.TextAlign = CType(resources.GetObject("LB_Volt.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Volt.Visible = CType(resources.GetObject("LB_Volt.Visible"), Boolean)
        '
        'LB_DesVal
        '
        Me.LB_DesVal.AccessibleDescription = CType(resources.GetObject("LB_DesVal.AccessibleDescription"), String)
        Me.LB_DesVal.AccessibleName = CType(resources.GetObject("LB_DesVal.AccessibleName"), String)
        Me.LB_DesVal.Anchor = CType(resources.GetObject("LB_DesVal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DesVal.AutoSize = CType(resources.GetObject("LB_DesVal.AutoSize"), Boolean)
        Me.LB_DesVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_DesVal.Dock = CType(resources.GetObject("LB_DesVal.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DesVal.Enabled = CType(resources.GetObject("LB_DesVal.Enabled"), Boolean)
        Me.LB_DesVal.Font = CType(resources.GetObject("LB_DesVal.Font"), System.Drawing.Font)
        Me.LB_DesVal.Image = CType(resources.GetObject("LB_DesVal.Image"), System.Drawing.Image)
        Me.LB_DesVal.ImageAlign = CType(resources.GetObject("LB_DesVal.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DesVal.ImageIndex = CType(resources.GetObject("LB_DesVal.ImageIndex"), Integer)
        Me.LB_DesVal.ImeMode = CType(resources.GetObject("LB_DesVal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DesVal.Location = CType(resources.GetObject("LB_DesVal.Location"), System.Drawing.Point)
        Me.LB_DesVal.Name = "LB_DesVal"
        Me.LB_DesVal.RightToLeft = CType(resources.GetObject("LB_DesVal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DesVal.Size = CType(resources.GetObject("LB_DesVal.Size"), System.Drawing.Size)
        Me.LB_DesVal.TabIndex = CType(resources.GetObject("LB_DesVal.TabIndex"), Integer)
        Me.LB_DesVal.Text = resources.GetString("LB_DesVal.Text")
        Me.LB_DesVal.TextAlign = CType(resources.GetObject("LB_DesVal.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DesVal.Visible = CType(resources.GetObject("LB_DesVal.Visible"), Boolean)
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
        'LB_rpm
        '
        Me.LB_rpm.AccessibleDescription = CType(resources.GetObject("LB_rpm.AccessibleDescription"), String)
        Me.LB_rpm.AccessibleName = CType(resources.GetObject("LB_rpm.AccessibleName"), String)
        Me.LB_rpm.Anchor = CType(resources.GetObject("LB_rpm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_rpm.AutoSize = CType(resources.GetObject("LB_rpm.AutoSize"), Boolean)
        Me.LB_rpm.Dock = CType(resources.GetObject("LB_rpm.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_rpm.Enabled = CType(resources.GetObject("LB_rpm.Enabled"), Boolean)
        Me.LB_rpm.Font = CType(resources.GetObject("LB_rpm.Font"), System.Drawing.Font)
        Me.LB_rpm.Image = CType(resources.GetObject("LB_rpm.Image"), System.Drawing.Bitmap)
        Me.LB_rpm.ImageAlign = CType(resources.GetObject("LB_rpm.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_rpm.ImageIndex = CType(resources.GetObject("LB_rpm.ImageIndex"), Integer)
        Me.LB_rpm.ImageList = Me.ImageList
        Me.LB_rpm.ImeMode = CType(resources.GetObject("LB_rpm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_rpm.Location = CType(resources.GetObject("LB_rpm.Location"), System.Drawing.Point)
        Me.LB_rpm.Name = "LB_rpm"
        Me.LB_rpm.RightToLeft = CType(resources.GetObject("LB_rpm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_rpm.Size = CType(resources.GetObject("LB_rpm.Size"), System.Drawing.Size)
        Me.LB_rpm.TabIndex = CType(resources.GetObject("LB_rpm.TabIndex"), Integer)
        Me.LB_rpm.Text = resources.GetString("LB_rpm.Text")
        Me.LB_rpm.TextAlign = CType(resources.GetObject("LB_rpm.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_rpm.Visible = CType(resources.GetObject("LB_rpm.Visible"), Boolean)
        '
        'LB_LimitSw
        '
        Me.LB_LimitSw.AccessibleDescription = CType(resources.GetObject("LB_LimitSw.AccessibleDescription"), String)
        Me.LB_LimitSw.AccessibleName = CType(resources.GetObject("LB_LimitSw.AccessibleName"), String)
        Me.LB_LimitSw.Anchor = CType(resources.GetObject("LB_LimitSw.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LimitSw.AutoSize = CType(resources.GetObject("LB_LimitSw.AutoSize"), Boolean)
        Me.LB_LimitSw.Dock = CType(resources.GetObject("LB_LimitSw.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LimitSw.Enabled = CType(resources.GetObject("LB_LimitSw.Enabled"), Boolean)
        Me.LB_LimitSw.Font = CType(resources.GetObject("LB_LimitSw.Font"), System.Drawing.Font)
        Me.LB_LimitSw.Image = CType(resources.GetObject("LB_LimitSw.Image"), System.Drawing.Bitmap)
        Me.LB_LimitSw.ImageAlign = CType(resources.GetObject("LB_LimitSw.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LimitSw.ImageIndex = CType(resources.GetObject("LB_LimitSw.ImageIndex"), Integer)
        Me.LB_LimitSw.ImageList = Me.ImageList
        Me.LB_LimitSw.ImeMode = CType(resources.GetObject("LB_LimitSw.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LimitSw.Location = CType(resources.GetObject("LB_LimitSw.Location"), System.Drawing.Point)
        Me.LB_LimitSw.Name = "LB_LimitSw"
        Me.LB_LimitSw.RightToLeft = CType(resources.GetObject("LB_LimitSw.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LimitSw.Size = CType(resources.GetObject("LB_LimitSw.Size"), System.Drawing.Size)
        Me.LB_LimitSw.TabIndex = CType(resources.GetObject("LB_LimitSw.TabIndex"), Integer)
        Me.LB_LimitSw.Text = resources.GetString("LB_LimitSw.Text")
        Me.LB_LimitSw.TextAlign = CType(resources.GetObject("LB_LimitSw.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LimitSw.Visible = CType(resources.GetObject("LB_LimitSw.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_NBContStop, Me.LB_CANContStop, Me.LB_SPSContStop, Me.LB_HwStop, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.LB_HwDisabled, Me.LB_SPSContDisable, Me.LB_NBContDisable, Me.LB_CANContDisable, Me.Label11, Me.Label12})
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'LB_NBContStop
        '
        Me.LB_NBContStop.AccessibleDescription = CType(resources.GetObject("LB_NBContStop.AccessibleDescription"), String)
        Me.LB_NBContStop.AccessibleName = CType(resources.GetObject("LB_NBContStop.AccessibleName"), String)
        Me.LB_NBContStop.Anchor = CType(resources.GetObject("LB_NBContStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_NBContStop.AutoSize = CType(resources.GetObject("LB_NBContStop.AutoSize"), Boolean)
        Me.LB_NBContStop.Dock = CType(resources.GetObject("LB_NBContStop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_NBContStop.Enabled = CType(resources.GetObject("LB_NBContStop.Enabled"), Boolean)
        Me.LB_NBContStop.Font = CType(resources.GetObject("LB_NBContStop.Font"), System.Drawing.Font)
        Me.LB_NBContStop.Image = CType(resources.GetObject("LB_NBContStop.Image"), System.Drawing.Bitmap)
        Me.LB_NBContStop.ImageAlign = CType(resources.GetObject("LB_NBContStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_NBContStop.ImageIndex = CType(resources.GetObject("LB_NBContStop.ImageIndex"), Integer)
        Me.LB_NBContStop.ImageList = Me.ImageList
        Me.LB_NBContStop.ImeMode = CType(resources.GetObject("LB_NBContStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_NBContStop.Location = CType(resources.GetObject("LB_NBContStop.Location"), System.Drawing.Point)
        Me.LB_NBContStop.Name = "LB_NBContStop"
        Me.LB_NBContStop.RightToLeft = CType(resources.GetObject("LB_NBContStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_NBContStop.Size = CType(resources.GetObject("LB_NBContStop.Size"), System.Drawing.Size)
        Me.LB_NBContStop.TabIndex = CType(resources.GetObject("LB_NBContStop.TabIndex"), Integer)
        Me.LB_NBContStop.Text = resources.GetString("LB_NBContStop.Text")
        Me.LB_NBContStop.TextAlign = CType(resources.GetObject("LB_NBContStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_NBContStop.Visible = CType(resources.GetObject("LB_NBContStop.Visible"), Boolean)
        '
        'LB_CANContStop
        '
        Me.LB_CANContStop.AccessibleDescription = CType(resources.GetObject("LB_CANContStop.AccessibleDescription"), String)
        Me.LB_CANContStop.AccessibleName = CType(resources.GetObject("LB_CANContStop.AccessibleName"), String)
        Me.LB_CANContStop.Anchor = CType(resources.GetObject("LB_CANContStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_CANContStop.AutoSize = CType(resources.GetObject("LB_CANContStop.AutoSize"), Boolean)
        Me.LB_CANContStop.Dock = CType(resources.GetObject("LB_CANContStop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_CANContStop.Enabled = CType(resources.GetObject("LB_CANContStop.Enabled"), Boolean)
        Me.LB_CANContStop.Font = CType(resources.GetObject("LB_CANContStop.Font"), System.Drawing.Font)
        Me.LB_CANContStop.Image = CType(resources.GetObject("LB_CANContStop.Image"), System.Drawing.Bitmap)
        Me.LB_CANContStop.ImageAlign = CType(resources.GetObject("LB_CANContStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_CANContStop.ImageIndex = CType(resources.GetObject("LB_CANContStop.ImageIndex"), Integer)
        Me.LB_CANContStop.ImageList = Me.ImageList
        Me.LB_CANContStop.ImeMode = CType(resources.GetObject("LB_CANContStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_CANContStop.Location = CType(resources.GetObject("LB_CANContStop.Location"), System.Drawing.Point)
        Me.LB_CANContStop.Name = "LB_CANContStop"
        Me.LB_CANContStop.RightToLeft = CType(resources.GetObject("LB_CANContStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_CANContStop.Size = CType(resources.GetObject("LB_CANContStop.Size"), System.Drawing.Size)
        Me.LB_CANContStop.TabIndex = CType(resources.GetObject("LB_CANContStop.TabIndex"), Integer)
        Me.LB_CANContStop.Text = resources.GetString("LB_CANContStop.Text")
        Me.LB_CANContStop.TextAlign = CType(resources.GetObject("LB_CANContStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_CANContStop.Visible = CType(resources.GetObject("LB_CANContStop.Visible"), Boolean)
        '
        'LB_SPSContStop
        '
        Me.LB_SPSContStop.AccessibleDescription = CType(resources.GetObject("LB_SPSContStop.AccessibleDescription"), String)
        Me.LB_SPSContStop.AccessibleName = CType(resources.GetObject("LB_SPSContStop.AccessibleName"), String)
        Me.LB_SPSContStop.Anchor = CType(resources.GetObject("LB_SPSContStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SPSContStop.AutoSize = CType(resources.GetObject("LB_SPSContStop.AutoSize"), Boolean)
        Me.LB_SPSContStop.Dock = CType(resources.GetObject("LB_SPSContStop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SPSContStop.Enabled = CType(resources.GetObject("LB_SPSContStop.Enabled"), Boolean)
        Me.LB_SPSContStop.Font = CType(resources.GetObject("LB_SPSContStop.Font"), System.Drawing.Font)
        Me.LB_SPSContStop.Image = CType(resources.GetObject("LB_SPSContStop.Image"), System.Drawing.Bitmap)
        Me.LB_SPSContStop.ImageAlign = CType(resources.GetObject("LB_SPSContStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SPSContStop.ImageIndex = CType(resources.GetObject("LB_SPSContStop.ImageIndex"), Integer)
        Me.LB_SPSContStop.ImageList = Me.ImageList
        Me.LB_SPSContStop.ImeMode = CType(resources.GetObject("LB_SPSContStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SPSContStop.Location = CType(resources.GetObject("LB_SPSContStop.Location"), System.Drawing.Point)
        Me.LB_SPSContStop.Name = "LB_SPSContStop"
        Me.LB_SPSContStop.RightToLeft = CType(resources.GetObject("LB_SPSContStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SPSContStop.Size = CType(resources.GetObject("LB_SPSContStop.Size"), System.Drawing.Size)
        Me.LB_SPSContStop.TabIndex = CType(resources.GetObject("LB_SPSContStop.TabIndex"), Integer)
        Me.LB_SPSContStop.Text = resources.GetString("LB_SPSContStop.Text")
        Me.LB_SPSContStop.TextAlign = CType(resources.GetObject("LB_SPSContStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_SPSContStop.Visible = CType(resources.GetObject("LB_SPSContStop.Visible"), Boolean)
        '
        'LB_HwStop
        '
        Me.LB_HwStop.AccessibleDescription = CType(resources.GetObject("LB_HwStop.AccessibleDescription"), String)
        Me.LB_HwStop.AccessibleName = CType(resources.GetObject("LB_HwStop.AccessibleName"), String)
        Me.LB_HwStop.Anchor = CType(resources.GetObject("LB_HwStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HwStop.AutoSize = CType(resources.GetObject("LB_HwStop.AutoSize"), Boolean)
        Me.LB_HwStop.Dock = CType(resources.GetObject("LB_HwStop.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HwStop.Enabled = CType(resources.GetObject("LB_HwStop.Enabled"), Boolean)
        Me.LB_HwStop.Font = CType(resources.GetObject("LB_HwStop.Font"), System.Drawing.Font)
        Me.LB_HwStop.Image = CType(resources.GetObject("LB_HwStop.Image"), System.Drawing.Bitmap)
        Me.LB_HwStop.ImageAlign = CType(resources.GetObject("LB_HwStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HwStop.ImageIndex = CType(resources.GetObject("LB_HwStop.ImageIndex"), Integer)
        Me.LB_HwStop.ImageList = Me.ImageList
        Me.LB_HwStop.ImeMode = CType(resources.GetObject("LB_HwStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HwStop.Location = CType(resources.GetObject("LB_HwStop.Location"), System.Drawing.Point)
        Me.LB_HwStop.Name = "LB_HwStop"
        Me.LB_HwStop.RightToLeft = CType(resources.GetObject("LB_HwStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HwStop.Size = CType(resources.GetObject("LB_HwStop.Size"), System.Drawing.Size)
        Me.LB_HwStop.TabIndex = CType(resources.GetObject("LB_HwStop.TabIndex"), Integer)
        Me.LB_HwStop.Text = resources.GetString("LB_HwStop.Text")
        Me.LB_HwStop.TextAlign = CType(resources.GetObject("LB_HwStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HwStop.Visible = CType(resources.GetObject("LB_HwStop.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = CType(resources.GetObject("Label8.AccessibleDescription"), String)
        Me.Label8.AccessibleName = CType(resources.GetObject("Label8.AccessibleName"), String)
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'LB_HwDisabled
        '
        Me.LB_HwDisabled.AccessibleDescription = CType(resources.GetObject("LB_HwDisabled.AccessibleDescription"), String)
        Me.LB_HwDisabled.AccessibleName = CType(resources.GetObject("LB_HwDisabled.AccessibleName"), String)
        Me.LB_HwDisabled.Anchor = CType(resources.GetObject("LB_HwDisabled.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HwDisabled.AutoSize = CType(resources.GetObject("LB_HwDisabled.AutoSize"), Boolean)
        Me.LB_HwDisabled.Dock = CType(resources.GetObject("LB_HwDisabled.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HwDisabled.Enabled = CType(resources.GetObject("LB_HwDisabled.Enabled"), Boolean)
        Me.LB_HwDisabled.Font = CType(resources.GetObject("LB_HwDisabled.Font"), System.Drawing.Font)
        Me.LB_HwDisabled.Image = CType(resources.GetObject("LB_HwDisabled.Image"), System.Drawing.Bitmap)
        Me.LB_HwDisabled.ImageAlign = CType(resources.GetObject("LB_HwDisabled.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HwDisabled.ImageIndex = CType(resources.GetObject("LB_HwDisabled.ImageIndex"), Integer)
        Me.LB_HwDisabled.ImageList = Me.ImageList
        Me.LB_HwDisabled.ImeMode = CType(resources.GetObject("LB_HwDisabled.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HwDisabled.Location = CType(resources.GetObject("LB_HwDisabled.Location"), System.Drawing.Point)
        Me.LB_HwDisabled.Name = "LB_HwDisabled"
        Me.LB_HwDisabled.RightToLeft = CType(resources.GetObject("LB_HwDisabled.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HwDisabled.Size = CType(resources.GetObject("LB_HwDisabled.Size"), System.Drawing.Size)
        Me.LB_HwDisabled.TabIndex = CType(resources.GetObject("LB_HwDisabled.TabIndex"), Integer)
        Me.LB_HwDisabled.Text = resources.GetString("LB_HwDisabled.Text")
        Me.LB_HwDisabled.TextAlign = CType(resources.GetObject("LB_HwDisabled.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HwDisabled.Visible = CType(resources.GetObject("LB_HwDisabled.Visible"), Boolean)
        '
        'LB_SPSContDisable
        '
        Me.LB_SPSContDisable.AccessibleDescription = CType(resources.GetObject("LB_SPSContDisable.AccessibleDescription"), String)
        Me.LB_SPSContDisable.AccessibleName = CType(resources.GetObject("LB_SPSContDisable.AccessibleName"), String)
        Me.LB_SPSContDisable.Anchor = CType(resources.GetObject("LB_SPSContDisable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SPSContDisable.AutoSize = CType(resources.GetObject("LB_SPSContDisable.AutoSize"), Boolean)
        Me.LB_SPSContDisable.Dock = CType(resources.GetObject("LB_SPSContDisable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SPSContDisable.Enabled = CType(resources.GetObject("LB_SPSContDisable.Enabled"), Boolean)
        Me.LB_SPSContDisable.Font = CType(resources.GetObject("LB_SPSContDisable.Font"), System.Drawing.Font)
        Me.LB_SPSContDisable.Image = CType(resources.GetObject("LB_SPSContDisable.Image"), System.Drawing.Bitmap)
        Me.LB_SPSContDisable.ImageAlign = CType(resources.GetObject("LB_SPSContDisable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SPSContDisable.ImageIndex = CType(resources.GetObject("LB_SPSContDisable.ImageIndex"), Integer)
        Me.LB_SPSContDisable.ImageList = Me.ImageList
        Me.LB_SPSContDisable.ImeMode = CType(resources.GetObject("LB_SPSContDisable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SPSContDisable.Location = CType(resources.GetObject("LB_SPSContDisable.Location"), System.Drawing.Point)
        Me.LB_SPSContDisable.Name = "LB_SPSContDisable"
        Me.LB_SPSContDisable.RightToLeft = CType(resources.GetObject("LB_SPSContDisable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SPSContDisable.Size = CType(resources.GetObject("LB_SPSContDisable.Size"), System.Drawing.Size)
        Me.LB_SPSContDisable.TabIndex = CType(resources.GetObject("LB_SPSContDisable.TabIndex"), Integer)
        Me.LB_SPSContDisable.Text = resources.GetString("LB_SPSContDisable.Text")
        Me.LB_SPSContDisable.TextAlign = CType(resources.GetObject("LB_SPSContDisable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_SPSContDisable.Visible = CType(resources.GetObject("LB_SPSContDisable.Visible"), Boolean)
        '
        'LB_NBContDisable
        '
        Me.LB_NBContDisable.AccessibleDescription = CType(resources.GetObject("LB_NBContDisable.AccessibleDescription"), String)
        Me.LB_NBContDisable.AccessibleName = CType(resources.GetObject("LB_NBContDisable.AccessibleName"), String)
        Me.LB_NBContDisable.Anchor = CType(resources.GetObject("LB_NBContDisable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_NBContDisable.AutoSize = CType(resources.GetObject("LB_NBContDisable.AutoSize"), Boolean)
        Me.LB_NBContDisable.Dock = CType(resources.GetObject("LB_NBContDisable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_NBContDisable.Enabled = CType(resources.GetObject("LB_NBContDisable.Enabled"), Boolean)
        Me.LB_NBContDisable.Font = CType(resources.GetObject("LB_NBContDisable.Font"), System.Drawing.Font)
        Me.LB_NBContDisable.Image = CType(resources.GetObject("LB_NBContDisable.Image"), System.Drawing.Bitmap)
        Me.LB_NBContDisable.ImageAlign = CType(resources.GetObject("LB_NBContDisable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_NBContDisable.ImageIndex = CType(resources.GetObject("LB_NBContDisable.ImageIndex"), Integer)
        Me.LB_NBContDisable.ImageList = Me.ImageList
        Me.LB_NBContDisable.ImeMode = CType(resources.GetObject("LB_NBContDisable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_NBContDisable.Location = CType(resources.GetObject("LB_NBContDisable.Location"), System.Drawing.Point)
        Me.LB_NBContDisable.Name = "LB_NBContDisable"
        Me.LB_NBContDisable.RightToLeft = CType(resources.GetObject("LB_NBContDisable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_NBContDisable.Size = CType(resources.GetObject("LB_NBContDisable.Size"), System.Drawing.Size)
        Me.LB_NBContDisable.TabIndex = CType(resources.GetObject("LB_NBContDisable.TabIndex"), Integer)
        Me.LB_NBContDisable.Text = resources.GetString("LB_NBContDisable.Text")
        Me.LB_NBContDisable.TextAlign = CType(resources.GetObject("LB_NBContDisable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_NBContDisable.Visible = CType(resources.GetObject("LB_NBContDisable.Visible"), Boolean)
        '
        'LB_CANContDisable
        '
        Me.LB_CANContDisable.AccessibleDescription = CType(resources.GetObject("LB_CANContDisable.AccessibleDescription"), String)
        Me.LB_CANContDisable.AccessibleName = CType(resources.GetObject("LB_CANContDisable.AccessibleName"), String)
        Me.LB_CANContDisable.Anchor = CType(resources.GetObject("LB_CANContDisable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_CANContDisable.AutoSize = CType(resources.GetObject("LB_CANContDisable.AutoSize"), Boolean)
        Me.LB_CANContDisable.Dock = CType(resources.GetObject("LB_CANContDisable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_CANContDisable.Enabled = CType(resources.GetObject("LB_CANContDisable.Enabled"), Boolean)
        Me.LB_CANContDisable.Font = CType(resources.GetObject("LB_CANContDisable.Font"), System.Drawing.Font)
        Me.LB_CANContDisable.Image = CType(resources.GetObject("LB_CANContDisable.Image"), System.Drawing.Bitmap)
        Me.LB_CANContDisable.ImageAlign = CType(resources.GetObject("LB_CANContDisable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_CANContDisable.ImageIndex = CType(resources.GetObject("LB_CANContDisable.ImageIndex"), Integer)
        Me.LB_CANContDisable.ImageList = Me.ImageList
        Me.LB_CANContDisable.ImeMode = CType(resources.GetObject("LB_CANContDisable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_CANContDisable.Location = CType(resources.GetObject("LB_CANContDisable.Location"), System.Drawing.Point)
        Me.LB_CANContDisable.Name = "LB_CANContDisable"
        Me.LB_CANContDisable.RightToLeft = CType(resources.GetObject("LB_CANContDisable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_CANContDisable.Size = CType(resources.GetObject("LB_CANContDisable.Size"), System.Drawing.Size)
        Me.LB_CANContDisable.TabIndex = CType(resources.GetObject("LB_CANContDisable.TabIndex"), Integer)
        Me.LB_CANContDisable.Text = resources.GetString("LB_CANContDisable.Text")
        Me.LB_CANContDisable.TextAlign = CType(resources.GetObject("LB_CANContDisable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_CANContDisable.Visible = CType(resources.GetObject("LB_CANContDisable.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = CType(resources.GetObject("Label11.AccessibleDescription"), String)
        Me.Label11.AccessibleName = CType(resources.GetObject("Label11.AccessibleName"), String)
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = CType(resources.GetObject("Label12.AccessibleDescription"), String)
        Me.Label12.AccessibleName = CType(resources.GetObject("Label12.AccessibleName"), String)
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'ParamTrouble
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_RunMotor, Me.LB_PageName, Me.GroupBox2})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamTrouble"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_RunMotor.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
