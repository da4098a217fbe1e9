Partial Class ParamLimitiationTrackingError
    Inherits C_ParamPage

#Region " Vom Windows Form Designer generierter Code "

    'UserControl überschreibt den Löschvorgang zum Bereinigen der Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LB_MaxZulSchleppfehler As System.Windows.Forms.Label
    Friend WithEvents Label_Schleppf As System.Windows.Forms.Label
    Friend WithEvents Track_Schleppf As System.Windows.Forms.TrackBar
    Friend WithEvents LB_maxSchlepp As System.Windows.Forms.Label
    Friend WithEvents LB_MaxSchleppFehler As System.Windows.Forms.Label
    Friend WithEvents LB_AktSchleppfehlerU As System.Windows.Forms.Label
    Friend WithEvents BN_ResetSchleppfehler As System.Windows.Forms.Button
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Schleppfehler As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamLimitiationTrackingError))
        Me.BN_ResetSchleppfehler = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LB_MaxSchleppFehler = New System.Windows.Forms.Label
        Me.LB_AktSchleppfehlerU = New System.Windows.Forms.Label
        Me.LB_MaxZulSchleppfehler = New System.Windows.Forms.Label
        Me.Label_Schleppf = New System.Windows.Forms.Label
        Me.Track_Schleppf = New System.Windows.Forms.TrackBar
        Me.LB_maxSchlepp = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Schleppfehler = New System.Windows.Forms.GroupBox
        CType(Me.Track_Schleppf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Schleppfehler.SuspendLayout()
        Me.SuspendLayout()
        '
        'BN_ResetSchleppfehler
        '
        Me.BN_ResetSchleppfehler.AccessibleDescription = CType(resources.GetObject("BN_ResetSchleppfehler.AccessibleDescription"), String)
        Me.BN_ResetSchleppfehler.AccessibleName = CType(resources.GetObject("BN_ResetSchleppfehler.AccessibleName"), String)
        Me.BN_ResetSchleppfehler.Anchor = CType(resources.GetObject("BN_ResetSchleppfehler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_ResetSchleppfehler.BackgroundImage = CType(resources.GetObject("BN_ResetSchleppfehler.BackgroundImage"), System.Drawing.Image)
        Me.BN_ResetSchleppfehler.Dock = CType(resources.GetObject("BN_ResetSchleppfehler.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_ResetSchleppfehler.Enabled = CType(resources.GetObject("BN_ResetSchleppfehler.Enabled"), Boolean)
        Me.BN_ResetSchleppfehler.FlatStyle = CType(resources.GetObject("BN_ResetSchleppfehler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_ResetSchleppfehler.Font = CType(resources.GetObject("BN_ResetSchleppfehler.Font"), System.Drawing.Font)
        Me.BN_ResetSchleppfehler.Image = CType(resources.GetObject("BN_ResetSchleppfehler.Image"), System.Drawing.Image)
        Me.BN_ResetSchleppfehler.ImageAlign = CType(resources.GetObject("BN_ResetSchleppfehler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_ResetSchleppfehler.ImageIndex = CType(resources.GetObject("BN_ResetSchleppfehler.ImageIndex"), Integer)
        Me.BN_ResetSchleppfehler.ImeMode = CType(resources.GetObject("BN_ResetSchleppfehler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_ResetSchleppfehler.Location = CType(resources.GetObject("BN_ResetSchleppfehler.Location"), System.Drawing.Point)
        Me.BN_ResetSchleppfehler.Name = "BN_ResetSchleppfehler"
        Me.BN_ResetSchleppfehler.RightToLeft = CType(resources.GetObject("BN_ResetSchleppfehler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_ResetSchleppfehler.Size = CType(resources.GetObject("BN_ResetSchleppfehler.Size"), System.Drawing.Size)
        Me.BN_ResetSchleppfehler.TabIndex = CType(resources.GetObject("BN_ResetSchleppfehler.TabIndex"), Integer)
        Me.BN_ResetSchleppfehler.Text = resources.GetString("BN_ResetSchleppfehler.Text")
        Me.BN_ResetSchleppfehler.TextAlign = CType(resources.GetObject("BN_ResetSchleppfehler.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_ResetSchleppfehler.Visible = CType(resources.GetObject("BN_ResetSchleppfehler.Visible"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = CType(resources.GetObject("Label20.AccessibleDescription"), String)
        Me.Label20.AccessibleName = CType(resources.GetObject("Label20.AccessibleName"), String)
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = CType(resources.GetObject("Label19.AccessibleDescription"), String)
        Me.Label19.AccessibleName = CType(resources.GetObject("Label19.AccessibleName"), String)
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'LB_MaxSchleppFehler
        '
        Me.LB_MaxSchleppFehler.AccessibleDescription = CType(resources.GetObject("LB_MaxSchleppFehler.AccessibleDescription"), String)
        Me.LB_MaxSchleppFehler.AccessibleName = CType(resources.GetObject("LB_MaxSchleppFehler.AccessibleName"), String)
        Me.LB_MaxSchleppFehler.Anchor = CType(resources.GetObject("LB_MaxSchleppFehler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxSchleppFehler.AutoSize = CType(resources.GetObject("LB_MaxSchleppFehler.AutoSize"), Boolean)
        Me.LB_MaxSchleppFehler.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MaxSchleppFehler.Dock = CType(resources.GetObject("LB_MaxSchleppFehler.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxSchleppFehler.Enabled = CType(resources.GetObject("LB_MaxSchleppFehler.Enabled"), Boolean)
        Me.LB_MaxSchleppFehler.Font = CType(resources.GetObject("LB_MaxSchleppFehler.Font"), System.Drawing.Font)
        Me.LB_MaxSchleppFehler.Image = CType(resources.GetObject("LB_MaxSchleppFehler.Image"), System.Drawing.Image)
        Me.LB_MaxSchleppFehler.ImageAlign = CType(resources.GetObject("LB_MaxSchleppFehler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxSchleppFehler.ImageIndex = CType(resources.GetObject("LB_MaxSchleppFehler.ImageIndex"), Integer)
        Me.LB_MaxSchleppFehler.ImeMode = CType(resources.GetObject("LB_MaxSchleppFehler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxSchleppFehler.Location = CType(resources.GetObject("LB_MaxSchleppFehler.Location"), System.Drawing.Point)
        Me.LB_MaxSchleppFehler.Name = "LB_MaxSchleppFehler"
        Me.LB_MaxSchleppFehler.RightToLeft = CType(resources.GetObject("LB_MaxSchleppFehler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxSchleppFehler.Size = CType(resources.GetObject("LB_MaxSchleppFehler.Size"), System.Drawing.Size)
        Me.LB_MaxSchleppFehler.TabIndex = CType(resources.GetObject("LB_MaxSchleppFehler.TabIndex"), Integer)
        Me.LB_MaxSchleppFehler.Text = resources.GetString("LB_MaxSchleppFehler.Text")
        Me.LB_MaxSchleppFehler.TextAlign = CType(resources.GetObject("LB_MaxSchleppFehler.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxSchleppFehler.Visible = CType(resources.GetObject("LB_MaxSchleppFehler.Visible"), Boolean)
        '
        'LB_AktSchleppfehlerU
        '
        Me.LB_AktSchleppfehlerU.AccessibleDescription = CType(resources.GetObject("LB_AktSchleppfehlerU.AccessibleDescription"), String)
        Me.LB_AktSchleppfehlerU.AccessibleName = CType(resources.GetObject("LB_AktSchleppfehlerU.AccessibleName"), String)
        Me.LB_AktSchleppfehlerU.Anchor = CType(resources.GetObject("LB_AktSchleppfehlerU.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_AktSchleppfehlerU.AutoSize = CType(resources.GetObject("LB_AktSchleppfehlerU.AutoSize"), Boolean)
        Me.LB_AktSchleppfehlerU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_AktSchleppfehlerU.Dock = CType(resources.GetObject("LB_AktSchleppfehlerU.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_AktSchleppfehlerU.Enabled = CType(resources.GetObject("LB_AktSchleppfehlerU.Enabled"), Boolean)
        Me.LB_AktSchleppfehlerU.Font = CType(resources.GetObject("LB_AktSchleppfehlerU.Font"), System.Drawing.Font)
        Me.LB_AktSchleppfehlerU.Image = CType(resources.GetObject("LB_AktSchleppfehlerU.Image"), System.Drawing.Image)
        Me.LB_AktSchleppfehlerU.ImageAlign = CType(resources.GetObject("LB_AktSchleppfehlerU.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_AktSchleppfehlerU.ImageIndex = CType(resources.GetObject("LB_AktSchleppfehlerU.ImageIndex"), Integer)
        Me.LB_AktSchleppfehlerU.ImeMode = CType(resources.GetObject("LB_AktSchleppfehlerU.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_AktSchleppfehlerU.Location = CType(resources.GetObject("LB_AktSchleppfehlerU.Location"), System.Drawing.Point)
        Me.LB_AktSchleppfehlerU.Name = "LB_AktSchleppfehlerU"
        Me.LB_AktSchleppfehlerU.RightToLeft = CType(resources.GetObject("LB_AktSchleppfehlerU.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_AktSchleppfehlerU.Size = CType(resources.GetObject("LB_AktSchleppfehlerU.Size"), System.Drawing.Size)
        Me.LB_AktSchleppfehlerU.TabIndex = CType(resources.GetObject("LB_AktSchleppfehlerU.TabIndex"), Integer)
        Me.LB_AktSchleppfehlerU.Text = resources.GetString("LB_AktSchleppfehlerU.Text")
        Me.LB_AktSchleppfehlerU.TextAlign = CType(resources.GetObject("LB_AktSchleppfehlerU.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_AktSchleppfehlerU.Visible = CType(resources.GetObject("LB_AktSchleppfehlerU.Visible"), Boolean)
        '
        'LB_MaxZulSchleppfehler
        '
        Me.LB_MaxZulSchleppfehler.AccessibleDescription = CType(resources.GetObject("LB_MaxZulSchleppfehler.AccessibleDescription"), String)
        Me.LB_MaxZulSchleppfehler.AccessibleName = CType(resources.GetObject("LB_MaxZulSchleppfehler.AccessibleName"), String)
        Me.LB_MaxZulSchleppfehler.Anchor = CType(resources.GetObject("LB_MaxZulSchleppfehler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_MaxZulSchleppfehler.AutoSize = CType(resources.GetObject("LB_MaxZulSchleppfehler.AutoSize"), Boolean)
        Me.LB_MaxZulSchleppfehler.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_MaxZulSchleppfehler.Dock = CType(resources.GetObject("LB_MaxZulSchleppfehler.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_MaxZulSchleppfehler.Enabled = CType(resources.GetObject("LB_MaxZulSchleppfehler.Enabled"), Boolean)
        Me.LB_MaxZulSchleppfehler.Font = CType(resources.GetObject("LB_MaxZulSchleppfehler.Font"), System.Drawing.Font)
        Me.LB_MaxZulSchleppfehler.Image = CType(resources.GetObject("LB_MaxZulSchleppfehler.Image"), System.Drawing.Image)
        Me.LB_MaxZulSchleppfehler.ImageAlign = CType(resources.GetObject("LB_MaxZulSchleppfehler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxZulSchleppfehler.ImageIndex = CType(resources.GetObject("LB_MaxZulSchleppfehler.ImageIndex"), Integer)
        Me.LB_MaxZulSchleppfehler.ImeMode = CType(resources.GetObject("LB_MaxZulSchleppfehler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_MaxZulSchleppfehler.Location = CType(resources.GetObject("LB_MaxZulSchleppfehler.Location"), System.Drawing.Point)
        Me.LB_MaxZulSchleppfehler.Name = "LB_MaxZulSchleppfehler"
        Me.LB_MaxZulSchleppfehler.RightToLeft = CType(resources.GetObject("LB_MaxZulSchleppfehler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_MaxZulSchleppfehler.Size = CType(resources.GetObject("LB_MaxZulSchleppfehler.Size"), System.Drawing.Size)
        Me.LB_MaxZulSchleppfehler.TabIndex = CType(resources.GetObject("LB_MaxZulSchleppfehler.TabIndex"), Integer)
        Me.LB_MaxZulSchleppfehler.Text = resources.GetString("LB_MaxZulSchleppfehler.Text")
        Me.LB_MaxZulSchleppfehler.TextAlign = CType(resources.GetObject("LB_MaxZulSchleppfehler.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_MaxZulSchleppfehler.Visible = CType(resources.GetObject("LB_MaxZulSchleppfehler.Visible"), Boolean)
        '
        'Label_Schleppf
        '
        Me.Label_Schleppf.AccessibleDescription = CType(resources.GetObject("Label_Schleppf.AccessibleDescription"), String)
        Me.Label_Schleppf.AccessibleName = CType(resources.GetObject("Label_Schleppf.AccessibleName"), String)
        Me.Label_Schleppf.Anchor = CType(resources.GetObject("Label_Schleppf.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label_Schleppf.AutoSize = CType(resources.GetObject("Label_Schleppf.AutoSize"), Boolean)
        Me.Label_Schleppf.Dock = CType(resources.GetObject("Label_Schleppf.Dock"), System.Windows.Forms.DockStyle)
        Me.Label_Schleppf.Enabled = CType(resources.GetObject("Label_Schleppf.Enabled"), Boolean)
        Me.Label_Schleppf.Font = CType(resources.GetObject("Label_Schleppf.Font"), System.Drawing.Font)
        Me.Label_Schleppf.Image = CType(resources.GetObject("Label_Schleppf.Image"), System.Drawing.Image)
        Me.Label_Schleppf.ImageAlign = CType(resources.GetObject("Label_Schleppf.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label_Schleppf.ImageIndex = CType(resources.GetObject("Label_Schleppf.ImageIndex"), Integer)
        Me.Label_Schleppf.ImeMode = CType(resources.GetObject("Label_Schleppf.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label_Schleppf.Location = CType(resources.GetObject("Label_Schleppf.Location"), System.Drawing.Point)
        Me.Label_Schleppf.Name = "Label_Schleppf"
        Me.Label_Schleppf.RightToLeft = CType(resources.GetObject("Label_Schleppf.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label_Schleppf.Size = CType(resources.GetObject("Label_Schleppf.Size"), System.Drawing.Size)
        Me.Label_Schleppf.TabIndex = CType(resources.GetObject("Label_Schleppf.TabIndex"), Integer)
        Me.Label_Schleppf.Text = resources.GetString("Label_Schleppf.Text")
        Me.Label_Schleppf.TextAlign = CType(resources.GetObject("Label_Schleppf.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label_Schleppf.Visible = CType(resources.GetObject("Label_Schleppf.Visible"), Boolean)
        '
        'Track_Schleppf
        '
        Me.Track_Schleppf.AccessibleDescription = CType(resources.GetObject("Track_Schleppf.AccessibleDescription"), String)
        Me.Track_Schleppf.AccessibleName = CType(resources.GetObject("Track_Schleppf.AccessibleName"), String)
        Me.Track_Schleppf.Anchor = CType(resources.GetObject("Track_Schleppf.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Track_Schleppf.BackgroundImage = CType(resources.GetObject("Track_Schleppf.BackgroundImage"), System.Drawing.Image)
        Me.Track_Schleppf.Dock = CType(resources.GetObject("Track_Schleppf.Dock"), System.Windows.Forms.DockStyle)
        Me.Track_Schleppf.Enabled = CType(resources.GetObject("Track_Schleppf.Enabled"), Boolean)
        Me.Track_Schleppf.Font = CType(resources.GetObject("Track_Schleppf.Font"), System.Drawing.Font)
        Me.Track_Schleppf.ImeMode = CType(resources.GetObject("Track_Schleppf.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Track_Schleppf.Location = CType(resources.GetObject("Track_Schleppf.Location"), System.Drawing.Point)
        Me.Track_Schleppf.Maximum = 555
        Me.Track_Schleppf.Minimum = 1
        Me.Track_Schleppf.Name = "Track_Schleppf"
        Me.Track_Schleppf.Orientation = CType(resources.GetObject("Track_Schleppf.Orientation"), System.Windows.Forms.Orientation)
        Me.Track_Schleppf.RightToLeft = CType(resources.GetObject("Track_Schleppf.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Track_Schleppf.Size = CType(resources.GetObject("Track_Schleppf.Size"), System.Drawing.Size)
        Me.Track_Schleppf.TabIndex = CType(resources.GetObject("Track_Schleppf.TabIndex"), Integer)
        Me.Track_Schleppf.Text = resources.GetString("Track_Schleppf.Text")
        Me.Track_Schleppf.TickFrequency = 16
        Me.Track_Schleppf.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Track_Schleppf.Value = 1
        Me.Track_Schleppf.Visible = CType(resources.GetObject("Track_Schleppf.Visible"), Boolean)
        '
        'LB_maxSchlepp
        '
        Me.LB_maxSchlepp.AccessibleDescription = CType(resources.GetObject("LB_maxSchlepp.AccessibleDescription"), String)
        Me.LB_maxSchlepp.AccessibleName = CType(resources.GetObject("LB_maxSchlepp.AccessibleName"), String)
        Me.LB_maxSchlepp.Anchor = CType(resources.GetObject("LB_maxSchlepp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_maxSchlepp.AutoSize = CType(resources.GetObject("LB_maxSchlepp.AutoSize"), Boolean)
        Me.LB_maxSchlepp.Dock = CType(resources.GetObject("LB_maxSchlepp.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_maxSchlepp.Enabled = CType(resources.GetObject("LB_maxSchlepp.Enabled"), Boolean)
        Me.LB_maxSchlepp.Font = CType(resources.GetObject("LB_maxSchlepp.Font"), System.Drawing.Font)
        Me.LB_maxSchlepp.Image = CType(resources.GetObject("LB_maxSchlepp.Image"), System.Drawing.Image)
        Me.LB_maxSchlepp.ImageAlign = CType(resources.GetObject("LB_maxSchlepp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_maxSchlepp.ImageIndex = CType(resources.GetObject("LB_maxSchlepp.ImageIndex"), Integer)
        Me.LB_maxSchlepp.ImeMode = CType(resources.GetObject("LB_maxSchlepp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_maxSchlepp.Location = CType(resources.GetObject("LB_maxSchlepp.Location"), System.Drawing.Point)
        Me.LB_maxSchlepp.Name = "LB_maxSchlepp"
        Me.LB_maxSchlepp.RightToLeft = CType(resources.GetObject("LB_maxSchlepp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_maxSchlepp.Size = CType(resources.GetObject("LB_maxSchlepp.Size"), System.Drawing.Size)
        Me.LB_maxSchlepp.TabIndex = CType(resources.GetObject("LB_maxSchlepp.TabIndex"), Integer)
        Me.LB_maxSchlepp.Text = resources.GetString("LB_maxSchlepp.Text")
        Me.LB_maxSchlepp.TextAlign = CType(resources.GetObject("LB_maxSchlepp.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_maxSchlepp.Visible = CType(resources.GetObject("LB_maxSchlepp.Visible"), Boolean)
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
        'GB_Schleppfehler
        '
        Me.GB_Schleppfehler.AccessibleDescription = CType(resources.GetObject("GB_Schleppfehler.AccessibleDescription"), String)
        Me.GB_Schleppfehler.AccessibleName = CType(resources.GetObject("GB_Schleppfehler.AccessibleName"), String)
        Me.GB_Schleppfehler.Anchor = CType(resources.GetObject("GB_Schleppfehler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Schleppfehler.BackgroundImage = CType(resources.GetObject("GB_Schleppfehler.BackgroundImage"), System.Drawing.Image)
        Me.GB_Schleppfehler.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label19, Me.LB_MaxZulSchleppfehler, Me.Label20, Me.BN_ResetSchleppfehler, Me.LB_AktSchleppfehlerU, Me.LB_MaxSchleppFehler, Me.LB_maxSchlepp, Me.Track_Schleppf})
        Me.GB_Schleppfehler.Dock = CType(resources.GetObject("GB_Schleppfehler.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Schleppfehler.Enabled = CType(resources.GetObject("GB_Schleppfehler.Enabled"), Boolean)
        Me.GB_Schleppfehler.Font = CType(resources.GetObject("GB_Schleppfehler.Font"), System.Drawing.Font)
        Me.GB_Schleppfehler.ImeMode = CType(resources.GetObject("GB_Schleppfehler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Schleppfehler.Location = CType(resources.GetObject("GB_Schleppfehler.Location"), System.Drawing.Point)
        Me.GB_Schleppfehler.Name = "GB_Schleppfehler"
        Me.GB_Schleppfehler.RightToLeft = CType(resources.GetObject("GB_Schleppfehler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Schleppfehler.Size = CType(resources.GetObject("GB_Schleppfehler.Size"), System.Drawing.Size)
        Me.GB_Schleppfehler.TabIndex = CType(resources.GetObject("GB_Schleppfehler.TabIndex"), Integer)
        Me.GB_Schleppfehler.TabStop = False
        Me.GB_Schleppfehler.Text = resources.GetString("GB_Schleppfehler.Text")
        Me.GB_Schleppfehler.Visible = CType(resources.GetObject("GB_Schleppfehler.Visible"), Boolean)
        '
        'ParamSchleppfehler
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Schleppfehler, Me.LB_PageName, Me.Label_Schleppf})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamSchleppfehler"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.Track_Schleppf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Schleppfehler.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
