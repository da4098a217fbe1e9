Partial Public Class ParamMotorFeedback
    Inherits C_ParamPage

    'Die Dispose-Methode überschreibt die Dispose-Methode der Basisklasse, um alle Komponenten zu bereinigen.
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
    Friend WithEvents GB_Rückmeldesystem As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Resolver_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SinusEncoder_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Encoder_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Sinusencoder_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Sinusencoder_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Sinusencoder_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Encoder_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Resolver_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Encoder_erweitert As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DEM_P As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DEM_N As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DZM_N As System.Windows.Forms.RadioButton
    Friend WithEvents RB_DZM_P As System.Windows.Forms.RadioButton
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents L_Direction1 As System.Windows.Forms.Label
    Friend WithEvents L_Direction2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMotorFeedback))
        Me.GB_Rückmeldesystem = New System.Windows.Forms.GroupBox
        Me.RB_Encoder_erweitert = New System.Windows.Forms.RadioButton
        Me.RB_Resolver_1 = New System.Windows.Forms.RadioButton
        Me.RB_SinusEncoder_1 = New System.Windows.Forms.RadioButton
        Me.RB_Encoder_2 = New System.Windows.Forms.RadioButton
        Me.RB_Sinusencoder_2 = New System.Windows.Forms.RadioButton
        Me.RB_Sinusencoder_4 = New System.Windows.Forms.RadioButton
        Me.RB_Sinusencoder_3 = New System.Windows.Forms.RadioButton
        Me.RB_Encoder_1 = New System.Windows.Forms.RadioButton
        Me.RB_Resolver_2 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RB_DEM_N = New System.Windows.Forms.RadioButton
        Me.L_Direction1 = New System.Windows.Forms.Label
        Me.RB_DEM_P = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RB_DZM_N = New System.Windows.Forms.RadioButton
        Me.L_Direction2 = New System.Windows.Forms.Label
        Me.RB_DZM_P = New System.Windows.Forms.RadioButton
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Rückmeldesystem.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Rückmeldesystem
        '
        Me.GB_Rückmeldesystem.AccessibleDescription = CType(resources.GetObject("GB_Rückmeldesystem.AccessibleDescription"), String)
        Me.GB_Rückmeldesystem.AccessibleName = CType(resources.GetObject("GB_Rückmeldesystem.AccessibleName"), String)
        Me.GB_Rückmeldesystem.Anchor = CType(resources.GetObject("GB_Rückmeldesystem.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Rückmeldesystem.BackgroundImage = CType(resources.GetObject("GB_Rückmeldesystem.BackgroundImage"), System.Drawing.Image)
        Me.GB_Rückmeldesystem.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Encoder_erweitert, Me.RB_Resolver_1, Me.RB_SinusEncoder_1, Me.RB_Encoder_2, Me.RB_Sinusencoder_2, Me.RB_Sinusencoder_4, Me.RB_Sinusencoder_3, Me.RB_Encoder_1, Me.RB_Resolver_2, Me.RadioButton5, Me.RadioButton6, Me.RadioButton7, Me.RadioButton8, Me.RadioButton9, Me.RadioButton10, Me.RadioButton11, Me.RadioButton12, Me.RadioButton13})
        Me.GB_Rückmeldesystem.Dock = CType(resources.GetObject("GB_Rückmeldesystem.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Rückmeldesystem.Enabled = CType(resources.GetObject("GB_Rückmeldesystem.Enabled"), Boolean)
        Me.GB_Rückmeldesystem.Font = CType(resources.GetObject("GB_Rückmeldesystem.Font"), System.Drawing.Font)
        Me.GB_Rückmeldesystem.ImeMode = CType(resources.GetObject("GB_Rückmeldesystem.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Rückmeldesystem.Location = CType(resources.GetObject("GB_Rückmeldesystem.Location"), System.Drawing.Point)
        Me.GB_Rückmeldesystem.Name = "GB_Rückmeldesystem"
        Me.GB_Rückmeldesystem.RightToLeft = CType(resources.GetObject("GB_Rückmeldesystem.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Rückmeldesystem.Size = CType(resources.GetObject("GB_Rückmeldesystem.Size"), System.Drawing.Size)
        Me.GB_Rückmeldesystem.TabIndex = CType(resources.GetObject("GB_Rückmeldesystem.TabIndex"), Integer)
        Me.GB_Rückmeldesystem.TabStop = False
        Me.GB_Rückmeldesystem.Text = resources.GetString("GB_Rückmeldesystem.Text")
        Me.GB_Rückmeldesystem.Visible = CType(resources.GetObject("GB_Rückmeldesystem.Visible"), Boolean)
        '
        'RB_Encoder_erweitert
        '
        Me.RB_Encoder_erweitert.AccessibleDescription = CType(resources.GetObject("RB_Encoder_erweitert.AccessibleDescription"), String)
        Me.RB_Encoder_erweitert.AccessibleName = CType(resources.GetObject("RB_Encoder_erweitert.AccessibleName"), String)
        Me.RB_Encoder_erweitert.Anchor = CType(resources.GetObject("RB_Encoder_erweitert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Encoder_erweitert.Appearance = CType(resources.GetObject("RB_Encoder_erweitert.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Encoder_erweitert.BackgroundImage = CType(resources.GetObject("RB_Encoder_erweitert.BackgroundImage"), System.Drawing.Image)
        Me.RB_Encoder_erweitert.CheckAlign = CType(resources.GetObject("RB_Encoder_erweitert.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_erweitert.Dock = CType(resources.GetObject("RB_Encoder_erweitert.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Encoder_erweitert.Enabled = CType(resources.GetObject("RB_Encoder_erweitert.Enabled"), Boolean)
        Me.RB_Encoder_erweitert.FlatStyle = CType(resources.GetObject("RB_Encoder_erweitert.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Encoder_erweitert.Font = CType(resources.GetObject("RB_Encoder_erweitert.Font"), System.Drawing.Font)
        Me.RB_Encoder_erweitert.Image = CType(resources.GetObject("RB_Encoder_erweitert.Image"), System.Drawing.Image)
        Me.RB_Encoder_erweitert.ImageAlign = CType(resources.GetObject("RB_Encoder_erweitert.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_erweitert.ImageIndex = CType(resources.GetObject("RB_Encoder_erweitert.ImageIndex"), Integer)
        Me.RB_Encoder_erweitert.ImeMode = CType(resources.GetObject("RB_Encoder_erweitert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Encoder_erweitert.Location = CType(resources.GetObject("RB_Encoder_erweitert.Location"), System.Drawing.Point)
        Me.RB_Encoder_erweitert.Name = "RB_Encoder_erweitert"
        Me.RB_Encoder_erweitert.RightToLeft = CType(resources.GetObject("RB_Encoder_erweitert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Encoder_erweitert.Size = CType(resources.GetObject("RB_Encoder_erweitert.Size"), System.Drawing.Size)
        Me.RB_Encoder_erweitert.TabIndex = CType(resources.GetObject("RB_Encoder_erweitert.TabIndex"), Integer)
        Me.RB_Encoder_erweitert.Text = resources.GetString("RB_Encoder_erweitert.Text")
        Me.RB_Encoder_erweitert.TextAlign = CType(resources.GetObject("RB_Encoder_erweitert.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_erweitert.Visible = CType(resources.GetObject("RB_Encoder_erweitert.Visible"), Boolean)
        '
        'RB_Resolver_1
        '
        Me.RB_Resolver_1.AccessibleDescription = CType(resources.GetObject("RB_Resolver_1.AccessibleDescription"), String)
        Me.RB_Resolver_1.AccessibleName = CType(resources.GetObject("RB_Resolver_1.AccessibleName"), String)
        Me.RB_Resolver_1.Anchor = CType(resources.GetObject("RB_Resolver_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Resolver_1.Appearance = CType(resources.GetObject("RB_Resolver_1.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Resolver_1.BackgroundImage = CType(resources.GetObject("RB_Resolver_1.BackgroundImage"), System.Drawing.Image)
        Me.RB_Resolver_1.CheckAlign = CType(resources.GetObject("RB_Resolver_1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_1.Dock = CType(resources.GetObject("RB_Resolver_1.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Resolver_1.Enabled = CType(resources.GetObject("RB_Resolver_1.Enabled"), Boolean)
        Me.RB_Resolver_1.FlatStyle = CType(resources.GetObject("RB_Resolver_1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Resolver_1.Font = CType(resources.GetObject("RB_Resolver_1.Font"), System.Drawing.Font)
        Me.RB_Resolver_1.Image = CType(resources.GetObject("RB_Resolver_1.Image"), System.Drawing.Image)
        Me.RB_Resolver_1.ImageAlign = CType(resources.GetObject("RB_Resolver_1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_1.ImageIndex = CType(resources.GetObject("RB_Resolver_1.ImageIndex"), Integer)
        Me.RB_Resolver_1.ImeMode = CType(resources.GetObject("RB_Resolver_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Resolver_1.Location = CType(resources.GetObject("RB_Resolver_1.Location"), System.Drawing.Point)
        Me.RB_Resolver_1.Name = "RB_Resolver_1"
        Me.RB_Resolver_1.RightToLeft = CType(resources.GetObject("RB_Resolver_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Resolver_1.Size = CType(resources.GetObject("RB_Resolver_1.Size"), System.Drawing.Size)
        Me.RB_Resolver_1.TabIndex = CType(resources.GetObject("RB_Resolver_1.TabIndex"), Integer)
        Me.RB_Resolver_1.Text = resources.GetString("RB_Resolver_1.Text")
        Me.RB_Resolver_1.TextAlign = CType(resources.GetObject("RB_Resolver_1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_1.Visible = CType(resources.GetObject("RB_Resolver_1.Visible"), Boolean)
        '
        'RB_SinusEncoder_1
        '
        Me.RB_SinusEncoder_1.AccessibleDescription = CType(resources.GetObject("RB_SinusEncoder_1.AccessibleDescription"), String)
        Me.RB_SinusEncoder_1.AccessibleName = CType(resources.GetObject("RB_SinusEncoder_1.AccessibleName"), String)
        Me.RB_SinusEncoder_1.Anchor = CType(resources.GetObject("RB_SinusEncoder_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SinusEncoder_1.Appearance = CType(resources.GetObject("RB_SinusEncoder_1.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SinusEncoder_1.BackgroundImage = CType(resources.GetObject("RB_SinusEncoder_1.BackgroundImage"), System.Drawing.Image)
        Me.RB_SinusEncoder_1.CheckAlign = CType(resources.GetObject("RB_SinusEncoder_1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SinusEncoder_1.Dock = CType(resources.GetObject("RB_SinusEncoder_1.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SinusEncoder_1.Enabled = CType(resources.GetObject("RB_SinusEncoder_1.Enabled"), Boolean)
        Me.RB_SinusEncoder_1.FlatStyle = CType(resources.GetObject("RB_SinusEncoder_1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SinusEncoder_1.Font = CType(resources.GetObject("RB_SinusEncoder_1.Font"), System.Drawing.Font)
        Me.RB_SinusEncoder_1.Image = CType(resources.GetObject("RB_SinusEncoder_1.Image"), System.Drawing.Image)
        Me.RB_SinusEncoder_1.ImageAlign = CType(resources.GetObject("RB_SinusEncoder_1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SinusEncoder_1.ImageIndex = CType(resources.GetObject("RB_SinusEncoder_1.ImageIndex"), Integer)
        Me.RB_SinusEncoder_1.ImeMode = CType(resources.GetObject("RB_SinusEncoder_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SinusEncoder_1.Location = CType(resources.GetObject("RB_SinusEncoder_1.Location"), System.Drawing.Point)
        Me.RB_SinusEncoder_1.Name = "RB_SinusEncoder_1"
        Me.RB_SinusEncoder_1.RightToLeft = CType(resources.GetObject("RB_SinusEncoder_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SinusEncoder_1.Size = CType(resources.GetObject("RB_SinusEncoder_1.Size"), System.Drawing.Size)
        Me.RB_SinusEncoder_1.TabIndex = CType(resources.GetObject("RB_SinusEncoder_1.TabIndex"), Integer)
        Me.RB_SinusEncoder_1.Text = resources.GetString("RB_SinusEncoder_1.Text")
        Me.RB_SinusEncoder_1.TextAlign = CType(resources.GetObject("RB_SinusEncoder_1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SinusEncoder_1.Visible = CType(resources.GetObject("RB_SinusEncoder_1.Visible"), Boolean)
        '
        'RB_Encoder_2
        '
        Me.RB_Encoder_2.AccessibleDescription = CType(resources.GetObject("RB_Encoder_2.AccessibleDescription"), String)
        Me.RB_Encoder_2.AccessibleName = CType(resources.GetObject("RB_Encoder_2.AccessibleName"), String)
        Me.RB_Encoder_2.Anchor = CType(resources.GetObject("RB_Encoder_2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Encoder_2.Appearance = CType(resources.GetObject("RB_Encoder_2.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Encoder_2.BackgroundImage = CType(resources.GetObject("RB_Encoder_2.BackgroundImage"), System.Drawing.Image)
        Me.RB_Encoder_2.CheckAlign = CType(resources.GetObject("RB_Encoder_2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_2.Dock = CType(resources.GetObject("RB_Encoder_2.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Encoder_2.Enabled = CType(resources.GetObject("RB_Encoder_2.Enabled"), Boolean)
        Me.RB_Encoder_2.FlatStyle = CType(resources.GetObject("RB_Encoder_2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Encoder_2.Font = CType(resources.GetObject("RB_Encoder_2.Font"), System.Drawing.Font)
        Me.RB_Encoder_2.Image = CType(resources.GetObject("RB_Encoder_2.Image"), System.Drawing.Image)
        Me.RB_Encoder_2.ImageAlign = CType(resources.GetObject("RB_Encoder_2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_2.ImageIndex = CType(resources.GetObject("RB_Encoder_2.ImageIndex"), Integer)
        Me.RB_Encoder_2.ImeMode = CType(resources.GetObject("RB_Encoder_2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Encoder_2.Location = CType(resources.GetObject("RB_Encoder_2.Location"), System.Drawing.Point)
        Me.RB_Encoder_2.Name = "RB_Encoder_2"
        Me.RB_Encoder_2.RightToLeft = CType(resources.GetObject("RB_Encoder_2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Encoder_2.Size = CType(resources.GetObject("RB_Encoder_2.Size"), System.Drawing.Size)
        Me.RB_Encoder_2.TabIndex = CType(resources.GetObject("RB_Encoder_2.TabIndex"), Integer)
        Me.RB_Encoder_2.Text = resources.GetString("RB_Encoder_2.Text")
        Me.RB_Encoder_2.TextAlign = CType(resources.GetObject("RB_Encoder_2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_2.Visible = CType(resources.GetObject("RB_Encoder_2.Visible"), Boolean)
        '
        'RB_Sinusencoder_2
        '
        Me.RB_Sinusencoder_2.AccessibleDescription = CType(resources.GetObject("RB_Sinusencoder_2.AccessibleDescription"), String)
        Me.RB_Sinusencoder_2.AccessibleName = CType(resources.GetObject("RB_Sinusencoder_2.AccessibleName"), String)
        Me.RB_Sinusencoder_2.Anchor = CType(resources.GetObject("RB_Sinusencoder_2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Sinusencoder_2.Appearance = CType(resources.GetObject("RB_Sinusencoder_2.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Sinusencoder_2.BackgroundImage = CType(resources.GetObject("RB_Sinusencoder_2.BackgroundImage"), System.Drawing.Image)
        Me.RB_Sinusencoder_2.CheckAlign = CType(resources.GetObject("RB_Sinusencoder_2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_2.Dock = CType(resources.GetObject("RB_Sinusencoder_2.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Sinusencoder_2.Enabled = CType(resources.GetObject("RB_Sinusencoder_2.Enabled"), Boolean)
        Me.RB_Sinusencoder_2.FlatStyle = CType(resources.GetObject("RB_Sinusencoder_2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Sinusencoder_2.Font = CType(resources.GetObject("RB_Sinusencoder_2.Font"), System.Drawing.Font)
        Me.RB_Sinusencoder_2.Image = CType(resources.GetObject("RB_Sinusencoder_2.Image"), System.Drawing.Image)
        Me.RB_Sinusencoder_2.ImageAlign = CType(resources.GetObject("RB_Sinusencoder_2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_2.ImageIndex = CType(resources.GetObject("RB_Sinusencoder_2.ImageIndex"), Integer)
        Me.RB_Sinusencoder_2.ImeMode = CType(resources.GetObject("RB_Sinusencoder_2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Sinusencoder_2.Location = CType(resources.GetObject("RB_Sinusencoder_2.Location"), System.Drawing.Point)
        Me.RB_Sinusencoder_2.Name = "RB_Sinusencoder_2"
        Me.RB_Sinusencoder_2.RightToLeft = CType(resources.GetObject("RB_Sinusencoder_2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Sinusencoder_2.Size = CType(resources.GetObject("RB_Sinusencoder_2.Size"), System.Drawing.Size)
        Me.RB_Sinusencoder_2.TabIndex = CType(resources.GetObject("RB_Sinusencoder_2.TabIndex"), Integer)
        Me.RB_Sinusencoder_2.Text = resources.GetString("RB_Sinusencoder_2.Text")
        Me.RB_Sinusencoder_2.TextAlign = CType(resources.GetObject("RB_Sinusencoder_2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_2.Visible = CType(resources.GetObject("RB_Sinusencoder_2.Visible"), Boolean)
        '
        'RB_Sinusencoder_4
        '
        Me.RB_Sinusencoder_4.AccessibleDescription = CType(resources.GetObject("RB_Sinusencoder_4.AccessibleDescription"), String)
        Me.RB_Sinusencoder_4.AccessibleName = CType(resources.GetObject("RB_Sinusencoder_4.AccessibleName"), String)
        Me.RB_Sinusencoder_4.Anchor = CType(resources.GetObject("RB_Sinusencoder_4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Sinusencoder_4.Appearance = CType(resources.GetObject("RB_Sinusencoder_4.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Sinusencoder_4.BackgroundImage = CType(resources.GetObject("RB_Sinusencoder_4.BackgroundImage"), System.Drawing.Image)
        Me.RB_Sinusencoder_4.CheckAlign = CType(resources.GetObject("RB_Sinusencoder_4.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_4.Dock = CType(resources.GetObject("RB_Sinusencoder_4.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Sinusencoder_4.Enabled = CType(resources.GetObject("RB_Sinusencoder_4.Enabled"), Boolean)
        Me.RB_Sinusencoder_4.FlatStyle = CType(resources.GetObject("RB_Sinusencoder_4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Sinusencoder_4.Font = CType(resources.GetObject("RB_Sinusencoder_4.Font"), System.Drawing.Font)
        Me.RB_Sinusencoder_4.Image = CType(resources.GetObject("RB_Sinusencoder_4.Image"), System.Drawing.Image)
        Me.RB_Sinusencoder_4.ImageAlign = CType(resources.GetObject("RB_Sinusencoder_4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_4.ImageIndex = CType(resources.GetObject("RB_Sinusencoder_4.ImageIndex"), Integer)
        Me.RB_Sinusencoder_4.ImeMode = CType(resources.GetObject("RB_Sinusencoder_4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Sinusencoder_4.Location = CType(resources.GetObject("RB_Sinusencoder_4.Location"), System.Drawing.Point)
        Me.RB_Sinusencoder_4.Name = "RB_Sinusencoder_4"
        Me.RB_Sinusencoder_4.RightToLeft = CType(resources.GetObject("RB_Sinusencoder_4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Sinusencoder_4.Size = CType(resources.GetObject("RB_Sinusencoder_4.Size"), System.Drawing.Size)
        Me.RB_Sinusencoder_4.TabIndex = CType(resources.GetObject("RB_Sinusencoder_4.TabIndex"), Integer)
        Me.RB_Sinusencoder_4.Text = resources.GetString("RB_Sinusencoder_4.Text")
        Me.RB_Sinusencoder_4.TextAlign = CType(resources.GetObject("RB_Sinusencoder_4.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_4.Visible = CType(resources.GetObject("RB_Sinusencoder_4.Visible"), Boolean)
        '
        'RB_Sinusencoder_3
        '
        Me.RB_Sinusencoder_3.AccessibleDescription = CType(resources.GetObject("RB_Sinusencoder_3.AccessibleDescription"), String)
        Me.RB_Sinusencoder_3.AccessibleName = CType(resources.GetObject("RB_Sinusencoder_3.AccessibleName"), String)
        Me.RB_Sinusencoder_3.Anchor = CType(resources.GetObject("RB_Sinusencoder_3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Sinusencoder_3.Appearance = CType(resources.GetObject("RB_Sinusencoder_3.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Sinusencoder_3.BackgroundImage = CType(resources.GetObject("RB_Sinusencoder_3.BackgroundImage"), System.Drawing.Image)
        Me.RB_Sinusencoder_3.CheckAlign = CType(resources.GetObject("RB_Sinusencoder_3.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_3.Dock = CType(resources.GetObject("RB_Sinusencoder_3.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Sinusencoder_3.Enabled = CType(resources.GetObject("RB_Sinusencoder_3.Enabled"), Boolean)
        Me.RB_Sinusencoder_3.FlatStyle = CType(resources.GetObject("RB_Sinusencoder_3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Sinusencoder_3.Font = CType(resources.GetObject("RB_Sinusencoder_3.Font"), System.Drawing.Font)
        Me.RB_Sinusencoder_3.Image = CType(resources.GetObject("RB_Sinusencoder_3.Image"), System.Drawing.Image)
        Me.RB_Sinusencoder_3.ImageAlign = CType(resources.GetObject("RB_Sinusencoder_3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_3.ImageIndex = CType(resources.GetObject("RB_Sinusencoder_3.ImageIndex"), Integer)
        Me.RB_Sinusencoder_3.ImeMode = CType(resources.GetObject("RB_Sinusencoder_3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Sinusencoder_3.Location = CType(resources.GetObject("RB_Sinusencoder_3.Location"), System.Drawing.Point)
        Me.RB_Sinusencoder_3.Name = "RB_Sinusencoder_3"
        Me.RB_Sinusencoder_3.RightToLeft = CType(resources.GetObject("RB_Sinusencoder_3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Sinusencoder_3.Size = CType(resources.GetObject("RB_Sinusencoder_3.Size"), System.Drawing.Size)
        Me.RB_Sinusencoder_3.TabIndex = CType(resources.GetObject("RB_Sinusencoder_3.TabIndex"), Integer)
        Me.RB_Sinusencoder_3.Text = resources.GetString("RB_Sinusencoder_3.Text")
        Me.RB_Sinusencoder_3.TextAlign = CType(resources.GetObject("RB_Sinusencoder_3.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Sinusencoder_3.Visible = CType(resources.GetObject("RB_Sinusencoder_3.Visible"), Boolean)
        '
        'RB_Encoder_1
        '
        Me.RB_Encoder_1.AccessibleDescription = CType(resources.GetObject("RB_Encoder_1.AccessibleDescription"), String)
        Me.RB_Encoder_1.AccessibleName = CType(resources.GetObject("RB_Encoder_1.AccessibleName"), String)
        Me.RB_Encoder_1.Anchor = CType(resources.GetObject("RB_Encoder_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Encoder_1.Appearance = CType(resources.GetObject("RB_Encoder_1.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Encoder_1.BackgroundImage = CType(resources.GetObject("RB_Encoder_1.BackgroundImage"), System.Drawing.Image)
        Me.RB_Encoder_1.CheckAlign = CType(resources.GetObject("RB_Encoder_1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_1.Dock = CType(resources.GetObject("RB_Encoder_1.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Encoder_1.Enabled = CType(resources.GetObject("RB_Encoder_1.Enabled"), Boolean)
        Me.RB_Encoder_1.FlatStyle = CType(resources.GetObject("RB_Encoder_1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Encoder_1.Font = CType(resources.GetObject("RB_Encoder_1.Font"), System.Drawing.Font)
        Me.RB_Encoder_1.Image = CType(resources.GetObject("RB_Encoder_1.Image"), System.Drawing.Image)
        Me.RB_Encoder_1.ImageAlign = CType(resources.GetObject("RB_Encoder_1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_1.ImageIndex = CType(resources.GetObject("RB_Encoder_1.ImageIndex"), Integer)
        Me.RB_Encoder_1.ImeMode = CType(resources.GetObject("RB_Encoder_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Encoder_1.Location = CType(resources.GetObject("RB_Encoder_1.Location"), System.Drawing.Point)
        Me.RB_Encoder_1.Name = "RB_Encoder_1"
        Me.RB_Encoder_1.RightToLeft = CType(resources.GetObject("RB_Encoder_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Encoder_1.Size = CType(resources.GetObject("RB_Encoder_1.Size"), System.Drawing.Size)
        Me.RB_Encoder_1.TabIndex = CType(resources.GetObject("RB_Encoder_1.TabIndex"), Integer)
        Me.RB_Encoder_1.Text = resources.GetString("RB_Encoder_1.Text")
        Me.RB_Encoder_1.TextAlign = CType(resources.GetObject("RB_Encoder_1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder_1.Visible = CType(resources.GetObject("RB_Encoder_1.Visible"), Boolean)
        '
        'RB_Resolver_2
        '
        Me.RB_Resolver_2.AccessibleDescription = CType(resources.GetObject("RB_Resolver_2.AccessibleDescription"), String)
        Me.RB_Resolver_2.AccessibleName = CType(resources.GetObject("RB_Resolver_2.AccessibleName"), String)
        Me.RB_Resolver_2.Anchor = CType(resources.GetObject("RB_Resolver_2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Resolver_2.Appearance = CType(resources.GetObject("RB_Resolver_2.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Resolver_2.BackgroundImage = CType(resources.GetObject("RB_Resolver_2.BackgroundImage"), System.Drawing.Image)
        Me.RB_Resolver_2.CheckAlign = CType(resources.GetObject("RB_Resolver_2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_2.Dock = CType(resources.GetObject("RB_Resolver_2.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Resolver_2.Enabled = CType(resources.GetObject("RB_Resolver_2.Enabled"), Boolean)
        Me.RB_Resolver_2.FlatStyle = CType(resources.GetObject("RB_Resolver_2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Resolver_2.Font = CType(resources.GetObject("RB_Resolver_2.Font"), System.Drawing.Font)
        Me.RB_Resolver_2.Image = CType(resources.GetObject("RB_Resolver_2.Image"), System.Drawing.Image)
        Me.RB_Resolver_2.ImageAlign = CType(resources.GetObject("RB_Resolver_2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_2.ImageIndex = CType(resources.GetObject("RB_Resolver_2.ImageIndex"), Integer)
        Me.RB_Resolver_2.ImeMode = CType(resources.GetObject("RB_Resolver_2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Resolver_2.Location = CType(resources.GetObject("RB_Resolver_2.Location"), System.Drawing.Point)
        Me.RB_Resolver_2.Name = "RB_Resolver_2"
        Me.RB_Resolver_2.RightToLeft = CType(resources.GetObject("RB_Resolver_2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Resolver_2.Size = CType(resources.GetObject("RB_Resolver_2.Size"), System.Drawing.Size)
        Me.RB_Resolver_2.TabIndex = CType(resources.GetObject("RB_Resolver_2.TabIndex"), Integer)
        Me.RB_Resolver_2.Text = resources.GetString("RB_Resolver_2.Text")
        Me.RB_Resolver_2.TextAlign = CType(resources.GetObject("RB_Resolver_2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Resolver_2.Visible = CType(resources.GetObject("RB_Resolver_2.Visible"), Boolean)
        '
        'RadioButton5
        '
        Me.RadioButton5.AccessibleDescription = CType(resources.GetObject("RadioButton5.AccessibleDescription"), String)
        Me.RadioButton5.AccessibleName = CType(resources.GetObject("RadioButton5.AccessibleName"), String)
        Me.RadioButton5.Anchor = CType(resources.GetObject("RadioButton5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton5.Appearance = CType(resources.GetObject("RadioButton5.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton5.BackgroundImage = CType(resources.GetObject("RadioButton5.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton5.CheckAlign = CType(resources.GetObject("RadioButton5.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton5.Dock = CType(resources.GetObject("RadioButton5.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton5.Enabled = CType(resources.GetObject("RadioButton5.Enabled"), Boolean)
        Me.RadioButton5.FlatStyle = CType(resources.GetObject("RadioButton5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton5.Font = CType(resources.GetObject("RadioButton5.Font"), System.Drawing.Font)
        Me.RadioButton5.Image = CType(resources.GetObject("RadioButton5.Image"), System.Drawing.Image)
        Me.RadioButton5.ImageAlign = CType(resources.GetObject("RadioButton5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton5.ImageIndex = CType(resources.GetObject("RadioButton5.ImageIndex"), Integer)
        Me.RadioButton5.ImeMode = CType(resources.GetObject("RadioButton5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton5.Location = CType(resources.GetObject("RadioButton5.Location"), System.Drawing.Point)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.RightToLeft = CType(resources.GetObject("RadioButton5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton5.Size = CType(resources.GetObject("RadioButton5.Size"), System.Drawing.Size)
        Me.RadioButton5.TabIndex = CType(resources.GetObject("RadioButton5.TabIndex"), Integer)
        Me.RadioButton5.Text = resources.GetString("RadioButton5.Text")
        Me.RadioButton5.TextAlign = CType(resources.GetObject("RadioButton5.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton5.Visible = CType(resources.GetObject("RadioButton5.Visible"), Boolean)
        '
        'RadioButton6
        '
        Me.RadioButton6.AccessibleDescription = CType(resources.GetObject("RadioButton6.AccessibleDescription"), String)
        Me.RadioButton6.AccessibleName = CType(resources.GetObject("RadioButton6.AccessibleName"), String)
        Me.RadioButton6.Anchor = CType(resources.GetObject("RadioButton6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton6.Appearance = CType(resources.GetObject("RadioButton6.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton6.BackgroundImage = CType(resources.GetObject("RadioButton6.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton6.CheckAlign = CType(resources.GetObject("RadioButton6.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton6.Dock = CType(resources.GetObject("RadioButton6.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton6.Enabled = CType(resources.GetObject("RadioButton6.Enabled"), Boolean)
        Me.RadioButton6.FlatStyle = CType(resources.GetObject("RadioButton6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton6.Font = CType(resources.GetObject("RadioButton6.Font"), System.Drawing.Font)
        Me.RadioButton6.Image = CType(resources.GetObject("RadioButton6.Image"), System.Drawing.Image)
        Me.RadioButton6.ImageAlign = CType(resources.GetObject("RadioButton6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton6.ImageIndex = CType(resources.GetObject("RadioButton6.ImageIndex"), Integer)
        Me.RadioButton6.ImeMode = CType(resources.GetObject("RadioButton6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton6.Location = CType(resources.GetObject("RadioButton6.Location"), System.Drawing.Point)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.RightToLeft = CType(resources.GetObject("RadioButton6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton6.Size = CType(resources.GetObject("RadioButton6.Size"), System.Drawing.Size)
        Me.RadioButton6.TabIndex = CType(resources.GetObject("RadioButton6.TabIndex"), Integer)
        Me.RadioButton6.Text = resources.GetString("RadioButton6.Text")
        Me.RadioButton6.TextAlign = CType(resources.GetObject("RadioButton6.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton6.Visible = CType(resources.GetObject("RadioButton6.Visible"), Boolean)
        '
        'RadioButton7
        '
        Me.RadioButton7.AccessibleDescription = CType(resources.GetObject("RadioButton7.AccessibleDescription"), String)
        Me.RadioButton7.AccessibleName = CType(resources.GetObject("RadioButton7.AccessibleName"), String)
        Me.RadioButton7.Anchor = CType(resources.GetObject("RadioButton7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton7.Appearance = CType(resources.GetObject("RadioButton7.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton7.BackgroundImage = CType(resources.GetObject("RadioButton7.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton7.CheckAlign = CType(resources.GetObject("RadioButton7.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton7.Dock = CType(resources.GetObject("RadioButton7.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton7.Enabled = CType(resources.GetObject("RadioButton7.Enabled"), Boolean)
        Me.RadioButton7.FlatStyle = CType(resources.GetObject("RadioButton7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton7.Font = CType(resources.GetObject("RadioButton7.Font"), System.Drawing.Font)
        Me.RadioButton7.Image = CType(resources.GetObject("RadioButton7.Image"), System.Drawing.Image)
        Me.RadioButton7.ImageAlign = CType(resources.GetObject("RadioButton7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton7.ImageIndex = CType(resources.GetObject("RadioButton7.ImageIndex"), Integer)
        Me.RadioButton7.ImeMode = CType(resources.GetObject("RadioButton7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton7.Location = CType(resources.GetObject("RadioButton7.Location"), System.Drawing.Point)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.RightToLeft = CType(resources.GetObject("RadioButton7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton7.Size = CType(resources.GetObject("RadioButton7.Size"), System.Drawing.Size)
        Me.RadioButton7.TabIndex = CType(resources.GetObject("RadioButton7.TabIndex"), Integer)
        Me.RadioButton7.Text = resources.GetString("RadioButton7.Text")
        Me.RadioButton7.TextAlign = CType(resources.GetObject("RadioButton7.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton7.Visible = CType(resources.GetObject("RadioButton7.Visible"), Boolean)
        '
        'RadioButton8
        '
        Me.RadioButton8.AccessibleDescription = CType(resources.GetObject("RadioButton8.AccessibleDescription"), String)
        Me.RadioButton8.AccessibleName = CType(resources.GetObject("RadioButton8.AccessibleName"), String)
        Me.RadioButton8.Anchor = CType(resources.GetObject("RadioButton8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton8.Appearance = CType(resources.GetObject("RadioButton8.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton8.BackgroundImage = CType(resources.GetObject("RadioButton8.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton8.CheckAlign = CType(resources.GetObject("RadioButton8.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton8.Dock = CType(resources.GetObject("RadioButton8.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton8.Enabled = CType(resources.GetObject("RadioButton8.Enabled"), Boolean)
        Me.RadioButton8.FlatStyle = CType(resources.GetObject("RadioButton8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton8.Font = CType(resources.GetObject("RadioButton8.Font"), System.Drawing.Font)
        Me.RadioButton8.Image = CType(resources.GetObject("RadioButton8.Image"), System.Drawing.Image)
        Me.RadioButton8.ImageAlign = CType(resources.GetObject("RadioButton8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton8.ImageIndex = CType(resources.GetObject("RadioButton8.ImageIndex"), Integer)
        Me.RadioButton8.ImeMode = CType(resources.GetObject("RadioButton8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton8.Location = CType(resources.GetObject("RadioButton8.Location"), System.Drawing.Point)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.RightToLeft = CType(resources.GetObject("RadioButton8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton8.Size = CType(resources.GetObject("RadioButton8.Size"), System.Drawing.Size)
        Me.RadioButton8.TabIndex = CType(resources.GetObject("RadioButton8.TabIndex"), Integer)
        Me.RadioButton8.Text = resources.GetString("RadioButton8.Text")
        Me.RadioButton8.TextAlign = CType(resources.GetObject("RadioButton8.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton8.Visible = CType(resources.GetObject("RadioButton8.Visible"), Boolean)
        '
        'RadioButton9
        '
        Me.RadioButton9.AccessibleDescription = CType(resources.GetObject("RadioButton9.AccessibleDescription"), String)
        Me.RadioButton9.AccessibleName = CType(resources.GetObject("RadioButton9.AccessibleName"), String)
        Me.RadioButton9.Anchor = CType(resources.GetObject("RadioButton9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton9.Appearance = CType(resources.GetObject("RadioButton9.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton9.BackgroundImage = CType(resources.GetObject("RadioButton9.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton9.CheckAlign = CType(resources.GetObject("RadioButton9.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton9.Dock = CType(resources.GetObject("RadioButton9.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton9.Enabled = CType(resources.GetObject("RadioButton9.Enabled"), Boolean)
        Me.RadioButton9.FlatStyle = CType(resources.GetObject("RadioButton9.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton9.Font = CType(resources.GetObject("RadioButton9.Font"), System.Drawing.Font)
        Me.RadioButton9.Image = CType(resources.GetObject("RadioButton9.Image"), System.Drawing.Image)
        Me.RadioButton9.ImageAlign = CType(resources.GetObject("RadioButton9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton9.ImageIndex = CType(resources.GetObject("RadioButton9.ImageIndex"), Integer)
        Me.RadioButton9.ImeMode = CType(resources.GetObject("RadioButton9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton9.Location = CType(resources.GetObject("RadioButton9.Location"), System.Drawing.Point)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.RightToLeft = CType(resources.GetObject("RadioButton9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton9.Size = CType(resources.GetObject("RadioButton9.Size"), System.Drawing.Size)
        Me.RadioButton9.TabIndex = CType(resources.GetObject("RadioButton9.TabIndex"), Integer)
        Me.RadioButton9.Text = resources.GetString("RadioButton9.Text")
        Me.RadioButton9.TextAlign = CType(resources.GetObject("RadioButton9.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton9.Visible = CType(resources.GetObject("RadioButton9.Visible"), Boolean)
        '
        'RadioButton10
        '
        Me.RadioButton10.AccessibleDescription = CType(resources.GetObject("RadioButton10.AccessibleDescription"), String)
        Me.RadioButton10.AccessibleName = CType(resources.GetObject("RadioButton10.AccessibleName"), String)
        Me.RadioButton10.Anchor = CType(resources.GetObject("RadioButton10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton10.Appearance = CType(resources.GetObject("RadioButton10.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton10.BackgroundImage = CType(resources.GetObject("RadioButton10.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton10.CheckAlign = CType(resources.GetObject("RadioButton10.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton10.Dock = CType(resources.GetObject("RadioButton10.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton10.Enabled = CType(resources.GetObject("RadioButton10.Enabled"), Boolean)
        Me.RadioButton10.FlatStyle = CType(resources.GetObject("RadioButton10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton10.Font = CType(resources.GetObject("RadioButton10.Font"), System.Drawing.Font)
        Me.RadioButton10.Image = CType(resources.GetObject("RadioButton10.Image"), System.Drawing.Image)
        Me.RadioButton10.ImageAlign = CType(resources.GetObject("RadioButton10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton10.ImageIndex = CType(resources.GetObject("RadioButton10.ImageIndex"), Integer)
        Me.RadioButton10.ImeMode = CType(resources.GetObject("RadioButton10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton10.Location = CType(resources.GetObject("RadioButton10.Location"), System.Drawing.Point)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.RightToLeft = CType(resources.GetObject("RadioButton10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton10.Size = CType(resources.GetObject("RadioButton10.Size"), System.Drawing.Size)
        Me.RadioButton10.TabIndex = CType(resources.GetObject("RadioButton10.TabIndex"), Integer)
        Me.RadioButton10.Text = resources.GetString("RadioButton10.Text")
        Me.RadioButton10.TextAlign = CType(resources.GetObject("RadioButton10.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton10.Visible = CType(resources.GetObject("RadioButton10.Visible"), Boolean)
        '
        'RadioButton11
        '
        Me.RadioButton11.AccessibleDescription = CType(resources.GetObject("RadioButton11.AccessibleDescription"), String)
        Me.RadioButton11.AccessibleName = CType(resources.GetObject("RadioButton11.AccessibleName"), String)
        Me.RadioButton11.Anchor = CType(resources.GetObject("RadioButton11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton11.Appearance = CType(resources.GetObject("RadioButton11.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton11.BackgroundImage = CType(resources.GetObject("RadioButton11.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton11.CheckAlign = CType(resources.GetObject("RadioButton11.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton11.Dock = CType(resources.GetObject("RadioButton11.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton11.Enabled = CType(resources.GetObject("RadioButton11.Enabled"), Boolean)
        Me.RadioButton11.FlatStyle = CType(resources.GetObject("RadioButton11.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton11.Font = CType(resources.GetObject("RadioButton11.Font"), System.Drawing.Font)
        Me.RadioButton11.Image = CType(resources.GetObject("RadioButton11.Image"), System.Drawing.Image)
        Me.RadioButton11.ImageAlign = CType(resources.GetObject("RadioButton11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton11.ImageIndex = CType(resources.GetObject("RadioButton11.ImageIndex"), Integer)
        Me.RadioButton11.ImeMode = CType(resources.GetObject("RadioButton11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton11.Location = CType(resources.GetObject("RadioButton11.Location"), System.Drawing.Point)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.RightToLeft = CType(resources.GetObject("RadioButton11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton11.Size = CType(resources.GetObject("RadioButton11.Size"), System.Drawing.Size)
        Me.RadioButton11.TabIndex = CType(resources.GetObject("RadioButton11.TabIndex"), Integer)
        Me.RadioButton11.Text = resources.GetString("RadioButton11.Text")
        Me.RadioButton11.TextAlign = CType(resources.GetObject("RadioButton11.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton11.Visible = CType(resources.GetObject("RadioButton11.Visible"), Boolean)
        '
        'RadioButton12
        '
        Me.RadioButton12.AccessibleDescription = CType(resources.GetObject("RadioButton12.AccessibleDescription"), String)
        Me.RadioButton12.AccessibleName = CType(resources.GetObject("RadioButton12.AccessibleName"), String)
        Me.RadioButton12.Anchor = CType(resources.GetObject("RadioButton12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton12.Appearance = CType(resources.GetObject("RadioButton12.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton12.BackgroundImage = CType(resources.GetObject("RadioButton12.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton12.CheckAlign = CType(resources.GetObject("RadioButton12.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton12.Dock = CType(resources.GetObject("RadioButton12.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton12.Enabled = CType(resources.GetObject("RadioButton12.Enabled"), Boolean)
        Me.RadioButton12.FlatStyle = CType(resources.GetObject("RadioButton12.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton12.Font = CType(resources.GetObject("RadioButton12.Font"), System.Drawing.Font)
        Me.RadioButton12.Image = CType(resources.GetObject("RadioButton12.Image"), System.Drawing.Image)
        Me.RadioButton12.ImageAlign = CType(resources.GetObject("RadioButton12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton12.ImageIndex = CType(resources.GetObject("RadioButton12.ImageIndex"), Integer)
        Me.RadioButton12.ImeMode = CType(resources.GetObject("RadioButton12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton12.Location = CType(resources.GetObject("RadioButton12.Location"), System.Drawing.Point)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.RightToLeft = CType(resources.GetObject("RadioButton12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton12.Size = CType(resources.GetObject("RadioButton12.Size"), System.Drawing.Size)
        Me.RadioButton12.TabIndex = CType(resources.GetObject("RadioButton12.TabIndex"), Integer)
        Me.RadioButton12.Text = resources.GetString("RadioButton12.Text")
        Me.RadioButton12.TextAlign = CType(resources.GetObject("RadioButton12.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton12.Visible = CType(resources.GetObject("RadioButton12.Visible"), Boolean)
        '
        'RadioButton13
        '
        Me.RadioButton13.AccessibleDescription = CType(resources.GetObject("RadioButton13.AccessibleDescription"), String)
        Me.RadioButton13.AccessibleName = CType(resources.GetObject("RadioButton13.AccessibleName"), String)
        Me.RadioButton13.Anchor = CType(resources.GetObject("RadioButton13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton13.Appearance = CType(resources.GetObject("RadioButton13.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton13.BackgroundImage = CType(resources.GetObject("RadioButton13.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton13.CheckAlign = CType(resources.GetObject("RadioButton13.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton13.Dock = CType(resources.GetObject("RadioButton13.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton13.Enabled = CType(resources.GetObject("RadioButton13.Enabled"), Boolean)
        Me.RadioButton13.FlatStyle = CType(resources.GetObject("RadioButton13.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton13.Font = CType(resources.GetObject("RadioButton13.Font"), System.Drawing.Font)
        Me.RadioButton13.Image = CType(resources.GetObject("RadioButton13.Image"), System.Drawing.Image)
        Me.RadioButton13.ImageAlign = CType(resources.GetObject("RadioButton13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton13.ImageIndex = CType(resources.GetObject("RadioButton13.ImageIndex"), Integer)
        Me.RadioButton13.ImeMode = CType(resources.GetObject("RadioButton13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton13.Location = CType(resources.GetObject("RadioButton13.Location"), System.Drawing.Point)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.RightToLeft = CType(resources.GetObject("RadioButton13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton13.Size = CType(resources.GetObject("RadioButton13.Size"), System.Drawing.Size)
        Me.RadioButton13.TabIndex = CType(resources.GetObject("RadioButton13.TabIndex"), Integer)
        Me.RadioButton13.Text = resources.GetString("RadioButton13.Text")
        Me.RadioButton13.TextAlign = CType(resources.GetObject("RadioButton13.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton13.Visible = CType(resources.GetObject("RadioButton13.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_DEM_N, Me.L_Direction1, Me.RB_DEM_P})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'RB_DEM_N
        '
        Me.RB_DEM_N.AccessibleDescription = CType(resources.GetObject("RB_DEM_N.AccessibleDescription"), String)
        Me.RB_DEM_N.AccessibleName = CType(resources.GetObject("RB_DEM_N.AccessibleName"), String)
        Me.RB_DEM_N.Anchor = CType(resources.GetObject("RB_DEM_N.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DEM_N.Appearance = CType(resources.GetObject("RB_DEM_N.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DEM_N.BackgroundImage = CType(resources.GetObject("RB_DEM_N.BackgroundImage"), System.Drawing.Image)
        Me.RB_DEM_N.CheckAlign = CType(resources.GetObject("RB_DEM_N.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_N.Dock = CType(resources.GetObject("RB_DEM_N.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DEM_N.Enabled = CType(resources.GetObject("RB_DEM_N.Enabled"), Boolean)
        Me.RB_DEM_N.FlatStyle = CType(resources.GetObject("RB_DEM_N.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DEM_N.Font = CType(resources.GetObject("RB_DEM_N.Font"), System.Drawing.Font)
        Me.RB_DEM_N.Image = CType(resources.GetObject("RB_DEM_N.Image"), System.Drawing.Image)
        Me.RB_DEM_N.ImageAlign = CType(resources.GetObject("RB_DEM_N.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_N.ImageIndex = CType(resources.GetObject("RB_DEM_N.ImageIndex"), Integer)
        Me.RB_DEM_N.ImeMode = CType(resources.GetObject("RB_DEM_N.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DEM_N.Location = CType(resources.GetObject("RB_DEM_N.Location"), System.Drawing.Point)
        Me.RB_DEM_N.Name = "RB_DEM_N"
        Me.RB_DEM_N.RightToLeft = CType(resources.GetObject("RB_DEM_N.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DEM_N.Size = CType(resources.GetObject("RB_DEM_N.Size"), System.Drawing.Size)
        Me.RB_DEM_N.TabIndex = CType(resources.GetObject("RB_DEM_N.TabIndex"), Integer)
        Me.RB_DEM_N.Text = resources.GetString("RB_DEM_N.Text")
        Me.RB_DEM_N.TextAlign = CType(resources.GetObject("RB_DEM_N.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_N.Visible = CType(resources.GetObject("RB_DEM_N.Visible"), Boolean)
        '
        'L_Direction1
        '
        Me.L_Direction1.AccessibleDescription = CType(resources.GetObject("L_Direction1.AccessibleDescription"), String)
        Me.L_Direction1.AccessibleName = CType(resources.GetObject("L_Direction1.AccessibleName"), String)
        Me.L_Direction1.Anchor = CType(resources.GetObject("L_Direction1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Direction1.AutoSize = CType(resources.GetObject("L_Direction1.AutoSize"), Boolean)
        Me.L_Direction1.Dock = CType(resources.GetObject("L_Direction1.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Direction1.Enabled = CType(resources.GetObject("L_Direction1.Enabled"), Boolean)
        Me.L_Direction1.Font = CType(resources.GetObject("L_Direction1.Font"), System.Drawing.Font)
        Me.L_Direction1.Image = CType(resources.GetObject("L_Direction1.Image"), System.Drawing.Image)
        Me.L_Direction1.ImageAlign = CType(resources.GetObject("L_Direction1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Direction1.ImageIndex = CType(resources.GetObject("L_Direction1.ImageIndex"), Integer)
        Me.L_Direction1.ImeMode = CType(resources.GetObject("L_Direction1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Direction1.Location = CType(resources.GetObject("L_Direction1.Location"), System.Drawing.Point)
        Me.L_Direction1.Name = "L_Direction1"
        Me.L_Direction1.RightToLeft = CType(resources.GetObject("L_Direction1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Direction1.Size = CType(resources.GetObject("L_Direction1.Size"), System.Drawing.Size)
        Me.L_Direction1.TabIndex = CType(resources.GetObject("L_Direction1.TabIndex"), Integer)
        Me.L_Direction1.Text = resources.GetString("L_Direction1.Text")
        Me.L_Direction1.TextAlign = CType(resources.GetObject("L_Direction1.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Direction1.Visible = CType(resources.GetObject("L_Direction1.Visible"), Boolean)
        '
        'RB_DEM_P
        '
        Me.RB_DEM_P.AccessibleDescription = CType(resources.GetObject("RB_DEM_P.AccessibleDescription"), String)
        Me.RB_DEM_P.AccessibleName = CType(resources.GetObject("RB_DEM_P.AccessibleName"), String)
        Me.RB_DEM_P.Anchor = CType(resources.GetObject("RB_DEM_P.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DEM_P.Appearance = CType(resources.GetObject("RB_DEM_P.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DEM_P.BackgroundImage = CType(resources.GetObject("RB_DEM_P.BackgroundImage"), System.Drawing.Image)
        Me.RB_DEM_P.CheckAlign = CType(resources.GetObject("RB_DEM_P.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_P.Dock = CType(resources.GetObject("RB_DEM_P.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DEM_P.Enabled = CType(resources.GetObject("RB_DEM_P.Enabled"), Boolean)
        Me.RB_DEM_P.FlatStyle = CType(resources.GetObject("RB_DEM_P.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DEM_P.Font = CType(resources.GetObject("RB_DEM_P.Font"), System.Drawing.Font)
        Me.RB_DEM_P.Image = CType(resources.GetObject("RB_DEM_P.Image"), System.Drawing.Image)
        Me.RB_DEM_P.ImageAlign = CType(resources.GetObject("RB_DEM_P.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_P.ImageIndex = CType(resources.GetObject("RB_DEM_P.ImageIndex"), Integer)
        Me.RB_DEM_P.ImeMode = CType(resources.GetObject("RB_DEM_P.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DEM_P.Location = CType(resources.GetObject("RB_DEM_P.Location"), System.Drawing.Point)
        Me.RB_DEM_P.Name = "RB_DEM_P"
        Me.RB_DEM_P.RightToLeft = CType(resources.GetObject("RB_DEM_P.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DEM_P.Size = CType(resources.GetObject("RB_DEM_P.Size"), System.Drawing.Size)
        Me.RB_DEM_P.TabIndex = CType(resources.GetObject("RB_DEM_P.TabIndex"), Integer)
        Me.RB_DEM_P.Text = resources.GetString("RB_DEM_P.Text")
        Me.RB_DEM_P.TextAlign = CType(resources.GetObject("RB_DEM_P.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DEM_P.Visible = CType(resources.GetObject("RB_DEM_P.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_DZM_N, Me.L_Direction2, Me.RB_DZM_P})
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
        'RB_DZM_N
        '
        Me.RB_DZM_N.AccessibleDescription = CType(resources.GetObject("RB_DZM_N.AccessibleDescription"), String)
        Me.RB_DZM_N.AccessibleName = CType(resources.GetObject("RB_DZM_N.AccessibleName"), String)
        Me.RB_DZM_N.Anchor = CType(resources.GetObject("RB_DZM_N.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DZM_N.Appearance = CType(resources.GetObject("RB_DZM_N.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DZM_N.BackgroundImage = CType(resources.GetObject("RB_DZM_N.BackgroundImage"), System.Drawing.Image)
        Me.RB_DZM_N.CheckAlign = CType(resources.GetObject("RB_DZM_N.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_N.Dock = CType(resources.GetObject("RB_DZM_N.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DZM_N.Enabled = CType(resources.GetObject("RB_DZM_N.Enabled"), Boolean)
        Me.RB_DZM_N.FlatStyle = CType(resources.GetObject("RB_DZM_N.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DZM_N.Font = CType(resources.GetObject("RB_DZM_N.Font"), System.Drawing.Font)
        Me.RB_DZM_N.Image = CType(resources.GetObject("RB_DZM_N.Image"), System.Drawing.Image)
        Me.RB_DZM_N.ImageAlign = CType(resources.GetObject("RB_DZM_N.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_N.ImageIndex = CType(resources.GetObject("RB_DZM_N.ImageIndex"), Integer)
        Me.RB_DZM_N.ImeMode = CType(resources.GetObject("RB_DZM_N.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DZM_N.Location = CType(resources.GetObject("RB_DZM_N.Location"), System.Drawing.Point)
        Me.RB_DZM_N.Name = "RB_DZM_N"
        Me.RB_DZM_N.RightToLeft = CType(resources.GetObject("RB_DZM_N.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DZM_N.Size = CType(resources.GetObject("RB_DZM_N.Size"), System.Drawing.Size)
        Me.RB_DZM_N.TabIndex = CType(resources.GetObject("RB_DZM_N.TabIndex"), Integer)
        Me.RB_DZM_N.Text = resources.GetString("RB_DZM_N.Text")
        Me.RB_DZM_N.TextAlign = CType(resources.GetObject("RB_DZM_N.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_N.Visible = CType(resources.GetObject("RB_DZM_N.Visible"), Boolean)
        '
        'L_Direction2
        '
        Me.L_Direction2.AccessibleDescription = CType(resources.GetObject("L_Direction2.AccessibleDescription"), String)
        Me.L_Direction2.AccessibleName = CType(resources.GetObject("L_Direction2.AccessibleName"), String)
        Me.L_Direction2.Anchor = CType(resources.GetObject("L_Direction2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Direction2.AutoSize = CType(resources.GetObject("L_Direction2.AutoSize"), Boolean)
        Me.L_Direction2.Dock = CType(resources.GetObject("L_Direction2.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Direction2.Enabled = CType(resources.GetObject("L_Direction2.Enabled"), Boolean)
        Me.L_Direction2.Font = CType(resources.GetObject("L_Direction2.Font"), System.Drawing.Font)
        Me.L_Direction2.Image = CType(resources.GetObject("L_Direction2.Image"), System.Drawing.Image)
        Me.L_Direction2.ImageAlign = CType(resources.GetObject("L_Direction2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Direction2.ImageIndex = CType(resources.GetObject("L_Direction2.ImageIndex"), Integer)
        Me.L_Direction2.ImeMode = CType(resources.GetObject("L_Direction2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Direction2.Location = CType(resources.GetObject("L_Direction2.Location"), System.Drawing.Point)
        Me.L_Direction2.Name = "L_Direction2"
        Me.L_Direction2.RightToLeft = CType(resources.GetObject("L_Direction2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Direction2.Size = CType(resources.GetObject("L_Direction2.Size"), System.Drawing.Size)
        Me.L_Direction2.TabIndex = CType(resources.GetObject("L_Direction2.TabIndex"), Integer)
        Me.L_Direction2.Text = resources.GetString("L_Direction2.Text")
        Me.L_Direction2.TextAlign = CType(resources.GetObject("L_Direction2.TextAlign"), System.Drawing.ContentAlignment)
        Me.L_Direction2.Visible = CType(resources.GetObject("L_Direction2.Visible"), Boolean)
        '
        'RB_DZM_P
        '
        Me.RB_DZM_P.AccessibleDescription = CType(resources.GetObject("RB_DZM_P.AccessibleDescription"), String)
        Me.RB_DZM_P.AccessibleName = CType(resources.GetObject("RB_DZM_P.AccessibleName"), String)
        Me.RB_DZM_P.Anchor = CType(resources.GetObject("RB_DZM_P.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_DZM_P.Appearance = CType(resources.GetObject("RB_DZM_P.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_DZM_P.BackgroundImage = CType(resources.GetObject("RB_DZM_P.BackgroundImage"), System.Drawing.Image)
        Me.RB_DZM_P.CheckAlign = CType(resources.GetObject("RB_DZM_P.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_P.Dock = CType(resources.GetObject("RB_DZM_P.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_DZM_P.Enabled = CType(resources.GetObject("RB_DZM_P.Enabled"), Boolean)
        Me.RB_DZM_P.FlatStyle = CType(resources.GetObject("RB_DZM_P.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_DZM_P.Font = CType(resources.GetObject("RB_DZM_P.Font"), System.Drawing.Font)
        Me.RB_DZM_P.Image = CType(resources.GetObject("RB_DZM_P.Image"), System.Drawing.Image)
        Me.RB_DZM_P.ImageAlign = CType(resources.GetObject("RB_DZM_P.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_P.ImageIndex = CType(resources.GetObject("RB_DZM_P.ImageIndex"), Integer)
        Me.RB_DZM_P.ImeMode = CType(resources.GetObject("RB_DZM_P.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_DZM_P.Location = CType(resources.GetObject("RB_DZM_P.Location"), System.Drawing.Point)
        Me.RB_DZM_P.Name = "RB_DZM_P"
        Me.RB_DZM_P.RightToLeft = CType(resources.GetObject("RB_DZM_P.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_DZM_P.Size = CType(resources.GetObject("RB_DZM_P.Size"), System.Drawing.Size)
        Me.RB_DZM_P.TabIndex = CType(resources.GetObject("RB_DZM_P.TabIndex"), Integer)
        Me.RB_DZM_P.Text = resources.GetString("RB_DZM_P.Text")
        Me.RB_DZM_P.TextAlign = CType(resources.GetObject("RB_DZM_P.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_DZM_P.Visible = CType(resources.GetObject("RB_DZM_P.Visible"), Boolean)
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
        'ParamRückmeldung
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GroupBox2, Me.GroupBox1, Me.GB_Rückmeldesystem})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamRückmeldung"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Rückmeldesystem.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
