Partial Class ParamSoftwareFlowControlInstallation

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_Install As System.Windows.Forms.GroupBox
    Friend WithEvents PB_Install As System.Windows.Forms.ProgressBar
    Friend WithEvents BN_Install As System.Windows.Forms.Button
    Friend WithEvents BN_Verify As System.Windows.Forms.Button
    Friend WithEvents BN_Cancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LB_InstalMsg As System.Windows.Forms.Label
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents BN_Load As System.Windows.Forms.Button
    Friend WithEvents BN_Save As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareFlowControlInstallation))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Install = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BN_Install = New System.Windows.Forms.Button
        Me.BN_Verify = New System.Windows.Forms.Button
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.BN_Cancel = New System.Windows.Forms.Button
        Me.LB_InstalMsg = New System.Windows.Forms.Label
        Me.PB_Install = New System.Windows.Forms.ProgressBar
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BN_Load = New System.Windows.Forms.Button
        Me.BN_Save = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.GB_Install.SuspendLayout()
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
        'GB_Install
        '
        Me.GB_Install.AccessibleDescription = CType(resources.GetObject("GB_Install.AccessibleDescription"), String)
        Me.GB_Install.AccessibleName = CType(resources.GetObject("GB_Install.AccessibleName"), String)
        Me.GB_Install.Anchor = CType(resources.GetObject("GB_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Install.BackgroundImage = CType(resources.GetObject("GB_Install.BackgroundImage"), System.Drawing.Image)
        Me.GB_Install.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.BN_Install, Me.BN_Verify, Me.CB_Activate})
        Me.GB_Install.Dock = CType(resources.GetObject("GB_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Install.Enabled = CType(resources.GetObject("GB_Install.Enabled"), Boolean)
        Me.GB_Install.Font = CType(resources.GetObject("GB_Install.Font"), System.Drawing.Font)
        Me.GB_Install.ImeMode = CType(resources.GetObject("GB_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Install.Location = CType(resources.GetObject("GB_Install.Location"), System.Drawing.Point)
        Me.GB_Install.Name = "GB_Install"
        Me.GB_Install.RightToLeft = CType(resources.GetObject("GB_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Install.Size = CType(resources.GetObject("GB_Install.Size"), System.Drawing.Size)
        Me.GB_Install.TabIndex = CType(resources.GetObject("GB_Install.TabIndex"), Integer)
        Me.GB_Install.TabStop = False
        Me.GB_Install.Text = resources.GetString("GB_Install.Text")
        Me.GB_Install.Visible = CType(resources.GetObject("GB_Install.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'BN_Install
        '
        Me.BN_Install.AccessibleDescription = CType(resources.GetObject("BN_Install.AccessibleDescription"), String)
        Me.BN_Install.AccessibleName = CType(resources.GetObject("BN_Install.AccessibleName"), String)
        Me.BN_Install.Anchor = CType(resources.GetObject("BN_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Install.BackgroundImage = CType(resources.GetObject("BN_Install.BackgroundImage"), System.Drawing.Image)
        Me.BN_Install.Dock = CType(resources.GetObject("BN_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Install.Enabled = CType(resources.GetObject("BN_Install.Enabled"), Boolean)
        Me.BN_Install.FlatStyle = CType(resources.GetObject("BN_Install.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Install.Font = CType(resources.GetObject("BN_Install.Font"), System.Drawing.Font)
        Me.BN_Install.Image = CType(resources.GetObject("BN_Install.Image"), System.Drawing.Image)
        Me.BN_Install.ImageAlign = CType(resources.GetObject("BN_Install.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Install.ImageIndex = CType(resources.GetObject("BN_Install.ImageIndex"), Integer)
        Me.BN_Install.ImeMode = CType(resources.GetObject("BN_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Install.Location = CType(resources.GetObject("BN_Install.Location"), System.Drawing.Point)
        Me.BN_Install.Name = "BN_Install"
        Me.BN_Install.RightToLeft = CType(resources.GetObject("BN_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Install.Size = CType(resources.GetObject("BN_Install.Size"), System.Drawing.Size)
        Me.BN_Install.TabIndex = CType(resources.GetObject("BN_Install.TabIndex"), Integer)
        Me.BN_Install.Text = resources.GetString("BN_Install.Text")
        Me.BN_Install.TextAlign = CType(resources.GetObject("BN_Install.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Install.Visible = CType(resources.GetObject("BN_Install.Visible"), Boolean)
        '
        'BN_Verify
        '
        Me.BN_Verify.AccessibleDescription = CType(resources.GetObject("BN_Verify.AccessibleDescription"), String)
        Me.BN_Verify.AccessibleName = CType(resources.GetObject("BN_Verify.AccessibleName"), String)
        Me.BN_Verify.Anchor = CType(resources.GetObject("BN_Verify.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Verify.BackgroundImage = CType(resources.GetObject("BN_Verify.BackgroundImage"), System.Drawing.Image)
        Me.BN_Verify.Dock = CType(resources.GetObject("BN_Verify.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Verify.Enabled = CType(resources.GetObject("BN_Verify.Enabled"), Boolean)
        Me.BN_Verify.FlatStyle = CType(resources.GetObject("BN_Verify.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Verify.Font = CType(resources.GetObject("BN_Verify.Font"), System.Drawing.Font)
        Me.BN_Verify.Image = CType(resources.GetObject("BN_Verify.Image"), System.Drawing.Image)
        Me.BN_Verify.ImageAlign = CType(resources.GetObject("BN_Verify.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Verify.ImageIndex = CType(resources.GetObject("BN_Verify.ImageIndex"), Integer)
        Me.BN_Verify.ImeMode = CType(resources.GetObject("BN_Verify.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Verify.Location = CType(resources.GetObject("BN_Verify.Location"), System.Drawing.Point)
        Me.BN_Verify.Name = "BN_Verify"
        Me.BN_Verify.RightToLeft = CType(resources.GetObject("BN_Verify.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Verify.Size = CType(resources.GetObject("BN_Verify.Size"), System.Drawing.Size)
        Me.BN_Verify.TabIndex = CType(resources.GetObject("BN_Verify.TabIndex"), Integer)
        Me.BN_Verify.Text = resources.GetString("BN_Verify.Text")
        Me.BN_Verify.TextAlign = CType(resources.GetObject("BN_Verify.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Verify.Visible = CType(resources.GetObject("BN_Verify.Visible"), Boolean)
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
        'BN_Cancel
        '
        Me.BN_Cancel.AccessibleDescription = CType(resources.GetObject("BN_Cancel.AccessibleDescription"), String)
        Me.BN_Cancel.AccessibleName = CType(resources.GetObject("BN_Cancel.AccessibleName"), String)
        Me.BN_Cancel.Anchor = CType(resources.GetObject("BN_Cancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Cancel.BackgroundImage = CType(resources.GetObject("BN_Cancel.BackgroundImage"), System.Drawing.Image)
        Me.BN_Cancel.Dock = CType(resources.GetObject("BN_Cancel.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Cancel.Enabled = CType(resources.GetObject("BN_Cancel.Enabled"), Boolean)
        Me.BN_Cancel.FlatStyle = CType(resources.GetObject("BN_Cancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Cancel.Font = CType(resources.GetObject("BN_Cancel.Font"), System.Drawing.Font)
        Me.BN_Cancel.Image = CType(resources.GetObject("BN_Cancel.Image"), System.Drawing.Image)
        Me.BN_Cancel.ImageAlign = CType(resources.GetObject("BN_Cancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Cancel.ImageIndex = CType(resources.GetObject("BN_Cancel.ImageIndex"), Integer)
        Me.BN_Cancel.ImeMode = CType(resources.GetObject("BN_Cancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Cancel.Location = CType(resources.GetObject("BN_Cancel.Location"), System.Drawing.Point)
        Me.BN_Cancel.Name = "BN_Cancel"
        Me.BN_Cancel.RightToLeft = CType(resources.GetObject("BN_Cancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Cancel.Size = CType(resources.GetObject("BN_Cancel.Size"), System.Drawing.Size)
        Me.BN_Cancel.TabIndex = CType(resources.GetObject("BN_Cancel.TabIndex"), Integer)
        Me.BN_Cancel.Text = resources.GetString("BN_Cancel.Text")
        Me.BN_Cancel.TextAlign = CType(resources.GetObject("BN_Cancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Cancel.Visible = CType(resources.GetObject("BN_Cancel.Visible"), Boolean)
        '
        'LB_InstalMsg
        '
        Me.LB_InstalMsg.AccessibleDescription = CType(resources.GetObject("LB_InstalMsg.AccessibleDescription"), String)
        Me.LB_InstalMsg.AccessibleName = CType(resources.GetObject("LB_InstalMsg.AccessibleName"), String)
        Me.LB_InstalMsg.Anchor = CType(resources.GetObject("LB_InstalMsg.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_InstalMsg.AutoSize = CType(resources.GetObject("LB_InstalMsg.AutoSize"), Boolean)
        Me.LB_InstalMsg.Dock = CType(resources.GetObject("LB_InstalMsg.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_InstalMsg.Enabled = CType(resources.GetObject("LB_InstalMsg.Enabled"), Boolean)
        Me.LB_InstalMsg.Font = CType(resources.GetObject("LB_InstalMsg.Font"), System.Drawing.Font)
        Me.LB_InstalMsg.Image = CType(resources.GetObject("LB_InstalMsg.Image"), System.Drawing.Image)
        Me.LB_InstalMsg.ImageAlign = CType(resources.GetObject("LB_InstalMsg.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_InstalMsg.ImageIndex = CType(resources.GetObject("LB_InstalMsg.ImageIndex"), Integer)
        Me.LB_InstalMsg.ImeMode = CType(resources.GetObject("LB_InstalMsg.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_InstalMsg.Location = CType(resources.GetObject("LB_InstalMsg.Location"), System.Drawing.Point)
        Me.LB_InstalMsg.Name = "LB_InstalMsg"
        Me.LB_InstalMsg.RightToLeft = CType(resources.GetObject("LB_InstalMsg.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_InstalMsg.Size = CType(resources.GetObject("LB_InstalMsg.Size"), System.Drawing.Size)
        Me.LB_InstalMsg.TabIndex = CType(resources.GetObject("LB_InstalMsg.TabIndex"), Integer)
        Me.LB_InstalMsg.Text = resources.GetString("LB_InstalMsg.Text")
        Me.LB_InstalMsg.TextAlign = CType(resources.GetObject("LB_InstalMsg.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_InstalMsg.Visible = CType(resources.GetObject("LB_InstalMsg.Visible"), Boolean)
        '
        'PB_Install
        '
        Me.PB_Install.AccessibleDescription = CType(resources.GetObject("PB_Install.AccessibleDescription"), String)
        Me.PB_Install.AccessibleName = CType(resources.GetObject("PB_Install.AccessibleName"), String)
        Me.PB_Install.Anchor = CType(resources.GetObject("PB_Install.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Install.BackgroundImage = CType(resources.GetObject("PB_Install.BackgroundImage"), System.Drawing.Image)
        Me.PB_Install.Dock = CType(resources.GetObject("PB_Install.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Install.Enabled = CType(resources.GetObject("PB_Install.Enabled"), Boolean)
        Me.PB_Install.Font = CType(resources.GetObject("PB_Install.Font"), System.Drawing.Font)
        Me.PB_Install.ImeMode = CType(resources.GetObject("PB_Install.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Install.Location = CType(resources.GetObject("PB_Install.Location"), System.Drawing.Point)
        Me.PB_Install.Name = "PB_Install"
        Me.PB_Install.RightToLeft = CType(resources.GetObject("PB_Install.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Install.Size = CType(resources.GetObject("PB_Install.Size"), System.Drawing.Size)
        Me.PB_Install.TabIndex = CType(resources.GetObject("PB_Install.TabIndex"), Integer)
        Me.PB_Install.Text = resources.GetString("PB_Install.Text")
        Me.PB_Install.Visible = CType(resources.GetObject("PB_Install.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Load, Me.BN_Save})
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
        'BN_Load
        '
        Me.BN_Load.AccessibleDescription = CType(resources.GetObject("BN_Load.AccessibleDescription"), String)
        Me.BN_Load.AccessibleName = CType(resources.GetObject("BN_Load.AccessibleName"), String)
        Me.BN_Load.Anchor = CType(resources.GetObject("BN_Load.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Load.BackgroundImage = CType(resources.GetObject("BN_Load.BackgroundImage"), System.Drawing.Image)
        Me.BN_Load.Dock = CType(resources.GetObject("BN_Load.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Load.Enabled = CType(resources.GetObject("BN_Load.Enabled"), Boolean)
        Me.BN_Load.FlatStyle = CType(resources.GetObject("BN_Load.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Load.Font = CType(resources.GetObject("BN_Load.Font"), System.Drawing.Font)
        Me.BN_Load.Image = CType(resources.GetObject("BN_Load.Image"), System.Drawing.Image)
        Me.BN_Load.ImageAlign = CType(resources.GetObject("BN_Load.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.ImageIndex = CType(resources.GetObject("BN_Load.ImageIndex"), Integer)
        Me.BN_Load.ImeMode = CType(resources.GetObject("BN_Load.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Load.Location = CType(resources.GetObject("BN_Load.Location"), System.Drawing.Point)
        Me.BN_Load.Name = "BN_Load"
        Me.BN_Load.RightToLeft = CType(resources.GetObject("BN_Load.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Load.Size = CType(resources.GetObject("BN_Load.Size"), System.Drawing.Size)
        Me.BN_Load.TabIndex = CType(resources.GetObject("BN_Load.TabIndex"), Integer)
        Me.BN_Load.Text = resources.GetString("BN_Load.Text")
        Me.BN_Load.TextAlign = CType(resources.GetObject("BN_Load.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Load.Visible = CType(resources.GetObject("BN_Load.Visible"), Boolean)
        '
        'BN_Save
        '
        Me.BN_Save.AccessibleDescription = CType(resources.GetObject("BN_Save.AccessibleDescription"), String)
        Me.BN_Save.AccessibleName = CType(resources.GetObject("BN_Save.AccessibleName"), String)
        Me.BN_Save.Anchor = CType(resources.GetObject("BN_Save.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Save.BackgroundImage = CType(resources.GetObject("BN_Save.BackgroundImage"), System.Drawing.Image)
        Me.BN_Save.Dock = CType(resources.GetObject("BN_Save.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Save.Enabled = CType(resources.GetObject("BN_Save.Enabled"), Boolean)
        Me.BN_Save.FlatStyle = CType(resources.GetObject("BN_Save.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Save.Font = CType(resources.GetObject("BN_Save.Font"), System.Drawing.Font)
        Me.BN_Save.Image = CType(resources.GetObject("BN_Save.Image"), System.Drawing.Image)
        Me.BN_Save.ImageAlign = CType(resources.GetObject("BN_Save.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.ImageIndex = CType(resources.GetObject("BN_Save.ImageIndex"), Integer)
        Me.BN_Save.ImeMode = CType(resources.GetObject("BN_Save.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Save.Location = CType(resources.GetObject("BN_Save.Location"), System.Drawing.Point)
        Me.BN_Save.Name = "BN_Save"
        Me.BN_Save.RightToLeft = CType(resources.GetObject("BN_Save.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Save.Size = CType(resources.GetObject("BN_Save.Size"), System.Drawing.Size)
        Me.BN_Save.TabIndex = CType(resources.GetObject("BN_Save.TabIndex"), Integer)
        Me.BN_Save.Text = resources.GetString("BN_Save.Text")
        Me.BN_Save.TextAlign = CType(resources.GetObject("BN_Save.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Save.Visible = CType(resources.GetObject("BN_Save.Visible"), Boolean)
        Me.OpenFileDialog.Filter = resources.GetString("OpenFileDialog.Filter")
        Me.OpenFileDialog.Title = resources.GetString("OpenFileDialog.Title")
        Me.SaveFileDialog.FileName = "doc1"
        Me.SaveFileDialog.Filter = resources.GetString("SaveFileDialog.Filter")
        Me.SaveFileDialog.Title = resources.GetString("SaveFileDialog.Title")
        '
        'ParamAblaufSteuerungInstallation
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2, Me.GB_Install, Me.LB_PageName, Me.PB_Install, Me.LB_InstalMsg, Me.BN_Cancel})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAblaufSteuerungInstallation"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Install.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
