<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ParamSoftwareFlowControlMonitor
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

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LEDs As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LB_CmdLine As System.Windows.Forms.Label
    Friend WithEvents LB_Active As System.Windows.Forms.Label
    Friend WithEvents LB_Finished As System.Windows.Forms.Label
    Friend WithEvents LB_Interrupted As System.Windows.Forms.Label
    Friend WithEvents LB_WaitEnable As System.Windows.Forms.Label
    Friend WithEvents LB_Function As System.Windows.Forms.Label
    Friend WithEvents LB_Mode As System.Windows.Forms.Label
    Friend WithEvents LB_Group As System.Windows.Forms.Label
    Friend WithEvents LB_WithStart As System.Windows.Forms.Label
    Friend WithEvents LB_Next As System.Windows.Forms.Label
    Friend WithEvents LB_Autokomm As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamSoftwareFlowControlMonitor))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LB_CmdLine = New System.Windows.Forms.Label
        Me.LEDs = New System.Windows.Forms.ImageList(Me.components)
        Me.LB_Active = New System.Windows.Forms.Label
        Me.LB_Finished = New System.Windows.Forms.Label
        Me.LB_Interrupted = New System.Windows.Forms.Label
        Me.LB_WaitEnable = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.LB_Function = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LB_Mode = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LB_Group = New System.Windows.Forms.Label
        Me.LB_WithStart = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LB_Next = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LB_Autokomm = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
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
        Me.Label1.Tag = "-255"
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'LB_CmdLine
        '
        Me.LB_CmdLine.AccessibleDescription = CType(resources.GetObject("LB_CmdLine.AccessibleDescription"), String)
        Me.LB_CmdLine.AccessibleName = CType(resources.GetObject("LB_CmdLine.AccessibleName"), String)
        Me.LB_CmdLine.Anchor = CType(resources.GetObject("LB_CmdLine.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_CmdLine.AutoSize = CType(resources.GetObject("LB_CmdLine.AutoSize"), Boolean)
        Me.LB_CmdLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_CmdLine.Dock = CType(resources.GetObject("LB_CmdLine.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_CmdLine.Enabled = CType(resources.GetObject("LB_CmdLine.Enabled"), Boolean)
        Me.LB_CmdLine.Font = CType(resources.GetObject("LB_CmdLine.Font"), System.Drawing.Font)
        Me.LB_CmdLine.Image = CType(resources.GetObject("LB_CmdLine.Image"), System.Drawing.Image)
        Me.LB_CmdLine.ImageAlign = CType(resources.GetObject("LB_CmdLine.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_CmdLine.ImageIndex = CType(resources.GetObject("LB_CmdLine.ImageIndex"), Integer)
        Me.LB_CmdLine.ImeMode = CType(resources.GetObject("LB_CmdLine.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_CmdLine.Location = CType(resources.GetObject("LB_CmdLine.Location"), System.Drawing.Point)
        Me.LB_CmdLine.Name = "LB_CmdLine"
        Me.LB_CmdLine.RightToLeft = CType(resources.GetObject("LB_CmdLine.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_CmdLine.Size = CType(resources.GetObject("LB_CmdLine.Size"), System.Drawing.Size)
        Me.LB_CmdLine.TabIndex = CType(resources.GetObject("LB_CmdLine.TabIndex"), Integer)
        Me.LB_CmdLine.Text = resources.GetString("LB_CmdLine.Text")
        Me.LB_CmdLine.TextAlign = CType(resources.GetObject("LB_CmdLine.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_CmdLine.Visible = CType(resources.GetObject("LB_CmdLine.Visible"), Boolean)
        '
        'LEDs
        '
        Me.LEDs.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.LEDs.ImageSize = CType(resources.GetObject("LEDs.ImageSize"), System.Drawing.Size)
        Me.LEDs.ImageStream = CType(resources.GetObject("LEDs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LEDs.TransparentColor = System.Drawing.Color.Transparent
        '
        'LB_Active
        '
        Me.LB_Active.AccessibleDescription = CType(resources.GetObject("LB_Active.AccessibleDescription"), String)
        Me.LB_Active.AccessibleName = CType(resources.GetObject("LB_Active.AccessibleName"), String)
        Me.LB_Active.Anchor = CType(resources.GetObject("LB_Active.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Active.AutoSize = CType(resources.GetObject("LB_Active.AutoSize"), Boolean)
        Me.LB_Active.Dock = CType(resources.GetObject("LB_Active.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Active.Enabled = CType(resources.GetObject("LB_Active.Enabled"), Boolean)
        Me.LB_Active.Font = CType(resources.GetObject("LB_Active.Font"), System.Drawing.Font)
        Me.LB_Active.Image = CType(resources.GetObject("LB_Active.Image"), System.Drawing.Bitmap)
        Me.LB_Active.ImageAlign = CType(resources.GetObject("LB_Active.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Active.ImageIndex = CType(resources.GetObject("LB_Active.ImageIndex"), Integer)
        Me.LB_Active.ImageList = Me.LEDs
        Me.LB_Active.ImeMode = CType(resources.GetObject("LB_Active.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Active.Location = CType(resources.GetObject("LB_Active.Location"), System.Drawing.Point)
        Me.LB_Active.Name = "LB_Active"
        Me.LB_Active.RightToLeft = CType(resources.GetObject("LB_Active.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Active.Size = CType(resources.GetObject("LB_Active.Size"), System.Drawing.Size)
        Me.LB_Active.TabIndex = CType(resources.GetObject("LB_Active.TabIndex"), Integer)
        Me.LB_Active.Text = resources.GetString("LB_Active.Text")
        Me.LB_Active.TextAlign = CType(resources.GetObject("LB_Active.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Active.Visible = CType(resources.GetObject("LB_Active.Visible"), Boolean)
        '
        'LB_Finished
        '
        Me.LB_Finished.AccessibleDescription = CType(resources.GetObject("LB_Finished.AccessibleDescription"), String)
        Me.LB_Finished.AccessibleName = CType(resources.GetObject("LB_Finished.AccessibleName"), String)
        Me.LB_Finished.Anchor = CType(resources.GetObject("LB_Finished.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Finished.AutoSize = CType(resources.GetObject("LB_Finished.AutoSize"), Boolean)
        Me.LB_Finished.Dock = CType(resources.GetObject("LB_Finished.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Finished.Enabled = CType(resources.GetObject("LB_Finished.Enabled"), Boolean)
        Me.LB_Finished.Font = CType(resources.GetObject("LB_Finished.Font"), System.Drawing.Font)
        Me.LB_Finished.Image = CType(resources.GetObject("LB_Finished.Image"), System.Drawing.Bitmap)
        Me.LB_Finished.ImageAlign = CType(resources.GetObject("LB_Finished.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Finished.ImageIndex = CType(resources.GetObject("LB_Finished.ImageIndex"), Integer)
        Me.LB_Finished.ImageList = Me.LEDs
        Me.LB_Finished.ImeMode = CType(resources.GetObject("LB_Finished.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Finished.Location = CType(resources.GetObject("LB_Finished.Location"), System.Drawing.Point)
        Me.LB_Finished.Name = "LB_Finished"
        Me.LB_Finished.RightToLeft = CType(resources.GetObject("LB_Finished.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Finished.Size = CType(resources.GetObject("LB_Finished.Size"), System.Drawing.Size)
        Me.LB_Finished.TabIndex = CType(resources.GetObject("LB_Finished.TabIndex"), Integer)
        Me.LB_Finished.Text = resources.GetString("LB_Finished.Text")
        Me.LB_Finished.TextAlign = CType(resources.GetObject("LB_Finished.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Finished.Visible = CType(resources.GetObject("LB_Finished.Visible"), Boolean)
        '
        'LB_Interrupted
        '
        Me.LB_Interrupted.AccessibleDescription = CType(resources.GetObject("LB_Interrupted.AccessibleDescription"), String)
        Me.LB_Interrupted.AccessibleName = CType(resources.GetObject("LB_Interrupted.AccessibleName"), String)
        Me.LB_Interrupted.Anchor = CType(resources.GetObject("LB_Interrupted.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Interrupted.AutoSize = CType(resources.GetObject("LB_Interrupted.AutoSize"), Boolean)
        Me.LB_Interrupted.Dock = CType(resources.GetObject("LB_Interrupted.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Interrupted.Enabled = CType(resources.GetObject("LB_Interrupted.Enabled"), Boolean)
        Me.LB_Interrupted.Font = CType(resources.GetObject("LB_Interrupted.Font"), System.Drawing.Font)
        Me.LB_Interrupted.Image = CType(resources.GetObject("LB_Interrupted.Image"), System.Drawing.Bitmap)
        Me.LB_Interrupted.ImageAlign = CType(resources.GetObject("LB_Interrupted.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Interrupted.ImageIndex = CType(resources.GetObject("LB_Interrupted.ImageIndex"), Integer)
        Me.LB_Interrupted.ImageList = Me.LEDs
        Me.LB_Interrupted.ImeMode = CType(resources.GetObject("LB_Interrupted.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Interrupted.Location = CType(resources.GetObject("LB_Interrupted.Location"), System.Drawing.Point)
        Me.LB_Interrupted.Name = "LB_Interrupted"
        Me.LB_Interrupted.RightToLeft = CType(resources.GetObject("LB_Interrupted.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Interrupted.Size = CType(resources.GetObject("LB_Interrupted.Size"), System.Drawing.Size)
        Me.LB_Interrupted.TabIndex = CType(resources.GetObject("LB_Interrupted.TabIndex"), Integer)
        Me.LB_Interrupted.Text = resources.GetString("LB_Interrupted.Text")
        Me.LB_Interrupted.TextAlign = CType(resources.GetObject("LB_Interrupted.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Interrupted.Visible = CType(resources.GetObject("LB_Interrupted.Visible"), Boolean)
        '
        'LB_WaitEnable
        '
        Me.LB_WaitEnable.AccessibleDescription = CType(resources.GetObject("LB_WaitEnable.AccessibleDescription"), String)
        Me.LB_WaitEnable.AccessibleName = CType(resources.GetObject("LB_WaitEnable.AccessibleName"), String)
        Me.LB_WaitEnable.Anchor = CType(resources.GetObject("LB_WaitEnable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_WaitEnable.AutoSize = CType(resources.GetObject("LB_WaitEnable.AutoSize"), Boolean)
        Me.LB_WaitEnable.Dock = CType(resources.GetObject("LB_WaitEnable.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_WaitEnable.Enabled = CType(resources.GetObject("LB_WaitEnable.Enabled"), Boolean)
        Me.LB_WaitEnable.Font = CType(resources.GetObject("LB_WaitEnable.Font"), System.Drawing.Font)
        Me.LB_WaitEnable.Image = CType(resources.GetObject("LB_WaitEnable.Image"), System.Drawing.Bitmap)
        Me.LB_WaitEnable.ImageAlign = CType(resources.GetObject("LB_WaitEnable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_WaitEnable.ImageIndex = CType(resources.GetObject("LB_WaitEnable.ImageIndex"), Integer)
        Me.LB_WaitEnable.ImageList = Me.LEDs
        Me.LB_WaitEnable.ImeMode = CType(resources.GetObject("LB_WaitEnable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_WaitEnable.Location = CType(resources.GetObject("LB_WaitEnable.Location"), System.Drawing.Point)
        Me.LB_WaitEnable.Name = "LB_WaitEnable"
        Me.LB_WaitEnable.RightToLeft = CType(resources.GetObject("LB_WaitEnable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_WaitEnable.Size = CType(resources.GetObject("LB_WaitEnable.Size"), System.Drawing.Size)
        Me.LB_WaitEnable.TabIndex = CType(resources.GetObject("LB_WaitEnable.TabIndex"), Integer)
        Me.LB_WaitEnable.Text = resources.GetString("LB_WaitEnable.Text")
        Me.LB_WaitEnable.TextAlign = CType(resources.GetObject("LB_WaitEnable.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_WaitEnable.Visible = CType(resources.GetObject("LB_WaitEnable.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_Interrupted, Me.LB_Finished, Me.LB_Active, Me.LB_WaitEnable})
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
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Tag = "-255"
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'LB_Function
        '
        Me.LB_Function.AccessibleDescription = CType(resources.GetObject("LB_Function.AccessibleDescription"), String)
        Me.LB_Function.AccessibleName = CType(resources.GetObject("LB_Function.AccessibleName"), String)
        Me.LB_Function.Anchor = CType(resources.GetObject("LB_Function.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Function.AutoSize = CType(resources.GetObject("LB_Function.AutoSize"), Boolean)
        Me.LB_Function.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Function.Dock = CType(resources.GetObject("LB_Function.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Function.Enabled = CType(resources.GetObject("LB_Function.Enabled"), Boolean)
        Me.LB_Function.Font = CType(resources.GetObject("LB_Function.Font"), System.Drawing.Font)
        Me.LB_Function.Image = CType(resources.GetObject("LB_Function.Image"), System.Drawing.Image)
        Me.LB_Function.ImageAlign = CType(resources.GetObject("LB_Function.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Function.ImageIndex = CType(resources.GetObject("LB_Function.ImageIndex"), Integer)
        Me.LB_Function.ImeMode = CType(resources.GetObject("LB_Function.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Function.Location = CType(resources.GetObject("LB_Function.Location"), System.Drawing.Point)
        Me.LB_Function.Name = "LB_Function"
        Me.LB_Function.RightToLeft = CType(resources.GetObject("LB_Function.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Function.Size = CType(resources.GetObject("LB_Function.Size"), System.Drawing.Size)
        Me.LB_Function.TabIndex = CType(resources.GetObject("LB_Function.TabIndex"), Integer)
        Me.LB_Function.Text = resources.GetString("LB_Function.Text")
        Me.LB_Function.TextAlign = CType(resources.GetObject("LB_Function.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Function.Visible = CType(resources.GetObject("LB_Function.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Tag = "-255"
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'LB_Mode
        '
        Me.LB_Mode.AccessibleDescription = CType(resources.GetObject("LB_Mode.AccessibleDescription"), String)
        Me.LB_Mode.AccessibleName = CType(resources.GetObject("LB_Mode.AccessibleName"), String)
        Me.LB_Mode.Anchor = CType(resources.GetObject("LB_Mode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Mode.AutoSize = CType(resources.GetObject("LB_Mode.AutoSize"), Boolean)
        Me.LB_Mode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Mode.Dock = CType(resources.GetObject("LB_Mode.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Mode.Enabled = CType(resources.GetObject("LB_Mode.Enabled"), Boolean)
        Me.LB_Mode.Font = CType(resources.GetObject("LB_Mode.Font"), System.Drawing.Font)
        Me.LB_Mode.Image = CType(resources.GetObject("LB_Mode.Image"), System.Drawing.Image)
        Me.LB_Mode.ImageAlign = CType(resources.GetObject("LB_Mode.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Mode.ImageIndex = CType(resources.GetObject("LB_Mode.ImageIndex"), Integer)
        Me.LB_Mode.ImeMode = CType(resources.GetObject("LB_Mode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Mode.Location = CType(resources.GetObject("LB_Mode.Location"), System.Drawing.Point)
        Me.LB_Mode.Name = "LB_Mode"
        Me.LB_Mode.RightToLeft = CType(resources.GetObject("LB_Mode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Mode.Size = CType(resources.GetObject("LB_Mode.Size"), System.Drawing.Size)
        Me.LB_Mode.TabIndex = CType(resources.GetObject("LB_Mode.TabIndex"), Integer)
        Me.LB_Mode.Text = resources.GetString("LB_Mode.Text")
        Me.LB_Mode.TextAlign = CType(resources.GetObject("LB_Mode.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Mode.Visible = CType(resources.GetObject("LB_Mode.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = CType(resources.GetObject("Label11.AccessibleDescription"), String)
        Me.Label11.AccessibleName = CType(resources.GetObject("Label11.AccessibleName"), String)
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Tag = "-255"
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = CType(resources.GetObject("Label12.AccessibleDescription"), String)
        Me.Label12.AccessibleName = CType(resources.GetObject("Label12.AccessibleName"), String)
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Tag = "-255"
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'LB_Group
        '
        Me.LB_Group.AccessibleDescription = CType(resources.GetObject("LB_Group.AccessibleDescription"), String)
        Me.LB_Group.AccessibleName = CType(resources.GetObject("LB_Group.AccessibleName"), String)
        Me.LB_Group.Anchor = CType(resources.GetObject("LB_Group.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Group.AutoSize = CType(resources.GetObject("LB_Group.AutoSize"), Boolean)
        Me.LB_Group.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Group.Dock = CType(resources.GetObject("LB_Group.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Group.Enabled = CType(resources.GetObject("LB_Group.Enabled"), Boolean)
        Me.LB_Group.Font = CType(resources.GetObject("LB_Group.Font"), System.Drawing.Font)
        Me.LB_Group.Image = CType(resources.GetObject("LB_Group.Image"), System.Drawing.Image)
        Me.LB_Group.ImageAlign = CType(resources.GetObject("LB_Group.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Group.ImageIndex = CType(resources.GetObject("LB_Group.ImageIndex"), Integer)
        Me.LB_Group.ImeMode = CType(resources.GetObject("LB_Group.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Group.Location = CType(resources.GetObject("LB_Group.Location"), System.Drawing.Point)
        Me.LB_Group.Name = "LB_Group"
        Me.LB_Group.RightToLeft = CType(resources.GetObject("LB_Group.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Group.Size = CType(resources.GetObject("LB_Group.Size"), System.Drawing.Size)
        Me.LB_Group.TabIndex = CType(resources.GetObject("LB_Group.TabIndex"), Integer)
        Me.LB_Group.Text = resources.GetString("LB_Group.Text")
        Me.LB_Group.TextAlign = CType(resources.GetObject("LB_Group.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Group.Visible = CType(resources.GetObject("LB_Group.Visible"), Boolean)
        '
        'LB_WithStart
        '
        Me.LB_WithStart.AccessibleDescription = CType(resources.GetObject("LB_WithStart.AccessibleDescription"), String)
        Me.LB_WithStart.AccessibleName = CType(resources.GetObject("LB_WithStart.AccessibleName"), String)
        Me.LB_WithStart.Anchor = CType(resources.GetObject("LB_WithStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_WithStart.AutoSize = CType(resources.GetObject("LB_WithStart.AutoSize"), Boolean)
        Me.LB_WithStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_WithStart.Dock = CType(resources.GetObject("LB_WithStart.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_WithStart.Enabled = CType(resources.GetObject("LB_WithStart.Enabled"), Boolean)
        Me.LB_WithStart.Font = CType(resources.GetObject("LB_WithStart.Font"), System.Drawing.Font)
        Me.LB_WithStart.Image = CType(resources.GetObject("LB_WithStart.Image"), System.Drawing.Image)
        Me.LB_WithStart.ImageAlign = CType(resources.GetObject("LB_WithStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_WithStart.ImageIndex = CType(resources.GetObject("LB_WithStart.ImageIndex"), Integer)
        Me.LB_WithStart.ImeMode = CType(resources.GetObject("LB_WithStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_WithStart.Location = CType(resources.GetObject("LB_WithStart.Location"), System.Drawing.Point)
        Me.LB_WithStart.Name = "LB_WithStart"
        Me.LB_WithStart.RightToLeft = CType(resources.GetObject("LB_WithStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_WithStart.Size = CType(resources.GetObject("LB_WithStart.Size"), System.Drawing.Size)
        Me.LB_WithStart.TabIndex = CType(resources.GetObject("LB_WithStart.TabIndex"), Integer)
        Me.LB_WithStart.Text = resources.GetString("LB_WithStart.Text")
        Me.LB_WithStart.TextAlign = CType(resources.GetObject("LB_WithStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_WithStart.Visible = CType(resources.GetObject("LB_WithStart.Visible"), Boolean)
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
        Me.Label15.Tag = "-255"
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'LB_Next
        '
        Me.LB_Next.AccessibleDescription = CType(resources.GetObject("LB_Next.AccessibleDescription"), String)
        Me.LB_Next.AccessibleName = CType(resources.GetObject("LB_Next.AccessibleName"), String)
        Me.LB_Next.Anchor = CType(resources.GetObject("LB_Next.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Next.AutoSize = CType(resources.GetObject("LB_Next.AutoSize"), Boolean)
        Me.LB_Next.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Next.Dock = CType(resources.GetObject("LB_Next.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Next.Enabled = CType(resources.GetObject("LB_Next.Enabled"), Boolean)
        Me.LB_Next.Font = CType(resources.GetObject("LB_Next.Font"), System.Drawing.Font)
        Me.LB_Next.Image = CType(resources.GetObject("LB_Next.Image"), System.Drawing.Image)
        Me.LB_Next.ImageAlign = CType(resources.GetObject("LB_Next.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Next.ImageIndex = CType(resources.GetObject("LB_Next.ImageIndex"), Integer)
        Me.LB_Next.ImeMode = CType(resources.GetObject("LB_Next.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Next.Location = CType(resources.GetObject("LB_Next.Location"), System.Drawing.Point)
        Me.LB_Next.Name = "LB_Next"
        Me.LB_Next.RightToLeft = CType(resources.GetObject("LB_Next.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Next.Size = CType(resources.GetObject("LB_Next.Size"), System.Drawing.Size)
        Me.LB_Next.TabIndex = CType(resources.GetObject("LB_Next.TabIndex"), Integer)
        Me.LB_Next.Text = resources.GetString("LB_Next.Text")
        Me.LB_Next.TextAlign = CType(resources.GetObject("LB_Next.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Next.Visible = CType(resources.GetObject("LB_Next.Visible"), Boolean)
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
        Me.Label17.Tag = "-255"
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'LB_Autokomm
        '
        Me.LB_Autokomm.AccessibleDescription = CType(resources.GetObject("LB_Autokomm.AccessibleDescription"), String)
        Me.LB_Autokomm.AccessibleName = CType(resources.GetObject("LB_Autokomm.AccessibleName"), String)
        Me.LB_Autokomm.Anchor = CType(resources.GetObject("LB_Autokomm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Autokomm.AutoSize = CType(resources.GetObject("LB_Autokomm.AutoSize"), Boolean)
        Me.LB_Autokomm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Autokomm.Dock = CType(resources.GetObject("LB_Autokomm.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Autokomm.Enabled = CType(resources.GetObject("LB_Autokomm.Enabled"), Boolean)
        Me.LB_Autokomm.Font = CType(resources.GetObject("LB_Autokomm.Font"), System.Drawing.Font)
        Me.LB_Autokomm.Image = CType(resources.GetObject("LB_Autokomm.Image"), System.Drawing.Image)
        Me.LB_Autokomm.ImageAlign = CType(resources.GetObject("LB_Autokomm.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Autokomm.ImageIndex = CType(resources.GetObject("LB_Autokomm.ImageIndex"), Integer)
        Me.LB_Autokomm.ImeMode = CType(resources.GetObject("LB_Autokomm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Autokomm.Location = CType(resources.GetObject("LB_Autokomm.Location"), System.Drawing.Point)
        Me.LB_Autokomm.Name = "LB_Autokomm"
        Me.LB_Autokomm.RightToLeft = CType(resources.GetObject("LB_Autokomm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Autokomm.Size = CType(resources.GetObject("LB_Autokomm.Size"), System.Drawing.Size)
        Me.LB_Autokomm.TabIndex = CType(resources.GetObject("LB_Autokomm.TabIndex"), Integer)
        Me.LB_Autokomm.Text = resources.GetString("LB_Autokomm.Text")
        Me.LB_Autokomm.TextAlign = CType(resources.GetObject("LB_Autokomm.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Autokomm.Visible = CType(resources.GetObject("LB_Autokomm.Visible"), Boolean)
        '
        'ParamAblaufSteuerungMonitor
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.Label1, Me.LB_PageName, Me.LB_CmdLine, Me.Label7, Me.LB_Function, Me.Label9, Me.LB_Mode, Me.Label11, Me.Label12, Me.LB_Group, Me.LB_WithStart, Me.Label15, Me.LB_Next, Me.Label17, Me.LB_Autokomm})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamAblaufSteuerungMonitor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
