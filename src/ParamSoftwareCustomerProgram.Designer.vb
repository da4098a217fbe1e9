Partial Class ParamSoftwareCustomerProgram
    Inherits C_ParamPage

    ' Ueberschreibt Dispose, um die Komponententliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Fuer den Windows Form-Designer erforderlich
    Private components As System.ComponentModel.IContainer

    Friend WithEvents L_PgrName As System.Windows.Forms.Label         ' name of the file which should be load on the vexim
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NUD_Block As System.Windows.Forms.NumericUpDown ' Block to be loaded
    Friend WithEvents BN_Browse As System.Windows.Forms.Button        ' to open a browse dialog for SetupFile
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GB_DowloadAdditional As System.Windows.Forms.GroupBox
    Friend WithEvents BN_Delete As System.Windows.Forms.Button
    Friend WithEvents BN_Load As System.Windows.Forms.Button
    Friend WithEvents PB_Progress As System.Windows.Forms.ProgressBar ' Progress bar for block loading
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents BN_Cancel As System.Windows.Forms.Button
    Friend WithEvents BN_Verify As System.Windows.Forms.Button
    Friend WithEvents L_MyMessage As System.Windows.Forms.Label

    ' Erfordelich fuer Windows-Formulardesigner
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareCustomerProgram))
        Me.L_PgrName = New System.Windows.Forms.Label()
        Me.BN_Browse = New System.Windows.Forms.Button()
        Me.PB_Progress = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BN_Delete = New System.Windows.Forms.Button()
        Me.BN_Load = New System.Windows.Forms.Button()
        Me.NUD_Block = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GB_DowloadAdditional = New System.Windows.Forms.GroupBox()
        Me.BN_Verify = New System.Windows.Forms.Button()
        Me.BN_Cancel = New System.Windows.Forms.Button()
        Me.L_MyMessage = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.LB_PageName = New System.Windows.Forms.Label()
        CType(Me.NUD_Block, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_DowloadAdditional.SuspendLayout()
        Me.SuspendLayout()
        '
        'L_PgrName
        '
        Me.L_PgrName.AccessibleDescription = CType(resources.GetObject("L_PgrName.AccessibleDescription"), String)
        Me.L_PgrName.AccessibleName = CType(resources.GetObject("L_PgrName.AccessibleName"), String)
        Me.L_PgrName.Anchor = CType(resources.GetObject("L_PgrName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_PgrName.AutoSize = CType(resources.GetObject("L_PgrName.AutoSize"), Boolean)
        Me.L_PgrName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_PgrName.Dock = CType(resources.GetObject("L_PgrName.Dock"), System.Windows.Forms.DockStyle)
        Me.L_PgrName.Enabled = CType(resources.GetObject("L_PgrName.Enabled"), Boolean)
        Me.L_PgrName.Font = CType(resources.GetObject("L_PgrName.Font"), System.Drawing.Font)
        Me.L_PgrName.Image = CType(resources.GetObject("L_PgrName.Image"), System.Drawing.Image)
        Me.L_PgrName.ImageAlign = CType(resources.GetObject("L_PgrName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_PgrName.ImageIndex = CType(resources.GetObject("L_PgrName.ImageIndex"), Integer)
        Me.L_PgrName.ImeMode = CType(resources.GetObject("L_PgrName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_PgrName.Location = CType(resources.GetObject("L_PgrName.Location"), System.Drawing.Point)
        Me.L_PgrName.Name = "L_PgrName"
        Me.L_PgrName.RightToLeft = CType(resources.GetObject("L_PgrName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_PgrName.Size = CType(resources.GetObject("L_PgrName.Size"), System.Drawing.Size)
        Me.L_PgrName.TabIndex = CType(resources.GetObject("L_PgrName.TabIndex"), Integer)
        Me.L_PgrName.Text = resources.GetString("L_PgrName.Text")
        Me.L_PgrName.TextAlign = CType(resources.GetObject("L_PgrName.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_PgrName.Visible = CType(resources.GetObject("L_PgrName.Visible"), Boolean)
        '
        'BN_Browse
        '
        Me.BN_Browse.AccessibleDescription = CType(resources.GetObject("BN_Browse.AccessibleDescription"), String)
        Me.BN_Browse.AccessibleName = CType(resources.GetObject("BN_Browse.AccessibleName"), String)
        Me.BN_Browse.Anchor = CType(resources.GetObject("BN_Browse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Browse.BackgroundImage = CType(resources.GetObject("BN_Browse.BackgroundImage"), System.Drawing.Image)
        Me.BN_Browse.Dock = CType(resources.GetObject("BN_Browse.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Browse.Enabled = CType(resources.GetObject("BN_Browse.Enabled"), Boolean)
        Me.BN_Browse.FlatStyle = CType(resources.GetObject("BN_Browse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Browse.Font = CType(resources.GetObject("BN_Browse.Font"), System.Drawing.Font)
        Me.BN_Browse.Image = CType(resources.GetObject("BN_Browse.Image"), System.Drawing.Image)
        Me.BN_Browse.ImageAlign = CType(resources.GetObject("BN_Browse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Browse.ImageIndex = CType(resources.GetObject("BN_Browse.ImageIndex"), Integer)
        Me.BN_Browse.ImeMode = CType(resources.GetObject("BN_Browse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Browse.Location = CType(resources.GetObject("BN_Browse.Location"), System.Drawing.Point)
        Me.BN_Browse.Name = "BN_Browse"
        Me.BN_Browse.RightToLeft = CType(resources.GetObject("BN_Browse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Browse.Size = CType(resources.GetObject("BN_Browse.Size"), System.Drawing.Size)
        Me.BN_Browse.TabIndex = CType(resources.GetObject("BN_Browse.TabIndex"), Integer)
        Me.BN_Browse.Text = resources.GetString("BN_Browse.Text")
        Me.BN_Browse.TextAlign = CType(resources.GetObject("BN_Browse.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Browse.Visible = CType(resources.GetObject("BN_Browse.Visible"), Boolean)
        '
        'PB_Progress
        '
        Me.PB_Progress.AccessibleDescription = CType(resources.GetObject("PB_Progress.AccessibleDescription"), String)
        Me.PB_Progress.AccessibleName = CType(resources.GetObject("PB_Progress.AccessibleName"), String)
        Me.PB_Progress.Anchor = CType(resources.GetObject("PB_Progress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Progress.BackgroundImage = CType(resources.GetObject("PB_Progress.BackgroundImage"), System.Drawing.Image)
        Me.PB_Progress.Dock = CType(resources.GetObject("PB_Progress.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Progress.Enabled = CType(resources.GetObject("PB_Progress.Enabled"), Boolean)
        Me.PB_Progress.Font = CType(resources.GetObject("PB_Progress.Font"), System.Drawing.Font)
        Me.PB_Progress.ImeMode = CType(resources.GetObject("PB_Progress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Progress.Location = CType(resources.GetObject("PB_Progress.Location"), System.Drawing.Point)
        Me.PB_Progress.Maximum = 7
        Me.PB_Progress.Name = "PB_Progress"
        Me.PB_Progress.RightToLeft = CType(resources.GetObject("PB_Progress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Progress.Size = CType(resources.GetObject("PB_Progress.Size"), System.Drawing.Size)
        Me.PB_Progress.Step = 1
        Me.PB_Progress.TabIndex = CType(resources.GetObject("PB_Progress.TabIndex"), Integer)
        Me.PB_Progress.Text = resources.GetString("PB_Progress.Text")
        Me.PB_Progress.Visible = CType(resources.GetObject("PB_Progress.Visible"), Boolean)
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
        'BN_Delete
        '
        Me.BN_Delete.AccessibleDescription = CType(resources.GetObject("BN_Delete.AccessibleDescription"), String)
        Me.BN_Delete.AccessibleName = CType(resources.GetObject("BN_Delete.AccessibleName"), String)
        Me.BN_Delete.Anchor = CType(resources.GetObject("BN_Delete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Delete.BackgroundImage = CType(resources.GetObject("BN_Delete.BackgroundImage"), System.Drawing.Image)
        Me.BN_Delete.Dock = CType(resources.GetObject("BN_Delete.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Delete.Enabled = CType(resources.GetObject("BN_Delete.Enabled"), Boolean)
        Me.BN_Delete.FlatStyle = CType(resources.GetObject("BN_Delete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Delete.Font = CType(resources.GetObject("BN_Delete.Font"), System.Drawing.Font)
        Me.BN_Delete.Image = CType(resources.GetObject("BN_Delete.Image"), System.Drawing.Image)
        Me.BN_Delete.ImageAlign = CType(resources.GetObject("BN_Delete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Delete.ImageIndex = CType(resources.GetObject("BN_Delete.ImageIndex"), Integer)
        Me.BN_Delete.ImeMode = CType(resources.GetObject("BN_Delete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Delete.Location = CType(resources.GetObject("BN_Delete.Location"), System.Drawing.Point)
        Me.BN_Delete.Name = "BN_Delete"
        Me.BN_Delete.RightToLeft = CType(resources.GetObject("BN_Delete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Delete.Size = CType(resources.GetObject("BN_Delete.Size"), System.Drawing.Size)
        Me.BN_Delete.TabIndex = CType(resources.GetObject("BN_Delete.TabIndex"), Integer)
        Me.BN_Delete.Text = resources.GetString("BN_Delete.Text")
        Me.BN_Delete.TextAlign = CType(resources.GetObject("BN_Delete.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Delete.Visible = CType(resources.GetObject("BN_Delete.Visible"), Boolean)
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
        'NUD_Block
        '
        Me.NUD_Block.AccessibleDescription = CType(resources.GetObject("NUD_Block.AccessibleDescription"), String)
        Me.NUD_Block.AccessibleName = CType(resources.GetObject("NUD_Block.AccessibleName"), String)
        Me.NUD_Block.Anchor = CType(resources.GetObject("NUD_Block.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUD_Block.Dock = CType(resources.GetObject("NUD_Block.Dock"), System.Windows.Forms.DockStyle)
        Me.NUD_Block.Enabled = CType(resources.GetObject("NUD_Block.Enabled"), Boolean)
        Me.NUD_Block.Font = CType(resources.GetObject("NUD_Block.Font"), System.Drawing.Font)
        Me.NUD_Block.ImeMode = CType(resources.GetObject("NUD_Block.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUD_Block.Location = CType(resources.GetObject("NUD_Block.Location"), System.Drawing.Point)
        Me.NUD_Block.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_Block.Name = "NUD_Block"
        Me.NUD_Block.RightToLeft = CType(resources.GetObject("NUD_Block.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUD_Block.Size = CType(resources.GetObject("NUD_Block.Size"), System.Drawing.Size)
        Me.NUD_Block.TabIndex = CType(resources.GetObject("NUD_Block.TabIndex"), Integer)
        Me.NUD_Block.TextAlign = CType(resources.GetObject("NUD_Block.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUD_Block.ThousandsSeparator = CType(resources.GetObject("NUD_Block.ThousandsSeparator"), Boolean)
        Me.NUD_Block.UpDownAlign = CType(resources.GetObject("NUD_Block.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUD_Block.Visible = CType(resources.GetObject("NUD_Block.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'GB_DowloadAdditional
        '
        Me.GB_DowloadAdditional.AccessibleDescription = CType(resources.GetObject("GB_DowloadAdditional.AccessibleDescription"), String)
        Me.GB_DowloadAdditional.AccessibleName = CType(resources.GetObject("GB_DowloadAdditional.AccessibleName"), String)
        Me.GB_DowloadAdditional.Anchor = CType(resources.GetObject("GB_DowloadAdditional.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_DowloadAdditional.BackgroundImage = CType(resources.GetObject("GB_DowloadAdditional.BackgroundImage"), System.Drawing.Image)
        Me.GB_DowloadAdditional.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_Verify, Me.BN_Cancel, Me.PB_Progress, Me.L_PgrName, Me.Label1, Me.NUD_Block, Me.BN_Load, Me.BN_Delete, Me.BN_Browse, Me.Label3, Me.L_MyMessage})
        Me.GB_DowloadAdditional.Dock = CType(resources.GetObject("GB_DowloadAdditional.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_DowloadAdditional.Enabled = CType(resources.GetObject("GB_DowloadAdditional.Enabled"), Boolean)
        Me.GB_DowloadAdditional.Font = CType(resources.GetObject("GB_DowloadAdditional.Font"), System.Drawing.Font)
        Me.GB_DowloadAdditional.ImeMode = CType(resources.GetObject("GB_DowloadAdditional.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_DowloadAdditional.Location = CType(resources.GetObject("GB_DowloadAdditional.Location"), System.Drawing.Point)
        Me.GB_DowloadAdditional.Name = "GB_DowloadAdditional"
        Me.GB_DowloadAdditional.RightToLeft = CType(resources.GetObject("GB_DowloadAdditional.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_DowloadAdditional.Size = CType(resources.GetObject("GB_DowloadAdditional.Size"), System.Drawing.Size)
        Me.GB_DowloadAdditional.TabIndex = CType(resources.GetObject("GB_DowloadAdditional.TabIndex"), Integer)
        Me.GB_DowloadAdditional.TabStop = False
        Me.GB_DowloadAdditional.Text = resources.GetString("GB_DowloadAdditional.Text")
        Me.GB_DowloadAdditional.Visible = CType(resources.GetObject("GB_DowloadAdditional.Visible"), Boolean)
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
        'L_MyMessage
        '
        Me.L_MyMessage.AccessibleDescription = CType(resources.GetObject("L_MyMessage.AccessibleDescription"), String)
        Me.L_MyMessage.AccessibleName = CType(resources.GetObject("L_MyMessage.AccessibleName"), String)
        Me.L_MyMessage.Anchor = CType(resources.GetObject("L_MyMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_MyMessage.AutoSize = CType(resources.GetObject("L_MyMessage.AutoSize"), Boolean)
        Me.L_MyMessage.Dock = CType(resources.GetObject("L_MyMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.L_MyMessage.Enabled = CType(resources.GetObject("L_MyMessage.Enabled"), Boolean)
        Me.L_MyMessage.Font = CType(resources.GetObject("L_MyMessage.Font"), System.Drawing.Font)
        Me.L_MyMessage.Image = CType(resources.GetObject("L_MyMessage.Image"), System.Drawing.Image)
        Me.L_MyMessage.ImageAlign = CType(resources.GetObject("L_MyMessage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_MyMessage.ImageIndex = CType(resources.GetObject("L_MyMessage.ImageIndex"), Integer)
        Me.L_MyMessage.ImeMode = CType(resources.GetObject("L_MyMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_MyMessage.Location = CType(resources.GetObject("L_MyMessage.Location"), System.Drawing.Point)
        Me.L_MyMessage.Name = "L_MyMessage"
        Me.L_MyMessage.RightToLeft = CType(resources.GetObject("L_MyMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_MyMessage.Size = CType(resources.GetObject("L_MyMessage.Size"), System.Drawing.Size)
        Me.L_MyMessage.TabIndex = CType(resources.GetObject("L_MyMessage.TabIndex"), Integer)
        Me.L_MyMessage.Text = resources.GetString("L_MyMessage.Text")
        Me.L_MyMessage.TextAlign = CType(resources.GetObject("L_MyMessage.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_MyMessage.Visible = CType(resources.GetObject("L_MyMessage.Visible"), Boolean)
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DefaultExt = "hex"
        Me.OpenFileDialog.Filter = resources.GetString("OpenFileDialog.Filter")
        Me.OpenFileDialog.Title = resources.GetString("OpenFileDialog.Title")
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
        'ParamDownLoadPgr
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_DowloadAdditional})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamDownLoadPgr"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.NUD_Block, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_DowloadAdditional.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
