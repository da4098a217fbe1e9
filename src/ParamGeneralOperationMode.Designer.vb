Partial Class ParamGeneralOperationMode
    Inherits ND30Cfg.C_ParamPage

    Private components As System.ComponentModel.IContainer

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GB_Sollwertvorgabe As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Intern As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Frequenz_Richtung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Encoder As System.Windows.Forms.RadioButton
    Friend WithEvents RB_CAN_Bus As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Parallelinterface As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Novobus As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Analogeingang2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Analogeingang1 As System.Windows.Forms.RadioButton
    Friend WithEvents GB_Regelung As System.Windows.Forms.GroupBox
    Friend WithEvents RB_Drehzahlregelung_Lageregelung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Drehzahlregelung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Drehmomentregelung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Lageregelung As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Kundenspezifisch As System.Windows.Forms.RadioButton
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralOperationMode))
        Me.GB_Sollwertvorgabe = New System.Windows.Forms.GroupBox
        Me.RB_Intern = New System.Windows.Forms.RadioButton
        Me.RB_Frequenz_Richtung = New System.Windows.Forms.RadioButton
        Me.RB_Encoder = New System.Windows.Forms.RadioButton
        Me.RB_CAN_Bus = New System.Windows.Forms.RadioButton
        Me.RB_Parallelinterface = New System.Windows.Forms.RadioButton
        Me.RB_Novobus = New System.Windows.Forms.RadioButton
        Me.RB_Analogeingang2 = New System.Windows.Forms.RadioButton
        Me.RB_Analogeingang1 = New System.Windows.Forms.RadioButton
        Me.GB_Regelung = New System.Windows.Forms.GroupBox
        Me.RB_Kundenspezifisch = New System.Windows.Forms.RadioButton
        Me.RB_Drehzahlregelung_Lageregelung = New System.Windows.Forms.RadioButton
        Me.RB_Drehzahlregelung = New System.Windows.Forms.RadioButton
        Me.RB_Drehmomentregelung = New System.Windows.Forms.RadioButton
        Me.RB_Lageregelung = New System.Windows.Forms.RadioButton
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Sollwertvorgabe.SuspendLayout()
        Me.GB_Regelung.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_Sollwertvorgabe
        '
        Me.GB_Sollwertvorgabe.AccessibleDescription = CType(resources.GetObject("GB_Sollwertvorgabe.AccessibleDescription"), String)
        Me.GB_Sollwertvorgabe.AccessibleName = CType(resources.GetObject("GB_Sollwertvorgabe.AccessibleName"), String)
        Me.GB_Sollwertvorgabe.Anchor = CType(resources.GetObject("GB_Sollwertvorgabe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Sollwertvorgabe.BackgroundImage = CType(resources.GetObject("GB_Sollwertvorgabe.BackgroundImage"), System.Drawing.Image)
        Me.GB_Sollwertvorgabe.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Intern, Me.RB_Frequenz_Richtung, Me.RB_Encoder, Me.RB_CAN_Bus, Me.RB_Parallelinterface, Me.RB_Novobus, Me.RB_Analogeingang2, Me.RB_Analogeingang1})
        Me.GB_Sollwertvorgabe.Dock = CType(resources.GetObject("GB_Sollwertvorgabe.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Sollwertvorgabe.Enabled = CType(resources.GetObject("GB_Sollwertvorgabe.Enabled"), Boolean)
        Me.GB_Sollwertvorgabe.Font = CType(resources.GetObject("GB_Sollwertvorgabe.Font"), System.Drawing.Font)
        Me.GB_Sollwertvorgabe.ImeMode = CType(resources.GetObject("GB_Sollwertvorgabe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Sollwertvorgabe.Location = CType(resources.GetObject("GB_Sollwertvorgabe.Location"), System.Drawing.Point)
        Me.GB_Sollwertvorgabe.Name = "GB_Sollwertvorgabe"
        Me.GB_Sollwertvorgabe.RightToLeft = CType(resources.GetObject("GB_Sollwertvorgabe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Sollwertvorgabe.Size = CType(resources.GetObject("GB_Sollwertvorgabe.Size"), System.Drawing.Size)
        Me.GB_Sollwertvorgabe.TabIndex = CType(resources.GetObject("GB_Sollwertvorgabe.TabIndex"), Integer)
        Me.GB_Sollwertvorgabe.TabStop = False
        Me.GB_Sollwertvorgabe.Text = resources.GetString("GB_Sollwertvorgabe.Text")
        Me.GB_Sollwertvorgabe.Visible = CType(resources.GetObject("GB_Sollwertvorgabe.Visible"), Boolean)
        '
        'RB_Intern
        '
        Me.RB_Intern.AccessibleDescription = CType(resources.GetObject("RB_Intern.AccessibleDescription"), String)
        Me.RB_Intern.AccessibleName = CType(resources.GetObject("RB_Intern.AccessibleName"), String)
        Me.RB_Intern.Anchor = CType(resources.GetObject("RB_Intern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Intern.Appearance = CType(resources.GetObject("RB_Intern.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Intern.BackgroundImage = CType(resources.GetObject("RB_Intern.BackgroundImage"), System.Drawing.Image)
        Me.RB_Intern.CheckAlign = CType(resources.GetObject("RB_Intern.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.Dock = CType(resources.GetObject("RB_Intern.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Intern.Enabled = CType(resources.GetObject("RB_Intern.Enabled"), Boolean)
        Me.RB_Intern.FlatStyle = CType(resources.GetObject("RB_Intern.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Intern.Font = CType(resources.GetObject("RB_Intern.Font"), System.Drawing.Font)
        Me.RB_Intern.Image = CType(resources.GetObject("RB_Intern.Image"), System.Drawing.Image)
        Me.RB_Intern.ImageAlign = CType(resources.GetObject("RB_Intern.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.ImageIndex = CType(resources.GetObject("RB_Intern.ImageIndex"), Integer)
        Me.RB_Intern.ImeMode = CType(resources.GetObject("RB_Intern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Intern.Location = CType(resources.GetObject("RB_Intern.Location"), System.Drawing.Point)
        Me.RB_Intern.Name = "RB_Intern"
        Me.RB_Intern.RightToLeft = CType(resources.GetObject("RB_Intern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Intern.Size = CType(resources.GetObject("RB_Intern.Size"), System.Drawing.Size)
        Me.RB_Intern.TabIndex = CType(resources.GetObject("RB_Intern.TabIndex"), Integer)
        Me.RB_Intern.Text = resources.GetString("RB_Intern.Text")
        Me.RB_Intern.TextAlign = CType(resources.GetObject("RB_Intern.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Intern.Visible = CType(resources.GetObject("RB_Intern.Visible"), Boolean)
        '
        'RB_Frequenz_Richtung
        '
        Me.RB_Frequenz_Richtung.AccessibleDescription = CType(resources.GetObject("RB_Frequenz_Richtung.AccessibleDescription"), String)
        Me.RB_Frequenz_Richtung.AccessibleName = CType(resources.GetObject("RB_Frequenz_Richtung.AccessibleName"), String)
        Me.RB_Frequenz_Richtung.Anchor = CType(resources.GetObject("RB_Frequenz_Richtung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Frequenz_Richtung.Appearance = CType(resources.GetObject("RB_Frequenz_Richtung.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Frequenz_Richtung.BackgroundImage = CType(resources.GetObject("RB_Frequenz_Richtung.BackgroundImage"), System.Drawing.Image)
        Me.RB_Frequenz_Richtung.CheckAlign = CType(resources.GetObject("RB_Frequenz_Richtung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Frequenz_Richtung.Dock = CType(resources.GetObject("RB_Frequenz_Richtung.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Frequenz_Richtung.Enabled = CType(resources.GetObject("RB_Frequenz_Richtung.Enabled"), Boolean)
        Me.RB_Frequenz_Richtung.FlatStyle = CType(resources.GetObject("RB_Frequenz_Richtung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Frequenz_Richtung.Font = CType(resources.GetObject("RB_Frequenz_Richtung.Font"), System.Drawing.Font)
        Me.RB_Frequenz_Richtung.Image = CType(resources.GetObject("RB_Frequenz_Richtung.Image"), System.Drawing.Image)
        Me.RB_Frequenz_Richtung.ImageAlign = CType(resources.GetObject("RB_Frequenz_Richtung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Frequenz_Richtung.ImageIndex = CType(resources.GetObject("RB_Frequenz_Richtung.ImageIndex"), Integer)
        Me.RB_Frequenz_Richtung.ImeMode = CType(resources.GetObject("RB_Frequenz_Richtung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Frequenz_Richtung.Location = CType(resources.GetObject("RB_Frequenz_Richtung.Location"), System.Drawing.Point)
        Me.RB_Frequenz_Richtung.Name = "RB_Frequenz_Richtung"
        Me.RB_Frequenz_Richtung.RightToLeft = CType(resources.GetObject("RB_Frequenz_Richtung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Frequenz_Richtung.Size = CType(resources.GetObject("RB_Frequenz_Richtung.Size"), System.Drawing.Size)
        Me.RB_Frequenz_Richtung.TabIndex = CType(resources.GetObject("RB_Frequenz_Richtung.TabIndex"), Integer)
        Me.RB_Frequenz_Richtung.Text = resources.GetString("RB_Frequenz_Richtung.Text")
        Me.RB_Frequenz_Richtung.TextAlign = CType(resources.GetObject("RB_Frequenz_Richtung.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Frequenz_Richtung.Visible = CType(resources.GetObject("RB_Frequenz_Richtung.Visible"), Boolean)
        '
        'RB_Encoder
        '
        Me.RB_Encoder.AccessibleDescription = CType(resources.GetObject("RB_Encoder.AccessibleDescription"), String)
        Me.RB_Encoder.AccessibleName = CType(resources.GetObject("RB_Encoder.AccessibleName"), String)
        Me.RB_Encoder.Anchor = CType(resources.GetObject("RB_Encoder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Encoder.Appearance = CType(resources.GetObject("RB_Encoder.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Encoder.BackgroundImage = CType(resources.GetObject("RB_Encoder.BackgroundImage"), System.Drawing.Image)
        Me.RB_Encoder.CheckAlign = CType(resources.GetObject("RB_Encoder.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder.Dock = CType(resources.GetObject("RB_Encoder.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Encoder.Enabled = CType(resources.GetObject("RB_Encoder.Enabled"), Boolean)
        Me.RB_Encoder.FlatStyle = CType(resources.GetObject("RB_Encoder.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Encoder.Font = CType(resources.GetObject("RB_Encoder.Font"), System.Drawing.Font)
        Me.RB_Encoder.Image = CType(resources.GetObject("RB_Encoder.Image"), System.Drawing.Image)
        Me.RB_Encoder.ImageAlign = CType(resources.GetObject("RB_Encoder.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder.ImageIndex = CType(resources.GetObject("RB_Encoder.ImageIndex"), Integer)
        Me.RB_Encoder.ImeMode = CType(resources.GetObject("RB_Encoder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Encoder.Location = CType(resources.GetObject("RB_Encoder.Location"), System.Drawing.Point)
        Me.RB_Encoder.Name = "RB_Encoder"
        Me.RB_Encoder.RightToLeft = CType(resources.GetObject("RB_Encoder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Encoder.Size = CType(resources.GetObject("RB_Encoder.Size"), System.Drawing.Size)
        Me.RB_Encoder.TabIndex = CType(resources.GetObject("RB_Encoder.TabIndex"), Integer)
        Me.RB_Encoder.Text = resources.GetString("RB_Encoder.Text")
        Me.RB_Encoder.TextAlign = CType(resources.GetObject("RB_Encoder.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Encoder.Visible = CType(resources.GetObject("RB_Encoder.Visible"), Boolean)
        '
        'RB_CAN_Bus
        '
        Me.RB_CAN_Bus.AccessibleDescription = CType(resources.GetObject("RB_CAN_Bus.AccessibleDescription"), String)
        Me.RB_CAN_Bus.AccessibleName = CType(resources.GetObject("RB_CAN_Bus.AccessibleName"), String)
        Me.RB_CAN_Bus.Anchor = CType(resources.GetObject("RB_CAN_Bus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_CAN_Bus.Appearance = CType(resources.GetObject("RB_CAN_Bus.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_CAN_Bus.BackgroundImage = CType(resources.GetObject("RB_CAN_Bus.BackgroundImage"), System.Drawing.Image)
        Me.RB_CAN_Bus.CheckAlign = CType(resources.GetObject("RB_CAN_Bus.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_CAN_Bus.Dock = CType(resources.GetObject("RB_CAN_Bus.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_CAN_Bus.Enabled = CType(resources.GetObject("RB_CAN_Bus.Enabled"), Boolean)
        Me.RB_CAN_Bus.FlatStyle = CType(resources.GetObject("RB_CAN_Bus.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_CAN_Bus.Font = CType(resources.GetObject("RB_CAN_Bus.Font"), System.Drawing.Font)
        Me.RB_CAN_Bus.Image = CType(resources.GetObject("RB_CAN_Bus.Image"), System.Drawing.Image)
        Me.RB_CAN_Bus.ImageAlign = CType(resources.GetObject("RB_CAN_Bus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_CAN_Bus.ImageIndex = CType(resources.GetObject("RB_CAN_Bus.ImageIndex"), Integer)
        Me.RB_CAN_Bus.ImeMode = CType(resources.GetObject("RB_CAN_Bus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_CAN_Bus.Location = CType(resources.GetObject("RB_CAN_Bus.Location"), System.Drawing.Point)
        Me.RB_CAN_Bus.Name = "RB_CAN_Bus"
        Me.RB_CAN_Bus.RightToLeft = CType(resources.GetObject("RB_CAN_Bus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_CAN_Bus.Size = CType(resources.GetObject("RB_CAN_Bus.Size"), System.Drawing.Size)
        Me.RB_CAN_Bus.TabIndex = CType(resources.GetObject("RB_CAN_Bus.TabIndex"), Integer)
        Me.RB_CAN_Bus.Text = resources.GetString("RB_CAN_Bus.Text")
        Me.RB_CAN_Bus.TextAlign = CType(resources.GetObject("RB_CAN_Bus.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_CAN_Bus.Visible = CType(resources.GetObject("RB_CAN_Bus.Visible"), Boolean)
        '
        'RB_Parallelinterface
        '
        Me.RB_Parallelinterface.AccessibleDescription = CType(resources.GetObject("RB_Parallelinterface.AccessibleDescription"), String)
        Me.RB_Parallelinterface.AccessibleName = CType(resources.GetObject("RB_Parallelinterface.AccessibleName"), String)
        Me.RB_Parallelinterface.Anchor = CType(resources.GetObject("RB_Parallelinterface.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Parallelinterface.Appearance = CType(resources.GetObject("RB_Parallelinterface.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Parallelinterface.BackgroundImage = CType(resources.GetObject("RB_Parallelinterface.BackgroundImage"), System.Drawing.Image)
        Me.RB_Parallelinterface.CheckAlign = CType(resources.GetObject("RB_Parallelinterface.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parallelinterface.Dock = CType(resources.GetObject("RB_Parallelinterface.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Parallelinterface.Enabled = CType(resources.GetObject("RB_Parallelinterface.Enabled"), Boolean)
        Me.RB_Parallelinterface.FlatStyle = CType(resources.GetObject("RB_Parallelinterface.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Parallelinterface.Font = CType(resources.GetObject("RB_Parallelinterface.Font"), System.Drawing.Font)
        Me.RB_Parallelinterface.Image = CType(resources.GetObject("RB_Parallelinterface.Image"), System.Drawing.Image)
        Me.RB_Parallelinterface.ImageAlign = CType(resources.GetObject("RB_Parallelinterface.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parallelinterface.ImageIndex = CType(resources.GetObject("RB_Parallelinterface.ImageIndex"), Integer)
        Me.RB_Parallelinterface.ImeMode = CType(resources.GetObject("RB_Parallelinterface.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Parallelinterface.Location = CType(resources.GetObject("RB_Parallelinterface.Location"), System.Drawing.Point)
        Me.RB_Parallelinterface.Name = "RB_Parallelinterface"
        Me.RB_Parallelinterface.RightToLeft = CType(resources.GetObject("RB_Parallelinterface.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Parallelinterface.Size = CType(resources.GetObject("RB_Parallelinterface.Size"), System.Drawing.Size)
        Me.RB_Parallelinterface.TabIndex = CType(resources.GetObject("RB_Parallelinterface.TabIndex"), Integer)
        Me.RB_Parallelinterface.Text = resources.GetString("RB_Parallelinterface.Text")
        Me.RB_Parallelinterface.TextAlign = CType(resources.GetObject("RB_Parallelinterface.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Parallelinterface.Visible = CType(resources.GetObject("RB_Parallelinterface.Visible"), Boolean)
        '
        'RB_Novobus
        '
        Me.RB_Novobus.AccessibleDescription = CType(resources.GetObject("RB_Novobus.AccessibleDescription"), String)
        Me.RB_Novobus.AccessibleName = CType(resources.GetObject("RB_Novobus.AccessibleName"), String)
        Me.RB_Novobus.Anchor = CType(resources.GetObject("RB_Novobus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Novobus.Appearance = CType(resources.GetObject("RB_Novobus.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Novobus.BackgroundImage = CType(resources.GetObject("RB_Novobus.BackgroundImage"), System.Drawing.Image)
        Me.RB_Novobus.CheckAlign = CType(resources.GetObject("RB_Novobus.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Novobus.Dock = CType(resources.GetObject("RB_Novobus.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Novobus.Enabled = CType(resources.GetObject("RB_Novobus.Enabled"), Boolean)
        Me.RB_Novobus.FlatStyle = CType(resources.GetObject("RB_Novobus.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Novobus.Font = CType(resources.GetObject("RB_Novobus.Font"), System.Drawing.Font)
        Me.RB_Novobus.Image = CType(resources.GetObject("RB_Novobus.Image"), System.Drawing.Image)
        Me.RB_Novobus.ImageAlign = CType(resources.GetObject("RB_Novobus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Novobus.ImageIndex = CType(resources.GetObject("RB_Novobus.ImageIndex"), Integer)
        Me.RB_Novobus.ImeMode = CType(resources.GetObject("RB_Novobus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Novobus.Location = CType(resources.GetObject("RB_Novobus.Location"), System.Drawing.Point)
        Me.RB_Novobus.Name = "RB_Novobus"
        Me.RB_Novobus.RightToLeft = CType(resources.GetObject("RB_Novobus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Novobus.Size = CType(resources.GetObject("RB_Novobus.Size"), System.Drawing.Size)
        Me.RB_Novobus.TabIndex = CType(resources.GetObject("RB_Novobus.TabIndex"), Integer)
        Me.RB_Novobus.Text = resources.GetString("RB_Novobus.Text")
        Me.RB_Novobus.TextAlign = CType(resources.GetObject("RB_Novobus.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Novobus.Visible = CType(resources.GetObject("RB_Novobus.Visible"), Boolean)
        '
        'RB_Analogeingang2
        '
        Me.RB_Analogeingang2.AccessibleDescription = CType(resources.GetObject("RB_Analogeingang2.AccessibleDescription"), String)
        Me.RB_Analogeingang2.AccessibleName = CType(resources.GetObject("RB_Analogeingang2.AccessibleName"), String)
        Me.RB_Analogeingang2.Anchor = CType(resources.GetObject("RB_Analogeingang2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Analogeingang2.Appearance = CType(resources.GetObject("RB_Analogeingang2.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Analogeingang2.BackgroundImage = CType(resources.GetObject("RB_Analogeingang2.BackgroundImage"), System.Drawing.Image)
        Me.RB_Analogeingang2.CheckAlign = CType(resources.GetObject("RB_Analogeingang2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang2.Dock = CType(resources.GetObject("RB_Analogeingang2.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Analogeingang2.Enabled = CType(resources.GetObject("RB_Analogeingang2.Enabled"), Boolean)
        Me.RB_Analogeingang2.FlatStyle = CType(resources.GetObject("RB_Analogeingang2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Analogeingang2.Font = CType(resources.GetObject("RB_Analogeingang2.Font"), System.Drawing.Font)
        Me.RB_Analogeingang2.Image = CType(resources.GetObject("RB_Analogeingang2.Image"), System.Drawing.Image)
        Me.RB_Analogeingang2.ImageAlign = CType(resources.GetObject("RB_Analogeingang2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang2.ImageIndex = CType(resources.GetObject("RB_Analogeingang2.ImageIndex"), Integer)
        Me.RB_Analogeingang2.ImeMode = CType(resources.GetObject("RB_Analogeingang2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Analogeingang2.Location = CType(resources.GetObject("RB_Analogeingang2.Location"), System.Drawing.Point)
        Me.RB_Analogeingang2.Name = "RB_Analogeingang2"
        Me.RB_Analogeingang2.RightToLeft = CType(resources.GetObject("RB_Analogeingang2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Analogeingang2.Size = CType(resources.GetObject("RB_Analogeingang2.Size"), System.Drawing.Size)
        Me.RB_Analogeingang2.TabIndex = CType(resources.GetObject("RB_Analogeingang2.TabIndex"), Integer)
        Me.RB_Analogeingang2.Text = resources.GetString("RB_Analogeingang2.Text")
        Me.RB_Analogeingang2.TextAlign = CType(resources.GetObject("RB_Analogeingang2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang2.Visible = CType(resources.GetObject("RB_Analogeingang2.Visible"), Boolean)
        '
        'RB_Analogeingang1
        '
        Me.RB_Analogeingang1.AccessibleDescription = CType(resources.GetObject("RB_Analogeingang1.AccessibleDescription"), String)
        Me.RB_Analogeingang1.AccessibleName = CType(resources.GetObject("RB_Analogeingang1.AccessibleName"), String)
        Me.RB_Analogeingang1.Anchor = CType(resources.GetObject("RB_Analogeingang1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Analogeingang1.Appearance = CType(resources.GetObject("RB_Analogeingang1.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Analogeingang1.BackgroundImage = CType(resources.GetObject("RB_Analogeingang1.BackgroundImage"), System.Drawing.Image)
        Me.RB_Analogeingang1.CheckAlign = CType(resources.GetObject("RB_Analogeingang1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang1.Dock = CType(resources.GetObject("RB_Analogeingang1.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Analogeingang1.Enabled = CType(resources.GetObject("RB_Analogeingang1.Enabled"), Boolean)
        Me.RB_Analogeingang1.FlatStyle = CType(resources.GetObject("RB_Analogeingang1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Analogeingang1.Font = CType(resources.GetObject("RB_Analogeingang1.Font"), System.Drawing.Font)
        Me.RB_Analogeingang1.Image = CType(resources.GetObject("RB_Analogeingang1.Image"), System.Drawing.Image)
        Me.RB_Analogeingang1.ImageAlign = CType(resources.GetObject("RB_Analogeingang1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang1.ImageIndex = CType(resources.GetObject("RB_Analogeingang1.ImageIndex"), Integer)
        Me.RB_Analogeingang1.ImeMode = CType(resources.GetObject("RB_Analogeingang1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Analogeingang1.Location = CType(resources.GetObject("RB_Analogeingang1.Location"), System.Drawing.Point)
        Me.RB_Analogeingang1.Name = "RB_Analogeingang1"
        Me.RB_Analogeingang1.RightToLeft = CType(resources.GetObject("RB_Analogeingang1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Analogeingang1.Size = CType(resources.GetObject("RB_Analogeingang1.Size"), System.Drawing.Size)
        Me.RB_Analogeingang1.TabIndex = CType(resources.GetObject("RB_Analogeingang1.TabIndex"), Integer)
        Me.RB_Analogeingang1.Text = resources.GetString("RB_Analogeingang1.Text")
        Me.RB_Analogeingang1.TextAlign = CType(resources.GetObject("RB_Analogeingang1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Analogeingang1.Visible = CType(resources.GetObject("RB_Analogeingang1.Visible"), Boolean)
        '
        'GB_Regelung
        '
        Me.GB_Regelung.AccessibleDescription = CType(resources.GetObject("GB_Regelung.AccessibleDescription"), String)
        Me.GB_Regelung.AccessibleName = CType(resources.GetObject("GB_Regelung.AccessibleName"), String)
        Me.GB_Regelung.Anchor = CType(resources.GetObject("GB_Regelung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Regelung.BackgroundImage = CType(resources.GetObject("GB_Regelung.BackgroundImage"), System.Drawing.Image)
        Me.GB_Regelung.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_Kundenspezifisch, Me.RB_Drehzahlregelung_Lageregelung, Me.RB_Drehzahlregelung, Me.RB_Drehmomentregelung, Me.RB_Lageregelung})
        Me.GB_Regelung.Dock = CType(resources.GetObject("GB_Regelung.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Regelung.Enabled = CType(resources.GetObject("GB_Regelung.Enabled"), Boolean)
        Me.GB_Regelung.Font = CType(resources.GetObject("GB_Regelung.Font"), System.Drawing.Font)
        Me.GB_Regelung.ImeMode = CType(resources.GetObject("GB_Regelung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Regelung.Location = CType(resources.GetObject("GB_Regelung.Location"), System.Drawing.Point)
        Me.GB_Regelung.Name = "GB_Regelung"
        Me.GB_Regelung.RightToLeft = CType(resources.GetObject("GB_Regelung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Regelung.Size = CType(resources.GetObject("GB_Regelung.Size"), System.Drawing.Size)
        Me.GB_Regelung.TabIndex = CType(resources.GetObject("GB_Regelung.TabIndex"), Integer)
        Me.GB_Regelung.TabStop = False
        Me.GB_Regelung.Text = resources.GetString("GB_Regelung.Text")
        Me.GB_Regelung.Visible = CType(resources.GetObject("GB_Regelung.Visible"), Boolean)
        '
        'RB_Kundenspezifisch
        '
        Me.RB_Kundenspezifisch.AccessibleDescription = CType(resources.GetObject("RB_Kundenspezifisch.AccessibleDescription"), String)
        Me.RB_Kundenspezifisch.AccessibleName = CType(resources.GetObject("RB_Kundenspezifisch.AccessibleName"), String)
        Me.RB_Kundenspezifisch.Anchor = CType(resources.GetObject("RB_Kundenspezifisch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Kundenspezifisch.Appearance = CType(resources.GetObject("RB_Kundenspezifisch.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Kundenspezifisch.BackgroundImage = CType(resources.GetObject("RB_Kundenspezifisch.BackgroundImage"), System.Drawing.Image)
        Me.RB_Kundenspezifisch.CheckAlign = CType(resources.GetObject("RB_Kundenspezifisch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Kundenspezifisch.Dock = CType(resources.GetObject("RB_Kundenspezifisch.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Kundenspezifisch.Enabled = CType(resources.GetObject("RB_Kundenspezifisch.Enabled"), Boolean)
        Me.RB_Kundenspezifisch.FlatStyle = CType(resources.GetObject("RB_Kundenspezifisch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Kundenspezifisch.Font = CType(resources.GetObject("RB_Kundenspezifisch.Font"), System.Drawing.Font)
        Me.RB_Kundenspezifisch.Image = CType(resources.GetObject("RB_Kundenspezifisch.Image"), System.Drawing.Image)
        Me.RB_Kundenspezifisch.ImageAlign = CType(resources.GetObject("RB_Kundenspezifisch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Kundenspezifisch.ImageIndex = CType(resources.GetObject("RB_Kundenspezifisch.ImageIndex"), Integer)
        Me.RB_Kundenspezifisch.ImeMode = CType(resources.GetObject("RB_Kundenspezifisch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Kundenspezifisch.Location = CType(resources.GetObject("RB_Kundenspezifisch.Location"), System.Drawing.Point)
        Me.RB_Kundenspezifisch.Name = "RB_Kundenspezifisch"
        Me.RB_Kundenspezifisch.RightToLeft = CType(resources.GetObject("RB_Kundenspezifisch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Kundenspezifisch.Size = CType(resources.GetObject("RB_Kundenspezifisch.Size"), System.Drawing.Size)
        Me.RB_Kundenspezifisch.TabIndex = CType(resources.GetObject("RB_Kundenspezifisch.TabIndex"), Integer)
        Me.RB_Kundenspezifisch.Text = resources.GetString("RB_Kundenspezifisch.Text")
        Me.RB_Kundenspezifisch.TextAlign = CType(resources.GetObject("RB_Kundenspezifisch.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Kundenspezifisch.Visible = CType(resources.GetObject("RB_Kundenspezifisch.Visible"), Boolean)
        '
        'RB_Drehzahlregelung_Lageregelung
        '
        Me.RB_Drehzahlregelung_Lageregelung.AccessibleDescription = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.AccessibleDescription"), String)
        Me.RB_Drehzahlregelung_Lageregelung.AccessibleName = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.AccessibleName"), String)
        Me.RB_Drehzahlregelung_Lageregelung.Anchor = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Drehzahlregelung_Lageregelung.Appearance = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Drehzahlregelung_Lageregelung.BackgroundImage = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.BackgroundImage"), System.Drawing.Image)
        Me.RB_Drehzahlregelung_Lageregelung.CheckAlign = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung_Lageregelung.Dock = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Drehzahlregelung_Lageregelung.Enabled = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Enabled"), Boolean)
        Me.RB_Drehzahlregelung_Lageregelung.FlatStyle = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Drehzahlregelung_Lageregelung.Font = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Font"), System.Drawing.Font)
        Me.RB_Drehzahlregelung_Lageregelung.Image = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Image"), System.Drawing.Image)
        Me.RB_Drehzahlregelung_Lageregelung.ImageAlign = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung_Lageregelung.ImageIndex = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.ImageIndex"), Integer)
        Me.RB_Drehzahlregelung_Lageregelung.ImeMode = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Drehzahlregelung_Lageregelung.Location = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Location"), System.Drawing.Point)
        Me.RB_Drehzahlregelung_Lageregelung.Name = "RB_Drehzahlregelung_Lageregelung"
        Me.RB_Drehzahlregelung_Lageregelung.RightToLeft = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Drehzahlregelung_Lageregelung.Size = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Size"), System.Drawing.Size)
        Me.RB_Drehzahlregelung_Lageregelung.TabIndex = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.TabIndex"), Integer)
        Me.RB_Drehzahlregelung_Lageregelung.Text = resources.GetString("RB_Drehzahlregelung_Lageregelung.Text")
        Me.RB_Drehzahlregelung_Lageregelung.TextAlign = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung_Lageregelung.Visible = CType(resources.GetObject("RB_Drehzahlregelung_Lageregelung.Visible"), Boolean)
        '
        'RB_Drehzahlregelung
        '
        Me.RB_Drehzahlregelung.AccessibleDescription = CType(resources.GetObject("RB_Drehzahlregelung.AccessibleDescription"), String)
        Me.RB_Drehzahlregelung.AccessibleName = CType(resources.GetObject("RB_Drehzahlregelung.AccessibleName"), String)
        Me.RB_Drehzahlregelung.Anchor = CType(resources.GetObject("RB_Drehzahlregelung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Drehzahlregelung.Appearance = CType(resources.GetObject("RB_Drehzahlregelung.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Drehzahlregelung.BackgroundImage = CType(resources.GetObject("RB_Drehzahlregelung.BackgroundImage"), System.Drawing.Image)
        Me.RB_Drehzahlregelung.CheckAlign = CType(resources.GetObject("RB_Drehzahlregelung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung.Dock = CType(resources.GetObject("RB_Drehzahlregelung.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Drehzahlregelung.Enabled = CType(resources.GetObject("RB_Drehzahlregelung.Enabled"), Boolean)
        Me.RB_Drehzahlregelung.FlatStyle = CType(resources.GetObject("RB_Drehzahlregelung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Drehzahlregelung.Font = CType(resources.GetObject("RB_Drehzahlregelung.Font"), System.Drawing.Font)
        Me.RB_Drehzahlregelung.Image = CType(resources.GetObject("RB_Drehzahlregelung.Image"), System.Drawing.Image)
        Me.RB_Drehzahlregelung.ImageAlign = CType(resources.GetObject("RB_Drehzahlregelung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung.ImageIndex = CType(resources.GetObject("RB_Drehzahlregelung.ImageIndex"), Integer)
        Me.RB_Drehzahlregelung.ImeMode = CType(resources.GetObject("RB_Drehzahlregelung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Drehzahlregelung.Location = CType(resources.GetObject("RB_Drehzahlregelung.Location"), System.Drawing.Point)
        Me.RB_Drehzahlregelung.Name = "RB_Drehzahlregelung"
        Me.RB_Drehzahlregelung.RightToLeft = CType(resources.GetObject("RB_Drehzahlregelung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Drehzahlregelung.Size = CType(resources.GetObject("RB_Drehzahlregelung.Size"), System.Drawing.Size)
        Me.RB_Drehzahlregelung.TabIndex = CType(resources.GetObject("RB_Drehzahlregelung.TabIndex"), Integer)
        Me.RB_Drehzahlregelung.Text = resources.GetString("RB_Drehzahlregelung.Text")
        Me.RB_Drehzahlregelung.TextAlign = CType(resources.GetObject("RB_Drehzahlregelung.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehzahlregelung.Visible = CType(resources.GetObject("RB_Drehzahlregelung.Visible"), Boolean)
        '
        'RB_Drehmomentregelung
        '
        Me.RB_Drehmomentregelung.AccessibleDescription = CType(resources.GetObject("RB_Drehmomentregelung.AccessibleDescription"), String)
        Me.RB_Drehmomentregelung.AccessibleName = CType(resources.GetObject("RB_Drehmomentregelung.AccessibleName"), String)
        Me.RB_Drehmomentregelung.Anchor = CType(resources.GetObject("RB_Drehmomentregelung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Drehmomentregelung.Appearance = CType(resources.GetObject("RB_Drehmomentregelung.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Drehmomentregelung.BackgroundImage = CType(resources.GetObject("RB_Drehmomentregelung.BackgroundImage"), System.Drawing.Image)
        Me.RB_Drehmomentregelung.CheckAlign = CType(resources.GetObject("RB_Drehmomentregelung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehmomentregelung.Dock = CType(resources.GetObject("RB_Drehmomentregelung.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Drehmomentregelung.Enabled = CType(resources.GetObject("RB_Drehmomentregelung.Enabled"), Boolean)
        Me.RB_Drehmomentregelung.FlatStyle = CType(resources.GetObject("RB_Drehmomentregelung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Drehmomentregelung.Font = CType(resources.GetObject("RB_Drehmomentregelung.Font"), System.Drawing.Font)
        Me.RB_Drehmomentregelung.Image = CType(resources.GetObject("RB_Drehmomentregelung.Image"), System.Drawing.Image)
        Me.RB_Drehmomentregelung.ImageAlign = CType(resources.GetObject("RB_Drehmomentregelung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehmomentregelung.ImageIndex = CType(resources.GetObject("RB_Drehmomentregelung.ImageIndex"), Integer)
        Me.RB_Drehmomentregelung.ImeMode = CType(resources.GetObject("RB_Drehmomentregelung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Drehmomentregelung.Location = CType(resources.GetObject("RB_Drehmomentregelung.Location"), System.Drawing.Point)
        Me.RB_Drehmomentregelung.Name = "RB_Drehmomentregelung"
        Me.RB_Drehmomentregelung.RightToLeft = CType(resources.GetObject("RB_Drehmomentregelung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Drehmomentregelung.Size = CType(resources.GetObject("RB_Drehmomentregelung.Size"), System.Drawing.Size)
        Me.RB_Drehmomentregelung.TabIndex = CType(resources.GetObject("RB_Drehmomentregelung.TabIndex"), Integer)
        Me.RB_Drehmomentregelung.Text = resources.GetString("RB_Drehmomentregelung.Text")
        Me.RB_Drehmomentregelung.TextAlign = CType(resources.GetObject("RB_Drehmomentregelung.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Drehmomentregelung.Visible = CType(resources.GetObject("RB_Drehmomentregelung.Visible"), Boolean)
        '
        'RB_Lageregelung
        '
        Me.RB_Lageregelung.AccessibleDescription = CType(resources.GetObject("RB_Lageregelung.AccessibleDescription"), String)
        Me.RB_Lageregelung.AccessibleName = CType(resources.GetObject("RB_Lageregelung.AccessibleName"), String)
        Me.RB_Lageregelung.Anchor = CType(resources.GetObject("RB_Lageregelung.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_Lageregelung.Appearance = CType(resources.GetObject("RB_Lageregelung.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_Lageregelung.BackgroundImage = CType(resources.GetObject("RB_Lageregelung.BackgroundImage"), System.Drawing.Image)
        Me.RB_Lageregelung.CheckAlign = CType(resources.GetObject("RB_Lageregelung.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_Lageregelung.Dock = CType(resources.GetObject("RB_Lageregelung.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_Lageregelung.Enabled = CType(resources.GetObject("RB_Lageregelung.Enabled"), Boolean)
        Me.RB_Lageregelung.FlatStyle = CType(resources.GetObject("RB_Lageregelung.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_Lageregelung.Font = CType(resources.GetObject("RB_Lageregelung.Font"), System.Drawing.Font)
        Me.RB_Lageregelung.Image = CType(resources.GetObject("RB_Lageregelung.Image"), System.Drawing.Image)
        Me.RB_Lageregelung.ImageAlign = CType(resources.GetObject("RB_Lageregelung.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_Lageregelung.ImageIndex = CType(resources.GetObject("RB_Lageregelung.ImageIndex"), Integer)
        Me.RB_Lageregelung.ImeMode = CType(resources.GetObject("RB_Lageregelung.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_Lageregelung.Location = CType(resources.GetObject("RB_Lageregelung.Location"), System.Drawing.Point)
        Me.RB_Lageregelung.Name = "RB_Lageregelung"
        Me.RB_Lageregelung.RightToLeft = CType(resources.GetObject("RB_Lageregelung.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_Lageregelung.Size = CType(resources.GetObject("RB_Lageregelung.Size"), System.Drawing.Size)
        Me.RB_Lageregelung.TabIndex = CType(resources.GetObject("RB_Lageregelung.TabIndex"), Integer)
        Me.RB_Lageregelung.Text = resources.GetString("RB_Lageregelung.Text")
        Me.RB_Lageregelung.TextAlign = CType(resources.GetObject("RB_Lageregelung.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_Lageregelung.Visible = CType(resources.GetObject("RB_Lageregelung.Visible"), Boolean)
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
        'ParamGeneralOperationMode
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Sollwertvorgabe, Me.GB_Regelung})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamGeneralOperationMode"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Sollwertvorgabe.ResumeLayout(False)
        Me.GB_Regelung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
