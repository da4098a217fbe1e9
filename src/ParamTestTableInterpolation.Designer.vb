Partial Class ParamTestTableInterpolation
    Inherits C_ParamPage

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamTestTableInterpolation))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.CB_Activate = New System.Windows.Forms.CheckBox
        Me.GB_Activation = New System.Windows.Forms.GroupBox
        Me.TB_StartAddr = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GB_Trace = New System.Windows.Forms.GroupBox
        Me.CB_TraceActive = New System.Windows.Forms.CheckBox
        Me.BN_Register = New System.Windows.Forms.Button
        Me.TB_TrcOffset = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GB_Download = New System.Windows.Forms.GroupBox
        Me.BN_File = New System.Windows.Forms.Button
        Me.LB_FileName = New System.Windows.Forms.Label
        Me.BN_Download = New System.Windows.Forms.Button
        Me.LB_Messages = New System.Windows.Forms.Label
        Me.PB_Load = New System.Windows.Forms.ProgressBar
        Me.BN_Verify = New System.Windows.Forms.Button
        Me.BN_Cancel = New System.Windows.Forms.Button
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.GB_Activation.SuspendLayout()
        Me.GB_Trace.SuspendLayout()
        Me.GB_Download.SuspendLayout()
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
        'GB_Activation
        '
        Me.GB_Activation.AccessibleDescription = CType(resources.GetObject("GB_Activation.AccessibleDescription"), String)
        Me.GB_Activation.AccessibleName = CType(resources.GetObject("GB_Activation.AccessibleName"), String)
        Me.GB_Activation.Anchor = CType(resources.GetObject("GB_Activation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Activation.BackgroundImage = CType(resources.GetObject("GB_Activation.BackgroundImage"), System.Drawing.Image)
        Me.GB_Activation.Controls.AddRange(New System.Windows.Forms.Control() {Me.TB_StartAddr, Me.Label1})
        Me.GB_Activation.Dock = CType(resources.GetObject("GB_Activation.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Activation.Enabled = CType(resources.GetObject("GB_Activation.Enabled"), Boolean)
        Me.GB_Activation.Font = CType(resources.GetObject("GB_Activation.Font"), System.Drawing.Font)
        Me.GB_Activation.ImeMode = CType(resources.GetObject("GB_Activation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Activation.Location = CType(resources.GetObject("GB_Activation.Location"), System.Drawing.Point)
        Me.GB_Activation.Name = "GB_Activation"
        Me.GB_Activation.RightToLeft = CType(resources.GetObject("GB_Activation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Activation.Size = CType(resources.GetObject("GB_Activation.Size"), System.Drawing.Size)
        Me.GB_Activation.TabIndex = CType(resources.GetObject("GB_Activation.TabIndex"), Integer)
        Me.GB_Activation.TabStop = False
        Me.GB_Activation.Text = resources.GetString("GB_Activation.Text")
        Me.GB_Activation.Visible = CType(resources.GetObject("GB_Activation.Visible"), Boolean)
        '
        'TB_StartAddr
        '
        Me.TB_StartAddr.AccessibleDescription = CType(resources.GetObject("TB_StartAddr.AccessibleDescription"), String)
        Me.TB_StartAddr.AccessibleName = CType(resources.GetObject("TB_StartAddr.AccessibleName"), String)
        Me.TB_StartAddr.Anchor = CType(resources.GetObject("TB_StartAddr.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_StartAddr.AutoSize = CType(resources.GetObject("TB_StartAddr.AutoSize"), Boolean)
        Me.TB_StartAddr.BackgroundImage = CType(resources.GetObject("TB_StartAddr.BackgroundImage"), System.Drawing.Image)
        Me.TB_StartAddr.Dock = CType(resources.GetObject("TB_StartAddr.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_StartAddr.Enabled = CType(resources.GetObject("TB_StartAddr.Enabled"), Boolean)
        Me.TB_StartAddr.Font = CType(resources.GetObject("TB_StartAddr.Font"), System.Drawing.Font)
        Me.TB_StartAddr.ImeMode = CType(resources.GetObject("TB_StartAddr.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_StartAddr.Location = CType(resources.GetObject("TB_StartAddr.Location"), System.Drawing.Point)
        Me.TB_StartAddr.MaxLength = CType(resources.GetObject("TB_StartAddr.MaxLength"), Integer)
        Me.TB_StartAddr.Multiline = CType(resources.GetObject("TB_StartAddr.Multiline"), Boolean)
        Me.TB_StartAddr.Name = "TB_StartAddr"
        Me.TB_StartAddr.PasswordChar = CType(resources.GetObject("TB_StartAddr.PasswordChar"), Char)
        Me.TB_StartAddr.RightToLeft = CType(resources.GetObject("TB_StartAddr.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_StartAddr.ScrollBars = CType(resources.GetObject("TB_StartAddr.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_StartAddr.Size = CType(resources.GetObject("TB_StartAddr.Size"), System.Drawing.Size)
        Me.TB_StartAddr.TabIndex = CType(resources.GetObject("TB_StartAddr.TabIndex"), Integer)
        Me.TB_StartAddr.Tag = "1"
        Me.TB_StartAddr.Text = resources.GetString("TB_StartAddr.Text")
        Me.TB_StartAddr.TextAlign = CType(resources.GetObject("TB_StartAddr.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_StartAddr.Visible = CType(resources.GetObject("TB_StartAddr.Visible"), Boolean)
        Me.TB_StartAddr.WordWrap = CType(resources.GetObject("TB_StartAddr.WordWrap"), Boolean)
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
        'GB_Trace
        '
        Me.GB_Trace.AccessibleDescription = CType(resources.GetObject("GB_Trace.AccessibleDescription"), String)
        Me.GB_Trace.AccessibleName = CType(resources.GetObject("GB_Trace.AccessibleName"), String)
        Me.GB_Trace.Anchor = CType(resources.GetObject("GB_Trace.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Trace.BackgroundImage = CType(resources.GetObject("GB_Trace.BackgroundImage"), System.Drawing.Image)
        Me.GB_Trace.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_TraceActive, Me.BN_Register, Me.TB_TrcOffset, Me.Label3, Me.Label2})
        Me.GB_Trace.Dock = CType(resources.GetObject("GB_Trace.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Trace.Enabled = CType(resources.GetObject("GB_Trace.Enabled"), Boolean)
        Me.GB_Trace.Font = CType(resources.GetObject("GB_Trace.Font"), System.Drawing.Font)
        Me.GB_Trace.ImeMode = CType(resources.GetObject("GB_Trace.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Trace.Location = CType(resources.GetObject("GB_Trace.Location"), System.Drawing.Point)
        Me.GB_Trace.Name = "GB_Trace"
        Me.GB_Trace.RightToLeft = CType(resources.GetObject("GB_Trace.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Trace.Size = CType(resources.GetObject("GB_Trace.Size"), System.Drawing.Size)
        Me.GB_Trace.TabIndex = CType(resources.GetObject("GB_Trace.TabIndex"), Integer)
        Me.GB_Trace.TabStop = False
        Me.GB_Trace.Text = resources.GetString("GB_Trace.Text")
        Me.GB_Trace.Visible = CType(resources.GetObject("GB_Trace.Visible"), Boolean)
        '
        'CB_TraceActive
        '
        Me.CB_TraceActive.AccessibleDescription = CType(resources.GetObject("CB_TraceActive.AccessibleDescription"), String)
        Me.CB_TraceActive.AccessibleName = CType(resources.GetObject("CB_TraceActive.AccessibleName"), String)
        Me.CB_TraceActive.Anchor = CType(resources.GetObject("CB_TraceActive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_TraceActive.Appearance = CType(resources.GetObject("CB_TraceActive.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_TraceActive.BackgroundImage = CType(resources.GetObject("CB_TraceActive.BackgroundImage"), System.Drawing.Image)
        Me.CB_TraceActive.CheckAlign = CType(resources.GetObject("CB_TraceActive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_TraceActive.Dock = CType(resources.GetObject("CB_TraceActive.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_TraceActive.Enabled = CType(resources.GetObject("CB_TraceActive.Enabled"), Boolean)
        Me.CB_TraceActive.FlatStyle = CType(resources.GetObject("CB_TraceActive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_TraceActive.Font = CType(resources.GetObject("CB_TraceActive.Font"), System.Drawing.Font)
        Me.CB_TraceActive.Image = CType(resources.GetObject("CB_TraceActive.Image"), System.Drawing.Image)
        Me.CB_TraceActive.ImageAlign = CType(resources.GetObject("CB_TraceActive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_TraceActive.ImageIndex = CType(resources.GetObject("CB_TraceActive.ImageIndex"), Integer)
        Me.CB_TraceActive.ImeMode = CType(resources.GetObject("CB_TraceActive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_TraceActive.Location = CType(resources.GetObject("CB_TraceActive.Location"), System.Drawing.Point)
        Me.CB_TraceActive.Name = "CB_TraceActive"
        Me.CB_TraceActive.RightToLeft = CType(resources.GetObject("CB_TraceActive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_TraceActive.Size = CType(resources.GetObject("CB_TraceActive.Size"), System.Drawing.Size)
        Me.CB_TraceActive.TabIndex = CType(resources.GetObject("CB_TraceActive.TabIndex"), Integer)
        Me.CB_TraceActive.Text = resources.GetString("CB_TraceActive.Text")
        Me.CB_TraceActive.TextAlign = CType(resources.GetObject("CB_TraceActive.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_TraceActive.Visible = CType(resources.GetObject("CB_TraceActive.Visible"), Boolean)
        '
        'BN_Register
        '
        Me.BN_Register.AccessibleDescription = CType(resources.GetObject("BN_Register.AccessibleDescription"), String)
        Me.BN_Register.AccessibleName = CType(resources.GetObject("BN_Register.AccessibleName"), String)
        Me.BN_Register.Anchor = CType(resources.GetObject("BN_Register.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Register.BackgroundImage = CType(resources.GetObject("BN_Register.BackgroundImage"), System.Drawing.Image)
        Me.BN_Register.Dock = CType(resources.GetObject("BN_Register.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Register.Enabled = CType(resources.GetObject("BN_Register.Enabled"), Boolean)
        Me.BN_Register.FlatStyle = CType(resources.GetObject("BN_Register.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Register.Font = CType(resources.GetObject("BN_Register.Font"), System.Drawing.Font)
        Me.BN_Register.Image = CType(resources.GetObject("BN_Register.Image"), System.Drawing.Image)
        Me.BN_Register.ImageAlign = CType(resources.GetObject("BN_Register.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Register.ImageIndex = CType(resources.GetObject("BN_Register.ImageIndex"), Integer)
        Me.BN_Register.ImeMode = CType(resources.GetObject("BN_Register.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Register.Location = CType(resources.GetObject("BN_Register.Location"), System.Drawing.Point)
        Me.BN_Register.Name = "BN_Register"
        Me.BN_Register.RightToLeft = CType(resources.GetObject("BN_Register.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Register.Size = CType(resources.GetObject("BN_Register.Size"), System.Drawing.Size)
        Me.BN_Register.TabIndex = CType(resources.GetObject("BN_Register.TabIndex"), Integer)
        Me.BN_Register.Text = resources.GetString("BN_Register.Text")
        Me.BN_Register.TextAlign = CType(resources.GetObject("BN_Register.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Register.Visible = CType(resources.GetObject("BN_Register.Visible"), Boolean)
        '
        'TB_TrcOffset
        '
        Me.TB_TrcOffset.AccessibleDescription = CType(resources.GetObject("TB_TrcOffset.AccessibleDescription"), String)
        Me.TB_TrcOffset.AccessibleName = CType(resources.GetObject("TB_TrcOffset.AccessibleName"), String)
        Me.TB_TrcOffset.Anchor = CType(resources.GetObject("TB_TrcOffset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_TrcOffset.AutoSize = CType(resources.GetObject("TB_TrcOffset.AutoSize"), Boolean)
        Me.TB_TrcOffset.BackgroundImage = CType(resources.GetObject("TB_TrcOffset.BackgroundImage"), System.Drawing.Image)
        Me.TB_TrcOffset.Dock = CType(resources.GetObject("TB_TrcOffset.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_TrcOffset.Enabled = CType(resources.GetObject("TB_TrcOffset.Enabled"), Boolean)
        Me.TB_TrcOffset.Font = CType(resources.GetObject("TB_TrcOffset.Font"), System.Drawing.Font)
        Me.TB_TrcOffset.ImeMode = CType(resources.GetObject("TB_TrcOffset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_TrcOffset.Location = CType(resources.GetObject("TB_TrcOffset.Location"), System.Drawing.Point)
        Me.TB_TrcOffset.MaxLength = CType(resources.GetObject("TB_TrcOffset.MaxLength"), Integer)
        Me.TB_TrcOffset.Multiline = CType(resources.GetObject("TB_TrcOffset.Multiline"), Boolean)
        Me.TB_TrcOffset.Name = "TB_TrcOffset"
        Me.TB_TrcOffset.PasswordChar = CType(resources.GetObject("TB_TrcOffset.PasswordChar"), Char)
        Me.TB_TrcOffset.RightToLeft = CType(resources.GetObject("TB_TrcOffset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_TrcOffset.ScrollBars = CType(resources.GetObject("TB_TrcOffset.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TB_TrcOffset.Size = CType(resources.GetObject("TB_TrcOffset.Size"), System.Drawing.Size)
        Me.TB_TrcOffset.TabIndex = CType(resources.GetObject("TB_TrcOffset.TabIndex"), Integer)
        Me.TB_TrcOffset.Tag = "2"
        Me.TB_TrcOffset.Text = resources.GetString("TB_TrcOffset.Text")
        Me.TB_TrcOffset.TextAlign = CType(resources.GetObject("TB_TrcOffset.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TB_TrcOffset.Visible = CType(resources.GetObject("TB_TrcOffset.Visible"), Boolean)
        Me.TB_TrcOffset.WordWrap = CType(resources.GetObject("TB_TrcOffset.WordWrap"), Boolean)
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
        'GB_Download
        '
        Me.GB_Download.AccessibleDescription = CType(resources.GetObject("GB_Download.AccessibleDescription"), String)
        Me.GB_Download.AccessibleName = CType(resources.GetObject("GB_Download.AccessibleName"), String)
        Me.GB_Download.Anchor = CType(resources.GetObject("GB_Download.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Download.BackgroundImage = CType(resources.GetObject("GB_Download.BackgroundImage"), System.Drawing.Image)
        Me.GB_Download.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_File, Me.LB_FileName, Me.BN_Download, Me.LB_Messages, Me.PB_Load, Me.BN_Verify, Me.BN_Cancel})
        Me.GB_Download.Dock = CType(resources.GetObject("GB_Download.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Download.Enabled = CType(resources.GetObject("GB_Download.Enabled"), Boolean)
        Me.GB_Download.Font = CType(resources.GetObject("GB_Download.Font"), System.Drawing.Font)
        Me.GB_Download.ImeMode = CType(resources.GetObject("GB_Download.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Download.Location = CType(resources.GetObject("GB_Download.Location"), System.Drawing.Point)
        Me.GB_Download.Name = "GB_Download"
        Me.GB_Download.RightToLeft = CType(resources.GetObject("GB_Download.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Download.Size = CType(resources.GetObject("GB_Download.Size"), System.Drawing.Size)
        Me.GB_Download.TabIndex = CType(resources.GetObject("GB_Download.TabIndex"), Integer)
        Me.GB_Download.TabStop = False
        Me.GB_Download.Text = resources.GetString("GB_Download.Text")
        Me.GB_Download.Visible = CType(resources.GetObject("GB_Download.Visible"), Boolean)
        '
        'BN_File
        '
        Me.BN_File.AccessibleDescription = CType(resources.GetObject("BN_File.AccessibleDescription"), String)
        Me.BN_File.AccessibleName = CType(resources.GetObject("BN_File.AccessibleName"), String)
        Me.BN_File.Anchor = CType(resources.GetObject("BN_File.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_File.BackgroundImage = CType(resources.GetObject("BN_File.BackgroundImage"), System.Drawing.Image)
        Me.BN_File.Dock = CType(resources.GetObject("BN_File.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_File.Enabled = CType(resources.GetObject("BN_File.Enabled"), Boolean)
        Me.BN_File.FlatStyle = CType(resources.GetObject("BN_File.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_File.Font = CType(resources.GetObject("BN_File.Font"), System.Drawing.Font)
        Me.BN_File.Image = CType(resources.GetObject("BN_File.Image"), System.Drawing.Image)
        Me.BN_File.ImageAlign = CType(resources.GetObject("BN_File.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_File.ImageIndex = CType(resources.GetObject("BN_File.ImageIndex"), Integer)
        Me.BN_File.ImeMode = CType(resources.GetObject("BN_File.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_File.Location = CType(resources.GetObject("BN_File.Location"), System.Drawing.Point)
        Me.BN_File.Name = "BN_File"
        Me.BN_File.RightToLeft = CType(resources.GetObject("BN_File.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_File.Size = CType(resources.GetObject("BN_File.Size"), System.Drawing.Size)
        Me.BN_File.TabIndex = CType(resources.GetObject("BN_File.TabIndex"), Integer)
        Me.BN_File.Text = resources.GetString("BN_File.Text")
        Me.BN_File.TextAlign = CType(resources.GetObject("BN_File.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_File.Visible = CType(resources.GetObject("BN_File.Visible"), Boolean)
        '
        'LB_FileName
        '
        Me.LB_FileName.AccessibleDescription = CType(resources.GetObject("LB_FileName.AccessibleDescription"), String)
        Me.LB_FileName.AccessibleName = CType(resources.GetObject("LB_FileName.AccessibleName"), String)
        Me.LB_FileName.Anchor = CType(resources.GetObject("LB_FileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_FileName.AutoSize = CType(resources.GetObject("LB_FileName.AutoSize"), Boolean)
        Me.LB_FileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_FileName.Dock = CType(resources.GetObject("LB_FileName.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_FileName.Enabled = CType(resources.GetObject("LB_FileName.Enabled"), Boolean)
        Me.LB_FileName.Font = CType(resources.GetObject("LB_FileName.Font"), System.Drawing.Font)
        Me.LB_FileName.Image = CType(resources.GetObject("LB_FileName.Image"), System.Drawing.Image)
        Me.LB_FileName.ImageAlign = CType(resources.GetObject("LB_FileName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_FileName.ImageIndex = CType(resources.GetObject("LB_FileName.ImageIndex"), Integer)
        Me.LB_FileName.ImeMode = CType(resources.GetObject("LB_FileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_FileName.Location = CType(resources.GetObject("LB_FileName.Location"), System.Drawing.Point)
        Me.LB_FileName.Name = "LB_FileName"
        Me.LB_FileName.RightToLeft = CType(resources.GetObject("LB_FileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_FileName.Size = CType(resources.GetObject("LB_FileName.Size"), System.Drawing.Size)
        Me.LB_FileName.TabIndex = CType(resources.GetObject("LB_FileName.TabIndex"), Integer)
        Me.LB_FileName.Text = resources.GetString("LB_FileName.Text")
        Me.LB_FileName.TextAlign = CType(resources.GetObject("LB_FileName.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_FileName.Visible = CType(resources.GetObject("LB_FileName.Visible"), Boolean)
        '
        'BN_Download
        '
        Me.BN_Download.AccessibleDescription = CType(resources.GetObject("BN_Download.AccessibleDescription"), String)
        Me.BN_Download.AccessibleName = CType(resources.GetObject("BN_Download.AccessibleName"), String)
        Me.BN_Download.Anchor = CType(resources.GetObject("BN_Download.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Download.BackgroundImage = CType(resources.GetObject("BN_Download.BackgroundImage"), System.Drawing.Image)
        Me.BN_Download.Dock = CType(resources.GetObject("BN_Download.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Download.Enabled = CType(resources.GetObject("BN_Download.Enabled"), Boolean)
        Me.BN_Download.FlatStyle = CType(resources.GetObject("BN_Download.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Download.Font = CType(resources.GetObject("BN_Download.Font"), System.Drawing.Font)
        Me.BN_Download.Image = CType(resources.GetObject("BN_Download.Image"), System.Drawing.Image)
        Me.BN_Download.ImageAlign = CType(resources.GetObject("BN_Download.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Download.ImageIndex = CType(resources.GetObject("BN_Download.ImageIndex"), Integer)
        Me.BN_Download.ImeMode = CType(resources.GetObject("BN_Download.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Download.Location = CType(resources.GetObject("BN_Download.Location"), System.Drawing.Point)
        Me.BN_Download.Name = "BN_Download"
        Me.BN_Download.RightToLeft = CType(resources.GetObject("BN_Download.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Download.Size = CType(resources.GetObject("BN_Download.Size"), System.Drawing.Size)
        Me.BN_Download.TabIndex = CType(resources.GetObject("BN_Download.TabIndex"), Integer)
        Me.BN_Download.Text = resources.GetString("BN_Download.Text")
        Me.BN_Download.TextAlign = CType(resources.GetObject("BN_Download.TextAlign"), System.Drawing.ContentAlignment)
        Me.BN_Download.Visible = CType(resources.GetObject("BN_Download.Visible"), Boolean)
        '
        'LB_Messages
        '
        Me.LB_Messages.AccessibleDescription = CType(resources.GetObject("LB_Messages.AccessibleDescription"), String)
        Me.LB_Messages.AccessibleName = CType(resources.GetObject("LB_Messages.AccessibleName"), String)
        Me.LB_Messages.Anchor = CType(resources.GetObject("LB_Messages.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Messages.AutoSize = CType(resources.GetObject("LB_Messages.AutoSize"), Boolean)
        Me.LB_Messages.Dock = CType(resources.GetObject("LB_Messages.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Messages.Enabled = CType(resources.GetObject("LB_Messages.Enabled"), Boolean)
        Me.LB_Messages.Font = CType(resources.GetObject("LB_Messages.Font"), System.Drawing.Font)
        Me.LB_Messages.Image = CType(resources.GetObject("LB_Messages.Image"), System.Drawing.Image)
        Me.LB_Messages.ImageAlign = CType(resources.GetObject("LB_Messages.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Messages.ImageIndex = CType(resources.GetObject("LB_Messages.ImageIndex"), Integer)
        Me.LB_Messages.ImeMode = CType(resources.GetObject("LB_Messages.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Messages.Location = CType(resources.GetObject("LB_Messages.Location"), System.Drawing.Point)
        Me.LB_Messages.Name = "LB_Messages"
        Me.LB_Messages.RightToLeft = CType(resources.GetObject("LB_Messages.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Messages.Size = CType(resources.GetObject("LB_Messages.Size"), System.Drawing.Size)
        Me.LB_Messages.TabIndex = CType(resources.GetObject("LB_Messages.TabIndex"), Integer)
        Me.LB_Messages.Text = resources.GetString("LB_Messages.Text")
        Me.LB_Messages.TextAlign = CType(resources.GetObject("LB_Messages.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Messages.Visible = CType(resources.GetObject("LB_Messages.Visible"), Boolean)
        '
        'PB_Load
        '
        Me.PB_Load.AccessibleDescription = CType(resources.GetObject("PB_Load.AccessibleDescription"), String)
        Me.PB_Load.AccessibleName = CType(resources.GetObject("PB_Load.AccessibleName"), String)
        Me.PB_Load.Anchor = CType(resources.GetObject("PB_Load.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PB_Load.BackgroundImage = CType(resources.GetObject("PB_Load.BackgroundImage"), System.Drawing.Image)
        Me.PB_Load.Dock = CType(resources.GetObject("PB_Load.Dock"), System.Windows.Forms.DockStyle)
        Me.PB_Load.Enabled = CType(resources.GetObject("PB_Load.Enabled"), Boolean)
        Me.PB_Load.Font = CType(resources.GetObject("PB_Load.Font"), System.Drawing.Font)
        Me.PB_Load.ImeMode = CType(resources.GetObject("PB_Load.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PB_Load.Location = CType(resources.GetObject("PB_Load.Location"), System.Drawing.Point)
        Me.PB_Load.Name = "PB_Load"
        Me.PB_Load.RightToLeft = CType(resources.GetObject("PB_Load.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PB_Load.Size = CType(resources.GetObject("PB_Load.Size"), System.Drawing.Size)
        Me.PB_Load.TabIndex = CType(resources.GetObject("PB_Load.TabIndex"), Integer)
        Me.PB_Load.Text = resources.GetString("PB_Load.Text")
        Me.PB_Load.Visible = CType(resources.GetObject("PB_Load.Visible"), Boolean)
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
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = resources.GetString("OpenFileDialog.Filter")
        Me.OpenFileDialog.Title = resources.GetString("OpenFileDialog.Title")
        '
        'ParamTabelleninterpolation
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Download, Me.GB_Trace, Me.GB_Activation, Me.LB_PageName, Me.CB_Activate})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamTabelleninterpolation"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Activation.ResumeLayout(False)
        Me.GB_Trace.ResumeLayout(False)
        Me.GB_Download.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_Activate As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Activation As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_StartAddr As System.Windows.Forms.TextBox
    Friend WithEvents GB_Trace As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_TrcOffset As System.Windows.Forms.TextBox
    Friend WithEvents GB_Download As System.Windows.Forms.GroupBox
    Friend WithEvents BN_Download As System.Windows.Forms.Button
    Friend WithEvents BN_Cancel As System.Windows.Forms.Button
    Friend WithEvents BN_File As System.Windows.Forms.Button
    Friend WithEvents PB_Load As System.Windows.Forms.ProgressBar
    Friend WithEvents LB_Messages As System.Windows.Forms.Label
    Friend WithEvents LB_FileName As System.Windows.Forms.Label
    Friend WithEvents BN_Verify As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BN_Register As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_TraceActive As System.Windows.Forms.CheckBox

End Class
