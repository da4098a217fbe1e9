Partial Class ParamControlStructure
  Inherits C_ParamPage

#Region " Designer Support Code "


  Friend WithEvents LB_PageName As System.Windows.Forms.Label
  Friend WithEvents GB_Current As System.Windows.Forms.GroupBox
  Friend WithEvents CB_FrgMsoll As System.Windows.Forms.ComboBox
  Friend WithEvents CB_FrgNSoll As System.Windows.Forms.ComboBox
  Friend WithEvents CB_FrgLageIst As System.Windows.Forms.ComboBox
  Friend WithEvents CB_FrgLageSoll As System.Windows.Forms.ComboBox
  Friend WithEvents CB_FrgSollwert As System.Windows.Forms.ComboBox
  Friend WithEvents LB_ActualSpd As System.Windows.Forms.Label
  Friend WithEvents GB_Speed As System.Windows.Forms.GroupBox
  Friend WithEvents GB_Pos As System.Windows.Forms.GroupBox
  Friend WithEvents L_FrgLageIst As System.Windows.Forms.Label
  Friend WithEvents GB_FrgSollwert As System.Windows.Forms.GroupBox
  Friend WithEvents L_FrgSollwert As System.Windows.Forms.Label
  Friend WithEvents L_FrgMsoll As System.Windows.Forms.Label
  Friend WithEvents L_FrgNsoll As System.Windows.Forms.Label
  Friend WithEvents L_ActualSpeed As System.Windows.Forms.Label
  Friend WithEvents LB_LageSoll As System.Windows.Forms.Label
  Friend WithEvents L_LageSoll As System.Windows.Forms.Label
  Friend WithEvents L_FrgLageSoll As System.Windows.Forms.Label
  Friend WithEvents GB_PosDiff As System.Windows.Forms.GroupBox

  'UserControl overrides dispose to clean up the component list.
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

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamControlStructure))
    Me.LB_PageName = New System.Windows.Forms.Label()
    Me.GB_Current = New System.Windows.Forms.GroupBox()
    Me.CB_FrgMsoll = New System.Windows.Forms.ComboBox()
    Me.L_FrgMsoll = New System.Windows.Forms.Label()
    Me.GB_Speed = New System.Windows.Forms.GroupBox()
    Me.LB_ActualSpd = New System.Windows.Forms.Label()
    Me.CB_FrgNSoll = New System.Windows.Forms.ComboBox()
    Me.L_FrgNsoll = New System.Windows.Forms.Label()
    Me.L_ActualSpeed = New System.Windows.Forms.Label()
    Me.GB_Pos = New System.Windows.Forms.GroupBox()
    Me.LB_LageSoll = New System.Windows.Forms.Label()
    Me.L_LageSoll = New System.Windows.Forms.Label()
    Me.CB_FrgLageIst = New System.Windows.Forms.ComboBox()
    Me.L_FrgLageIst = New System.Windows.Forms.Label()
    Me.CB_FrgLageSoll = New System.Windows.Forms.ComboBox()
    Me.L_FrgLageSoll = New System.Windows.Forms.Label()
    Me.GB_FrgSollwert = New System.Windows.Forms.GroupBox()
    Me.L_FrgSollwert = New System.Windows.Forms.Label()
    Me.CB_FrgSollwert = New System.Windows.Forms.ComboBox()
    Me.GB_PosDiff = New System.Windows.Forms.GroupBox()
    Me.GB_Current.SuspendLayout()
    Me.GB_Speed.SuspendLayout()
    Me.GB_Pos.SuspendLayout()
    Me.GB_FrgSollwert.SuspendLayout()
    Me.GB_PosDiff.SuspendLayout()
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
    'GB_Current
    '
    Me.GB_Current.AccessibleDescription = CType(resources.GetObject("GB_Current.AccessibleDescription"), String)
    Me.GB_Current.AccessibleName = CType(resources.GetObject("GB_Current.AccessibleName"), String)
    Me.GB_Current.Anchor = CType(resources.GetObject("GB_Current.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_Current.BackgroundImage = CType(resources.GetObject("GB_Current.BackgroundImage"), System.Drawing.Image)
    Me.GB_Current.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_FrgMsoll, Me.L_FrgMsoll})
    Me.GB_Current.Dock = CType(resources.GetObject("GB_Current.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_Current.Enabled = CType(resources.GetObject("GB_Current.Enabled"), Boolean)
    Me.GB_Current.Font = CType(resources.GetObject("GB_Current.Font"), System.Drawing.Font)
    Me.GB_Current.ImeMode = CType(resources.GetObject("GB_Current.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_Current.Location = CType(resources.GetObject("GB_Current.Location"), System.Drawing.Point)
    Me.GB_Current.Name = "GB_Current"
    Me.GB_Current.RightToLeft = CType(resources.GetObject("GB_Current.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_Current.Size = CType(resources.GetObject("GB_Current.Size"), System.Drawing.Size)
    Me.GB_Current.TabIndex = CType(resources.GetObject("GB_Current.TabIndex"), Integer)
    Me.GB_Current.TabStop = False
    Me.GB_Current.Text = resources.GetString("GB_Current.Text")
    Me.GB_Current.Visible = CType(resources.GetObject("GB_Current.Visible"), Boolean)
    '
    'CB_FrgMsoll
    '
    Me.CB_FrgMsoll.AccessibleDescription = CType(resources.GetObject("CB_FrgMsoll.AccessibleDescription"), String)
    Me.CB_FrgMsoll.AccessibleName = CType(resources.GetObject("CB_FrgMsoll.AccessibleName"), String)
    Me.CB_FrgMsoll.Anchor = CType(resources.GetObject("CB_FrgMsoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_FrgMsoll.BackgroundImage = CType(resources.GetObject("CB_FrgMsoll.BackgroundImage"), System.Drawing.Image)
    Me.CB_FrgMsoll.Dock = CType(resources.GetObject("CB_FrgMsoll.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_FrgMsoll.Enabled = CType(resources.GetObject("CB_FrgMsoll.Enabled"), Boolean)
    Me.CB_FrgMsoll.Font = CType(resources.GetObject("CB_FrgMsoll.Font"), System.Drawing.Font)
    Me.CB_FrgMsoll.ImeMode = CType(resources.GetObject("CB_FrgMsoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_FrgMsoll.IntegralHeight = CType(resources.GetObject("CB_FrgMsoll.IntegralHeight"), Boolean)
    Me.CB_FrgMsoll.ItemHeight = CType(resources.GetObject("CB_FrgMsoll.ItemHeight"), Integer)
    Me.CB_FrgMsoll.Items.AddRange(New Object() {resources.GetString("CB_FrgMsoll.Items.Items"), resources.GetString("CB_FrgMsoll.Items.Items1"), resources.GetString("CB_FrgMsoll.Items.Items2"), resources.GetString("CB_FrgMsoll.Items.Items3")})
    Me.CB_FrgMsoll.Location = CType(resources.GetObject("CB_FrgMsoll.Location"), System.Drawing.Point)
    Me.CB_FrgMsoll.MaxDropDownItems = CType(resources.GetObject("CB_FrgMsoll.MaxDropDownItems"), Integer)
    Me.CB_FrgMsoll.MaxLength = CType(resources.GetObject("CB_FrgMsoll.MaxLength"), Integer)
    Me.CB_FrgMsoll.Name = "CB_FrgMsoll"
    Me.CB_FrgMsoll.RightToLeft = CType(resources.GetObject("CB_FrgMsoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_FrgMsoll.Size = CType(resources.GetObject("CB_FrgMsoll.Size"), System.Drawing.Size)
    Me.CB_FrgMsoll.TabIndex = CType(resources.GetObject("CB_FrgMsoll.TabIndex"), Integer)
    Me.CB_FrgMsoll.Tag = "1"
    Me.CB_FrgMsoll.Text = resources.GetString("CB_FrgMsoll.Text")
    Me.CB_FrgMsoll.Visible = CType(resources.GetObject("CB_FrgMsoll.Visible"), Boolean)
    '
    'L_FrgMsoll
    '
    Me.L_FrgMsoll.AccessibleDescription = CType(resources.GetObject("L_FrgMsoll.AccessibleDescription"), String)
    Me.L_FrgMsoll.AccessibleName = CType(resources.GetObject("L_FrgMsoll.AccessibleName"), String)
    Me.L_FrgMsoll.Anchor = CType(resources.GetObject("L_FrgMsoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_FrgMsoll.AutoSize = CType(resources.GetObject("L_FrgMsoll.AutoSize"), Boolean)
    Me.L_FrgMsoll.Dock = CType(resources.GetObject("L_FrgMsoll.Dock"), System.Windows.Forms.DockStyle)
    Me.L_FrgMsoll.Enabled = CType(resources.GetObject("L_FrgMsoll.Enabled"), Boolean)
    Me.L_FrgMsoll.Font = CType(resources.GetObject("L_FrgMsoll.Font"), System.Drawing.Font)
    Me.L_FrgMsoll.Image = CType(resources.GetObject("L_FrgMsoll.Image"), System.Drawing.Image)
    Me.L_FrgMsoll.ImageAlign = CType(resources.GetObject("L_FrgMsoll.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgMsoll.ImageIndex = CType(resources.GetObject("L_FrgMsoll.ImageIndex"), Integer)
    Me.L_FrgMsoll.ImeMode = CType(resources.GetObject("L_FrgMsoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_FrgMsoll.Location = CType(resources.GetObject("L_FrgMsoll.Location"), System.Drawing.Point)
    Me.L_FrgMsoll.Name = "L_FrgMsoll"
    Me.L_FrgMsoll.RightToLeft = CType(resources.GetObject("L_FrgMsoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_FrgMsoll.Size = CType(resources.GetObject("L_FrgMsoll.Size"), System.Drawing.Size)
    Me.L_FrgMsoll.TabIndex = CType(resources.GetObject("L_FrgMsoll.TabIndex"), Integer)
    Me.L_FrgMsoll.Text = resources.GetString("L_FrgMsoll.Text")
    Me.L_FrgMsoll.TextAlign = CType(resources.GetObject("L_FrgMsoll.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgMsoll.Visible = CType(resources.GetObject("L_FrgMsoll.Visible"), Boolean)
    '
    'GB_Speed
    '
    Me.GB_Speed.AccessibleDescription = CType(resources.GetObject("GB_Speed.AccessibleDescription"), String)
    Me.GB_Speed.AccessibleName = CType(resources.GetObject("GB_Speed.AccessibleName"), String)
    Me.GB_Speed.Anchor = CType(resources.GetObject("GB_Speed.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_Speed.BackgroundImage = CType(resources.GetObject("GB_Speed.BackgroundImage"), System.Drawing.Image)
    Me.GB_Speed.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_ActualSpd, Me.CB_FrgNSoll, Me.L_FrgNsoll, Me.L_ActualSpeed})
    Me.GB_Speed.Dock = CType(resources.GetObject("GB_Speed.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_Speed.Enabled = CType(resources.GetObject("GB_Speed.Enabled"), Boolean)
    Me.GB_Speed.Font = CType(resources.GetObject("GB_Speed.Font"), System.Drawing.Font)
    Me.GB_Speed.ImeMode = CType(resources.GetObject("GB_Speed.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_Speed.Location = CType(resources.GetObject("GB_Speed.Location"), System.Drawing.Point)
    Me.GB_Speed.Name = "GB_Speed"
    Me.GB_Speed.RightToLeft = CType(resources.GetObject("GB_Speed.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_Speed.Size = CType(resources.GetObject("GB_Speed.Size"), System.Drawing.Size)
    Me.GB_Speed.TabIndex = CType(resources.GetObject("GB_Speed.TabIndex"), Integer)
    Me.GB_Speed.TabStop = False
    Me.GB_Speed.Text = resources.GetString("GB_Speed.Text")
    Me.GB_Speed.Visible = CType(resources.GetObject("GB_Speed.Visible"), Boolean)
    '
    'LB_ActualSpd
    '
    Me.LB_ActualSpd.AccessibleDescription = CType(resources.GetObject("LB_ActualSpd.AccessibleDescription"), String)
    Me.LB_ActualSpd.AccessibleName = CType(resources.GetObject("LB_ActualSpd.AccessibleName"), String)
    Me.LB_ActualSpd.Anchor = CType(resources.GetObject("LB_ActualSpd.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.LB_ActualSpd.AutoSize = CType(resources.GetObject("LB_ActualSpd.AutoSize"), Boolean)
    Me.LB_ActualSpd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.LB_ActualSpd.Dock = CType(resources.GetObject("LB_ActualSpd.Dock"), System.Windows.Forms.DockStyle)
    Me.LB_ActualSpd.Enabled = CType(resources.GetObject("LB_ActualSpd.Enabled"), Boolean)
    Me.LB_ActualSpd.Font = CType(resources.GetObject("LB_ActualSpd.Font"), System.Drawing.Font)
    Me.LB_ActualSpd.Image = CType(resources.GetObject("LB_ActualSpd.Image"), System.Drawing.Image)
    Me.LB_ActualSpd.ImageAlign = CType(resources.GetObject("LB_ActualSpd.ImageAlign"), System.Drawing.ContentAlignment)
    Me.LB_ActualSpd.ImageIndex = CType(resources.GetObject("LB_ActualSpd.ImageIndex"), Integer)
    Me.LB_ActualSpd.ImeMode = CType(resources.GetObject("LB_ActualSpd.ImeMode"), System.Windows.Forms.ImeMode)
    Me.LB_ActualSpd.Location = CType(resources.GetObject("LB_ActualSpd.Location"), System.Drawing.Point)
    Me.LB_ActualSpd.Name = "LB_ActualSpd"
    Me.LB_ActualSpd.RightToLeft = CType(resources.GetObject("LB_ActualSpd.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.LB_ActualSpd.Size = CType(resources.GetObject("LB_ActualSpd.Size"), System.Drawing.Size)
    Me.LB_ActualSpd.TabIndex = CType(resources.GetObject("LB_ActualSpd.TabIndex"), Integer)
    Me.LB_ActualSpd.Text = resources.GetString("LB_ActualSpd.Text")
    Me.LB_ActualSpd.TextAlign = CType(resources.GetObject("LB_ActualSpd.TextAlign"), System.Drawing.ContentAlignment)
    Me.LB_ActualSpd.Visible = CType(resources.GetObject("LB_ActualSpd.Visible"), Boolean)
    '
    'CB_FrgNSoll
    '
    Me.CB_FrgNSoll.AccessibleDescription = CType(resources.GetObject("CB_FrgNSoll.AccessibleDescription"), String)
    Me.CB_FrgNSoll.AccessibleName = CType(resources.GetObject("CB_FrgNSoll.AccessibleName"), String)
    Me.CB_FrgNSoll.Anchor = CType(resources.GetObject("CB_FrgNSoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_FrgNSoll.BackgroundImage = CType(resources.GetObject("CB_FrgNSoll.BackgroundImage"), System.Drawing.Image)
    Me.CB_FrgNSoll.Dock = CType(resources.GetObject("CB_FrgNSoll.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_FrgNSoll.Enabled = CType(resources.GetObject("CB_FrgNSoll.Enabled"), Boolean)
    Me.CB_FrgNSoll.Font = CType(resources.GetObject("CB_FrgNSoll.Font"), System.Drawing.Font)
    Me.CB_FrgNSoll.ImeMode = CType(resources.GetObject("CB_FrgNSoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_FrgNSoll.IntegralHeight = CType(resources.GetObject("CB_FrgNSoll.IntegralHeight"), Boolean)
    Me.CB_FrgNSoll.ItemHeight = CType(resources.GetObject("CB_FrgNSoll.ItemHeight"), Integer)
    Me.CB_FrgNSoll.Items.AddRange(New Object() {resources.GetString("CB_FrgNSoll.Items.Items"), resources.GetString("CB_FrgNSoll.Items.Items1")})
    Me.CB_FrgNSoll.Location = CType(resources.GetObject("CB_FrgNSoll.Location"), System.Drawing.Point)
    Me.CB_FrgNSoll.MaxDropDownItems = CType(resources.GetObject("CB_FrgNSoll.MaxDropDownItems"), Integer)
    Me.CB_FrgNSoll.MaxLength = CType(resources.GetObject("CB_FrgNSoll.MaxLength"), Integer)
    Me.CB_FrgNSoll.Name = "CB_FrgNSoll"
    Me.CB_FrgNSoll.RightToLeft = CType(resources.GetObject("CB_FrgNSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_FrgNSoll.Size = CType(resources.GetObject("CB_FrgNSoll.Size"), System.Drawing.Size)
    Me.CB_FrgNSoll.TabIndex = CType(resources.GetObject("CB_FrgNSoll.TabIndex"), Integer)
    Me.CB_FrgNSoll.Tag = "2"
    Me.CB_FrgNSoll.Text = resources.GetString("CB_FrgNSoll.Text")
    Me.CB_FrgNSoll.Visible = CType(resources.GetObject("CB_FrgNSoll.Visible"), Boolean)
    '
    'L_FrgNsoll
    '
    Me.L_FrgNsoll.AccessibleDescription = CType(resources.GetObject("L_FrgNsoll.AccessibleDescription"), String)
    Me.L_FrgNsoll.AccessibleName = CType(resources.GetObject("L_FrgNsoll.AccessibleName"), String)
    Me.L_FrgNsoll.Anchor = CType(resources.GetObject("L_FrgNsoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_FrgNsoll.AutoSize = CType(resources.GetObject("L_FrgNsoll.AutoSize"), Boolean)
    Me.L_FrgNsoll.Dock = CType(resources.GetObject("L_FrgNsoll.Dock"), System.Windows.Forms.DockStyle)
    Me.L_FrgNsoll.Enabled = CType(resources.GetObject("L_FrgNsoll.Enabled"), Boolean)
    Me.L_FrgNsoll.Font = CType(resources.GetObject("L_FrgNsoll.Font"), System.Drawing.Font)
    Me.L_FrgNsoll.Image = CType(resources.GetObject("L_FrgNsoll.Image"), System.Drawing.Image)
    Me.L_FrgNsoll.ImageAlign = CType(resources.GetObject("L_FrgNsoll.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgNsoll.ImageIndex = CType(resources.GetObject("L_FrgNsoll.ImageIndex"), Integer)
    Me.L_FrgNsoll.ImeMode = CType(resources.GetObject("L_FrgNsoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_FrgNsoll.Location = CType(resources.GetObject("L_FrgNsoll.Location"), System.Drawing.Point)
    Me.L_FrgNsoll.Name = "L_FrgNsoll"
    Me.L_FrgNsoll.RightToLeft = CType(resources.GetObject("L_FrgNsoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_FrgNsoll.Size = CType(resources.GetObject("L_FrgNsoll.Size"), System.Drawing.Size)
    Me.L_FrgNsoll.TabIndex = CType(resources.GetObject("L_FrgNsoll.TabIndex"), Integer)
    Me.L_FrgNsoll.Text = resources.GetString("L_FrgNsoll.Text")
    Me.L_FrgNsoll.TextAlign = CType(resources.GetObject("L_FrgNsoll.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgNsoll.Visible = CType(resources.GetObject("L_FrgNsoll.Visible"), Boolean)
    '
    'L_ActualSpeed
    '
    Me.L_ActualSpeed.AccessibleDescription = CType(resources.GetObject("L_ActualSpeed.AccessibleDescription"), String)
    Me.L_ActualSpeed.AccessibleName = CType(resources.GetObject("L_ActualSpeed.AccessibleName"), String)
    Me.L_ActualSpeed.Anchor = CType(resources.GetObject("L_ActualSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_ActualSpeed.AutoSize = CType(resources.GetObject("L_ActualSpeed.AutoSize"), Boolean)
    Me.L_ActualSpeed.Dock = CType(resources.GetObject("L_ActualSpeed.Dock"), System.Windows.Forms.DockStyle)
    Me.L_ActualSpeed.Enabled = CType(resources.GetObject("L_ActualSpeed.Enabled"), Boolean)
    Me.L_ActualSpeed.Font = CType(resources.GetObject("L_ActualSpeed.Font"), System.Drawing.Font)
    Me.L_ActualSpeed.Image = CType(resources.GetObject("L_ActualSpeed.Image"), System.Drawing.Image)
    Me.L_ActualSpeed.ImageAlign = CType(resources.GetObject("L_ActualSpeed.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_ActualSpeed.ImageIndex = CType(resources.GetObject("L_ActualSpeed.ImageIndex"), Integer)
    Me.L_ActualSpeed.ImeMode = CType(resources.GetObject("L_ActualSpeed.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_ActualSpeed.Location = CType(resources.GetObject("L_ActualSpeed.Location"), System.Drawing.Point)
    Me.L_ActualSpeed.Name = "L_ActualSpeed"
    Me.L_ActualSpeed.RightToLeft = CType(resources.GetObject("L_ActualSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_ActualSpeed.Size = CType(resources.GetObject("L_ActualSpeed.Size"), System.Drawing.Size)
    Me.L_ActualSpeed.TabIndex = CType(resources.GetObject("L_ActualSpeed.TabIndex"), Integer)
    Me.L_ActualSpeed.Text = resources.GetString("L_ActualSpeed.Text")
    Me.L_ActualSpeed.TextAlign = CType(resources.GetObject("L_ActualSpeed.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_ActualSpeed.Visible = CType(resources.GetObject("L_ActualSpeed.Visible"), Boolean)
    '
    'GB_Pos
    '
    Me.GB_Pos.AccessibleDescription = CType(resources.GetObject("GB_Pos.AccessibleDescription"), String)
    Me.GB_Pos.AccessibleName = CType(resources.GetObject("GB_Pos.AccessibleName"), String)
    Me.GB_Pos.Anchor = CType(resources.GetObject("GB_Pos.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_Pos.BackgroundImage = CType(resources.GetObject("GB_Pos.BackgroundImage"), System.Drawing.Image)
    Me.GB_Pos.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LageSoll, Me.L_LageSoll, Me.CB_FrgLageIst, Me.L_FrgLageIst})
    Me.GB_Pos.Dock = CType(resources.GetObject("GB_Pos.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_Pos.Enabled = CType(resources.GetObject("GB_Pos.Enabled"), Boolean)
    Me.GB_Pos.Font = CType(resources.GetObject("GB_Pos.Font"), System.Drawing.Font)
    Me.GB_Pos.ImeMode = CType(resources.GetObject("GB_Pos.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_Pos.Location = CType(resources.GetObject("GB_Pos.Location"), System.Drawing.Point)
    Me.GB_Pos.Name = "GB_Pos"
    Me.GB_Pos.RightToLeft = CType(resources.GetObject("GB_Pos.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_Pos.Size = CType(resources.GetObject("GB_Pos.Size"), System.Drawing.Size)
    Me.GB_Pos.TabIndex = CType(resources.GetObject("GB_Pos.TabIndex"), Integer)
    Me.GB_Pos.TabStop = False
    Me.GB_Pos.Text = resources.GetString("GB_Pos.Text")
    Me.GB_Pos.Visible = CType(resources.GetObject("GB_Pos.Visible"), Boolean)
    '
    'LB_LageSoll
    '
    Me.LB_LageSoll.AccessibleDescription = CType(resources.GetObject("LB_LageSoll.AccessibleDescription"), String)
    Me.LB_LageSoll.AccessibleName = CType(resources.GetObject("LB_LageSoll.AccessibleName"), String)
    Me.LB_LageSoll.Anchor = CType(resources.GetObject("LB_LageSoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.LB_LageSoll.AutoSize = CType(resources.GetObject("LB_LageSoll.AutoSize"), Boolean)
    Me.LB_LageSoll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.LB_LageSoll.Dock = CType(resources.GetObject("LB_LageSoll.Dock"), System.Windows.Forms.DockStyle)
    Me.LB_LageSoll.Enabled = CType(resources.GetObject("LB_LageSoll.Enabled"), Boolean)
    Me.LB_LageSoll.Font = CType(resources.GetObject("LB_LageSoll.Font"), System.Drawing.Font)
    Me.LB_LageSoll.Image = CType(resources.GetObject("LB_LageSoll.Image"), System.Drawing.Image)
    Me.LB_LageSoll.ImageAlign = CType(resources.GetObject("LB_LageSoll.ImageAlign"), System.Drawing.ContentAlignment)
    Me.LB_LageSoll.ImageIndex = CType(resources.GetObject("LB_LageSoll.ImageIndex"), Integer)
    Me.LB_LageSoll.ImeMode = CType(resources.GetObject("LB_LageSoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.LB_LageSoll.Location = CType(resources.GetObject("LB_LageSoll.Location"), System.Drawing.Point)
    Me.LB_LageSoll.Name = "LB_LageSoll"
    Me.LB_LageSoll.RightToLeft = CType(resources.GetObject("LB_LageSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.LB_LageSoll.Size = CType(resources.GetObject("LB_LageSoll.Size"), System.Drawing.Size)
    Me.LB_LageSoll.TabIndex = CType(resources.GetObject("LB_LageSoll.TabIndex"), Integer)
    Me.LB_LageSoll.Text = resources.GetString("LB_LageSoll.Text")
    Me.LB_LageSoll.TextAlign = CType(resources.GetObject("LB_LageSoll.TextAlign"), System.Drawing.ContentAlignment)
    Me.LB_LageSoll.Visible = CType(resources.GetObject("LB_LageSoll.Visible"), Boolean)
    '
    'L_LageSoll
    '
    Me.L_LageSoll.AccessibleDescription = CType(resources.GetObject("L_LageSoll.AccessibleDescription"), String)
    Me.L_LageSoll.AccessibleName = CType(resources.GetObject("L_LageSoll.AccessibleName"), String)
    Me.L_LageSoll.Anchor = CType(resources.GetObject("L_LageSoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_LageSoll.AutoSize = CType(resources.GetObject("L_LageSoll.AutoSize"), Boolean)
    Me.L_LageSoll.Dock = CType(resources.GetObject("L_LageSoll.Dock"), System.Windows.Forms.DockStyle)
    Me.L_LageSoll.Enabled = CType(resources.GetObject("L_LageSoll.Enabled"), Boolean)
    Me.L_LageSoll.Font = CType(resources.GetObject("L_LageSoll.Font"), System.Drawing.Font)
    Me.L_LageSoll.Image = CType(resources.GetObject("L_LageSoll.Image"), System.Drawing.Image)
    Me.L_LageSoll.ImageAlign = CType(resources.GetObject("L_LageSoll.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_LageSoll.ImageIndex = CType(resources.GetObject("L_LageSoll.ImageIndex"), Integer)
    Me.L_LageSoll.ImeMode = CType(resources.GetObject("L_LageSoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_LageSoll.Location = CType(resources.GetObject("L_LageSoll.Location"), System.Drawing.Point)
    Me.L_LageSoll.Name = "L_LageSoll"
    Me.L_LageSoll.RightToLeft = CType(resources.GetObject("L_LageSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_LageSoll.Size = CType(resources.GetObject("L_LageSoll.Size"), System.Drawing.Size)
    Me.L_LageSoll.TabIndex = CType(resources.GetObject("L_LageSoll.TabIndex"), Integer)
    Me.L_LageSoll.Text = resources.GetString("L_LageSoll.Text")
    Me.L_LageSoll.TextAlign = CType(resources.GetObject("L_LageSoll.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_LageSoll.Visible = CType(resources.GetObject("L_LageSoll.Visible"), Boolean)
    '
    'CB_FrgLageIst
    '
    Me.CB_FrgLageIst.AccessibleDescription = CType(resources.GetObject("CB_FrgLageIst.AccessibleDescription"), String)
    Me.CB_FrgLageIst.AccessibleName = CType(resources.GetObject("CB_FrgLageIst.AccessibleName"), String)
    Me.CB_FrgLageIst.Anchor = CType(resources.GetObject("CB_FrgLageIst.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_FrgLageIst.BackgroundImage = CType(resources.GetObject("CB_FrgLageIst.BackgroundImage"), System.Drawing.Image)
    Me.CB_FrgLageIst.Dock = CType(resources.GetObject("CB_FrgLageIst.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_FrgLageIst.Enabled = CType(resources.GetObject("CB_FrgLageIst.Enabled"), Boolean)
    Me.CB_FrgLageIst.Font = CType(resources.GetObject("CB_FrgLageIst.Font"), System.Drawing.Font)
    Me.CB_FrgLageIst.ImeMode = CType(resources.GetObject("CB_FrgLageIst.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_FrgLageIst.IntegralHeight = CType(resources.GetObject("CB_FrgLageIst.IntegralHeight"), Boolean)
    Me.CB_FrgLageIst.ItemHeight = CType(resources.GetObject("CB_FrgLageIst.ItemHeight"), Integer)
    Me.CB_FrgLageIst.Items.AddRange(New Object() {resources.GetString("CB_FrgLageIst.Items.Items"), resources.GetString("CB_FrgLageIst.Items.Items1")})
    Me.CB_FrgLageIst.Location = CType(resources.GetObject("CB_FrgLageIst.Location"), System.Drawing.Point)
    Me.CB_FrgLageIst.MaxDropDownItems = CType(resources.GetObject("CB_FrgLageIst.MaxDropDownItems"), Integer)
    Me.CB_FrgLageIst.MaxLength = CType(resources.GetObject("CB_FrgLageIst.MaxLength"), Integer)
    Me.CB_FrgLageIst.Name = "CB_FrgLageIst"
    Me.CB_FrgLageIst.RightToLeft = CType(resources.GetObject("CB_FrgLageIst.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_FrgLageIst.Size = CType(resources.GetObject("CB_FrgLageIst.Size"), System.Drawing.Size)
    Me.CB_FrgLageIst.TabIndex = CType(resources.GetObject("CB_FrgLageIst.TabIndex"), Integer)
    Me.CB_FrgLageIst.Tag = "3"
    Me.CB_FrgLageIst.Text = resources.GetString("CB_FrgLageIst.Text")
    Me.CB_FrgLageIst.Visible = CType(resources.GetObject("CB_FrgLageIst.Visible"), Boolean)
    '
    'L_FrgLageIst
    '
    Me.L_FrgLageIst.AccessibleDescription = CType(resources.GetObject("L_FrgLageIst.AccessibleDescription"), String)
    Me.L_FrgLageIst.AccessibleName = CType(resources.GetObject("L_FrgLageIst.AccessibleName"), String)
    Me.L_FrgLageIst.Anchor = CType(resources.GetObject("L_FrgLageIst.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_FrgLageIst.AutoSize = CType(resources.GetObject("L_FrgLageIst.AutoSize"), Boolean)
    Me.L_FrgLageIst.Dock = CType(resources.GetObject("L_FrgLageIst.Dock"), System.Windows.Forms.DockStyle)
    Me.L_FrgLageIst.Enabled = CType(resources.GetObject("L_FrgLageIst.Enabled"), Boolean)
    Me.L_FrgLageIst.Font = CType(resources.GetObject("L_FrgLageIst.Font"), System.Drawing.Font)
    Me.L_FrgLageIst.Image = CType(resources.GetObject("L_FrgLageIst.Image"), System.Drawing.Image)
    Me.L_FrgLageIst.ImageAlign = CType(resources.GetObject("L_FrgLageIst.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgLageIst.ImageIndex = CType(resources.GetObject("L_FrgLageIst.ImageIndex"), Integer)
    Me.L_FrgLageIst.ImeMode = CType(resources.GetObject("L_FrgLageIst.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_FrgLageIst.Location = CType(resources.GetObject("L_FrgLageIst.Location"), System.Drawing.Point)
    Me.L_FrgLageIst.Name = "L_FrgLageIst"
    Me.L_FrgLageIst.RightToLeft = CType(resources.GetObject("L_FrgLageIst.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_FrgLageIst.Size = CType(resources.GetObject("L_FrgLageIst.Size"), System.Drawing.Size)
    Me.L_FrgLageIst.TabIndex = CType(resources.GetObject("L_FrgLageIst.TabIndex"), Integer)
    Me.L_FrgLageIst.Text = resources.GetString("L_FrgLageIst.Text")
    Me.L_FrgLageIst.TextAlign = CType(resources.GetObject("L_FrgLageIst.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgLageIst.Visible = CType(resources.GetObject("L_FrgLageIst.Visible"), Boolean)
    '
    'CB_FrgLageSoll
    '
    Me.CB_FrgLageSoll.AccessibleDescription = CType(resources.GetObject("CB_FrgLageSoll.AccessibleDescription"), String)
    Me.CB_FrgLageSoll.AccessibleName = CType(resources.GetObject("CB_FrgLageSoll.AccessibleName"), String)
    Me.CB_FrgLageSoll.Anchor = CType(resources.GetObject("CB_FrgLageSoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_FrgLageSoll.BackgroundImage = CType(resources.GetObject("CB_FrgLageSoll.BackgroundImage"), System.Drawing.Image)
    Me.CB_FrgLageSoll.Dock = CType(resources.GetObject("CB_FrgLageSoll.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_FrgLageSoll.Enabled = CType(resources.GetObject("CB_FrgLageSoll.Enabled"), Boolean)
    Me.CB_FrgLageSoll.Font = CType(resources.GetObject("CB_FrgLageSoll.Font"), System.Drawing.Font)
    Me.CB_FrgLageSoll.ImeMode = CType(resources.GetObject("CB_FrgLageSoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_FrgLageSoll.IntegralHeight = CType(resources.GetObject("CB_FrgLageSoll.IntegralHeight"), Boolean)
    Me.CB_FrgLageSoll.ItemHeight = CType(resources.GetObject("CB_FrgLageSoll.ItemHeight"), Integer)
    Me.CB_FrgLageSoll.Items.AddRange(New Object() {resources.GetString("CB_FrgLageSoll.Items.Items"), resources.GetString("CB_FrgLageSoll.Items.Items1"), resources.GetString("CB_FrgLageSoll.Items.Items2"), resources.GetString("CB_FrgLageSoll.Items.Items3"), resources.GetString("CB_FrgLageSoll.Items.Items4")})
    Me.CB_FrgLageSoll.Location = CType(resources.GetObject("CB_FrgLageSoll.Location"), System.Drawing.Point)
    Me.CB_FrgLageSoll.MaxDropDownItems = CType(resources.GetObject("CB_FrgLageSoll.MaxDropDownItems"), Integer)
    Me.CB_FrgLageSoll.MaxLength = CType(resources.GetObject("CB_FrgLageSoll.MaxLength"), Integer)
    Me.CB_FrgLageSoll.Name = "CB_FrgLageSoll"
    Me.CB_FrgLageSoll.RightToLeft = CType(resources.GetObject("CB_FrgLageSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_FrgLageSoll.Size = CType(resources.GetObject("CB_FrgLageSoll.Size"), System.Drawing.Size)
    Me.CB_FrgLageSoll.TabIndex = CType(resources.GetObject("CB_FrgLageSoll.TabIndex"), Integer)
    Me.CB_FrgLageSoll.Tag = "4"
    Me.CB_FrgLageSoll.Text = resources.GetString("CB_FrgLageSoll.Text")
    Me.CB_FrgLageSoll.Visible = CType(resources.GetObject("CB_FrgLageSoll.Visible"), Boolean)
    '
    'L_FrgLageSoll
    '
    Me.L_FrgLageSoll.AccessibleDescription = CType(resources.GetObject("L_FrgLageSoll.AccessibleDescription"), String)
    Me.L_FrgLageSoll.AccessibleName = CType(resources.GetObject("L_FrgLageSoll.AccessibleName"), String)
    Me.L_FrgLageSoll.Anchor = CType(resources.GetObject("L_FrgLageSoll.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_FrgLageSoll.AutoSize = CType(resources.GetObject("L_FrgLageSoll.AutoSize"), Boolean)
    Me.L_FrgLageSoll.Dock = CType(resources.GetObject("L_FrgLageSoll.Dock"), System.Windows.Forms.DockStyle)
    Me.L_FrgLageSoll.Enabled = CType(resources.GetObject("L_FrgLageSoll.Enabled"), Boolean)
    Me.L_FrgLageSoll.Font = CType(resources.GetObject("L_FrgLageSoll.Font"), System.Drawing.Font)
    Me.L_FrgLageSoll.Image = CType(resources.GetObject("L_FrgLageSoll.Image"), System.Drawing.Image)
    Me.L_FrgLageSoll.ImageAlign = CType(resources.GetObject("L_FrgLageSoll.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgLageSoll.ImageIndex = CType(resources.GetObject("L_FrgLageSoll.ImageIndex"), Integer)
    Me.L_FrgLageSoll.ImeMode = CType(resources.GetObject("L_FrgLageSoll.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_FrgLageSoll.Location = CType(resources.GetObject("L_FrgLageSoll.Location"), System.Drawing.Point)
    Me.L_FrgLageSoll.Name = "L_FrgLageSoll"
    Me.L_FrgLageSoll.RightToLeft = CType(resources.GetObject("L_FrgLageSoll.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_FrgLageSoll.Size = CType(resources.GetObject("L_FrgLageSoll.Size"), System.Drawing.Size)
    Me.L_FrgLageSoll.TabIndex = CType(resources.GetObject("L_FrgLageSoll.TabIndex"), Integer)
    Me.L_FrgLageSoll.Text = resources.GetString("L_FrgLageSoll.Text")
    Me.L_FrgLageSoll.TextAlign = CType(resources.GetObject("L_FrgLageSoll.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgLageSoll.Visible = CType(resources.GetObject("L_FrgLageSoll.Visible"), Boolean)
    '
    'GB_FrgSollwert
    '
    Me.GB_FrgSollwert.AccessibleDescription = CType(resources.GetObject("GB_FrgSollwert.AccessibleDescription"), String)
    Me.GB_FrgSollwert.AccessibleName = CType(resources.GetObject("GB_FrgSollwert.AccessibleName"), String)
    Me.GB_FrgSollwert.Anchor = CType(resources.GetObject("GB_FrgSollwert.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_FrgSollwert.BackgroundImage = CType(resources.GetObject("GB_FrgSollwert.BackgroundImage"), System.Drawing.Image)
    Me.GB_FrgSollwert.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_FrgSollwert, Me.CB_FrgSollwert})
    Me.GB_FrgSollwert.Dock = CType(resources.GetObject("GB_FrgSollwert.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_FrgSollwert.Enabled = CType(resources.GetObject("GB_FrgSollwert.Enabled"), Boolean)
    Me.GB_FrgSollwert.Font = CType(resources.GetObject("GB_FrgSollwert.Font"), System.Drawing.Font)
    Me.GB_FrgSollwert.ImeMode = CType(resources.GetObject("GB_FrgSollwert.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_FrgSollwert.Location = CType(resources.GetObject("GB_FrgSollwert.Location"), System.Drawing.Point)
    Me.GB_FrgSollwert.Name = "GB_FrgSollwert"
    Me.GB_FrgSollwert.RightToLeft = CType(resources.GetObject("GB_FrgSollwert.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_FrgSollwert.Size = CType(resources.GetObject("GB_FrgSollwert.Size"), System.Drawing.Size)
    Me.GB_FrgSollwert.TabIndex = CType(resources.GetObject("GB_FrgSollwert.TabIndex"), Integer)
    Me.GB_FrgSollwert.TabStop = False
    Me.GB_FrgSollwert.Text = resources.GetString("GB_FrgSollwert.Text")
    Me.GB_FrgSollwert.Visible = CType(resources.GetObject("GB_FrgSollwert.Visible"), Boolean)
    '
    'L_FrgSollwert
    '
    Me.L_FrgSollwert.AccessibleDescription = CType(resources.GetObject("L_FrgSollwert.AccessibleDescription"), String)
    Me.L_FrgSollwert.AccessibleName = CType(resources.GetObject("L_FrgSollwert.AccessibleName"), String)
    Me.L_FrgSollwert.Anchor = CType(resources.GetObject("L_FrgSollwert.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.L_FrgSollwert.AutoSize = CType(resources.GetObject("L_FrgSollwert.AutoSize"), Boolean)
    Me.L_FrgSollwert.Dock = CType(resources.GetObject("L_FrgSollwert.Dock"), System.Windows.Forms.DockStyle)
    Me.L_FrgSollwert.Enabled = CType(resources.GetObject("L_FrgSollwert.Enabled"), Boolean)
    Me.L_FrgSollwert.Font = CType(resources.GetObject("L_FrgSollwert.Font"), System.Drawing.Font)
    Me.L_FrgSollwert.Image = CType(resources.GetObject("L_FrgSollwert.Image"), System.Drawing.Image)
    Me.L_FrgSollwert.ImageAlign = CType(resources.GetObject("L_FrgSollwert.ImageAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgSollwert.ImageIndex = CType(resources.GetObject("L_FrgSollwert.ImageIndex"), Integer)
    Me.L_FrgSollwert.ImeMode = CType(resources.GetObject("L_FrgSollwert.ImeMode"), System.Windows.Forms.ImeMode)
    Me.L_FrgSollwert.Location = CType(resources.GetObject("L_FrgSollwert.Location"), System.Drawing.Point)
    Me.L_FrgSollwert.Name = "L_FrgSollwert"
    Me.L_FrgSollwert.RightToLeft = CType(resources.GetObject("L_FrgSollwert.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.L_FrgSollwert.Size = CType(resources.GetObject("L_FrgSollwert.Size"), System.Drawing.Size)
    Me.L_FrgSollwert.TabIndex = CType(resources.GetObject("L_FrgSollwert.TabIndex"), Integer)
    Me.L_FrgSollwert.Text = resources.GetString("L_FrgSollwert.Text")
    Me.L_FrgSollwert.TextAlign = CType(resources.GetObject("L_FrgSollwert.TextAlign"), System.Drawing.ContentAlignment)
    Me.L_FrgSollwert.Visible = CType(resources.GetObject("L_FrgSollwert.Visible"), Boolean)
    '
    'CB_FrgSollwert
    '
    Me.CB_FrgSollwert.AccessibleDescription = CType(resources.GetObject("CB_FrgSollwert.AccessibleDescription"), String)
    Me.CB_FrgSollwert.AccessibleName = CType(resources.GetObject("CB_FrgSollwert.AccessibleName"), String)
    Me.CB_FrgSollwert.Anchor = CType(resources.GetObject("CB_FrgSollwert.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.CB_FrgSollwert.BackgroundImage = CType(resources.GetObject("CB_FrgSollwert.BackgroundImage"), System.Drawing.Image)
    Me.CB_FrgSollwert.Dock = CType(resources.GetObject("CB_FrgSollwert.Dock"), System.Windows.Forms.DockStyle)
    Me.CB_FrgSollwert.Enabled = CType(resources.GetObject("CB_FrgSollwert.Enabled"), Boolean)
    Me.CB_FrgSollwert.Font = CType(resources.GetObject("CB_FrgSollwert.Font"), System.Drawing.Font)
    Me.CB_FrgSollwert.ImeMode = CType(resources.GetObject("CB_FrgSollwert.ImeMode"), System.Windows.Forms.ImeMode)
    Me.CB_FrgSollwert.IntegralHeight = CType(resources.GetObject("CB_FrgSollwert.IntegralHeight"), Boolean)
    Me.CB_FrgSollwert.ItemHeight = CType(resources.GetObject("CB_FrgSollwert.ItemHeight"), Integer)
    Me.CB_FrgSollwert.Items.AddRange(New Object() {resources.GetString("CB_FrgSollwert.Items.Items"), resources.GetString("CB_FrgSollwert.Items.Items1"), resources.GetString("CB_FrgSollwert.Items.Items2"), resources.GetString("CB_FrgSollwert.Items.Items3"), resources.GetString("CB_FrgSollwert.Items.Items4"), resources.GetString("CB_FrgSollwert.Items.Items5"), resources.GetString("CB_FrgSollwert.Items.Items6"), resources.GetString("CB_FrgSollwert.Items.Items7"), resources.GetString("CB_FrgSollwert.Items.Items8"), resources.GetString("CB_FrgSollwert.Items.Items9")})
    Me.CB_FrgSollwert.Location = CType(resources.GetObject("CB_FrgSollwert.Location"), System.Drawing.Point)
    Me.CB_FrgSollwert.MaxDropDownItems = CType(resources.GetObject("CB_FrgSollwert.MaxDropDownItems"), Integer)
    Me.CB_FrgSollwert.MaxLength = CType(resources.GetObject("CB_FrgSollwert.MaxLength"), Integer)
    Me.CB_FrgSollwert.Name = "CB_FrgSollwert"
    Me.CB_FrgSollwert.RightToLeft = CType(resources.GetObject("CB_FrgSollwert.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.CB_FrgSollwert.Size = CType(resources.GetObject("CB_FrgSollwert.Size"), System.Drawing.Size)
    Me.CB_FrgSollwert.TabIndex = CType(resources.GetObject("CB_FrgSollwert.TabIndex"), Integer)
    Me.CB_FrgSollwert.Tag = "5"
    Me.CB_FrgSollwert.Text = resources.GetString("CB_FrgSollwert.Text")
    Me.CB_FrgSollwert.Visible = CType(resources.GetObject("CB_FrgSollwert.Visible"), Boolean)
    '
    'GB_PosDiff
    '
    Me.GB_PosDiff.AccessibleDescription = CType(resources.GetObject("GB_PosDiff.AccessibleDescription"), String)
    Me.GB_PosDiff.AccessibleName = CType(resources.GetObject("GB_PosDiff.AccessibleName"), String)
    Me.GB_PosDiff.Anchor = CType(resources.GetObject("GB_PosDiff.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GB_PosDiff.BackgroundImage = CType(resources.GetObject("GB_PosDiff.BackgroundImage"), System.Drawing.Image)
    Me.GB_PosDiff.Controls.AddRange(New System.Windows.Forms.Control() {Me.L_FrgLageSoll, Me.CB_FrgLageSoll})
    Me.GB_PosDiff.Dock = CType(resources.GetObject("GB_PosDiff.Dock"), System.Windows.Forms.DockStyle)
    Me.GB_PosDiff.Enabled = CType(resources.GetObject("GB_PosDiff.Enabled"), Boolean)
    Me.GB_PosDiff.Font = CType(resources.GetObject("GB_PosDiff.Font"), System.Drawing.Font)
    Me.GB_PosDiff.ImeMode = CType(resources.GetObject("GB_PosDiff.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GB_PosDiff.Location = CType(resources.GetObject("GB_PosDiff.Location"), System.Drawing.Point)
    Me.GB_PosDiff.Name = "GB_PosDiff"
    Me.GB_PosDiff.RightToLeft = CType(resources.GetObject("GB_PosDiff.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GB_PosDiff.Size = CType(resources.GetObject("GB_PosDiff.Size"), System.Drawing.Size)
    Me.GB_PosDiff.TabIndex = CType(resources.GetObject("GB_PosDiff.TabIndex"), Integer)
    Me.GB_PosDiff.TabStop = False
    Me.GB_PosDiff.Text = resources.GetString("GB_PosDiff.Text")
    Me.GB_PosDiff.Visible = CType(resources.GetObject("GB_PosDiff.Visible"), Boolean)
    '
    'ParamReglerstruktur
    '
    Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
    Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
    Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_PosDiff, Me.GB_Current, Me.LB_PageName, Me.GB_Speed, Me.GB_Pos, Me.GB_FrgSollwert})
    Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.Name = "ParamReglerstruktur"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
    Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
    Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
    Me.GB_Current.ResumeLayout(False)
    Me.GB_Speed.ResumeLayout(False)
    Me.GB_Pos.ResumeLayout(False)
    Me.GB_FrgSollwert.ResumeLayout(False)
    Me.GB_PosDiff.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

#End Region

End Class
