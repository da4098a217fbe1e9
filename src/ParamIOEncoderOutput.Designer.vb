Partial Class ParamIOEncoderOutput
    Inherits C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TB_Encoder As System.Windows.Forms.TrackBar
    Friend WithEvents LB_Enc_Puls As System.Windows.Forms.Label
    Friend WithEvents GB_EncEmul As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_InputA As System.Windows.Forms.Label
    Friend WithEvents L_InputB As System.Windows.Forms.Label
    Friend WithEvents L_Phi As System.Windows.Forms.Label
    Friend WithEvents GB_Ausgang As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_LampeA As System.Windows.Forms.Label
    Friend WithEvents LB_LampeB As System.Windows.Forms.Label
    Friend WithEvents LB_LampeN As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamIOEncoderOutput))
        Me.TB_Encoder = New System.Windows.Forms.TrackBar
        Me.LB_Enc_Puls = New System.Windows.Forms.Label
        Me.GB_EncEmul = New System.Windows.Forms.GroupBox
        Me.GB_Ausgang = New System.Windows.Forms.GroupBox
        Me.LB_LampeA = New System.Windows.Forms.Label
        Me.MyImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.L_InputA = New System.Windows.Forms.Label
        Me.L_InputB = New System.Windows.Forms.Label
        Me.L_Phi = New System.Windows.Forms.Label
        Me.LB_LampeB = New System.Windows.Forms.Label
        Me.LB_LampeN = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_Encoder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_EncEmul.SuspendLayout()
        Me.GB_Ausgang.SuspendLayout()
        Me.SuspendLayout()
        '
        'TB_Encoder
        '
        Me.TB_Encoder.AccessibleDescription = CType(resources.GetObject("TB_Encoder.AccessibleDescription"), String)
        Me.TB_Encoder.AccessibleName = CType(resources.GetObject("TB_Encoder.AccessibleName"), String)
        Me.TB_Encoder.Anchor = CType(resources.GetObject("TB_Encoder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TB_Encoder.BackgroundImage = CType(resources.GetObject("TB_Encoder.BackgroundImage"), System.Drawing.Image)
        Me.TB_Encoder.Dock = CType(resources.GetObject("TB_Encoder.Dock"), System.Windows.Forms.DockStyle)
        Me.TB_Encoder.Enabled = CType(resources.GetObject("TB_Encoder.Enabled"), Boolean)
        Me.TB_Encoder.Font = CType(resources.GetObject("TB_Encoder.Font"), System.Drawing.Font)
        Me.TB_Encoder.ImeMode = CType(resources.GetObject("TB_Encoder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TB_Encoder.LargeChange = 16
        Me.TB_Encoder.Location = CType(resources.GetObject("TB_Encoder.Location"), System.Drawing.Point)
        Me.TB_Encoder.Maximum = 1024
        Me.TB_Encoder.Minimum = 1
        Me.TB_Encoder.Name = "TB_Encoder"
        Me.TB_Encoder.Orientation = CType(resources.GetObject("TB_Encoder.Orientation"), System.Windows.Forms.Orientation)
        Me.TB_Encoder.RightToLeft = CType(resources.GetObject("TB_Encoder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TB_Encoder.Size = CType(resources.GetObject("TB_Encoder.Size"), System.Drawing.Size)
        Me.TB_Encoder.TabIndex = CType(resources.GetObject("TB_Encoder.TabIndex"), Integer)
        Me.TB_Encoder.Text = resources.GetString("TB_Encoder.Text")
        Me.TB_Encoder.TickFrequency = 64
        Me.TB_Encoder.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Encoder.Value = 1
        Me.TB_Encoder.Visible = CType(resources.GetObject("TB_Encoder.Visible"), Boolean)
        '
        'LB_Enc_Puls
        '
        Me.LB_Enc_Puls.AccessibleDescription = CType(resources.GetObject("LB_Enc_Puls.AccessibleDescription"), String)
        Me.LB_Enc_Puls.AccessibleName = CType(resources.GetObject("LB_Enc_Puls.AccessibleName"), String)
        Me.LB_Enc_Puls.Anchor = CType(resources.GetObject("LB_Enc_Puls.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Enc_Puls.AutoSize = CType(resources.GetObject("LB_Enc_Puls.AutoSize"), Boolean)
        Me.LB_Enc_Puls.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Enc_Puls.Dock = CType(resources.GetObject("LB_Enc_Puls.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Enc_Puls.Enabled = CType(resources.GetObject("LB_Enc_Puls.Enabled"), Boolean)
        Me.LB_Enc_Puls.Font = CType(resources.GetObject("LB_Enc_Puls.Font"), System.Drawing.Font)
        Me.LB_Enc_Puls.Image = CType(resources.GetObject("LB_Enc_Puls.Image"), System.Drawing.Image)
        Me.LB_Enc_Puls.ImageAlign = CType(resources.GetObject("LB_Enc_Puls.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Enc_Puls.ImageIndex = CType(resources.GetObject("LB_Enc_Puls.ImageIndex"), Integer)
        Me.LB_Enc_Puls.ImeMode = CType(resources.GetObject("LB_Enc_Puls.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Enc_Puls.Location = CType(resources.GetObject("LB_Enc_Puls.Location"), System.Drawing.Point)
        Me.LB_Enc_Puls.Name = "LB_Enc_Puls"
        Me.LB_Enc_Puls.RightToLeft = CType(resources.GetObject("LB_Enc_Puls.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Enc_Puls.Size = CType(resources.GetObject("LB_Enc_Puls.Size"), System.Drawing.Size)
        Me.LB_Enc_Puls.TabIndex = CType(resources.GetObject("LB_Enc_Puls.TabIndex"), Integer)
        Me.LB_Enc_Puls.Text = resources.GetString("LB_Enc_Puls.Text")
        Me.LB_Enc_Puls.TextAlign = CType(resources.GetObject("LB_Enc_Puls.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Enc_Puls.Visible = CType(resources.GetObject("LB_Enc_Puls.Visible"), Boolean)
        '
        'GB_EncEmul
        '
        Me.GB_EncEmul.AccessibleDescription = CType(resources.GetObject("GB_EncEmul.AccessibleDescription"), String)
        Me.GB_EncEmul.AccessibleName = CType(resources.GetObject("GB_EncEmul.AccessibleName"), String)
        Me.GB_EncEmul.Anchor = CType(resources.GetObject("GB_EncEmul.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_EncEmul.BackgroundImage = CType(resources.GetObject("GB_EncEmul.BackgroundImage"), System.Drawing.Image)
        Me.GB_EncEmul.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Enc_Puls, Me.TB_Encoder})
        Me.GB_EncEmul.Dock = CType(resources.GetObject("GB_EncEmul.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_EncEmul.Enabled = CType(resources.GetObject("GB_EncEmul.Enabled"), Boolean)
        Me.GB_EncEmul.Font = CType(resources.GetObject("GB_EncEmul.Font"), System.Drawing.Font)
        Me.GB_EncEmul.ImeMode = CType(resources.GetObject("GB_EncEmul.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_EncEmul.Location = CType(resources.GetObject("GB_EncEmul.Location"), System.Drawing.Point)
        Me.GB_EncEmul.Name = "GB_EncEmul"
        Me.GB_EncEmul.RightToLeft = CType(resources.GetObject("GB_EncEmul.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_EncEmul.Size = CType(resources.GetObject("GB_EncEmul.Size"), System.Drawing.Size)
        Me.GB_EncEmul.TabIndex = CType(resources.GetObject("GB_EncEmul.TabIndex"), Integer)
        Me.GB_EncEmul.TabStop = False
        Me.GB_EncEmul.Text = resources.GetString("GB_EncEmul.Text")
        Me.GB_EncEmul.Visible = CType(resources.GetObject("GB_EncEmul.Visible"), Boolean)
        '
        'GB_Ausgang
        '
        Me.GB_Ausgang.AccessibleDescription = CType(resources.GetObject("GB_Ausgang.AccessibleDescription"), String)
        Me.GB_Ausgang.AccessibleName = CType(resources.GetObject("GB_Ausgang.AccessibleName"), String)
        Me.GB_Ausgang.Anchor = CType(resources.GetObject("GB_Ausgang.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Ausgang.BackgroundImage = CType(resources.GetObject("GB_Ausgang.BackgroundImage"), System.Drawing.Image)
        Me.GB_Ausgang.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LampeA, Me.Label2, Me.L_InputA, Me.L_InputB, Me.L_Phi, Me.LB_LampeB, Me.LB_LampeN})
        Me.GB_Ausgang.Dock = CType(resources.GetObject("GB_Ausgang.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Ausgang.Enabled = CType(resources.GetObject("GB_Ausgang.Enabled"), Boolean)
        Me.GB_Ausgang.Font = CType(resources.GetObject("GB_Ausgang.Font"), System.Drawing.Font)
        Me.GB_Ausgang.ImeMode = CType(resources.GetObject("GB_Ausgang.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Ausgang.Location = CType(resources.GetObject("GB_Ausgang.Location"), System.Drawing.Point)
        Me.GB_Ausgang.Name = "GB_Ausgang"
        Me.GB_Ausgang.RightToLeft = CType(resources.GetObject("GB_Ausgang.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Ausgang.Size = CType(resources.GetObject("GB_Ausgang.Size"), System.Drawing.Size)
        Me.GB_Ausgang.TabIndex = CType(resources.GetObject("GB_Ausgang.TabIndex"), Integer)
        Me.GB_Ausgang.TabStop = False
        Me.GB_Ausgang.Text = resources.GetString("GB_Ausgang.Text")
        Me.GB_Ausgang.Visible = CType(resources.GetObject("GB_Ausgang.Visible"), Boolean)
        '
        'LB_LampeA
        '
        Me.LB_LampeA.AccessibleDescription = CType(resources.GetObject("LB_LampeA.AccessibleDescription"), String)
        Me.LB_LampeA.AccessibleName = CType(resources.GetObject("LB_LampeA.AccessibleName"), String)
        Me.LB_LampeA.Anchor = CType(resources.GetObject("LB_LampeA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeA.AutoSize = CType(resources.GetObject("LB_LampeA.AutoSize"), Boolean)
        Me.LB_LampeA.Dock = CType(resources.GetObject("LB_LampeA.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeA.Enabled = CType(resources.GetObject("LB_LampeA.Enabled"), Boolean)
        Me.LB_LampeA.Font = CType(resources.GetObject("LB_LampeA.Font"), System.Drawing.Font)
        Me.LB_LampeA.Image = CType(resources.GetObject("LB_LampeA.Image"), System.Drawing.Bitmap)
        Me.LB_LampeA.ImageAlign = CType(resources.GetObject("LB_LampeA.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeA.ImageIndex = CType(resources.GetObject("LB_LampeA.ImageIndex"), Integer)
        Me.LB_LampeA.ImageList = Me.MyImageList
        Me.LB_LampeA.ImeMode = CType(resources.GetObject("LB_LampeA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeA.Location = CType(resources.GetObject("LB_LampeA.Location"), System.Drawing.Point)
        Me.LB_LampeA.Name = "LB_LampeA"
        Me.LB_LampeA.RightToLeft = CType(resources.GetObject("LB_LampeA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeA.Size = CType(resources.GetObject("LB_LampeA.Size"), System.Drawing.Size)
        Me.LB_LampeA.TabIndex = CType(resources.GetObject("LB_LampeA.TabIndex"), Integer)
        Me.LB_LampeA.Text = resources.GetString("LB_LampeA.Text")
        Me.LB_LampeA.TextAlign = CType(resources.GetObject("LB_LampeA.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeA.Visible = CType(resources.GetObject("LB_LampeA.Visible"), Boolean)
        '
        'MyImageList
        '
        Me.MyImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.MyImageList.ImageSize = CType(resources.GetObject("MyImageList.ImageSize"), System.Drawing.Size)
        Me.MyImageList.ImageStream = CType(resources.GetObject("MyImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImageList.TransparentColor = System.Drawing.Color.Transparent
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
        'L_InputA
        '
        Me.L_InputA.AccessibleDescription = CType(resources.GetObject("L_InputA.AccessibleDescription"), String)
        Me.L_InputA.AccessibleName = CType(resources.GetObject("L_InputA.AccessibleName"), String)
        Me.L_InputA.Anchor = CType(resources.GetObject("L_InputA.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_InputA.AutoSize = CType(resources.GetObject("L_InputA.AutoSize"), Boolean)
        Me.L_InputA.Dock = CType(resources.GetObject("L_InputA.Dock"), System.Windows.Forms.DockStyle)
        Me.L_InputA.Enabled = CType(resources.GetObject("L_InputA.Enabled"), Boolean)
        Me.L_InputA.Font = CType(resources.GetObject("L_InputA.Font"), System.Drawing.Font)
        Me.L_InputA.Image = CType(resources.GetObject("L_InputA.Image"), System.Drawing.Image)
        Me.L_InputA.ImageAlign = CType(resources.GetObject("L_InputA.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_InputA.ImageIndex = CType(resources.GetObject("L_InputA.ImageIndex"), Integer)
        Me.L_InputA.ImeMode = CType(resources.GetObject("L_InputA.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_InputA.Location = CType(resources.GetObject("L_InputA.Location"), System.Drawing.Point)
        Me.L_InputA.Name = "L_InputA"
        Me.L_InputA.RightToLeft = CType(resources.GetObject("L_InputA.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_InputA.Size = CType(resources.GetObject("L_InputA.Size"), System.Drawing.Size)
        Me.L_InputA.TabIndex = CType(resources.GetObject("L_InputA.TabIndex"), Integer)
        Me.L_InputA.Text = resources.GetString("L_InputA.Text")
        Me.L_InputA.TextAlign = CType(resources.GetObject("L_InputA.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_InputA.Visible = CType(resources.GetObject("L_InputA.Visible"), Boolean)
        '
        'L_InputB
        '
        Me.L_InputB.AccessibleDescription = CType(resources.GetObject("L_InputB.AccessibleDescription"), String)
        Me.L_InputB.AccessibleName = CType(resources.GetObject("L_InputB.AccessibleName"), String)
        Me.L_InputB.Anchor = CType(resources.GetObject("L_InputB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_InputB.AutoSize = CType(resources.GetObject("L_InputB.AutoSize"), Boolean)
        Me.L_InputB.Dock = CType(resources.GetObject("L_InputB.Dock"), System.Windows.Forms.DockStyle)
        Me.L_InputB.Enabled = CType(resources.GetObject("L_InputB.Enabled"), Boolean)
        Me.L_InputB.Font = CType(resources.GetObject("L_InputB.Font"), System.Drawing.Font)
        Me.L_InputB.Image = CType(resources.GetObject("L_InputB.Image"), System.Drawing.Image)
        Me.L_InputB.ImageAlign = CType(resources.GetObject("L_InputB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_InputB.ImageIndex = CType(resources.GetObject("L_InputB.ImageIndex"), Integer)
        Me.L_InputB.ImeMode = CType(resources.GetObject("L_InputB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_InputB.Location = CType(resources.GetObject("L_InputB.Location"), System.Drawing.Point)
        Me.L_InputB.Name = "L_InputB"
        Me.L_InputB.RightToLeft = CType(resources.GetObject("L_InputB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_InputB.Size = CType(resources.GetObject("L_InputB.Size"), System.Drawing.Size)
        Me.L_InputB.TabIndex = CType(resources.GetObject("L_InputB.TabIndex"), Integer)
        Me.L_InputB.Text = resources.GetString("L_InputB.Text")
        Me.L_InputB.TextAlign = CType(resources.GetObject("L_InputB.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_InputB.Visible = CType(resources.GetObject("L_InputB.Visible"), Boolean)
        '
        'L_Phi
        '
        Me.L_Phi.AccessibleDescription = CType(resources.GetObject("L_Phi.AccessibleDescription"), String)
        Me.L_Phi.AccessibleName = CType(resources.GetObject("L_Phi.AccessibleName"), String)
        Me.L_Phi.Anchor = CType(resources.GetObject("L_Phi.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Phi.AutoSize = CType(resources.GetObject("L_Phi.AutoSize"), Boolean)
        Me.L_Phi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Phi.Dock = CType(resources.GetObject("L_Phi.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Phi.Enabled = CType(resources.GetObject("L_Phi.Enabled"), Boolean)
        Me.L_Phi.Font = CType(resources.GetObject("L_Phi.Font"), System.Drawing.Font)
        Me.L_Phi.Image = CType(resources.GetObject("L_Phi.Image"), System.Drawing.Image)
        Me.L_Phi.ImageAlign = CType(resources.GetObject("L_Phi.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Phi.ImageIndex = CType(resources.GetObject("L_Phi.ImageIndex"), Integer)
        Me.L_Phi.ImeMode = CType(resources.GetObject("L_Phi.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Phi.Location = CType(resources.GetObject("L_Phi.Location"), System.Drawing.Point)
        Me.L_Phi.Name = "L_Phi"
        Me.L_Phi.RightToLeft = CType(resources.GetObject("L_Phi.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Phi.Size = CType(resources.GetObject("L_Phi.Size"), System.Drawing.Size)
        Me.L_Phi.TabIndex = CType(resources.GetObject("L_Phi.TabIndex"), Integer)
        Me.L_Phi.Text = resources.GetString("L_Phi.Text")
        Me.L_Phi.TextAlign = CType(resources.GetObject("L_Phi.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Phi.Visible = CType(resources.GetObject("L_Phi.Visible"), Boolean)
        '
        'LB_LampeB
        '
        Me.LB_LampeB.AccessibleDescription = CType(resources.GetObject("LB_LampeB.AccessibleDescription"), String)
        Me.LB_LampeB.AccessibleName = CType(resources.GetObject("LB_LampeB.AccessibleName"), String)
        Me.LB_LampeB.Anchor = CType(resources.GetObject("LB_LampeB.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeB.AutoSize = CType(resources.GetObject("LB_LampeB.AutoSize"), Boolean)
        Me.LB_LampeB.Dock = CType(resources.GetObject("LB_LampeB.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeB.Enabled = CType(resources.GetObject("LB_LampeB.Enabled"), Boolean)
        Me.LB_LampeB.Font = CType(resources.GetObject("LB_LampeB.Font"), System.Drawing.Font)
        Me.LB_LampeB.Image = CType(resources.GetObject("LB_LampeB.Image"), System.Drawing.Bitmap)
        Me.LB_LampeB.ImageAlign = CType(resources.GetObject("LB_LampeB.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeB.ImageIndex = CType(resources.GetObject("LB_LampeB.ImageIndex"), Integer)
        Me.LB_LampeB.ImageList = Me.MyImageList
        Me.LB_LampeB.ImeMode = CType(resources.GetObject("LB_LampeB.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeB.Location = CType(resources.GetObject("LB_LampeB.Location"), System.Drawing.Point)
        Me.LB_LampeB.Name = "LB_LampeB"
        Me.LB_LampeB.RightToLeft = CType(resources.GetObject("LB_LampeB.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeB.Size = CType(resources.GetObject("LB_LampeB.Size"), System.Drawing.Size)
        Me.LB_LampeB.TabIndex = CType(resources.GetObject("LB_LampeB.TabIndex"), Integer)
        Me.LB_LampeB.Text = resources.GetString("LB_LampeB.Text")
        Me.LB_LampeB.TextAlign = CType(resources.GetObject("LB_LampeB.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeB.Visible = CType(resources.GetObject("LB_LampeB.Visible"), Boolean)
        '
        'LB_LampeN
        '
        Me.LB_LampeN.AccessibleDescription = CType(resources.GetObject("LB_LampeN.AccessibleDescription"), String)
        Me.LB_LampeN.AccessibleName = CType(resources.GetObject("LB_LampeN.AccessibleName"), String)
        Me.LB_LampeN.Anchor = CType(resources.GetObject("LB_LampeN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_LampeN.AutoSize = CType(resources.GetObject("LB_LampeN.AutoSize"), Boolean)
        Me.LB_LampeN.Dock = CType(resources.GetObject("LB_LampeN.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_LampeN.Enabled = CType(resources.GetObject("LB_LampeN.Enabled"), Boolean)
        Me.LB_LampeN.Font = CType(resources.GetObject("LB_LampeN.Font"), System.Drawing.Font)
        Me.LB_LampeN.Image = CType(resources.GetObject("LB_LampeN.Image"), System.Drawing.Bitmap)
        Me.LB_LampeN.ImageAlign = CType(resources.GetObject("LB_LampeN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeN.ImageIndex = CType(resources.GetObject("LB_LampeN.ImageIndex"), Integer)
        Me.LB_LampeN.ImageList = Me.MyImageList
        Me.LB_LampeN.ImeMode = CType(resources.GetObject("LB_LampeN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_LampeN.Location = CType(resources.GetObject("LB_LampeN.Location"), System.Drawing.Point)
        Me.LB_LampeN.Name = "LB_LampeN"
        Me.LB_LampeN.RightToLeft = CType(resources.GetObject("LB_LampeN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_LampeN.Size = CType(resources.GetObject("LB_LampeN.Size"), System.Drawing.Size)
        Me.LB_LampeN.TabIndex = CType(resources.GetObject("LB_LampeN.TabIndex"), Integer)
        Me.LB_LampeN.Text = resources.GetString("LB_LampeN.Text")
        Me.LB_LampeN.TextAlign = CType(resources.GetObject("LB_LampeN.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_LampeN.Visible = CType(resources.GetObject("LB_LampeN.Visible"), Boolean)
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
        'ParamIOEncoderOutput
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Ausgang, Me.GB_EncEmul})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamEncoderausgang"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.TB_Encoder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_EncEmul.ResumeLayout(False)
        Me.GB_Ausgang.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
