Partial Class ParamGeneralInfo

    'Die Form überschreibt den Löschvorgang der Basisklasse und bereinigt die Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents LB_H8Version As System.Windows.Forms.Label
    Friend WithEvents LB_Nennstrom As System.Windows.Forms.Label
    Friend WithEvents LB_Typ As System.Windows.Forms.Label
    Friend WithEvents LB_Seriennummer As System.Windows.Forms.Label
    Friend WithEvents LB_Nennspannung As System.Windows.Forms.Label
    Friend WithEvents LB_Plus_24V As System.Windows.Forms.Label
    Friend WithEvents LB_BS_passiv As System.Windows.Forms.Label
    Friend WithEvents LB_BS_aktiv As System.Windows.Forms.Label
    Friend WithEvents LB_ASIC_2 As System.Windows.Forms.Label
    Friend WithEvents LB_ASIC_1 As System.Windows.Forms.Label
    Friend WithEvents LB_RAM As System.Windows.Forms.Label
    Friend WithEvents LB_CanBus As System.Windows.Forms.Label
    Friend WithEvents LB_Positionier As System.Windows.Forms.Label
    Friend WithEvents LB_Tabelle As System.Windows.Forms.Label
    Friend WithEvents LB_EXE_Funktion As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LB_LNennspannung As System.Windows.Forms.Label
    Friend WithEvents LB_LBetriebstunden As System.Windows.Forms.Label
    Friend WithEvents LB_Lasicversionen As System.Windows.Forms.Label
    Friend WithEvents LB_LExeFunktion As System.Windows.Forms.Label
    Friend WithEvents LB_LH8Softwarever As System.Windows.Forms.Label
    Friend WithEvents LB_LGeraetnenstrom As System.Windows.Forms.Label
    Friend WithEvents LB_LTabelleninterpolation As System.Windows.Forms.Label
    Friend WithEvents LB_LGeraettyp As System.Windows.Forms.Label
    Friend WithEvents LB_LSeriennummer As System.Windows.Forms.Label
    Friend WithEvents LB_LPositioniersteurung As System.Windows.Forms.Label
    Friend WithEvents LB_LRAM As System.Windows.Forms.Label
    Friend WithEvents LB_LCanBus As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralInfo))
        Me.LB_Plus_24V = New System.Windows.Forms.Label()
        Me.LB_Nennspannung = New System.Windows.Forms.Label()
        Me.LB_LNennspannung = New System.Windows.Forms.Label()
        Me.LB_BS_passiv = New System.Windows.Forms.Label()
        Me.LB_BS_aktiv = New System.Windows.Forms.Label()
        Me.LB_LBetriebstunden = New System.Windows.Forms.Label()
        Me.LB_ASIC_2 = New System.Windows.Forms.Label()
        Me.LB_ASIC_1 = New System.Windows.Forms.Label()
        Me.LB_Lasicversionen = New System.Windows.Forms.Label()
        Me.LB_LExeFunktion = New System.Windows.Forms.Label()
        Me.LB_H8Version = New System.Windows.Forms.Label()
        Me.LB_LH8Softwarever = New System.Windows.Forms.Label()
        Me.LB_Nennstrom = New System.Windows.Forms.Label()
        Me.LB_LGeraetnenstrom = New System.Windows.Forms.Label()
        Me.LB_LTabelleninterpolation = New System.Windows.Forms.Label()
        Me.LB_Typ = New System.Windows.Forms.Label()
        Me.LB_LGeraettyp = New System.Windows.Forms.Label()
        Me.LB_Seriennummer = New System.Windows.Forms.Label()
        Me.LB_LSeriennummer = New System.Windows.Forms.Label()
        Me.LB_LPositioniersteurung = New System.Windows.Forms.Label()
        Me.LB_RAM = New System.Windows.Forms.Label()
        Me.LB_LRAM = New System.Windows.Forms.Label()
        Me.LB_LCanBus = New System.Windows.Forms.Label()
        Me.LB_CanBus = New System.Windows.Forms.Label()
        Me.LB_Positionier = New System.Windows.Forms.Label()
        Me.LB_Tabelle = New System.Windows.Forms.Label()
        Me.LB_EXE_Funktion = New System.Windows.Forms.Label()
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LB_Plus_24V
        '
        Me.LB_Plus_24V.AccessibleDescription = CType(resources.GetObject("LB_Plus_24V.AccessibleDescription"), String)
        Me.LB_Plus_24V.AccessibleName = CType(resources.GetObject("LB_Plus_24V.AccessibleName"), String)
        Me.LB_Plus_24V.Anchor = CType(resources.GetObject("LB_Plus_24V.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Plus_24V.AutoSize = CType(resources.GetObject("LB_Plus_24V.AutoSize"), Boolean)
        Me.LB_Plus_24V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Plus_24V.Dock = CType(resources.GetObject("LB_Plus_24V.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Plus_24V.Enabled = CType(resources.GetObject("LB_Plus_24V.Enabled"), Boolean)
        Me.LB_Plus_24V.Font = CType(resources.GetObject("LB_Plus_24V.Font"), System.Drawing.Font)
        Me.LB_Plus_24V.Image = CType(resources.GetObject("LB_Plus_24V.Image"), System.Drawing.Image)
        Me.LB_Plus_24V.ImageAlign = CType(resources.GetObject("LB_Plus_24V.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Plus_24V.ImageIndex = CType(resources.GetObject("LB_Plus_24V.ImageIndex"), Integer)
        Me.LB_Plus_24V.ImeMode = CType(resources.GetObject("LB_Plus_24V.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Plus_24V.Location = CType(resources.GetObject("LB_Plus_24V.Location"), System.Drawing.Point)
        Me.LB_Plus_24V.Name = "LB_Plus_24V"
        Me.LB_Plus_24V.RightToLeft = CType(resources.GetObject("LB_Plus_24V.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Plus_24V.Size = CType(resources.GetObject("LB_Plus_24V.Size"), System.Drawing.Size)
        Me.LB_Plus_24V.TabIndex = CType(resources.GetObject("LB_Plus_24V.TabIndex"), Integer)
        Me.LB_Plus_24V.Text = resources.GetString("LB_Plus_24V.Text")
        Me.LB_Plus_24V.TextAlign = CType(resources.GetObject("LB_Plus_24V.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Plus_24V.Visible = CType(resources.GetObject("LB_Plus_24V.Visible"), Boolean)
        '
        'LB_Nennspannung
        '
        Me.LB_Nennspannung.AccessibleDescription = CType(resources.GetObject("LB_Nennspannung.AccessibleDescription"), String)
        Me.LB_Nennspannung.AccessibleName = CType(resources.GetObject("LB_Nennspannung.AccessibleName"), String)
        Me.LB_Nennspannung.Anchor = CType(resources.GetObject("LB_Nennspannung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Nennspannung.AutoSize = CType(resources.GetObject("LB_Nennspannung.AutoSize"), Boolean)
        Me.LB_Nennspannung.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Nennspannung.Dock = CType(resources.GetObject("LB_Nennspannung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Nennspannung.Enabled = CType(resources.GetObject("LB_Nennspannung.Enabled"), Boolean)
        Me.LB_Nennspannung.Font = CType(resources.GetObject("LB_Nennspannung.Font"), System.Drawing.Font)
        Me.LB_Nennspannung.Image = CType(resources.GetObject("LB_Nennspannung.Image"), System.Drawing.Image)
        Me.LB_Nennspannung.ImageAlign = CType(resources.GetObject("LB_Nennspannung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Nennspannung.ImageIndex = CType(resources.GetObject("LB_Nennspannung.ImageIndex"), Integer)
        Me.LB_Nennspannung.ImeMode = CType(resources.GetObject("LB_Nennspannung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Nennspannung.Location = CType(resources.GetObject("LB_Nennspannung.Location"), System.Drawing.Point)
        Me.LB_Nennspannung.Name = "LB_Nennspannung"
        Me.LB_Nennspannung.RightToLeft = CType(resources.GetObject("LB_Nennspannung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Nennspannung.Size = CType(resources.GetObject("LB_Nennspannung.Size"), System.Drawing.Size)
        Me.LB_Nennspannung.TabIndex = CType(resources.GetObject("LB_Nennspannung.TabIndex"), Integer)
        Me.LB_Nennspannung.Text = resources.GetString("LB_Nennspannung.Text")
        Me.LB_Nennspannung.TextAlign = CType(resources.GetObject("LB_Nennspannung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Nennspannung.Visible = CType(resources.GetObject("LB_Nennspannung.Visible"), Boolean)
        '
        'LB_LNennspannung
        '
        Me.LB_LNennspannung.AccessibleDescription = CType(resources.GetObject("LB_LNennspannung.AccessibleDescription"), String)
        Me.LB_LNennspannung.AccessibleName = CType(resources.GetObject("LB_LNennspannung.AccessibleName"), String)
        Me.LB_LNennspannung.Anchor = CType(resources.GetObject("LB_LNennspannung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LNennspannung.AutoSize = CType(resources.GetObject("LB_LNennspannung.AutoSize"), Boolean)
        Me.LB_LNennspannung.Dock = CType(resources.GetObject("LB_LNennspannung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LNennspannung.Enabled = CType(resources.GetObject("LB_LNennspannung.Enabled"), Boolean)
        Me.LB_LNennspannung.Font = CType(resources.GetObject("LB_LNennspannung.Font"), System.Drawing.Font)
        Me.LB_LNennspannung.Image = CType(resources.GetObject("LB_LNennspannung.Image"), System.Drawing.Image)
        Me.LB_LNennspannung.ImageAlign = CType(resources.GetObject("LB_LNennspannung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LNennspannung.ImageIndex = CType(resources.GetObject("LB_LNennspannung.ImageIndex"), Integer)
        Me.LB_LNennspannung.ImeMode = CType(resources.GetObject("LB_LNennspannung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LNennspannung.Location = CType(resources.GetObject("LB_LNennspannung.Location"), System.Drawing.Point)
        Me.LB_LNennspannung.Name = "LB_LNennspannung"
        Me.LB_LNennspannung.RightToLeft = CType(resources.GetObject("LB_LNennspannung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LNennspannung.Size = CType(resources.GetObject("LB_LNennspannung.Size"), System.Drawing.Size)
        Me.LB_LNennspannung.TabIndex = CType(resources.GetObject("LB_LNennspannung.TabIndex"), Integer)
        Me.LB_LNennspannung.Text = resources.GetString("LB_LNennspannung.Text")
        Me.LB_LNennspannung.TextAlign = CType(resources.GetObject("LB_LNennspannung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LNennspannung.Visible = CType(resources.GetObject("LB_LNennspannung.Visible"), Boolean)
        '
        'LB_BS_passiv
        '
        Me.LB_BS_passiv.AccessibleDescription = CType(resources.GetObject("LB_BS_passiv.AccessibleDescription"), String)
        Me.LB_BS_passiv.AccessibleName = CType(resources.GetObject("LB_BS_passiv.AccessibleName"), String)
        Me.LB_BS_passiv.Anchor = CType(resources.GetObject("LB_BS_passiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_BS_passiv.AutoSize = CType(resources.GetObject("LB_BS_passiv.AutoSize"), Boolean)
        Me.LB_BS_passiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_BS_passiv.Dock = CType(resources.GetObject("LB_BS_passiv.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_BS_passiv.Enabled = CType(resources.GetObject("LB_BS_passiv.Enabled"), Boolean)
        Me.LB_BS_passiv.Font = CType(resources.GetObject("LB_BS_passiv.Font"), System.Drawing.Font)
        Me.LB_BS_passiv.Image = CType(resources.GetObject("LB_BS_passiv.Image"), System.Drawing.Image)
        Me.LB_BS_passiv.ImageAlign = CType(resources.GetObject("LB_BS_passiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_passiv.ImageIndex = CType(resources.GetObject("LB_BS_passiv.ImageIndex"), Integer)
        Me.LB_BS_passiv.ImeMode = CType(resources.GetObject("LB_BS_passiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_BS_passiv.Location = CType(resources.GetObject("LB_BS_passiv.Location"), System.Drawing.Point)
        Me.LB_BS_passiv.Name = "LB_BS_passiv"
        Me.LB_BS_passiv.RightToLeft = CType(resources.GetObject("LB_BS_passiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_BS_passiv.Size = CType(resources.GetObject("LB_BS_passiv.Size"), System.Drawing.Size)
        Me.LB_BS_passiv.TabIndex = CType(resources.GetObject("LB_BS_passiv.TabIndex"), Integer)
        Me.LB_BS_passiv.Text = resources.GetString("LB_BS_passiv.Text")
        Me.LB_BS_passiv.TextAlign = CType(resources.GetObject("LB_BS_passiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_passiv.Visible = CType(resources.GetObject("LB_BS_passiv.Visible"), Boolean)
        '
        'LB_BS_aktiv
        '
        Me.LB_BS_aktiv.AccessibleDescription = CType(resources.GetObject("LB_BS_aktiv.AccessibleDescription"), String)
        Me.LB_BS_aktiv.AccessibleName = CType(resources.GetObject("LB_BS_aktiv.AccessibleName"), String)
        Me.LB_BS_aktiv.Anchor = CType(resources.GetObject("LB_BS_aktiv.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_BS_aktiv.AutoSize = CType(resources.GetObject("LB_BS_aktiv.AutoSize"), Boolean)
        Me.LB_BS_aktiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_BS_aktiv.Dock = CType(resources.GetObject("LB_BS_aktiv.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_BS_aktiv.Enabled = CType(resources.GetObject("LB_BS_aktiv.Enabled"), Boolean)
        Me.LB_BS_aktiv.Font = CType(resources.GetObject("LB_BS_aktiv.Font"), System.Drawing.Font)
        Me.LB_BS_aktiv.Image = CType(resources.GetObject("LB_BS_aktiv.Image"), System.Drawing.Image)
        Me.LB_BS_aktiv.ImageAlign = CType(resources.GetObject("LB_BS_aktiv.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_aktiv.ImageIndex = CType(resources.GetObject("LB_BS_aktiv.ImageIndex"), Integer)
        Me.LB_BS_aktiv.ImeMode = CType(resources.GetObject("LB_BS_aktiv.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_BS_aktiv.Location = CType(resources.GetObject("LB_BS_aktiv.Location"), System.Drawing.Point)
        Me.LB_BS_aktiv.Name = "LB_BS_aktiv"
        Me.LB_BS_aktiv.RightToLeft = CType(resources.GetObject("LB_BS_aktiv.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_BS_aktiv.Size = CType(resources.GetObject("LB_BS_aktiv.Size"), System.Drawing.Size)
        Me.LB_BS_aktiv.TabIndex = CType(resources.GetObject("LB_BS_aktiv.TabIndex"), Integer)
        Me.LB_BS_aktiv.Text = resources.GetString("LB_BS_aktiv.Text")
        Me.LB_BS_aktiv.TextAlign = CType(resources.GetObject("LB_BS_aktiv.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_BS_aktiv.Visible = CType(resources.GetObject("LB_BS_aktiv.Visible"), Boolean)
        '
        'LB_LBetriebstunden
        '
        Me.LB_LBetriebstunden.AccessibleDescription = CType(resources.GetObject("LB_LBetriebstunden.AccessibleDescription"), String)
        Me.LB_LBetriebstunden.AccessibleName = CType(resources.GetObject("LB_LBetriebstunden.AccessibleName"), String)
        Me.LB_LBetriebstunden.Anchor = CType(resources.GetObject("LB_LBetriebstunden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LBetriebstunden.AutoSize = CType(resources.GetObject("LB_LBetriebstunden.AutoSize"), Boolean)
        Me.LB_LBetriebstunden.Dock = CType(resources.GetObject("LB_LBetriebstunden.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LBetriebstunden.Enabled = CType(resources.GetObject("LB_LBetriebstunden.Enabled"), Boolean)
        Me.LB_LBetriebstunden.Font = CType(resources.GetObject("LB_LBetriebstunden.Font"), System.Drawing.Font)
        Me.LB_LBetriebstunden.Image = CType(resources.GetObject("LB_LBetriebstunden.Image"), System.Drawing.Image)
        Me.LB_LBetriebstunden.ImageAlign = CType(resources.GetObject("LB_LBetriebstunden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBetriebstunden.ImageIndex = CType(resources.GetObject("LB_LBetriebstunden.ImageIndex"), Integer)
        Me.LB_LBetriebstunden.ImeMode = CType(resources.GetObject("LB_LBetriebstunden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LBetriebstunden.Location = CType(resources.GetObject("LB_LBetriebstunden.Location"), System.Drawing.Point)
        Me.LB_LBetriebstunden.Name = "LB_LBetriebstunden"
        Me.LB_LBetriebstunden.RightToLeft = CType(resources.GetObject("LB_LBetriebstunden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LBetriebstunden.Size = CType(resources.GetObject("LB_LBetriebstunden.Size"), System.Drawing.Size)
        Me.LB_LBetriebstunden.TabIndex = CType(resources.GetObject("LB_LBetriebstunden.TabIndex"), Integer)
        Me.LB_LBetriebstunden.Text = resources.GetString("LB_LBetriebstunden.Text")
        Me.LB_LBetriebstunden.TextAlign = CType(resources.GetObject("LB_LBetriebstunden.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LBetriebstunden.Visible = CType(resources.GetObject("LB_LBetriebstunden.Visible"), Boolean)
        '
        'LB_ASIC_2
        '
        Me.LB_ASIC_2.AccessibleDescription = CType(resources.GetObject("LB_ASIC_2.AccessibleDescription"), String)
        Me.LB_ASIC_2.AccessibleName = CType(resources.GetObject("LB_ASIC_2.AccessibleName"), String)
        Me.LB_ASIC_2.Anchor = CType(resources.GetObject("LB_ASIC_2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ASIC_2.AutoSize = CType(resources.GetObject("LB_ASIC_2.AutoSize"), Boolean)
        Me.LB_ASIC_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ASIC_2.Dock = CType(resources.GetObject("LB_ASIC_2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ASIC_2.Enabled = CType(resources.GetObject("LB_ASIC_2.Enabled"), Boolean)
        Me.LB_ASIC_2.Font = CType(resources.GetObject("LB_ASIC_2.Font"), System.Drawing.Font)
        Me.LB_ASIC_2.Image = CType(resources.GetObject("LB_ASIC_2.Image"), System.Drawing.Image)
        Me.LB_ASIC_2.ImageAlign = CType(resources.GetObject("LB_ASIC_2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ASIC_2.ImageIndex = CType(resources.GetObject("LB_ASIC_2.ImageIndex"), Integer)
        Me.LB_ASIC_2.ImeMode = CType(resources.GetObject("LB_ASIC_2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ASIC_2.Location = CType(resources.GetObject("LB_ASIC_2.Location"), System.Drawing.Point)
        Me.LB_ASIC_2.Name = "LB_ASIC_2"
        Me.LB_ASIC_2.RightToLeft = CType(resources.GetObject("LB_ASIC_2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ASIC_2.Size = CType(resources.GetObject("LB_ASIC_2.Size"), System.Drawing.Size)
        Me.LB_ASIC_2.TabIndex = CType(resources.GetObject("LB_ASIC_2.TabIndex"), Integer)
        Me.LB_ASIC_2.Text = resources.GetString("LB_ASIC_2.Text")
        Me.LB_ASIC_2.TextAlign = CType(resources.GetObject("LB_ASIC_2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_ASIC_2.Visible = CType(resources.GetObject("LB_ASIC_2.Visible"), Boolean)
        '
        'LB_ASIC_1
        '
        Me.LB_ASIC_1.AccessibleDescription = CType(resources.GetObject("LB_ASIC_1.AccessibleDescription"), String)
        Me.LB_ASIC_1.AccessibleName = CType(resources.GetObject("LB_ASIC_1.AccessibleName"), String)
        Me.LB_ASIC_1.Anchor = CType(resources.GetObject("LB_ASIC_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ASIC_1.AutoSize = CType(resources.GetObject("LB_ASIC_1.AutoSize"), Boolean)
        Me.LB_ASIC_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ASIC_1.Dock = CType(resources.GetObject("LB_ASIC_1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ASIC_1.Enabled = CType(resources.GetObject("LB_ASIC_1.Enabled"), Boolean)
        Me.LB_ASIC_1.Font = CType(resources.GetObject("LB_ASIC_1.Font"), System.Drawing.Font)
        Me.LB_ASIC_1.Image = CType(resources.GetObject("LB_ASIC_1.Image"), System.Drawing.Image)
        Me.LB_ASIC_1.ImageAlign = CType(resources.GetObject("LB_ASIC_1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ASIC_1.ImageIndex = CType(resources.GetObject("LB_ASIC_1.ImageIndex"), Integer)
        Me.LB_ASIC_1.ImeMode = CType(resources.GetObject("LB_ASIC_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ASIC_1.Location = CType(resources.GetObject("LB_ASIC_1.Location"), System.Drawing.Point)
        Me.LB_ASIC_1.Name = "LB_ASIC_1"
        Me.LB_ASIC_1.RightToLeft = CType(resources.GetObject("LB_ASIC_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ASIC_1.Size = CType(resources.GetObject("LB_ASIC_1.Size"), System.Drawing.Size)
        Me.LB_ASIC_1.TabIndex = CType(resources.GetObject("LB_ASIC_1.TabIndex"), Integer)
        Me.LB_ASIC_1.Text = resources.GetString("LB_ASIC_1.Text")
        Me.LB_ASIC_1.TextAlign = CType(resources.GetObject("LB_ASIC_1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_ASIC_1.Visible = CType(resources.GetObject("LB_ASIC_1.Visible"), Boolean)
        '
        'LB_Lasicversionen
        '
        Me.LB_Lasicversionen.AccessibleDescription = CType(resources.GetObject("LB_Lasicversionen.AccessibleDescription"), String)
        Me.LB_Lasicversionen.AccessibleName = CType(resources.GetObject("LB_Lasicversionen.AccessibleName"), String)
        Me.LB_Lasicversionen.Anchor = CType(resources.GetObject("LB_Lasicversionen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Lasicversionen.AutoSize = CType(resources.GetObject("LB_Lasicversionen.AutoSize"), Boolean)
        Me.LB_Lasicversionen.Dock = CType(resources.GetObject("LB_Lasicversionen.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Lasicversionen.Enabled = CType(resources.GetObject("LB_Lasicversionen.Enabled"), Boolean)
        Me.LB_Lasicversionen.Font = CType(resources.GetObject("LB_Lasicversionen.Font"), System.Drawing.Font)
        Me.LB_Lasicversionen.Image = CType(resources.GetObject("LB_Lasicversionen.Image"), System.Drawing.Image)
        Me.LB_Lasicversionen.ImageAlign = CType(resources.GetObject("LB_Lasicversionen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Lasicversionen.ImageIndex = CType(resources.GetObject("LB_Lasicversionen.ImageIndex"), Integer)
        Me.LB_Lasicversionen.ImeMode = CType(resources.GetObject("LB_Lasicversionen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Lasicversionen.Location = CType(resources.GetObject("LB_Lasicversionen.Location"), System.Drawing.Point)
        Me.LB_Lasicversionen.Name = "LB_Lasicversionen"
        Me.LB_Lasicversionen.RightToLeft = CType(resources.GetObject("LB_Lasicversionen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Lasicversionen.Size = CType(resources.GetObject("LB_Lasicversionen.Size"), System.Drawing.Size)
        Me.LB_Lasicversionen.TabIndex = CType(resources.GetObject("LB_Lasicversionen.TabIndex"), Integer)
        Me.LB_Lasicversionen.Text = resources.GetString("LB_Lasicversionen.Text")
        Me.LB_Lasicversionen.TextAlign = CType(resources.GetObject("LB_Lasicversionen.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Lasicversionen.Visible = CType(resources.GetObject("LB_Lasicversionen.Visible"), Boolean)
        '
        'LB_LExeFunktion
        '
        Me.LB_LExeFunktion.AccessibleDescription = CType(resources.GetObject("LB_LExeFunktion.AccessibleDescription"), String)
        Me.LB_LExeFunktion.AccessibleName = CType(resources.GetObject("LB_LExeFunktion.AccessibleName"), String)
        Me.LB_LExeFunktion.Anchor = CType(resources.GetObject("LB_LExeFunktion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LExeFunktion.AutoSize = CType(resources.GetObject("LB_LExeFunktion.AutoSize"), Boolean)
        Me.LB_LExeFunktion.Dock = CType(resources.GetObject("LB_LExeFunktion.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LExeFunktion.Enabled = CType(resources.GetObject("LB_LExeFunktion.Enabled"), Boolean)
        Me.LB_LExeFunktion.Font = CType(resources.GetObject("LB_LExeFunktion.Font"), System.Drawing.Font)
        Me.LB_LExeFunktion.Image = CType(resources.GetObject("LB_LExeFunktion.Image"), System.Drawing.Image)
        Me.LB_LExeFunktion.ImageAlign = CType(resources.GetObject("LB_LExeFunktion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LExeFunktion.ImageIndex = CType(resources.GetObject("LB_LExeFunktion.ImageIndex"), Integer)
        Me.LB_LExeFunktion.ImeMode = CType(resources.GetObject("LB_LExeFunktion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LExeFunktion.Location = CType(resources.GetObject("LB_LExeFunktion.Location"), System.Drawing.Point)
        Me.LB_LExeFunktion.Name = "LB_LExeFunktion"
        Me.LB_LExeFunktion.RightToLeft = CType(resources.GetObject("LB_LExeFunktion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LExeFunktion.Size = CType(resources.GetObject("LB_LExeFunktion.Size"), System.Drawing.Size)
        Me.LB_LExeFunktion.TabIndex = CType(resources.GetObject("LB_LExeFunktion.TabIndex"), Integer)
        Me.LB_LExeFunktion.Text = resources.GetString("LB_LExeFunktion.Text")
        Me.LB_LExeFunktion.TextAlign = CType(resources.GetObject("LB_LExeFunktion.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LExeFunktion.Visible = CType(resources.GetObject("LB_LExeFunktion.Visible"), Boolean)
        '
        'LB_H8Version
        '
        Me.LB_H8Version.AccessibleDescription = CType(resources.GetObject("LB_H8Version.AccessibleDescription"), String)
        Me.LB_H8Version.AccessibleName = CType(resources.GetObject("LB_H8Version.AccessibleName"), String)
        Me.LB_H8Version.Anchor = CType(resources.GetObject("LB_H8Version.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_H8Version.AutoSize = CType(resources.GetObject("LB_H8Version.AutoSize"), Boolean)
        Me.LB_H8Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_H8Version.Dock = CType(resources.GetObject("LB_H8Version.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_H8Version.Enabled = CType(resources.GetObject("LB_H8Version.Enabled"), Boolean)
        Me.LB_H8Version.Font = CType(resources.GetObject("LB_H8Version.Font"), System.Drawing.Font)
        Me.LB_H8Version.Image = CType(resources.GetObject("LB_H8Version.Image"), System.Drawing.Image)
        Me.LB_H8Version.ImageAlign = CType(resources.GetObject("LB_H8Version.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_H8Version.ImageIndex = CType(resources.GetObject("LB_H8Version.ImageIndex"), Integer)
        Me.LB_H8Version.ImeMode = CType(resources.GetObject("LB_H8Version.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_H8Version.Location = CType(resources.GetObject("LB_H8Version.Location"), System.Drawing.Point)
        Me.LB_H8Version.Name = "LB_H8Version"
        Me.LB_H8Version.RightToLeft = CType(resources.GetObject("LB_H8Version.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_H8Version.Size = CType(resources.GetObject("LB_H8Version.Size"), System.Drawing.Size)
        Me.LB_H8Version.TabIndex = CType(resources.GetObject("LB_H8Version.TabIndex"), Integer)
        Me.LB_H8Version.Text = resources.GetString("LB_H8Version.Text")
        Me.LB_H8Version.TextAlign = CType(resources.GetObject("LB_H8Version.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_H8Version.Visible = CType(resources.GetObject("LB_H8Version.Visible"), Boolean)
        '
        'LB_LH8Softwarever
        '
        Me.LB_LH8Softwarever.AccessibleDescription = CType(resources.GetObject("LB_LH8Softwarever.AccessibleDescription"), String)
        Me.LB_LH8Softwarever.AccessibleName = CType(resources.GetObject("LB_LH8Softwarever.AccessibleName"), String)
        Me.LB_LH8Softwarever.Anchor = CType(resources.GetObject("LB_LH8Softwarever.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LH8Softwarever.AutoSize = CType(resources.GetObject("LB_LH8Softwarever.AutoSize"), Boolean)
        Me.LB_LH8Softwarever.Dock = CType(resources.GetObject("LB_LH8Softwarever.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LH8Softwarever.Enabled = CType(resources.GetObject("LB_LH8Softwarever.Enabled"), Boolean)
        Me.LB_LH8Softwarever.Font = CType(resources.GetObject("LB_LH8Softwarever.Font"), System.Drawing.Font)
        Me.LB_LH8Softwarever.Image = CType(resources.GetObject("LB_LH8Softwarever.Image"), System.Drawing.Image)
        Me.LB_LH8Softwarever.ImageAlign = CType(resources.GetObject("LB_LH8Softwarever.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LH8Softwarever.ImageIndex = CType(resources.GetObject("LB_LH8Softwarever.ImageIndex"), Integer)
        Me.LB_LH8Softwarever.ImeMode = CType(resources.GetObject("LB_LH8Softwarever.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LH8Softwarever.Location = CType(resources.GetObject("LB_LH8Softwarever.Location"), System.Drawing.Point)
        Me.LB_LH8Softwarever.Name = "LB_LH8Softwarever"
        Me.LB_LH8Softwarever.RightToLeft = CType(resources.GetObject("LB_LH8Softwarever.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LH8Softwarever.Size = CType(resources.GetObject("LB_LH8Softwarever.Size"), System.Drawing.Size)
        Me.LB_LH8Softwarever.TabIndex = CType(resources.GetObject("LB_LH8Softwarever.TabIndex"), Integer)
        Me.LB_LH8Softwarever.Text = resources.GetString("LB_LH8Softwarever.Text")
        Me.LB_LH8Softwarever.TextAlign = CType(resources.GetObject("LB_LH8Softwarever.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LH8Softwarever.Visible = CType(resources.GetObject("LB_LH8Softwarever.Visible"), Boolean)
        '
        'LB_Nennstrom
        '
        Me.LB_Nennstrom.AccessibleDescription = CType(resources.GetObject("LB_Nennstrom.AccessibleDescription"), String)
        Me.LB_Nennstrom.AccessibleName = CType(resources.GetObject("LB_Nennstrom.AccessibleName"), String)
        Me.LB_Nennstrom.Anchor = CType(resources.GetObject("LB_Nennstrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Nennstrom.AutoSize = CType(resources.GetObject("LB_Nennstrom.AutoSize"), Boolean)
        Me.LB_Nennstrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Nennstrom.Dock = CType(resources.GetObject("LB_Nennstrom.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Nennstrom.Enabled = CType(resources.GetObject("LB_Nennstrom.Enabled"), Boolean)
        Me.LB_Nennstrom.Font = CType(resources.GetObject("LB_Nennstrom.Font"), System.Drawing.Font)
        Me.LB_Nennstrom.Image = CType(resources.GetObject("LB_Nennstrom.Image"), System.Drawing.Image)
        Me.LB_Nennstrom.ImageAlign = CType(resources.GetObject("LB_Nennstrom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Nennstrom.ImageIndex = CType(resources.GetObject("LB_Nennstrom.ImageIndex"), Integer)
        Me.LB_Nennstrom.ImeMode = CType(resources.GetObject("LB_Nennstrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Nennstrom.Location = CType(resources.GetObject("LB_Nennstrom.Location"), System.Drawing.Point)
        Me.LB_Nennstrom.Name = "LB_Nennstrom"
        Me.LB_Nennstrom.RightToLeft = CType(resources.GetObject("LB_Nennstrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Nennstrom.Size = CType(resources.GetObject("LB_Nennstrom.Size"), System.Drawing.Size)
        Me.LB_Nennstrom.TabIndex = CType(resources.GetObject("LB_Nennstrom.TabIndex"), Integer)
        Me.LB_Nennstrom.Text = resources.GetString("LB_Nennstrom.Text")
        Me.LB_Nennstrom.TextAlign = CType(resources.GetObject("LB_Nennstrom.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Nennstrom.Visible = CType(resources.GetObject("LB_Nennstrom.Visible"), Boolean)
        '
        'LB_LGeraetnenstrom
        '
        Me.LB_LGeraetnenstrom.AccessibleDescription = CType(resources.GetObject("LB_LGeraetnenstrom.AccessibleDescription"), String)
        Me.LB_LGeraetnenstrom.AccessibleName = CType(resources.GetObject("LB_LGeraetnenstrom.AccessibleName"), String)
        Me.LB_LGeraetnenstrom.Anchor = CType(resources.GetObject("LB_LGeraetnenstrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LGeraetnenstrom.AutoSize = CType(resources.GetObject("LB_LGeraetnenstrom.AutoSize"), Boolean)
        Me.LB_LGeraetnenstrom.Dock = CType(resources.GetObject("LB_LGeraetnenstrom.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LGeraetnenstrom.Enabled = CType(resources.GetObject("LB_LGeraetnenstrom.Enabled"), Boolean)
        Me.LB_LGeraetnenstrom.Font = CType(resources.GetObject("LB_LGeraetnenstrom.Font"), System.Drawing.Font)
        Me.LB_LGeraetnenstrom.Image = CType(resources.GetObject("LB_LGeraetnenstrom.Image"), System.Drawing.Image)
        Me.LB_LGeraetnenstrom.ImageAlign = CType(resources.GetObject("LB_LGeraetnenstrom.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraetnenstrom.ImageIndex = CType(resources.GetObject("LB_LGeraetnenstrom.ImageIndex"), Integer)
        Me.LB_LGeraetnenstrom.ImeMode = CType(resources.GetObject("LB_LGeraetnenstrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LGeraetnenstrom.Location = CType(resources.GetObject("LB_LGeraetnenstrom.Location"), System.Drawing.Point)
        Me.LB_LGeraetnenstrom.Name = "LB_LGeraetnenstrom"
        Me.LB_LGeraetnenstrom.RightToLeft = CType(resources.GetObject("LB_LGeraetnenstrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LGeraetnenstrom.Size = CType(resources.GetObject("LB_LGeraetnenstrom.Size"), System.Drawing.Size)
        Me.LB_LGeraetnenstrom.TabIndex = CType(resources.GetObject("LB_LGeraetnenstrom.TabIndex"), Integer)
        Me.LB_LGeraetnenstrom.Text = resources.GetString("LB_LGeraetnenstrom.Text")
        Me.LB_LGeraetnenstrom.TextAlign = CType(resources.GetObject("LB_LGeraetnenstrom.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraetnenstrom.Visible = CType(resources.GetObject("LB_LGeraetnenstrom.Visible"), Boolean)
        '
        'LB_LTabelleninterpolation
        '
        Me.LB_LTabelleninterpolation.AccessibleDescription = CType(resources.GetObject("LB_LTabelleninterpolation.AccessibleDescription"), String)
        Me.LB_LTabelleninterpolation.AccessibleName = CType(resources.GetObject("LB_LTabelleninterpolation.AccessibleName"), String)
        Me.LB_LTabelleninterpolation.Anchor = CType(resources.GetObject("LB_LTabelleninterpolation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LTabelleninterpolation.AutoSize = CType(resources.GetObject("LB_LTabelleninterpolation.AutoSize"), Boolean)
        Me.LB_LTabelleninterpolation.Dock = CType(resources.GetObject("LB_LTabelleninterpolation.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LTabelleninterpolation.Enabled = CType(resources.GetObject("LB_LTabelleninterpolation.Enabled"), Boolean)
        Me.LB_LTabelleninterpolation.Font = CType(resources.GetObject("LB_LTabelleninterpolation.Font"), System.Drawing.Font)
        Me.LB_LTabelleninterpolation.Image = CType(resources.GetObject("LB_LTabelleninterpolation.Image"), System.Drawing.Image)
        Me.LB_LTabelleninterpolation.ImageAlign = CType(resources.GetObject("LB_LTabelleninterpolation.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LTabelleninterpolation.ImageIndex = CType(resources.GetObject("LB_LTabelleninterpolation.ImageIndex"), Integer)
        Me.LB_LTabelleninterpolation.ImeMode = CType(resources.GetObject("LB_LTabelleninterpolation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LTabelleninterpolation.Location = CType(resources.GetObject("LB_LTabelleninterpolation.Location"), System.Drawing.Point)
        Me.LB_LTabelleninterpolation.Name = "LB_LTabelleninterpolation"
        Me.LB_LTabelleninterpolation.RightToLeft = CType(resources.GetObject("LB_LTabelleninterpolation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LTabelleninterpolation.Size = CType(resources.GetObject("LB_LTabelleninterpolation.Size"), System.Drawing.Size)
        Me.LB_LTabelleninterpolation.TabIndex = CType(resources.GetObject("LB_LTabelleninterpolation.TabIndex"), Integer)
        Me.LB_LTabelleninterpolation.Text = resources.GetString("LB_LTabelleninterpolation.Text")
        Me.LB_LTabelleninterpolation.TextAlign = CType(resources.GetObject("LB_LTabelleninterpolation.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LTabelleninterpolation.Visible = CType(resources.GetObject("LB_LTabelleninterpolation.Visible"), Boolean)
        '
        'LB_Typ
        '
        Me.LB_Typ.AccessibleDescription = CType(resources.GetObject("LB_Typ.AccessibleDescription"), String)
        Me.LB_Typ.AccessibleName = CType(resources.GetObject("LB_Typ.AccessibleName"), String)
        Me.LB_Typ.Anchor = CType(resources.GetObject("LB_Typ.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Typ.AutoSize = CType(resources.GetObject("LB_Typ.AutoSize"), Boolean)
        Me.LB_Typ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Typ.Dock = CType(resources.GetObject("LB_Typ.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Typ.Enabled = CType(resources.GetObject("LB_Typ.Enabled"), Boolean)
        Me.LB_Typ.Font = CType(resources.GetObject("LB_Typ.Font"), System.Drawing.Font)
        Me.LB_Typ.Image = CType(resources.GetObject("LB_Typ.Image"), System.Drawing.Image)
        Me.LB_Typ.ImageAlign = CType(resources.GetObject("LB_Typ.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Typ.ImageIndex = CType(resources.GetObject("LB_Typ.ImageIndex"), Integer)
        Me.LB_Typ.ImeMode = CType(resources.GetObject("LB_Typ.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Typ.Location = CType(resources.GetObject("LB_Typ.Location"), System.Drawing.Point)
        Me.LB_Typ.Name = "LB_Typ"
        Me.LB_Typ.RightToLeft = CType(resources.GetObject("LB_Typ.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Typ.Size = CType(resources.GetObject("LB_Typ.Size"), System.Drawing.Size)
        Me.LB_Typ.TabIndex = CType(resources.GetObject("LB_Typ.TabIndex"), Integer)
        Me.LB_Typ.Text = resources.GetString("LB_Typ.Text")
        Me.LB_Typ.TextAlign = CType(resources.GetObject("LB_Typ.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Typ.Visible = CType(resources.GetObject("LB_Typ.Visible"), Boolean)
        '
        'LB_LGeraettyp
        '
        Me.LB_LGeraettyp.AccessibleDescription = CType(resources.GetObject("LB_LGeraettyp.AccessibleDescription"), String)
        Me.LB_LGeraettyp.AccessibleName = CType(resources.GetObject("LB_LGeraettyp.AccessibleName"), String)
        Me.LB_LGeraettyp.Anchor = CType(resources.GetObject("LB_LGeraettyp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LGeraettyp.AutoSize = CType(resources.GetObject("LB_LGeraettyp.AutoSize"), Boolean)
        Me.LB_LGeraettyp.Dock = CType(resources.GetObject("LB_LGeraettyp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LGeraettyp.Enabled = CType(resources.GetObject("LB_LGeraettyp.Enabled"), Boolean)
        Me.LB_LGeraettyp.Font = CType(resources.GetObject("LB_LGeraettyp.Font"), System.Drawing.Font)
        Me.LB_LGeraettyp.Image = CType(resources.GetObject("LB_LGeraettyp.Image"), System.Drawing.Image)
        Me.LB_LGeraettyp.ImageAlign = CType(resources.GetObject("LB_LGeraettyp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraettyp.ImageIndex = CType(resources.GetObject("LB_LGeraettyp.ImageIndex"), Integer)
        Me.LB_LGeraettyp.ImeMode = CType(resources.GetObject("LB_LGeraettyp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LGeraettyp.Location = CType(resources.GetObject("LB_LGeraettyp.Location"), System.Drawing.Point)
        Me.LB_LGeraettyp.Name = "LB_LGeraettyp"
        Me.LB_LGeraettyp.RightToLeft = CType(resources.GetObject("LB_LGeraettyp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LGeraettyp.Size = CType(resources.GetObject("LB_LGeraettyp.Size"), System.Drawing.Size)
        Me.LB_LGeraettyp.TabIndex = CType(resources.GetObject("LB_LGeraettyp.TabIndex"), Integer)
        Me.LB_LGeraettyp.Text = resources.GetString("LB_LGeraettyp.Text")
        Me.LB_LGeraettyp.TextAlign = CType(resources.GetObject("LB_LGeraettyp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LGeraettyp.Visible = CType(resources.GetObject("LB_LGeraettyp.Visible"), Boolean)
        '
        'LB_Seriennummer
        '
        Me.LB_Seriennummer.AccessibleDescription = CType(resources.GetObject("LB_Seriennummer.AccessibleDescription"), String)
        Me.LB_Seriennummer.AccessibleName = CType(resources.GetObject("LB_Seriennummer.AccessibleName"), String)
        Me.LB_Seriennummer.Anchor = CType(resources.GetObject("LB_Seriennummer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Seriennummer.AutoSize = CType(resources.GetObject("LB_Seriennummer.AutoSize"), Boolean)
        Me.LB_Seriennummer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Seriennummer.Dock = CType(resources.GetObject("LB_Seriennummer.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Seriennummer.Enabled = CType(resources.GetObject("LB_Seriennummer.Enabled"), Boolean)
        Me.LB_Seriennummer.Font = CType(resources.GetObject("LB_Seriennummer.Font"), System.Drawing.Font)
        Me.LB_Seriennummer.Image = CType(resources.GetObject("LB_Seriennummer.Image"), System.Drawing.Image)
        Me.LB_Seriennummer.ImageAlign = CType(resources.GetObject("LB_Seriennummer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Seriennummer.ImageIndex = CType(resources.GetObject("LB_Seriennummer.ImageIndex"), Integer)
        Me.LB_Seriennummer.ImeMode = CType(resources.GetObject("LB_Seriennummer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Seriennummer.Location = CType(resources.GetObject("LB_Seriennummer.Location"), System.Drawing.Point)
        Me.LB_Seriennummer.Name = "LB_Seriennummer"
        Me.LB_Seriennummer.RightToLeft = CType(resources.GetObject("LB_Seriennummer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Seriennummer.Size = CType(resources.GetObject("LB_Seriennummer.Size"), System.Drawing.Size)
        Me.LB_Seriennummer.TabIndex = CType(resources.GetObject("LB_Seriennummer.TabIndex"), Integer)
        Me.LB_Seriennummer.Text = resources.GetString("LB_Seriennummer.Text")
        Me.LB_Seriennummer.TextAlign = CType(resources.GetObject("LB_Seriennummer.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Seriennummer.Visible = CType(resources.GetObject("LB_Seriennummer.Visible"), Boolean)
        '
        'LB_LSeriennummer
        '
        Me.LB_LSeriennummer.AccessibleDescription = CType(resources.GetObject("LB_LSeriennummer.AccessibleDescription"), String)
        Me.LB_LSeriennummer.AccessibleName = CType(resources.GetObject("LB_LSeriennummer.AccessibleName"), String)
        Me.LB_LSeriennummer.Anchor = CType(resources.GetObject("LB_LSeriennummer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LSeriennummer.AutoSize = CType(resources.GetObject("LB_LSeriennummer.AutoSize"), Boolean)
        Me.LB_LSeriennummer.Dock = CType(resources.GetObject("LB_LSeriennummer.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LSeriennummer.Enabled = CType(resources.GetObject("LB_LSeriennummer.Enabled"), Boolean)
        Me.LB_LSeriennummer.Font = CType(resources.GetObject("LB_LSeriennummer.Font"), System.Drawing.Font)
        Me.LB_LSeriennummer.Image = CType(resources.GetObject("LB_LSeriennummer.Image"), System.Drawing.Image)
        Me.LB_LSeriennummer.ImageAlign = CType(resources.GetObject("LB_LSeriennummer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LSeriennummer.ImageIndex = CType(resources.GetObject("LB_LSeriennummer.ImageIndex"), Integer)
        Me.LB_LSeriennummer.ImeMode = CType(resources.GetObject("LB_LSeriennummer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LSeriennummer.Location = CType(resources.GetObject("LB_LSeriennummer.Location"), System.Drawing.Point)
        Me.LB_LSeriennummer.Name = "LB_LSeriennummer"
        Me.LB_LSeriennummer.RightToLeft = CType(resources.GetObject("LB_LSeriennummer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LSeriennummer.Size = CType(resources.GetObject("LB_LSeriennummer.Size"), System.Drawing.Size)
        Me.LB_LSeriennummer.TabIndex = CType(resources.GetObject("LB_LSeriennummer.TabIndex"), Integer)
        Me.LB_LSeriennummer.Text = resources.GetString("LB_LSeriennummer.Text")
        Me.LB_LSeriennummer.TextAlign = CType(resources.GetObject("LB_LSeriennummer.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LSeriennummer.Visible = CType(resources.GetObject("LB_LSeriennummer.Visible"), Boolean)
        '
        'LB_LPositioniersteurung
        '
        Me.LB_LPositioniersteurung.AccessibleDescription = CType(resources.GetObject("LB_LPositioniersteurung.AccessibleDescription"), String)
        Me.LB_LPositioniersteurung.AccessibleName = CType(resources.GetObject("LB_LPositioniersteurung.AccessibleName"), String)
        Me.LB_LPositioniersteurung.Anchor = CType(resources.GetObject("LB_LPositioniersteurung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LPositioniersteurung.AutoSize = CType(resources.GetObject("LB_LPositioniersteurung.AutoSize"), Boolean)
        Me.LB_LPositioniersteurung.Dock = CType(resources.GetObject("LB_LPositioniersteurung.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LPositioniersteurung.Enabled = CType(resources.GetObject("LB_LPositioniersteurung.Enabled"), Boolean)
        Me.LB_LPositioniersteurung.Font = CType(resources.GetObject("LB_LPositioniersteurung.Font"), System.Drawing.Font)
        Me.LB_LPositioniersteurung.Image = CType(resources.GetObject("LB_LPositioniersteurung.Image"), System.Drawing.Image)
        Me.LB_LPositioniersteurung.ImageAlign = CType(resources.GetObject("LB_LPositioniersteurung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LPositioniersteurung.ImageIndex = CType(resources.GetObject("LB_LPositioniersteurung.ImageIndex"), Integer)
        Me.LB_LPositioniersteurung.ImeMode = CType(resources.GetObject("LB_LPositioniersteurung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LPositioniersteurung.Location = CType(resources.GetObject("LB_LPositioniersteurung.Location"), System.Drawing.Point)
        Me.LB_LPositioniersteurung.Name = "LB_LPositioniersteurung"
        Me.LB_LPositioniersteurung.RightToLeft = CType(resources.GetObject("LB_LPositioniersteurung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LPositioniersteurung.Size = CType(resources.GetObject("LB_LPositioniersteurung.Size"), System.Drawing.Size)
        Me.LB_LPositioniersteurung.TabIndex = CType(resources.GetObject("LB_LPositioniersteurung.TabIndex"), Integer)
        Me.LB_LPositioniersteurung.Text = resources.GetString("LB_LPositioniersteurung.Text")
        Me.LB_LPositioniersteurung.TextAlign = CType(resources.GetObject("LB_LPositioniersteurung.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LPositioniersteurung.Visible = CType(resources.GetObject("LB_LPositioniersteurung.Visible"), Boolean)
        '
        'LB_RAM
        '
        Me.LB_RAM.AccessibleDescription = CType(resources.GetObject("LB_RAM.AccessibleDescription"), String)
        Me.LB_RAM.AccessibleName = CType(resources.GetObject("LB_RAM.AccessibleName"), String)
        Me.LB_RAM.Anchor = CType(resources.GetObject("LB_RAM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_RAM.AutoSize = CType(resources.GetObject("LB_RAM.AutoSize"), Boolean)
        Me.LB_RAM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_RAM.Dock = CType(resources.GetObject("LB_RAM.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_RAM.Enabled = CType(resources.GetObject("LB_RAM.Enabled"), Boolean)
        Me.LB_RAM.Font = CType(resources.GetObject("LB_RAM.Font"), System.Drawing.Font)
        Me.LB_RAM.Image = CType(resources.GetObject("LB_RAM.Image"), System.Drawing.Image)
        Me.LB_RAM.ImageAlign = CType(resources.GetObject("LB_RAM.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_RAM.ImageIndex = CType(resources.GetObject("LB_RAM.ImageIndex"), Integer)
        Me.LB_RAM.ImeMode = CType(resources.GetObject("LB_RAM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_RAM.Location = CType(resources.GetObject("LB_RAM.Location"), System.Drawing.Point)
        Me.LB_RAM.Name = "LB_RAM"
        Me.LB_RAM.RightToLeft = CType(resources.GetObject("LB_RAM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_RAM.Size = CType(resources.GetObject("LB_RAM.Size"), System.Drawing.Size)
        Me.LB_RAM.TabIndex = CType(resources.GetObject("LB_RAM.TabIndex"), Integer)
        Me.LB_RAM.Text = resources.GetString("LB_RAM.Text")
        Me.LB_RAM.TextAlign = CType(resources.GetObject("LB_RAM.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_RAM.Visible = CType(resources.GetObject("LB_RAM.Visible"), Boolean)
        '
        'LB_LRAM
        '
        Me.LB_LRAM.AccessibleDescription = CType(resources.GetObject("LB_LRAM.AccessibleDescription"), String)
        Me.LB_LRAM.AccessibleName = CType(resources.GetObject("LB_LRAM.AccessibleName"), String)
        Me.LB_LRAM.Anchor = CType(resources.GetObject("LB_LRAM.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LRAM.AutoSize = CType(resources.GetObject("LB_LRAM.AutoSize"), Boolean)
        Me.LB_LRAM.Dock = CType(resources.GetObject("LB_LRAM.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LRAM.Enabled = CType(resources.GetObject("LB_LRAM.Enabled"), Boolean)
        Me.LB_LRAM.Font = CType(resources.GetObject("LB_LRAM.Font"), System.Drawing.Font)
        Me.LB_LRAM.Image = CType(resources.GetObject("LB_LRAM.Image"), System.Drawing.Image)
        Me.LB_LRAM.ImageAlign = CType(resources.GetObject("LB_LRAM.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LRAM.ImageIndex = CType(resources.GetObject("LB_LRAM.ImageIndex"), Integer)
        Me.LB_LRAM.ImeMode = CType(resources.GetObject("LB_LRAM.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LRAM.Location = CType(resources.GetObject("LB_LRAM.Location"), System.Drawing.Point)
        Me.LB_LRAM.Name = "LB_LRAM"
        Me.LB_LRAM.RightToLeft = CType(resources.GetObject("LB_LRAM.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LRAM.Size = CType(resources.GetObject("LB_LRAM.Size"), System.Drawing.Size)
        Me.LB_LRAM.TabIndex = CType(resources.GetObject("LB_LRAM.TabIndex"), Integer)
        Me.LB_LRAM.Text = resources.GetString("LB_LRAM.Text")
        Me.LB_LRAM.TextAlign = CType(resources.GetObject("LB_LRAM.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LRAM.Visible = CType(resources.GetObject("LB_LRAM.Visible"), Boolean)
        '
        'LB_LCanBus
        '
        Me.LB_LCanBus.AccessibleDescription = CType(resources.GetObject("LB_LCanBus.AccessibleDescription"), String)
        Me.LB_LCanBus.AccessibleName = CType(resources.GetObject("LB_LCanBus.AccessibleName"), String)
        Me.LB_LCanBus.Anchor = CType(resources.GetObject("LB_LCanBus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LCanBus.AutoSize = CType(resources.GetObject("LB_LCanBus.AutoSize"), Boolean)
        Me.LB_LCanBus.Dock = CType(resources.GetObject("LB_LCanBus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LCanBus.Enabled = CType(resources.GetObject("LB_LCanBus.Enabled"), Boolean)
        Me.LB_LCanBus.Font = CType(resources.GetObject("LB_LCanBus.Font"), System.Drawing.Font)
        Me.LB_LCanBus.Image = CType(resources.GetObject("LB_LCanBus.Image"), System.Drawing.Image)
        Me.LB_LCanBus.ImageAlign = CType(resources.GetObject("LB_LCanBus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LCanBus.ImageIndex = CType(resources.GetObject("LB_LCanBus.ImageIndex"), Integer)
        Me.LB_LCanBus.ImeMode = CType(resources.GetObject("LB_LCanBus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LCanBus.Location = CType(resources.GetObject("LB_LCanBus.Location"), System.Drawing.Point)
        Me.LB_LCanBus.Name = "LB_LCanBus"
        Me.LB_LCanBus.RightToLeft = CType(resources.GetObject("LB_LCanBus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LCanBus.Size = CType(resources.GetObject("LB_LCanBus.Size"), System.Drawing.Size)
        Me.LB_LCanBus.TabIndex = CType(resources.GetObject("LB_LCanBus.TabIndex"), Integer)
        Me.LB_LCanBus.Text = resources.GetString("LB_LCanBus.Text")
        Me.LB_LCanBus.TextAlign = CType(resources.GetObject("LB_LCanBus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LCanBus.Visible = CType(resources.GetObject("LB_LCanBus.Visible"), Boolean)
        '
        'LB_CanBus
        '
        Me.LB_CanBus.AccessibleDescription = CType(resources.GetObject("LB_CanBus.AccessibleDescription"), String)
        Me.LB_CanBus.AccessibleName = CType(resources.GetObject("LB_CanBus.AccessibleName"), String)
        Me.LB_CanBus.Anchor = CType(resources.GetObject("LB_CanBus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_CanBus.AutoSize = CType(resources.GetObject("LB_CanBus.AutoSize"), Boolean)
        Me.LB_CanBus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_CanBus.Dock = CType(resources.GetObject("LB_CanBus.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_CanBus.Enabled = CType(resources.GetObject("LB_CanBus.Enabled"), Boolean)
        Me.LB_CanBus.Font = CType(resources.GetObject("LB_CanBus.Font"), System.Drawing.Font)
        Me.LB_CanBus.Image = CType(resources.GetObject("LB_CanBus.Image"), System.Drawing.Image)
        Me.LB_CanBus.ImageAlign = CType(resources.GetObject("LB_CanBus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_CanBus.ImageIndex = CType(resources.GetObject("LB_CanBus.ImageIndex"), Integer)
        Me.LB_CanBus.ImeMode = CType(resources.GetObject("LB_CanBus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_CanBus.Location = CType(resources.GetObject("LB_CanBus.Location"), System.Drawing.Point)
        Me.LB_CanBus.Name = "LB_CanBus"
        Me.LB_CanBus.RightToLeft = CType(resources.GetObject("LB_CanBus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_CanBus.Size = CType(resources.GetObject("LB_CanBus.Size"), System.Drawing.Size)
        Me.LB_CanBus.TabIndex = CType(resources.GetObject("LB_CanBus.TabIndex"), Integer)
        Me.LB_CanBus.Text = resources.GetString("LB_CanBus.Text")
        Me.LB_CanBus.TextAlign = CType(resources.GetObject("LB_CanBus.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_CanBus.Visible = CType(resources.GetObject("LB_CanBus.Visible"), Boolean)
        '
        'LB_Positionier
        '
        Me.LB_Positionier.AccessibleDescription = CType(resources.GetObject("LB_Positionier.AccessibleDescription"), String)
        Me.LB_Positionier.AccessibleName = CType(resources.GetObject("LB_Positionier.AccessibleName"), String)
        Me.LB_Positionier.Anchor = CType(resources.GetObject("LB_Positionier.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Positionier.AutoSize = CType(resources.GetObject("LB_Positionier.AutoSize"), Boolean)
        Me.LB_Positionier.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Positionier.Dock = CType(resources.GetObject("LB_Positionier.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Positionier.Enabled = CType(resources.GetObject("LB_Positionier.Enabled"), Boolean)
        Me.LB_Positionier.Font = CType(resources.GetObject("LB_Positionier.Font"), System.Drawing.Font)
        Me.LB_Positionier.Image = CType(resources.GetObject("LB_Positionier.Image"), System.Drawing.Image)
        Me.LB_Positionier.ImageAlign = CType(resources.GetObject("LB_Positionier.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Positionier.ImageIndex = CType(resources.GetObject("LB_Positionier.ImageIndex"), Integer)
        Me.LB_Positionier.ImeMode = CType(resources.GetObject("LB_Positionier.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Positionier.Location = CType(resources.GetObject("LB_Positionier.Location"), System.Drawing.Point)
        Me.LB_Positionier.Name = "LB_Positionier"
        Me.LB_Positionier.RightToLeft = CType(resources.GetObject("LB_Positionier.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Positionier.Size = CType(resources.GetObject("LB_Positionier.Size"), System.Drawing.Size)
        Me.LB_Positionier.TabIndex = CType(resources.GetObject("LB_Positionier.TabIndex"), Integer)
        Me.LB_Positionier.Text = resources.GetString("LB_Positionier.Text")
        Me.LB_Positionier.TextAlign = CType(resources.GetObject("LB_Positionier.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Positionier.Visible = CType(resources.GetObject("LB_Positionier.Visible"), Boolean)
        '
        'LB_Tabelle
        '
        Me.LB_Tabelle.AccessibleDescription = CType(resources.GetObject("LB_Tabelle.AccessibleDescription"), String)
        Me.LB_Tabelle.AccessibleName = CType(resources.GetObject("LB_Tabelle.AccessibleName"), String)
        Me.LB_Tabelle.Anchor = CType(resources.GetObject("LB_Tabelle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Tabelle.AutoSize = CType(resources.GetObject("LB_Tabelle.AutoSize"), Boolean)
        Me.LB_Tabelle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Tabelle.Dock = CType(resources.GetObject("LB_Tabelle.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Tabelle.Enabled = CType(resources.GetObject("LB_Tabelle.Enabled"), Boolean)
        Me.LB_Tabelle.Font = CType(resources.GetObject("LB_Tabelle.Font"), System.Drawing.Font)
        Me.LB_Tabelle.Image = CType(resources.GetObject("LB_Tabelle.Image"), System.Drawing.Image)
        Me.LB_Tabelle.ImageAlign = CType(resources.GetObject("LB_Tabelle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Tabelle.ImageIndex = CType(resources.GetObject("LB_Tabelle.ImageIndex"), Integer)
        Me.LB_Tabelle.ImeMode = CType(resources.GetObject("LB_Tabelle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Tabelle.Location = CType(resources.GetObject("LB_Tabelle.Location"), System.Drawing.Point)
        Me.LB_Tabelle.Name = "LB_Tabelle"
        Me.LB_Tabelle.RightToLeft = CType(resources.GetObject("LB_Tabelle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Tabelle.Size = CType(resources.GetObject("LB_Tabelle.Size"), System.Drawing.Size)
        Me.LB_Tabelle.TabIndex = CType(resources.GetObject("LB_Tabelle.TabIndex"), Integer)
        Me.LB_Tabelle.Text = resources.GetString("LB_Tabelle.Text")
        Me.LB_Tabelle.TextAlign = CType(resources.GetObject("LB_Tabelle.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Tabelle.Visible = CType(resources.GetObject("LB_Tabelle.Visible"), Boolean)
        '
        'LB_EXE_Funktion
        '
        Me.LB_EXE_Funktion.AccessibleDescription = CType(resources.GetObject("LB_EXE_Funktion.AccessibleDescription"), String)
        Me.LB_EXE_Funktion.AccessibleName = CType(resources.GetObject("LB_EXE_Funktion.AccessibleName"), String)
        Me.LB_EXE_Funktion.Anchor = CType(resources.GetObject("LB_EXE_Funktion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_EXE_Funktion.AutoSize = CType(resources.GetObject("LB_EXE_Funktion.AutoSize"), Boolean)
        Me.LB_EXE_Funktion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_EXE_Funktion.Dock = CType(resources.GetObject("LB_EXE_Funktion.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_EXE_Funktion.Enabled = CType(resources.GetObject("LB_EXE_Funktion.Enabled"), Boolean)
        Me.LB_EXE_Funktion.Font = CType(resources.GetObject("LB_EXE_Funktion.Font"), System.Drawing.Font)
        Me.LB_EXE_Funktion.Image = CType(resources.GetObject("LB_EXE_Funktion.Image"), System.Drawing.Image)
        Me.LB_EXE_Funktion.ImageAlign = CType(resources.GetObject("LB_EXE_Funktion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_EXE_Funktion.ImageIndex = CType(resources.GetObject("LB_EXE_Funktion.ImageIndex"), Integer)
        Me.LB_EXE_Funktion.ImeMode = CType(resources.GetObject("LB_EXE_Funktion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_EXE_Funktion.Location = CType(resources.GetObject("LB_EXE_Funktion.Location"), System.Drawing.Point)
        Me.LB_EXE_Funktion.Name = "LB_EXE_Funktion"
        Me.LB_EXE_Funktion.RightToLeft = CType(resources.GetObject("LB_EXE_Funktion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_EXE_Funktion.Size = CType(resources.GetObject("LB_EXE_Funktion.Size"), System.Drawing.Size)
        Me.LB_EXE_Funktion.TabIndex = CType(resources.GetObject("LB_EXE_Funktion.TabIndex"), Integer)
        Me.LB_EXE_Funktion.Text = resources.GetString("LB_EXE_Funktion.Text")
        Me.LB_EXE_Funktion.TextAlign = CType(resources.GetObject("LB_EXE_Funktion.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_EXE_Funktion.Visible = CType(resources.GetObject("LB_EXE_Funktion.Visible"), Boolean)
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
        'ParamGeneralInfo
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.LB_EXE_Funktion, Me.LB_Tabelle, Me.LB_Positionier, Me.LB_CanBus, Me.LB_LCanBus, Me.LB_Plus_24V, _
                  Me.LB_Nennspannung, Me.LB_LNennspannung, Me.LB_BS_passiv, Me.LB_BS_aktiv, Me.LB_LBetriebstunden, Me.LB_ASIC_2, Me.LB_ASIC_1, Me.LB_Lasicversionen, Me.LB_LExeFunktion, Me.LB_H8Version, _
                  Me.LB_LH8Softwarever, Me.LB_Nennstrom, Me.LB_LGeraetnenstrom, Me.LB_LTabelleninterpolation, Me.LB_Typ, Me.LB_LGeraettyp, Me.LB_Seriennummer, Me.LB_LSeriennummer, Me.LB_LPositioniersteurung, Me.LB_RAM, _
                  Me.LB_LRAM})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamInfo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
