Partial Class ParamTestOnlinePositioning
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TB_Pos As System.Windows.Forms.TextBox
    Friend WithEvents TB_Window As System.Windows.Forms.TextBox
    Friend WithEvents GB_Monitor As System.Windows.Forms.GroupBox
    Friend WithEvents LB_LampeSpdUp As System.Windows.Forms.Label
    Friend WithEvents LB_LampeConst As System.Windows.Forms.Label
    Friend WithEvents LB_LampeBrake As System.Windows.Forms.Label
    Friend WithEvents LB_LampeInPos As System.Windows.Forms.Label
    Friend WithEvents LB_Achtung As System.Windows.Forms.Label
    Friend WithEvents LB_DistUnit1 As System.Windows.Forms.Label
    Friend WithEvents LB_DistUnit2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LB_SpdUnit As System.Windows.Forms.Label
    Friend WithEvents TB_Speed As System.Windows.Forms.TextBox
    Friend WithEvents GB_Setting As System.Windows.Forms.GroupBox
    Friend WithEvents BN_RotUp As System.Windows.Forms.Button
    Friend WithEvents BN_RotDown As System.Windows.Forms.Button
    Friend WithEvents LB_DistUnit3 As System.Windows.Forms.Label
    Friend WithEvents GB_Increment As System.Windows.Forms.GroupBox
    Friend WithEvents TB_IncPos As System.Windows.Forms.TextBox
    Friend WithEvents CB_Reversing As System.Windows.Forms.CheckBox
    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestOnlinePositioning))
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.GB_Setting = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_Window = New System.Windows.Forms.TextBox()
        Me.LB_DistUnit2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB_Speed = New System.Windows.Forms.TextBox()
        Me.LB_SpdUnit = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_Pos = New System.Windows.Forms.TextBox()
        Me.LB_DistUnit1 = New System.Windows.Forms.Label()
        Me.CB_Activate = New System.Windows.Forms.CheckBox()
        Me.GB_Monitor = New System.Windows.Forms.GroupBox()
        Me.LB_LampeSpdUp = New System.Windows.Forms.Label()
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_LampeConst = New System.Windows.Forms.Label()
        Me.LB_LampeBrake = New System.Windows.Forms.Label()
        Me.LB_LampeInPos = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LB_Achtung = New System.Windows.Forms.Label()
        Me.GB_Increment = New System.Windows.Forms.GroupBox()
        Me.CB_Reversing = New System.Windows.Forms.CheckBox()
        Me.BN_RotUp = New System.Windows.Forms.Button()
        Me.BN_RotDown = New System.Windows.Forms.Button()
        Me.TB_IncPos = New System.Windows.Forms.TextBox()
        Me.LB_DistUnit3 = New System.Windows.Forms.Label()
        Me.GB_Setting.SuspendLayout()
        Me.GB_Monitor.SuspendLayout()
        Me.GB_Increment.SuspendLayout()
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
        'GB_Setting
        '
        Me.GB_Setting.AccessibleDescription = CType(resources.GetObject("GB_Setting.AccessibleDescription"), String)
        Me.GB_Setting.AccessibleName = CType(resources.GetObject("GB_Setting.AccessibleName"), String)
        Me.GB_Setting.Anchor = CType(resources.GetObject("GB_Setting.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Setting.BackgroundImage = CType(resources.GetObject("GB_Setting.BackgroundImage"), System.Drawing.Image)
        Me.GB_Setting.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.TB_Window, Me.LB_DistUnit2, Me.Label6, Me.TB_Speed, Me.LB_SpdUnit, Me.Label2, Me.TB_Pos, Me.LB_DistUnit1})
        Me.GB_Setting.Dock = CType(resources.GetObject("GB_Setting.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Setting.Enabled = CType(resources.GetObject("GB_Setting.Enabled"), Boolean)
        Me.GB_Setting.Font = CType(resources.GetObject("GB_Setting.Font"), System.Drawing.Font)
        Me.GB_Setting.ImeMode = CType(resources.GetObject("GB_Setting.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Setting.Location = CType(resources.GetObject("GB_Setting.Location"), System.Drawing.Point)
        Me.GB_Setting.Name = "GB_Setting"
        Me.GB_Setting.RightToLeft = CType(resources.GetObject("GB_Setting.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Setting.Size = CType(resources.GetObject("GB_Setting.Size"), System.Drawing.Size)
        Me.GB_Setting.TabIndex = CType(resources.GetObject("GB_Setting.TabIndex"), Integer)
        Me.GB_Setting.TabStop = False
        Me.GB_Setting.Text = resources.GetString("GB_Setting.Text")
        Me.GB_Setting.Visible = CType(resources.GetObject("GB_Setting.Visible"), Boolean)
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
        'TB_Window
        '
        Me.TB_Window.AccessibleDescription = CType(resources.GetObject("TB_Window.AccessibleDescription"), String)
        Me.TB_Window.AccessibleName = CType(resources.GetObject("TB_Window.AccessibleName"), String)
        Me.TB_Window.Anchor = CType(resources.GetObject("TB_Window.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Window.AutoSize = CType(resources.GetObject("TB_Window.AutoSize"), Boolean)
        Me.TB_Window.BackgroundImage = CType(resources.GetObject("TB_Window.BackgroundImage"), System.Drawing.Image)
        Me.TB_Window.Dock = CType(resources.GetObject("TB_Window.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Window.Enabled = CType(resources.GetObject("TB_Window.Enabled"), Boolean)
        Me.TB_Window.Font = CType(resources.GetObject("TB_Window.Font"), System.Drawing.Font)
        Me.TB_Window.ImeMode = CType(resources.GetObject("TB_Window.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Window.Location = CType(resources.GetObject("TB_Window.Location"), System.Drawing.Point)
        Me.TB_Window.MaxLength = CType(resources.GetObject("TB_Window.MaxLength"), Integer)
        Me.TB_Window.Multiline = CType(resources.GetObject("TB_Window.Multiline"), Boolean)
        Me.TB_Window.Name = "TB_Window"
        Me.TB_Window.PasswordChar = CType(resources.GetObject("TB_Window.PasswordChar"), Char)
        Me.TB_Window.RightToLeft = CType(resources.GetObject("TB_Window.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Window.ScrollBars = CType(resources.GetObject("TB_Window.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Window.Size = CType(resources.GetObject("TB_Window.Size"), System.Drawing.Size)
        Me.TB_Window.TabIndex = CType(resources.GetObject("TB_Window.TabIndex"), Integer)
        Me.TB_Window.Tag = "2"
        Me.TB_Window.Text = resources.GetString("TB_Window.Text")
        Me.TB_Window.TextAlign = CType(resources.GetObject("TB_Window.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Window.Visible = CType(resources.GetObject("TB_Window.Visible"), Boolean)
        Me.TB_Window.WordWrap = CType(resources.GetObject("TB_Window.WordWrap"), Boolean)
        '
        'LB_DistUnit2
        '
        Me.LB_DistUnit2.AccessibleDescription = CType(resources.GetObject("LB_DistUnit2.AccessibleDescription"), String)
        Me.LB_DistUnit2.AccessibleName = CType(resources.GetObject("LB_DistUnit2.AccessibleName"), String)
        Me.LB_DistUnit2.Anchor = CType(resources.GetObject("LB_DistUnit2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DistUnit2.AutoSize = CType(resources.GetObject("LB_DistUnit2.AutoSize"), Boolean)
        Me.LB_DistUnit2.Dock = CType(resources.GetObject("LB_DistUnit2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DistUnit2.Enabled = CType(resources.GetObject("LB_DistUnit2.Enabled"), Boolean)
        Me.LB_DistUnit2.Font = CType(resources.GetObject("LB_DistUnit2.Font"), System.Drawing.Font)
        Me.LB_DistUnit2.Image = CType(resources.GetObject("LB_DistUnit2.Image"), System.Drawing.Image)
        Me.LB_DistUnit2.ImageAlign = CType(resources.GetObject("LB_DistUnit2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit2.ImageIndex = CType(resources.GetObject("LB_DistUnit2.ImageIndex"), Integer)
        Me.LB_DistUnit2.ImeMode = CType(resources.GetObject("LB_DistUnit2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DistUnit2.Location = CType(resources.GetObject("LB_DistUnit2.Location"), System.Drawing.Point)
        Me.LB_DistUnit2.Name = "LB_DistUnit2"
        Me.LB_DistUnit2.RightToLeft = CType(resources.GetObject("LB_DistUnit2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DistUnit2.Size = CType(resources.GetObject("LB_DistUnit2.Size"), System.Drawing.Size)
        Me.LB_DistUnit2.TabIndex = CType(resources.GetObject("LB_DistUnit2.TabIndex"), Integer)
        Me.LB_DistUnit2.Text = resources.GetString("LB_DistUnit2.Text")
        Me.LB_DistUnit2.TextAlign = CType(resources.GetObject("LB_DistUnit2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit2.Visible = CType(resources.GetObject("LB_DistUnit2.Visible"), Boolean)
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
        'TB_Speed
        '
        Me.TB_Speed.AccessibleDescription = CType(resources.GetObject("TB_Speed.AccessibleDescription"), String)
        Me.TB_Speed.AccessibleName = CType(resources.GetObject("TB_Speed.AccessibleName"), String)
        Me.TB_Speed.Anchor = CType(resources.GetObject("TB_Speed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Speed.AutoSize = CType(resources.GetObject("TB_Speed.AutoSize"), Boolean)
        Me.TB_Speed.BackgroundImage = CType(resources.GetObject("TB_Speed.BackgroundImage"), System.Drawing.Image)
        Me.TB_Speed.Dock = CType(resources.GetObject("TB_Speed.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Speed.Enabled = CType(resources.GetObject("TB_Speed.Enabled"), Boolean)
        Me.TB_Speed.Font = CType(resources.GetObject("TB_Speed.Font"), System.Drawing.Font)
        Me.TB_Speed.ImeMode = CType(resources.GetObject("TB_Speed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Speed.Location = CType(resources.GetObject("TB_Speed.Location"), System.Drawing.Point)
        Me.TB_Speed.MaxLength = CType(resources.GetObject("TB_Speed.MaxLength"), Integer)
        Me.TB_Speed.Multiline = CType(resources.GetObject("TB_Speed.Multiline"), Boolean)
        Me.TB_Speed.Name = "TB_Speed"
        Me.TB_Speed.PasswordChar = CType(resources.GetObject("TB_Speed.PasswordChar"), Char)
        Me.TB_Speed.RightToLeft = CType(resources.GetObject("TB_Speed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Speed.ScrollBars = CType(resources.GetObject("TB_Speed.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Speed.Size = CType(resources.GetObject("TB_Speed.Size"), System.Drawing.Size)
        Me.TB_Speed.TabIndex = CType(resources.GetObject("TB_Speed.TabIndex"), Integer)
        Me.TB_Speed.Tag = "3"
        Me.TB_Speed.Text = resources.GetString("TB_Speed.Text")
        Me.TB_Speed.TextAlign = CType(resources.GetObject("TB_Speed.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Speed.Visible = CType(resources.GetObject("TB_Speed.Visible"), Boolean)
        Me.TB_Speed.WordWrap = CType(resources.GetObject("TB_Speed.WordWrap"), Boolean)
        '
        'LB_SpdUnit
        '
        Me.LB_SpdUnit.AccessibleDescription = CType(resources.GetObject("LB_SpdUnit.AccessibleDescription"), String)
        Me.LB_SpdUnit.AccessibleName = CType(resources.GetObject("LB_SpdUnit.AccessibleName"), String)
        Me.LB_SpdUnit.Anchor = CType(resources.GetObject("LB_SpdUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_SpdUnit.AutoSize = CType(resources.GetObject("LB_SpdUnit.AutoSize"), Boolean)
        Me.LB_SpdUnit.Dock = CType(resources.GetObject("LB_SpdUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_SpdUnit.Enabled = CType(resources.GetObject("LB_SpdUnit.Enabled"), Boolean)
        Me.LB_SpdUnit.Font = CType(resources.GetObject("LB_SpdUnit.Font"), System.Drawing.Font)
        Me.LB_SpdUnit.Image = CType(resources.GetObject("LB_SpdUnit.Image"), System.Drawing.Image)
        Me.LB_SpdUnit.ImageAlign = CType(resources.GetObject("LB_SpdUnit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpdUnit.ImageIndex = CType(resources.GetObject("LB_SpdUnit.ImageIndex"), Integer)
        Me.LB_SpdUnit.ImeMode = CType(resources.GetObject("LB_SpdUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_SpdUnit.Location = CType(resources.GetObject("LB_SpdUnit.Location"), System.Drawing.Point)
        Me.LB_SpdUnit.Name = "LB_SpdUnit"
        Me.LB_SpdUnit.RightToLeft = CType(resources.GetObject("LB_SpdUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_SpdUnit.Size = CType(resources.GetObject("LB_SpdUnit.Size"), System.Drawing.Size)
        Me.LB_SpdUnit.TabIndex = CType(resources.GetObject("LB_SpdUnit.TabIndex"), Integer)
        Me.LB_SpdUnit.Text = resources.GetString("LB_SpdUnit.Text")
        Me.LB_SpdUnit.TextAlign = CType(resources.GetObject("LB_SpdUnit.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_SpdUnit.Visible = CType(resources.GetObject("LB_SpdUnit.Visible"), Boolean)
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
        'TB_Pos
        '
        Me.TB_Pos.AccessibleDescription = CType(resources.GetObject("TB_Pos.AccessibleDescription"), String)
        Me.TB_Pos.AccessibleName = CType(resources.GetObject("TB_Pos.AccessibleName"), String)
        Me.TB_Pos.Anchor = CType(resources.GetObject("TB_Pos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Pos.AutoSize = CType(resources.GetObject("TB_Pos.AutoSize"), Boolean)
        Me.TB_Pos.BackgroundImage = CType(resources.GetObject("TB_Pos.BackgroundImage"), System.Drawing.Image)
        Me.TB_Pos.Dock = CType(resources.GetObject("TB_Pos.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Pos.Enabled = CType(resources.GetObject("TB_Pos.Enabled"), Boolean)
        Me.TB_Pos.Font = CType(resources.GetObject("TB_Pos.Font"), System.Drawing.Font)
        Me.TB_Pos.ImeMode = CType(resources.GetObject("TB_Pos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Pos.Location = CType(resources.GetObject("TB_Pos.Location"), System.Drawing.Point)
        Me.TB_Pos.MaxLength = CType(resources.GetObject("TB_Pos.MaxLength"), Integer)
        Me.TB_Pos.Multiline = CType(resources.GetObject("TB_Pos.Multiline"), Boolean)
        Me.TB_Pos.Name = "TB_Pos"
        Me.TB_Pos.PasswordChar = CType(resources.GetObject("TB_Pos.PasswordChar"), Char)
        Me.TB_Pos.RightToLeft = CType(resources.GetObject("TB_Pos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Pos.ScrollBars = CType(resources.GetObject("TB_Pos.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_Pos.Size = CType(resources.GetObject("TB_Pos.Size"), System.Drawing.Size)
        Me.TB_Pos.TabIndex = CType(resources.GetObject("TB_Pos.TabIndex"), Integer)
        Me.TB_Pos.Tag = "1"
        Me.TB_Pos.Text = resources.GetString("TB_Pos.Text")
        Me.TB_Pos.TextAlign = CType(resources.GetObject("TB_Pos.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_Pos.Visible = CType(resources.GetObject("TB_Pos.Visible"), Boolean)
        Me.TB_Pos.WordWrap = CType(resources.GetObject("TB_Pos.WordWrap"), Boolean)
        '
        'LB_DistUnit1
        '
        Me.LB_DistUnit1.AccessibleDescription = CType(resources.GetObject("LB_DistUnit1.AccessibleDescription"), String)
        Me.LB_DistUnit1.AccessibleName = CType(resources.GetObject("LB_DistUnit1.AccessibleName"), String)
        Me.LB_DistUnit1.Anchor = CType(resources.GetObject("LB_DistUnit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DistUnit1.AutoSize = CType(resources.GetObject("LB_DistUnit1.AutoSize"), Boolean)
        Me.LB_DistUnit1.Dock = CType(resources.GetObject("LB_DistUnit1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DistUnit1.Enabled = CType(resources.GetObject("LB_DistUnit1.Enabled"), Boolean)
        Me.LB_DistUnit1.Font = CType(resources.GetObject("LB_DistUnit1.Font"), System.Drawing.Font)
        Me.LB_DistUnit1.Image = CType(resources.GetObject("LB_DistUnit1.Image"), System.Drawing.Image)
        Me.LB_DistUnit1.ImageAlign = CType(resources.GetObject("LB_DistUnit1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit1.ImageIndex = CType(resources.GetObject("LB_DistUnit1.ImageIndex"), Integer)
        Me.LB_DistUnit1.ImeMode = CType(resources.GetObject("LB_DistUnit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DistUnit1.Location = CType(resources.GetObject("LB_DistUnit1.Location"), System.Drawing.Point)
        Me.LB_DistUnit1.Name = "LB_DistUnit1"
        Me.LB_DistUnit1.RightToLeft = CType(resources.GetObject("LB_DistUnit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DistUnit1.Size = CType(resources.GetObject("LB_DistUnit1.Size"), System.Drawing.Size)
        Me.LB_DistUnit1.TabIndex = CType(resources.GetObject("LB_DistUnit1.TabIndex"), Integer)
        Me.LB_DistUnit1.Text = resources.GetString("LB_DistUnit1.Text")
        Me.LB_DistUnit1.TextAlign = CType(resources.GetObject("LB_DistUnit1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit1.Visible = CType(resources.GetObject("LB_DistUnit1.Visible"), Boolean)
        '
        'CB_Activate
        '
        Me.CB_Activate.AccessibleDescription = CType(resources.GetObject("CB_Activate.AccessibleDescription"), String)
        Me.CB_Activate.AccessibleName = CType(resources.GetObject("CB_Activate.AccessibleName"), String)
        Me.CB_Activate.Anchor = CType(resources.GetObject("CB_Activate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Activate.Appearance = CType(resources.GetObject("CB_Activate.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Activate.BackgroundImage = CType(resources.GetObject("CB_Activate.BackgroundImage"), System.Drawing.Image)
        Me.CB_Activate.CheckAlign = CType(resources.GetObject("CB_Activate.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Dock = CType(resources.GetObject("CB_Activate.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Activate.Enabled = CType(resources.GetObject("CB_Activate.Enabled"), Boolean)
        Me.CB_Activate.FlatStyle = CType(resources.GetObject("CB_Activate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Activate.Font = CType(resources.GetObject("CB_Activate.Font"), System.Drawing.Font)
        Me.CB_Activate.Image = CType(resources.GetObject("CB_Activate.Image"), System.Drawing.Image)
        Me.CB_Activate.ImageAlign = CType(resources.GetObject("CB_Activate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.ImageIndex = CType(resources.GetObject("CB_Activate.ImageIndex"), Integer)
        Me.CB_Activate.ImeMode = CType(resources.GetObject("CB_Activate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Activate.Location = CType(resources.GetObject("CB_Activate.Location"), System.Drawing.Point)
        Me.CB_Activate.Name = "CB_Activate"
        Me.CB_Activate.RightToLeft = CType(resources.GetObject("CB_Activate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Activate.Size = CType(resources.GetObject("CB_Activate.Size"), System.Drawing.Size)
        Me.CB_Activate.TabIndex = CType(resources.GetObject("CB_Activate.TabIndex"), Integer)
        Me.CB_Activate.Text = resources.GetString("CB_Activate.Text")
        Me.CB_Activate.TextAlign = CType(resources.GetObject("CB_Activate.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Activate.Visible = CType(resources.GetObject("CB_Activate.Visible"), Boolean)
        '
        'GB_Monitor
        '
        Me.GB_Monitor.AccessibleDescription = CType(resources.GetObject("GB_Monitor.AccessibleDescription"), String)
        Me.GB_Monitor.AccessibleName = CType(resources.GetObject("GB_Monitor.AccessibleName"), String)
        Me.GB_Monitor.Anchor = CType(resources.GetObject("GB_Monitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Monitor.BackgroundImage = CType(resources.GetObject("GB_Monitor.BackgroundImage"), System.Drawing.Image)
        Me.GB_Monitor.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LampeSpdUp, Me.LB_LampeConst, Me.LB_LampeBrake, Me.LB_LampeInPos, Me.Label14, Me.Label15, Me.Label16, Me.Label17})
        Me.GB_Monitor.Dock = CType(resources.GetObject("GB_Monitor.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Monitor.Enabled = CType(resources.GetObject("GB_Monitor.Enabled"), Boolean)
        Me.GB_Monitor.Font = CType(resources.GetObject("GB_Monitor.Font"), System.Drawing.Font)
        Me.GB_Monitor.ImeMode = CType(resources.GetObject("GB_Monitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Monitor.Location = CType(resources.GetObject("GB_Monitor.Location"), System.Drawing.Point)
        Me.GB_Monitor.Name = "GB_Monitor"
        Me.GB_Monitor.RightToLeft = CType(resources.GetObject("GB_Monitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Monitor.Size = CType(resources.GetObject("GB_Monitor.Size"), System.Drawing.Size)
        Me.GB_Monitor.TabIndex = CType(resources.GetObject("GB_Monitor.TabIndex"), Integer)
        Me.GB_Monitor.TabStop = False
        Me.GB_Monitor.Text = resources.GetString("GB_Monitor.Text")
        Me.GB_Monitor.Visible = CType(resources.GetObject("GB_Monitor.Visible"), Boolean)
        '
        'LB_LampeSpdUp
        '
        Me.LB_LampeSpdUp.AccessibleDescription = CType(resources.GetObject("LB_LampeSpdUp.AccessibleDescription"), String)
        Me.LB_LampeSpdUp.AccessibleName = CType(resources.GetObject("LB_LampeSpdUp.AccessibleName"), String)
        Me.LB_LampeSpdUp.Anchor = CType(resources.GetObject("LB_LampeSpdUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeSpdUp.AutoSize = CType(resources.GetObject("LB_LampeSpdUp.AutoSize"), Boolean)
        Me.LB_LampeSpdUp.Dock = CType(resources.GetObject("LB_LampeSpdUp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeSpdUp.Enabled = CType(resources.GetObject("LB_LampeSpdUp.Enabled"), Boolean)
        Me.LB_LampeSpdUp.Font = CType(resources.GetObject("LB_LampeSpdUp.Font"), System.Drawing.Font)
        Me.LB_LampeSpdUp.Image = CType(resources.GetObject("LB_LampeSpdUp.Image"), System.Drawing.Bitmap)
        Me.LB_LampeSpdUp.ImageAlign = CType(resources.GetObject("LB_LampeSpdUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeSpdUp.ImageIndex = CType(resources.GetObject("LB_LampeSpdUp.ImageIndex"), Integer)
        Me.LB_LampeSpdUp.ImageList = Me.MyImageList
        Me.LB_LampeSpdUp.ImeMode = CType(resources.GetObject("LB_LampeSpdUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeSpdUp.Location = CType(resources.GetObject("LB_LampeSpdUp.Location"), System.Drawing.Point)
        Me.LB_LampeSpdUp.Name = "LB_LampeSpdUp"
        Me.LB_LampeSpdUp.RightToLeft = CType(resources.GetObject("LB_LampeSpdUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeSpdUp.Size = CType(resources.GetObject("LB_LampeSpdUp.Size"), System.Drawing.Size)
        Me.LB_LampeSpdUp.TabIndex = CType(resources.GetObject("LB_LampeSpdUp.TabIndex"), Integer)
        Me.LB_LampeSpdUp.Text = resources.GetString("LB_LampeSpdUp.Text")
        Me.LB_LampeSpdUp.TextAlign = CType(resources.GetObject("LB_LampeSpdUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeSpdUp.Visible = CType(resources.GetObject("LB_LampeSpdUp.Visible"), Boolean)
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_LampeConst
        '
        Me.LB_LampeConst.AccessibleDescription = CType(resources.GetObject("LB_LampeConst.AccessibleDescription"), String)
        Me.LB_LampeConst.AccessibleName = CType(resources.GetObject("LB_LampeConst.AccessibleName"), String)
        Me.LB_LampeConst.Anchor = CType(resources.GetObject("LB_LampeConst.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeConst.AutoSize = CType(resources.GetObject("LB_LampeConst.AutoSize"), Boolean)
        Me.LB_LampeConst.Dock = CType(resources.GetObject("LB_LampeConst.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeConst.Enabled = CType(resources.GetObject("LB_LampeConst.Enabled"), Boolean)
        Me.LB_LampeConst.Font = CType(resources.GetObject("LB_LampeConst.Font"), System.Drawing.Font)
        Me.LB_LampeConst.Image = CType(resources.GetObject("LB_LampeConst.Image"), System.Drawing.Bitmap)
        Me.LB_LampeConst.ImageAlign = CType(resources.GetObject("LB_LampeConst.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeConst.ImageIndex = CType(resources.GetObject("LB_LampeConst.ImageIndex"), Integer)
        Me.LB_LampeConst.ImageList = Me.MyImageList
        Me.LB_LampeConst.ImeMode = CType(resources.GetObject("LB_LampeConst.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeConst.Location = CType(resources.GetObject("LB_LampeConst.Location"), System.Drawing.Point)
        Me.LB_LampeConst.Name = "LB_LampeConst"
        Me.LB_LampeConst.RightToLeft = CType(resources.GetObject("LB_LampeConst.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeConst.Size = CType(resources.GetObject("LB_LampeConst.Size"), System.Drawing.Size)
        Me.LB_LampeConst.TabIndex = CType(resources.GetObject("LB_LampeConst.TabIndex"), Integer)
        Me.LB_LampeConst.Text = resources.GetString("LB_LampeConst.Text")
        Me.LB_LampeConst.TextAlign = CType(resources.GetObject("LB_LampeConst.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeConst.Visible = CType(resources.GetObject("LB_LampeConst.Visible"), Boolean)
        '
        'LB_LampeBrake
        '
        Me.LB_LampeBrake.AccessibleDescription = CType(resources.GetObject("LB_LampeBrake.AccessibleDescription"), String)
        Me.LB_LampeBrake.AccessibleName = CType(resources.GetObject("LB_LampeBrake.AccessibleName"), String)
        Me.LB_LampeBrake.Anchor = CType(resources.GetObject("LB_LampeBrake.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeBrake.AutoSize = CType(resources.GetObject("LB_LampeBrake.AutoSize"), Boolean)
        Me.LB_LampeBrake.Dock = CType(resources.GetObject("LB_LampeBrake.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeBrake.Enabled = CType(resources.GetObject("LB_LampeBrake.Enabled"), Boolean)
        Me.LB_LampeBrake.Font = CType(resources.GetObject("LB_LampeBrake.Font"), System.Drawing.Font)
        Me.LB_LampeBrake.Image = CType(resources.GetObject("LB_LampeBrake.Image"), System.Drawing.Bitmap)
        Me.LB_LampeBrake.ImageAlign = CType(resources.GetObject("LB_LampeBrake.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeBrake.ImageIndex = CType(resources.GetObject("LB_LampeBrake.ImageIndex"), Integer)
        Me.LB_LampeBrake.ImageList = Me.MyImageList
        Me.LB_LampeBrake.ImeMode = CType(resources.GetObject("LB_LampeBrake.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeBrake.Location = CType(resources.GetObject("LB_LampeBrake.Location"), System.Drawing.Point)
        Me.LB_LampeBrake.Name = "LB_LampeBrake"
        Me.LB_LampeBrake.RightToLeft = CType(resources.GetObject("LB_LampeBrake.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeBrake.Size = CType(resources.GetObject("LB_LampeBrake.Size"), System.Drawing.Size)
        Me.LB_LampeBrake.TabIndex = CType(resources.GetObject("LB_LampeBrake.TabIndex"), Integer)
        Me.LB_LampeBrake.Text = resources.GetString("LB_LampeBrake.Text")
        Me.LB_LampeBrake.TextAlign = CType(resources.GetObject("LB_LampeBrake.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeBrake.Visible = CType(resources.GetObject("LB_LampeBrake.Visible"), Boolean)
        '
        'LB_LampeInPos
        '
        Me.LB_LampeInPos.AccessibleDescription = CType(resources.GetObject("LB_LampeInPos.AccessibleDescription"), String)
        Me.LB_LampeInPos.AccessibleName = CType(resources.GetObject("LB_LampeInPos.AccessibleName"), String)
        Me.LB_LampeInPos.Anchor = CType(resources.GetObject("LB_LampeInPos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeInPos.AutoSize = CType(resources.GetObject("LB_LampeInPos.AutoSize"), Boolean)
        Me.LB_LampeInPos.Dock = CType(resources.GetObject("LB_LampeInPos.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeInPos.Enabled = CType(resources.GetObject("LB_LampeInPos.Enabled"), Boolean)
        Me.LB_LampeInPos.Font = CType(resources.GetObject("LB_LampeInPos.Font"), System.Drawing.Font)
        Me.LB_LampeInPos.Image = CType(resources.GetObject("LB_LampeInPos.Image"), System.Drawing.Bitmap)
        Me.LB_LampeInPos.ImageAlign = CType(resources.GetObject("LB_LampeInPos.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeInPos.ImageIndex = CType(resources.GetObject("LB_LampeInPos.ImageIndex"), Integer)
        Me.LB_LampeInPos.ImageList = Me.MyImageList
        Me.LB_LampeInPos.ImeMode = CType(resources.GetObject("LB_LampeInPos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeInPos.Location = CType(resources.GetObject("LB_LampeInPos.Location"), System.Drawing.Point)
        Me.LB_LampeInPos.Name = "LB_LampeInPos"
        Me.LB_LampeInPos.RightToLeft = CType(resources.GetObject("LB_LampeInPos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeInPos.Size = CType(resources.GetObject("LB_LampeInPos.Size"), System.Drawing.Size)
        Me.LB_LampeInPos.TabIndex = CType(resources.GetObject("LB_LampeInPos.TabIndex"), Integer)
        Me.LB_LampeInPos.Text = resources.GetString("LB_LampeInPos.Text")
        Me.LB_LampeInPos.TextAlign = CType(resources.GetObject("LB_LampeInPos.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeInPos.Visible = CType(resources.GetObject("LB_LampeInPos.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = CType(resources.GetObject("Label14.AccessibleDescription"), String)
        Me.Label14.AccessibleName = CType(resources.GetObject("Label14.AccessibleName"), String)
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = CType(resources.GetObject("Label15.AccessibleDescription"), String)
        Me.Label15.AccessibleName = CType(resources.GetObject("Label15.AccessibleName"), String)
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = CType(resources.GetObject("Label16.AccessibleDescription"), String)
        Me.Label16.AccessibleName = CType(resources.GetObject("Label16.AccessibleName"), String)
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = CType(resources.GetObject("Label17.AccessibleDescription"), String)
        Me.Label17.AccessibleName = CType(resources.GetObject("Label17.AccessibleName"), String)
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'LB_Achtung
        '
        Me.LB_Achtung.AccessibleDescription = CType(resources.GetObject("LB_Achtung.AccessibleDescription"), String)
        Me.LB_Achtung.AccessibleName = CType(resources.GetObject("LB_Achtung.AccessibleName"), String)
        Me.LB_Achtung.Anchor = CType(resources.GetObject("LB_Achtung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Achtung.AutoSize = CType(resources.GetObject("LB_Achtung.AutoSize"), Boolean)
        Me.LB_Achtung.Dock = CType(resources.GetObject("LB_Achtung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Achtung.Enabled = CType(resources.GetObject("LB_Achtung.Enabled"), Boolean)
        Me.LB_Achtung.Font = CType(resources.GetObject("LB_Achtung.Font"), System.Drawing.Font)
        Me.LB_Achtung.Image = CType(resources.GetObject("LB_Achtung.Image"), System.Drawing.Image)
        Me.LB_Achtung.ImageAlign = CType(resources.GetObject("LB_Achtung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Achtung.ImageIndex = CType(resources.GetObject("LB_Achtung.ImageIndex"), Integer)
        Me.LB_Achtung.ImeMode = CType(resources.GetObject("LB_Achtung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Achtung.Location = CType(resources.GetObject("LB_Achtung.Location"), System.Drawing.Point)
        Me.LB_Achtung.Name = "LB_Achtung"
        Me.LB_Achtung.RightToLeft = CType(resources.GetObject("LB_Achtung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Achtung.Size = CType(resources.GetObject("LB_Achtung.Size"), System.Drawing.Size)
        Me.LB_Achtung.TabIndex = CType(resources.GetObject("LB_Achtung.TabIndex"), Integer)
        Me.LB_Achtung.Text = resources.GetString("LB_Achtung.Text")
        Me.LB_Achtung.TextAlign = CType(resources.GetObject("LB_Achtung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Achtung.Visible = CType(resources.GetObject("LB_Achtung.Visible"), Boolean)
        '
        'GB_Increment
        '
        Me.GB_Increment.AccessibleDescription = CType(resources.GetObject("GB_Increment.AccessibleDescription"), String)
        Me.GB_Increment.AccessibleName = CType(resources.GetObject("GB_Increment.AccessibleName"), String)
        Me.GB_Increment.Anchor = CType(resources.GetObject("GB_Increment.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Increment.BackgroundImage = CType(resources.GetObject("GB_Increment.BackgroundImage"), System.Drawing.Image)
        Me.GB_Increment.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_Reversing, Me.BN_RotUp, Me.BN_RotDown, Me.TB_IncPos, Me.LB_DistUnit3})
        Me.GB_Increment.Dock = CType(resources.GetObject("GB_Increment.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Increment.Enabled = CType(resources.GetObject("GB_Increment.Enabled"), Boolean)
        Me.GB_Increment.Font = CType(resources.GetObject("GB_Increment.Font"), System.Drawing.Font)
        Me.GB_Increment.ImeMode = CType(resources.GetObject("GB_Increment.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Increment.Location = CType(resources.GetObject("GB_Increment.Location"), System.Drawing.Point)
        Me.GB_Increment.Name = "GB_Increment"
        Me.GB_Increment.RightToLeft = CType(resources.GetObject("GB_Increment.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Increment.Size = CType(resources.GetObject("GB_Increment.Size"), System.Drawing.Size)
        Me.GB_Increment.TabIndex = CType(resources.GetObject("GB_Increment.TabIndex"), Integer)
        Me.GB_Increment.TabStop = False
        Me.GB_Increment.Text = resources.GetString("GB_Increment.Text")
        Me.GB_Increment.Visible = CType(resources.GetObject("GB_Increment.Visible"), Boolean)
        '
        'CB_Reversing
        '
        Me.CB_Reversing.AccessibleDescription = CType(resources.GetObject("CB_Reversing.AccessibleDescription"), String)
        Me.CB_Reversing.AccessibleName = CType(resources.GetObject("CB_Reversing.AccessibleName"), String)
        Me.CB_Reversing.Anchor = CType(resources.GetObject("CB_Reversing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_Reversing.Appearance = CType(resources.GetObject("CB_Reversing.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_Reversing.BackgroundImage = CType(resources.GetObject("CB_Reversing.BackgroundImage"), System.Drawing.Image)
        Me.CB_Reversing.CheckAlign = CType(resources.GetObject("CB_Reversing.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reversing.Dock = CType(resources.GetObject("CB_Reversing.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_Reversing.Enabled = CType(resources.GetObject("CB_Reversing.Enabled"), Boolean)
        Me.CB_Reversing.FlatStyle = CType(resources.GetObject("CB_Reversing.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_Reversing.Font = CType(resources.GetObject("CB_Reversing.Font"), System.Drawing.Font)
        Me.CB_Reversing.Image = CType(resources.GetObject("CB_Reversing.Image"), System.Drawing.Image)
        Me.CB_Reversing.ImageAlign = CType(resources.GetObject("CB_Reversing.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reversing.ImageIndex = CType(resources.GetObject("CB_Reversing.ImageIndex"), Integer)
        Me.CB_Reversing.ImeMode = CType(resources.GetObject("CB_Reversing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_Reversing.Location = CType(resources.GetObject("CB_Reversing.Location"), System.Drawing.Point)
        Me.CB_Reversing.Name = "CB_Reversing"
        Me.CB_Reversing.RightToLeft = CType(resources.GetObject("CB_Reversing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_Reversing.Size = CType(resources.GetObject("CB_Reversing.Size"), System.Drawing.Size)
        Me.CB_Reversing.TabIndex = CType(resources.GetObject("CB_Reversing.TabIndex"), Integer)
        Me.CB_Reversing.Text = resources.GetString("CB_Reversing.Text")
        Me.CB_Reversing.TextAlign = CType(resources.GetObject("CB_Reversing.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_Reversing.Visible = CType(resources.GetObject("CB_Reversing.Visible"), Boolean)
        '
        'BN_RotUp
        '
        Me.BN_RotUp.AccessibleDescription = CType(resources.GetObject("BN_RotUp.AccessibleDescription"), String)
        Me.BN_RotUp.AccessibleName = CType(resources.GetObject("BN_RotUp.AccessibleName"), String)
        Me.BN_RotUp.Anchor = CType(resources.GetObject("BN_RotUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_RotUp.BackgroundImage = CType(resources.GetObject("BN_RotUp.BackgroundImage"), System.Drawing.Image)
        Me.BN_RotUp.Dock = CType(resources.GetObject("BN_RotUp.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_RotUp.Enabled = CType(resources.GetObject("BN_RotUp.Enabled"), Boolean)
        Me.BN_RotUp.FlatStyle = CType(resources.GetObject("BN_RotUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_RotUp.Font = CType(resources.GetObject("BN_RotUp.Font"), System.Drawing.Font)
        Me.BN_RotUp.Image = CType(resources.GetObject("BN_RotUp.Image"), System.Drawing.Image)
        Me.BN_RotUp.ImageAlign = CType(resources.GetObject("BN_RotUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_RotUp.ImageIndex = CType(resources.GetObject("BN_RotUp.ImageIndex"), Integer)
        Me.BN_RotUp.ImeMode = CType(resources.GetObject("BN_RotUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_RotUp.Location = CType(resources.GetObject("BN_RotUp.Location"), System.Drawing.Point)
        Me.BN_RotUp.Name = "BN_RotUp"
        Me.BN_RotUp.RightToLeft = CType(resources.GetObject("BN_RotUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_RotUp.Size = CType(resources.GetObject("BN_RotUp.Size"), System.Drawing.Size)
        Me.BN_RotUp.TabIndex = CType(resources.GetObject("BN_RotUp.TabIndex"), Integer)
        Me.BN_RotUp.Tag = "1"
        Me.BN_RotUp.Text = resources.GetString("BN_RotUp.Text")
        Me.BN_RotUp.TextAlign = CType(resources.GetObject("BN_RotUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_RotUp.Visible = CType(resources.GetObject("BN_RotUp.Visible"), Boolean)
        '
        'BN_RotDown
        '
        Me.BN_RotDown.AccessibleDescription = CType(resources.GetObject("BN_RotDown.AccessibleDescription"), String)
        Me.BN_RotDown.AccessibleName = CType(resources.GetObject("BN_RotDown.AccessibleName"), String)
        Me.BN_RotDown.Anchor = CType(resources.GetObject("BN_RotDown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_RotDown.BackgroundImage = CType(resources.GetObject("BN_RotDown.BackgroundImage"), System.Drawing.Image)
        Me.BN_RotDown.Dock = CType(resources.GetObject("BN_RotDown.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_RotDown.Enabled = CType(resources.GetObject("BN_RotDown.Enabled"), Boolean)
        Me.BN_RotDown.FlatStyle = CType(resources.GetObject("BN_RotDown.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_RotDown.Font = CType(resources.GetObject("BN_RotDown.Font"), System.Drawing.Font)
        Me.BN_RotDown.Image = CType(resources.GetObject("BN_RotDown.Image"), System.Drawing.Image)
        Me.BN_RotDown.ImageAlign = CType(resources.GetObject("BN_RotDown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_RotDown.ImageIndex = CType(resources.GetObject("BN_RotDown.ImageIndex"), Integer)
        Me.BN_RotDown.ImeMode = CType(resources.GetObject("BN_RotDown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_RotDown.Location = CType(resources.GetObject("BN_RotDown.Location"), System.Drawing.Point)
        Me.BN_RotDown.Name = "BN_RotDown"
        Me.BN_RotDown.RightToLeft = CType(resources.GetObject("BN_RotDown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_RotDown.Size = CType(resources.GetObject("BN_RotDown.Size"), System.Drawing.Size)
        Me.BN_RotDown.TabIndex = CType(resources.GetObject("BN_RotDown.TabIndex"), Integer)
        Me.BN_RotDown.Tag = "-1"
        Me.BN_RotDown.Text = resources.GetString("BN_RotDown.Text")
        Me.BN_RotDown.TextAlign = CType(resources.GetObject("BN_RotDown.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_RotDown.Visible = CType(resources.GetObject("BN_RotDown.Visible"), Boolean)
        '
        'TB_IncPos
        '
        Me.TB_IncPos.AccessibleDescription = CType(resources.GetObject("TB_IncPos.AccessibleDescription"), String)
        Me.TB_IncPos.AccessibleName = CType(resources.GetObject("TB_IncPos.AccessibleName"), String)
        Me.TB_IncPos.Anchor = CType(resources.GetObject("TB_IncPos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_IncPos.AutoSize = CType(resources.GetObject("TB_IncPos.AutoSize"), Boolean)
        Me.TB_IncPos.BackgroundImage = CType(resources.GetObject("TB_IncPos.BackgroundImage"), System.Drawing.Image)
        Me.TB_IncPos.Dock = CType(resources.GetObject("TB_IncPos.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_IncPos.Enabled = CType(resources.GetObject("TB_IncPos.Enabled"), Boolean)
        Me.TB_IncPos.Font = CType(resources.GetObject("TB_IncPos.Font"), System.Drawing.Font)
        Me.TB_IncPos.ImeMode = CType(resources.GetObject("TB_IncPos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_IncPos.Location = CType(resources.GetObject("TB_IncPos.Location"), System.Drawing.Point)
        Me.TB_IncPos.MaxLength = CType(resources.GetObject("TB_IncPos.MaxLength"), Integer)
        Me.TB_IncPos.Multiline = CType(resources.GetObject("TB_IncPos.Multiline"), Boolean)
        Me.TB_IncPos.Name = "TB_IncPos"
        Me.TB_IncPos.PasswordChar = CType(resources.GetObject("TB_IncPos.PasswordChar"), Char)
        Me.TB_IncPos.RightToLeft = CType(resources.GetObject("TB_IncPos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_IncPos.ScrollBars = CType(resources.GetObject("TB_IncPos.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_IncPos.Size = CType(resources.GetObject("TB_IncPos.Size"), System.Drawing.Size)
        Me.TB_IncPos.TabIndex = CType(resources.GetObject("TB_IncPos.TabIndex"), Integer)
        Me.TB_IncPos.Tag = "0"
        Me.TB_IncPos.Text = resources.GetString("TB_IncPos.Text")
        Me.TB_IncPos.TextAlign = CType(resources.GetObject("TB_IncPos.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_IncPos.Visible = CType(resources.GetObject("TB_IncPos.Visible"), Boolean)
        Me.TB_IncPos.WordWrap = CType(resources.GetObject("TB_IncPos.WordWrap"), Boolean)
        '
        'LB_DistUnit3
        '
        Me.LB_DistUnit3.AccessibleDescription = CType(resources.GetObject("LB_DistUnit3.AccessibleDescription"), String)
        Me.LB_DistUnit3.AccessibleName = CType(resources.GetObject("LB_DistUnit3.AccessibleName"), String)
        Me.LB_DistUnit3.Anchor = CType(resources.GetObject("LB_DistUnit3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_DistUnit3.AutoSize = CType(resources.GetObject("LB_DistUnit3.AutoSize"), Boolean)
        Me.LB_DistUnit3.Dock = CType(resources.GetObject("LB_DistUnit3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_DistUnit3.Enabled = CType(resources.GetObject("LB_DistUnit3.Enabled"), Boolean)
        Me.LB_DistUnit3.Font = CType(resources.GetObject("LB_DistUnit3.Font"), System.Drawing.Font)
        Me.LB_DistUnit3.Image = CType(resources.GetObject("LB_DistUnit3.Image"), System.Drawing.Image)
        Me.LB_DistUnit3.ImageAlign = CType(resources.GetObject("LB_DistUnit3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit3.ImageIndex = CType(resources.GetObject("LB_DistUnit3.ImageIndex"), Integer)
        Me.LB_DistUnit3.ImeMode = CType(resources.GetObject("LB_DistUnit3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_DistUnit3.Location = CType(resources.GetObject("LB_DistUnit3.Location"), System.Drawing.Point)
        Me.LB_DistUnit3.Name = "LB_DistUnit3"
        Me.LB_DistUnit3.RightToLeft = CType(resources.GetObject("LB_DistUnit3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_DistUnit3.Size = CType(resources.GetObject("LB_DistUnit3.Size"), System.Drawing.Size)
        Me.LB_DistUnit3.TabIndex = CType(resources.GetObject("LB_DistUnit3.TabIndex"), Integer)
        Me.LB_DistUnit3.Text = resources.GetString("LB_DistUnit3.Text")
        Me.LB_DistUnit3.TextAlign = CType(resources.GetObject("LB_DistUnit3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_DistUnit3.Visible = CType(resources.GetObject("LB_DistUnit3.Visible"), Boolean)
        '
        'ParamTestOnlinePositioning
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Increment, Me.GB_Monitor, Me.CB_Activate, Me.GB_Setting, Me.LB_PageName, Me.LB_Achtung})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamTestPositioniersteuerung"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Setting.ResumeLayout(False)
        Me.GB_Monitor.ResumeLayout(False)
        Me.GB_Increment.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
