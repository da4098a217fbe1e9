Partial Class ParamCANBusRPDO
    Inherits ND30Cfg.C_ParamPage

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents LV_Pnt As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LB_PDTelegram As System.Windows.Forms.Label
    Friend WithEvents GB_ByteOrder As System.Windows.Forms.GroupBox
    Friend WithEvents RB_LittleEndian As System.Windows.Forms.RadioButton
    Friend WithEvents RB_BigEndian As System.Windows.Forms.RadioButton
    Friend WithEvents LB_Byte6 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte4 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte2 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte3 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte1 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte7 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte0 As System.Windows.Forms.Label
    Friend WithEvents LB_Byte5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LB_Value7 As System.Windows.Forms.Label
    Friend WithEvents LB_Value6 As System.Windows.Forms.Label
    Friend WithEvents LB_Value5 As System.Windows.Forms.Label
    Friend WithEvents LB_Value4 As System.Windows.Forms.Label
    Friend WithEvents LB_Value3 As System.Windows.Forms.Label
    Friend WithEvents LB_Value2 As System.Windows.Forms.Label
    Friend WithEvents LB_Value1 As System.Windows.Forms.Label
    Friend WithEvents LB_Value0 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow2 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow1 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow7 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow0 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow6 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow5 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow4 As System.Windows.Forms.Label
    Friend WithEvents LB_HighLow3 As System.Windows.Forms.Label
    Friend WithEvents ByteContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents FreeByteMenu As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamCANBusRPDO))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.LB_Value7 = New System.Windows.Forms.Label
        Me.LB_Value6 = New System.Windows.Forms.Label
        Me.LB_Value5 = New System.Windows.Forms.Label
        Me.LB_Value4 = New System.Windows.Forms.Label
        Me.LB_Value3 = New System.Windows.Forms.Label
        Me.LB_Value2 = New System.Windows.Forms.Label
        Me.LB_Value1 = New System.Windows.Forms.Label
        Me.LB_Value0 = New System.Windows.Forms.Label
        Me.LV_Pnt = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Label9 = New System.Windows.Forms.Label
        Me.LB_PDTelegram = New System.Windows.Forms.Label
        Me.GB_ByteOrder = New System.Windows.Forms.GroupBox
        Me.RB_LittleEndian = New System.Windows.Forms.RadioButton
        Me.RB_BigEndian = New System.Windows.Forms.RadioButton
        Me.LB_Byte6 = New System.Windows.Forms.Label
        Me.ByteContextMenu = New System.Windows.Forms.ContextMenu
        Me.FreeByteMenu = New System.Windows.Forms.MenuItem
        Me.LB_Byte4 = New System.Windows.Forms.Label
        Me.LB_Byte2 = New System.Windows.Forms.Label
        Me.LB_Byte3 = New System.Windows.Forms.Label
        Me.LB_Byte1 = New System.Windows.Forms.Label
        Me.LB_Byte7 = New System.Windows.Forms.Label
        Me.LB_Byte0 = New System.Windows.Forms.Label
        Me.LB_Byte5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LB_HighLow2 = New System.Windows.Forms.Label
        Me.LB_HighLow1 = New System.Windows.Forms.Label
        Me.LB_HighLow7 = New System.Windows.Forms.Label
        Me.LB_HighLow0 = New System.Windows.Forms.Label
        Me.LB_HighLow6 = New System.Windows.Forms.Label
        Me.LB_HighLow5 = New System.Windows.Forms.Label
        Me.LB_HighLow4 = New System.Windows.Forms.Label
        Me.LB_HighLow3 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GB_ByteOrder.SuspendLayout()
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
        'LB_Value7
        '
        Me.LB_Value7.AccessibleDescription = CType(resources.GetObject("LB_Value7.AccessibleDescription"), String)
        Me.LB_Value7.AccessibleName = CType(resources.GetObject("LB_Value7.AccessibleName"), String)
        Me.LB_Value7.Anchor = CType(resources.GetObject("LB_Value7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value7.AutoSize = CType(resources.GetObject("LB_Value7.AutoSize"), Boolean)
        Me.LB_Value7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value7.Dock = CType(resources.GetObject("LB_Value7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value7.Enabled = CType(resources.GetObject("LB_Value7.Enabled"), Boolean)
        Me.LB_Value7.Font = CType(resources.GetObject("LB_Value7.Font"), System.Drawing.Font)
        Me.LB_Value7.Image = CType(resources.GetObject("LB_Value7.Image"), System.Drawing.Image)
        Me.LB_Value7.ImageAlign = CType(resources.GetObject("LB_Value7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value7.ImageIndex = CType(resources.GetObject("LB_Value7.ImageIndex"), Integer)
        Me.LB_Value7.ImeMode = CType(resources.GetObject("LB_Value7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value7.Location = CType(resources.GetObject("LB_Value7.Location"), System.Drawing.Point)
        Me.LB_Value7.Name = "LB_Value7"
        Me.LB_Value7.RightToLeft = CType(resources.GetObject("LB_Value7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value7.Size = CType(resources.GetObject("LB_Value7.Size"), System.Drawing.Size)
        Me.LB_Value7.TabIndex = CType(resources.GetObject("LB_Value7.TabIndex"), Integer)
        Me.LB_Value7.Tag = "7"
        Me.LB_Value7.Text = resources.GetString("LB_Value7.Text")
        Me.LB_Value7.TextAlign = CType(resources.GetObject("LB_Value7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value7.Visible = CType(resources.GetObject("LB_Value7.Visible"), Boolean)
        '
        'LB_Value6
        '
        Me.LB_Value6.AccessibleDescription = CType(resources.GetObject("LB_Value6.AccessibleDescription"), String)
        Me.LB_Value6.AccessibleName = CType(resources.GetObject("LB_Value6.AccessibleName"), String)
        Me.LB_Value6.Anchor = CType(resources.GetObject("LB_Value6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value6.AutoSize = CType(resources.GetObject("LB_Value6.AutoSize"), Boolean)
        Me.LB_Value6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value6.Dock = CType(resources.GetObject("LB_Value6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value6.Enabled = CType(resources.GetObject("LB_Value6.Enabled"), Boolean)
        Me.LB_Value6.Font = CType(resources.GetObject("LB_Value6.Font"), System.Drawing.Font)
        Me.LB_Value6.Image = CType(resources.GetObject("LB_Value6.Image"), System.Drawing.Image)
        Me.LB_Value6.ImageAlign = CType(resources.GetObject("LB_Value6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value6.ImageIndex = CType(resources.GetObject("LB_Value6.ImageIndex"), Integer)
        Me.LB_Value6.ImeMode = CType(resources.GetObject("LB_Value6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value6.Location = CType(resources.GetObject("LB_Value6.Location"), System.Drawing.Point)
        Me.LB_Value6.Name = "LB_Value6"
        Me.LB_Value6.RightToLeft = CType(resources.GetObject("LB_Value6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value6.Size = CType(resources.GetObject("LB_Value6.Size"), System.Drawing.Size)
        Me.LB_Value6.TabIndex = CType(resources.GetObject("LB_Value6.TabIndex"), Integer)
        Me.LB_Value6.Tag = "6"
        Me.LB_Value6.Text = resources.GetString("LB_Value6.Text")
        Me.LB_Value6.TextAlign = CType(resources.GetObject("LB_Value6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value6.Visible = CType(resources.GetObject("LB_Value6.Visible"), Boolean)
        '
        'LB_Value5
        '
        Me.LB_Value5.AccessibleDescription = CType(resources.GetObject("LB_Value5.AccessibleDescription"), String)
        Me.LB_Value5.AccessibleName = CType(resources.GetObject("LB_Value5.AccessibleName"), String)
        Me.LB_Value5.Anchor = CType(resources.GetObject("LB_Value5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value5.AutoSize = CType(resources.GetObject("LB_Value5.AutoSize"), Boolean)
        Me.LB_Value5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value5.Dock = CType(resources.GetObject("LB_Value5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value5.Enabled = CType(resources.GetObject("LB_Value5.Enabled"), Boolean)
        Me.LB_Value5.Font = CType(resources.GetObject("LB_Value5.Font"), System.Drawing.Font)
        Me.LB_Value5.Image = CType(resources.GetObject("LB_Value5.Image"), System.Drawing.Image)
        Me.LB_Value5.ImageAlign = CType(resources.GetObject("LB_Value5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value5.ImageIndex = CType(resources.GetObject("LB_Value5.ImageIndex"), Integer)
        Me.LB_Value5.ImeMode = CType(resources.GetObject("LB_Value5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value5.Location = CType(resources.GetObject("LB_Value5.Location"), System.Drawing.Point)
        Me.LB_Value5.Name = "LB_Value5"
        Me.LB_Value5.RightToLeft = CType(resources.GetObject("LB_Value5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value5.Size = CType(resources.GetObject("LB_Value5.Size"), System.Drawing.Size)
        Me.LB_Value5.TabIndex = CType(resources.GetObject("LB_Value5.TabIndex"), Integer)
        Me.LB_Value5.Tag = "5"
        Me.LB_Value5.Text = resources.GetString("LB_Value5.Text")
        Me.LB_Value5.TextAlign = CType(resources.GetObject("LB_Value5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value5.Visible = CType(resources.GetObject("LB_Value5.Visible"), Boolean)
        '
        'LB_Value4
        '
        Me.LB_Value4.AccessibleDescription = CType(resources.GetObject("LB_Value4.AccessibleDescription"), String)
        Me.LB_Value4.AccessibleName = CType(resources.GetObject("LB_Value4.AccessibleName"), String)
        Me.LB_Value4.Anchor = CType(resources.GetObject("LB_Value4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value4.AutoSize = CType(resources.GetObject("LB_Value4.AutoSize"), Boolean)
        Me.LB_Value4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value4.Dock = CType(resources.GetObject("LB_Value4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value4.Enabled = CType(resources.GetObject("LB_Value4.Enabled"), Boolean)
        Me.LB_Value4.Font = CType(resources.GetObject("LB_Value4.Font"), System.Drawing.Font)
        Me.LB_Value4.Image = CType(resources.GetObject("LB_Value4.Image"), System.Drawing.Image)
        Me.LB_Value4.ImageAlign = CType(resources.GetObject("LB_Value4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value4.ImageIndex = CType(resources.GetObject("LB_Value4.ImageIndex"), Integer)
        Me.LB_Value4.ImeMode = CType(resources.GetObject("LB_Value4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value4.Location = CType(resources.GetObject("LB_Value4.Location"), System.Drawing.Point)
        Me.LB_Value4.Name = "LB_Value4"
        Me.LB_Value4.RightToLeft = CType(resources.GetObject("LB_Value4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value4.Size = CType(resources.GetObject("LB_Value4.Size"), System.Drawing.Size)
        Me.LB_Value4.TabIndex = CType(resources.GetObject("LB_Value4.TabIndex"), Integer)
        Me.LB_Value4.Tag = "4"
        Me.LB_Value4.Text = resources.GetString("LB_Value4.Text")
        Me.LB_Value4.TextAlign = CType(resources.GetObject("LB_Value4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value4.Visible = CType(resources.GetObject("LB_Value4.Visible"), Boolean)
        '
        'LB_Value3
        '
        Me.LB_Value3.AccessibleDescription = CType(resources.GetObject("LB_Value3.AccessibleDescription"), String)
        Me.LB_Value3.AccessibleName = CType(resources.GetObject("LB_Value3.AccessibleName"), String)
        Me.LB_Value3.Anchor = CType(resources.GetObject("LB_Value3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value3.AutoSize = CType(resources.GetObject("LB_Value3.AutoSize"), Boolean)
        Me.LB_Value3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value3.Dock = CType(resources.GetObject("LB_Value3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value3.Enabled = CType(resources.GetObject("LB_Value3.Enabled"), Boolean)
        Me.LB_Value3.Font = CType(resources.GetObject("LB_Value3.Font"), System.Drawing.Font)
        Me.LB_Value3.Image = CType(resources.GetObject("LB_Value3.Image"), System.Drawing.Image)
        Me.LB_Value3.ImageAlign = CType(resources.GetObject("LB_Value3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value3.ImageIndex = CType(resources.GetObject("LB_Value3.ImageIndex"), Integer)
        Me.LB_Value3.ImeMode = CType(resources.GetObject("LB_Value3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value3.Location = CType(resources.GetObject("LB_Value3.Location"), System.Drawing.Point)
        Me.LB_Value3.Name = "LB_Value3"
        Me.LB_Value3.RightToLeft = CType(resources.GetObject("LB_Value3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value3.Size = CType(resources.GetObject("LB_Value3.Size"), System.Drawing.Size)
        Me.LB_Value3.TabIndex = CType(resources.GetObject("LB_Value3.TabIndex"), Integer)
        Me.LB_Value3.Tag = "3"
        Me.LB_Value3.Text = resources.GetString("LB_Value3.Text")
        Me.LB_Value3.TextAlign = CType(resources.GetObject("LB_Value3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value3.Visible = CType(resources.GetObject("LB_Value3.Visible"), Boolean)
        '
        'LB_Value2
        '
        Me.LB_Value2.AccessibleDescription = CType(resources.GetObject("LB_Value2.AccessibleDescription"), String)
        Me.LB_Value2.AccessibleName = CType(resources.GetObject("LB_Value2.AccessibleName"), String)
        Me.LB_Value2.Anchor = CType(resources.GetObject("LB_Value2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value2.AutoSize = CType(resources.GetObject("LB_Value2.AutoSize"), Boolean)
        Me.LB_Value2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value2.Dock = CType(resources.GetObject("LB_Value2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value2.Enabled = CType(resources.GetObject("LB_Value2.Enabled"), Boolean)
        Me.LB_Value2.Font = CType(resources.GetObject("LB_Value2.Font"), System.Drawing.Font)
        Me.LB_Value2.Image = CType(resources.GetObject("LB_Value2.Image"), System.Drawing.Image)
        Me.LB_Value2.ImageAlign = CType(resources.GetObject("LB_Value2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value2.ImageIndex = CType(resources.GetObject("LB_Value2.ImageIndex"), Integer)
        Me.LB_Value2.ImeMode = CType(resources.GetObject("LB_Value2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value2.Location = CType(resources.GetObject("LB_Value2.Location"), System.Drawing.Point)
        Me.LB_Value2.Name = "LB_Value2"
        Me.LB_Value2.RightToLeft = CType(resources.GetObject("LB_Value2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value2.Size = CType(resources.GetObject("LB_Value2.Size"), System.Drawing.Size)
        Me.LB_Value2.TabIndex = CType(resources.GetObject("LB_Value2.TabIndex"), Integer)
        Me.LB_Value2.Tag = "2"
        Me.LB_Value2.Text = resources.GetString("LB_Value2.Text")
        Me.LB_Value2.TextAlign = CType(resources.GetObject("LB_Value2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value2.Visible = CType(resources.GetObject("LB_Value2.Visible"), Boolean)
        '
        'LB_Value1
        '
        Me.LB_Value1.AccessibleDescription = CType(resources.GetObject("LB_Value1.AccessibleDescription"), String)
        Me.LB_Value1.AccessibleName = CType(resources.GetObject("LB_Value1.AccessibleName"), String)
        Me.LB_Value1.Anchor = CType(resources.GetObject("LB_Value1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value1.AutoSize = CType(resources.GetObject("LB_Value1.AutoSize"), Boolean)
        Me.LB_Value1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value1.Dock = CType(resources.GetObject("LB_Value1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value1.Enabled = CType(resources.GetObject("LB_Value1.Enabled"), Boolean)
        Me.LB_Value1.Font = CType(resources.GetObject("LB_Value1.Font"), System.Drawing.Font)
        Me.LB_Value1.Image = CType(resources.GetObject("LB_Value1.Image"), System.Drawing.Image)
        Me.LB_Value1.ImageAlign = CType(resources.GetObject("LB_Value1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value1.ImageIndex = CType(resources.GetObject("LB_Value1.ImageIndex"), Integer)
        Me.LB_Value1.ImeMode = CType(resources.GetObject("LB_Value1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value1.Location = CType(resources.GetObject("LB_Value1.Location"), System.Drawing.Point)
        Me.LB_Value1.Name = "LB_Value1"
        Me.LB_Value1.RightToLeft = CType(resources.GetObject("LB_Value1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value1.Size = CType(resources.GetObject("LB_Value1.Size"), System.Drawing.Size)
        Me.LB_Value1.TabIndex = CType(resources.GetObject("LB_Value1.TabIndex"), Integer)
        Me.LB_Value1.Tag = "1"
        Me.LB_Value1.Text = resources.GetString("LB_Value1.Text")
        Me.LB_Value1.TextAlign = CType(resources.GetObject("LB_Value1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value1.Visible = CType(resources.GetObject("LB_Value1.Visible"), Boolean)
        '
        'LB_Value0
        '
        Me.LB_Value0.AccessibleDescription = CType(resources.GetObject("LB_Value0.AccessibleDescription"), String)
        Me.LB_Value0.AccessibleName = CType(resources.GetObject("LB_Value0.AccessibleName"), String)
        Me.LB_Value0.Anchor = CType(resources.GetObject("LB_Value0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Value0.AutoSize = CType(resources.GetObject("LB_Value0.AutoSize"), Boolean)
        Me.LB_Value0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Value0.Dock = CType(resources.GetObject("LB_Value0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Value0.Enabled = CType(resources.GetObject("LB_Value0.Enabled"), Boolean)
        Me.LB_Value0.Font = CType(resources.GetObject("LB_Value0.Font"), System.Drawing.Font)
        Me.LB_Value0.Image = CType(resources.GetObject("LB_Value0.Image"), System.Drawing.Image)
        Me.LB_Value0.ImageAlign = CType(resources.GetObject("LB_Value0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value0.ImageIndex = CType(resources.GetObject("LB_Value0.ImageIndex"), Integer)
        Me.LB_Value0.ImeMode = CType(resources.GetObject("LB_Value0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Value0.Location = CType(resources.GetObject("LB_Value0.Location"), System.Drawing.Point)
        Me.LB_Value0.Name = "LB_Value0"
        Me.LB_Value0.RightToLeft = CType(resources.GetObject("LB_Value0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Value0.Size = CType(resources.GetObject("LB_Value0.Size"), System.Drawing.Size)
        Me.LB_Value0.TabIndex = CType(resources.GetObject("LB_Value0.TabIndex"), Integer)
        Me.LB_Value0.Tag = "0"
        Me.LB_Value0.Text = resources.GetString("LB_Value0.Text")
        Me.LB_Value0.TextAlign = CType(resources.GetObject("LB_Value0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Value0.Visible = CType(resources.GetObject("LB_Value0.Visible"), Boolean)
        '
        'LV_Pnt
        '
        Me.LV_Pnt.AccessibleDescription = CType(resources.GetObject("LV_Pnt.AccessibleDescription"), String)
        Me.LV_Pnt.AccessibleName = CType(resources.GetObject("LV_Pnt.AccessibleName"), String)
        Me.LV_Pnt.Alignment = CType(resources.GetObject("LV_Pnt.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.LV_Pnt.Anchor = CType(resources.GetObject("LV_Pnt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LV_Pnt.BackgroundImage = CType(resources.GetObject("LV_Pnt.BackgroundImage"), System.Drawing.Image)
        Me.LV_Pnt.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.LV_Pnt.Dock = CType(resources.GetObject("LV_Pnt.Dock"), System.Windows.Forms.DockStyle)
        Me.LV_Pnt.Enabled = CType(resources.GetObject("LV_Pnt.Enabled"), Boolean)
        Me.LV_Pnt.Font = CType(resources.GetObject("LV_Pnt.Font"), System.Drawing.Font)
        Me.LV_Pnt.FullRowSelect = True
        Me.LV_Pnt.GridLines = True
        Me.LV_Pnt.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.LV_Pnt.ImeMode = CType(resources.GetObject("LV_Pnt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LV_Pnt.Items.AddRange(New System.Windows.Forms.ListViewItem() {CType(resources.GetObject("LV_Pnt.Items.Items"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items1"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items2"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items3"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items4"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items5"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items6"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items7"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items8"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items9"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items10"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items11"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items12"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("LV_Pnt.Items.Items13"), System.Windows.Forms.ListViewItem)})
        Me.LV_Pnt.LabelWrap = CType(resources.GetObject("LV_Pnt.LabelWrap"), Boolean)
        Me.LV_Pnt.Location = CType(resources.GetObject("LV_Pnt.Location"), System.Drawing.Point)
        Me.LV_Pnt.MultiSelect = False
        Me.LV_Pnt.Name = "LV_Pnt"
        Me.LV_Pnt.RightToLeft = CType(resources.GetObject("LV_Pnt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LV_Pnt.Scrollable = False
        Me.LV_Pnt.Size = CType(resources.GetObject("LV_Pnt.Size"), System.Drawing.Size)
        Me.LV_Pnt.TabIndex = CType(resources.GetObject("LV_Pnt.TabIndex"), Integer)
        Me.LV_Pnt.Text = resources.GetString("LV_Pnt.Text")
        Me.LV_Pnt.View = System.Windows.Forms.View.Details
        Me.LV_Pnt.Visible = CType(resources.GetObject("LV_Pnt.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.Label9.Tag = "-1"
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'LB_PDTelegram
        '
        Me.LB_PDTelegram.AccessibleDescription = CType(resources.GetObject("LB_PDTelegram.AccessibleDescription"), String)
        Me.LB_PDTelegram.AccessibleName = CType(resources.GetObject("LB_PDTelegram.AccessibleName"), String)
        Me.LB_PDTelegram.Anchor = CType(resources.GetObject("LB_PDTelegram.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PDTelegram.AutoSize = CType(resources.GetObject("LB_PDTelegram.AutoSize"), Boolean)
        Me.LB_PDTelegram.Dock = CType(resources.GetObject("LB_PDTelegram.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PDTelegram.Enabled = CType(resources.GetObject("LB_PDTelegram.Enabled"), Boolean)
        Me.LB_PDTelegram.Font = CType(resources.GetObject("LB_PDTelegram.Font"), System.Drawing.Font)
        Me.LB_PDTelegram.Image = CType(resources.GetObject("LB_PDTelegram.Image"), System.Drawing.Image)
        Me.LB_PDTelegram.ImageAlign = CType(resources.GetObject("LB_PDTelegram.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PDTelegram.ImageIndex = CType(resources.GetObject("LB_PDTelegram.ImageIndex"), Integer)
        Me.LB_PDTelegram.ImeMode = CType(resources.GetObject("LB_PDTelegram.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PDTelegram.Location = CType(resources.GetObject("LB_PDTelegram.Location"), System.Drawing.Point)
        Me.LB_PDTelegram.Name = "LB_PDTelegram"
        Me.LB_PDTelegram.RightToLeft = CType(resources.GetObject("LB_PDTelegram.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PDTelegram.Size = CType(resources.GetObject("LB_PDTelegram.Size"), System.Drawing.Size)
        Me.LB_PDTelegram.TabIndex = CType(resources.GetObject("LB_PDTelegram.TabIndex"), Integer)
        Me.LB_PDTelegram.Text = resources.GetString("LB_PDTelegram.Text")
        Me.LB_PDTelegram.TextAlign = CType(resources.GetObject("LB_PDTelegram.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_PDTelegram.Visible = CType(resources.GetObject("LB_PDTelegram.Visible"), Boolean)
        '
        'GB_ByteOrder
        '
        Me.GB_ByteOrder.AccessibleDescription = CType(resources.GetObject("GB_ByteOrder.AccessibleDescription"), String)
        Me.GB_ByteOrder.AccessibleName = CType(resources.GetObject("GB_ByteOrder.AccessibleName"), String)
        Me.GB_ByteOrder.Anchor = CType(resources.GetObject("GB_ByteOrder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_ByteOrder.BackgroundImage = CType(resources.GetObject("GB_ByteOrder.BackgroundImage"), System.Drawing.Image)
        Me.GB_ByteOrder.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_LittleEndian, Me.RB_BigEndian})
        Me.GB_ByteOrder.Dock = CType(resources.GetObject("GB_ByteOrder.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_ByteOrder.Enabled = CType(resources.GetObject("GB_ByteOrder.Enabled"), Boolean)
        Me.GB_ByteOrder.Font = CType(resources.GetObject("GB_ByteOrder.Font"), System.Drawing.Font)
        Me.GB_ByteOrder.ImeMode = CType(resources.GetObject("GB_ByteOrder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_ByteOrder.Location = CType(resources.GetObject("GB_ByteOrder.Location"), System.Drawing.Point)
        Me.GB_ByteOrder.Name = "GB_ByteOrder"
        Me.GB_ByteOrder.RightToLeft = CType(resources.GetObject("GB_ByteOrder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_ByteOrder.Size = CType(resources.GetObject("GB_ByteOrder.Size"), System.Drawing.Size)
        Me.GB_ByteOrder.TabIndex = CType(resources.GetObject("GB_ByteOrder.TabIndex"), Integer)
        Me.GB_ByteOrder.TabStop = False
        Me.GB_ByteOrder.Text = resources.GetString("GB_ByteOrder.Text")
        Me.GB_ByteOrder.Visible = CType(resources.GetObject("GB_ByteOrder.Visible"), Boolean)
        '
        'RB_LittleEndian
        '
        Me.RB_LittleEndian.AccessibleDescription = CType(resources.GetObject("RB_LittleEndian.AccessibleDescription"), String)
        Me.RB_LittleEndian.AccessibleName = CType(resources.GetObject("RB_LittleEndian.AccessibleName"), String)
        Me.RB_LittleEndian.Anchor = CType(resources.GetObject("RB_LittleEndian.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_LittleEndian.Appearance = CType(resources.GetObject("RB_LittleEndian.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_LittleEndian.BackgroundImage = CType(resources.GetObject("RB_LittleEndian.BackgroundImage"), System.Drawing.Image)
        Me.RB_LittleEndian.CheckAlign = CType(resources.GetObject("RB_LittleEndian.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_LittleEndian.Dock = CType(resources.GetObject("RB_LittleEndian.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_LittleEndian.Enabled = CType(resources.GetObject("RB_LittleEndian.Enabled"), Boolean)
        Me.RB_LittleEndian.FlatStyle = CType(resources.GetObject("RB_LittleEndian.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_LittleEndian.Font = CType(resources.GetObject("RB_LittleEndian.Font"), System.Drawing.Font)
        Me.RB_LittleEndian.Image = CType(resources.GetObject("RB_LittleEndian.Image"), System.Drawing.Image)
        Me.RB_LittleEndian.ImageAlign = CType(resources.GetObject("RB_LittleEndian.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_LittleEndian.ImageIndex = CType(resources.GetObject("RB_LittleEndian.ImageIndex"), Integer)
        Me.RB_LittleEndian.ImeMode = CType(resources.GetObject("RB_LittleEndian.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_LittleEndian.Location = CType(resources.GetObject("RB_LittleEndian.Location"), System.Drawing.Point)
        Me.RB_LittleEndian.Name = "RB_LittleEndian"
        Me.RB_LittleEndian.RightToLeft = CType(resources.GetObject("RB_LittleEndian.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_LittleEndian.Size = CType(resources.GetObject("RB_LittleEndian.Size"), System.Drawing.Size)
        Me.RB_LittleEndian.TabIndex = CType(resources.GetObject("RB_LittleEndian.TabIndex"), Integer)
        Me.RB_LittleEndian.Text = resources.GetString("RB_LittleEndian.Text")
        Me.RB_LittleEndian.TextAlign = CType(resources.GetObject("RB_LittleEndian.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_LittleEndian.Visible = CType(resources.GetObject("RB_LittleEndian.Visible"), Boolean)
        '
        'RB_BigEndian
        '
        Me.RB_BigEndian.AccessibleDescription = CType(resources.GetObject("RB_BigEndian.AccessibleDescription"), String)
        Me.RB_BigEndian.AccessibleName = CType(resources.GetObject("RB_BigEndian.AccessibleName"), String)
        Me.RB_BigEndian.Anchor = CType(resources.GetObject("RB_BigEndian.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_BigEndian.Appearance = CType(resources.GetObject("RB_BigEndian.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_BigEndian.BackgroundImage = CType(resources.GetObject("RB_BigEndian.BackgroundImage"), System.Drawing.Image)
        Me.RB_BigEndian.CheckAlign = CType(resources.GetObject("RB_BigEndian.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_BigEndian.Checked = True
        Me.RB_BigEndian.Dock = CType(resources.GetObject("RB_BigEndian.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_BigEndian.Enabled = CType(resources.GetObject("RB_BigEndian.Enabled"), Boolean)
        Me.RB_BigEndian.FlatStyle = CType(resources.GetObject("RB_BigEndian.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_BigEndian.Font = CType(resources.GetObject("RB_BigEndian.Font"), System.Drawing.Font)
        Me.RB_BigEndian.Image = CType(resources.GetObject("RB_BigEndian.Image"), System.Drawing.Image)
        Me.RB_BigEndian.ImageAlign = CType(resources.GetObject("RB_BigEndian.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_BigEndian.ImageIndex = CType(resources.GetObject("RB_BigEndian.ImageIndex"), Integer)
        Me.RB_BigEndian.ImeMode = CType(resources.GetObject("RB_BigEndian.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_BigEndian.Location = CType(resources.GetObject("RB_BigEndian.Location"), System.Drawing.Point)
        Me.RB_BigEndian.Name = "RB_BigEndian"
        Me.RB_BigEndian.RightToLeft = CType(resources.GetObject("RB_BigEndian.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_BigEndian.Size = CType(resources.GetObject("RB_BigEndian.Size"), System.Drawing.Size)
        Me.RB_BigEndian.TabIndex = CType(resources.GetObject("RB_BigEndian.TabIndex"), Integer)
        Me.RB_BigEndian.TabStop = True
        Me.RB_BigEndian.Text = resources.GetString("RB_BigEndian.Text")
        Me.RB_BigEndian.TextAlign = CType(resources.GetObject("RB_BigEndian.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_BigEndian.Visible = CType(resources.GetObject("RB_BigEndian.Visible"), Boolean)
        '
        'LB_Byte6
        '
        Me.LB_Byte6.AccessibleDescription = CType(resources.GetObject("LB_Byte6.AccessibleDescription"), String)
        Me.LB_Byte6.AccessibleName = CType(resources.GetObject("LB_Byte6.AccessibleName"), String)
        Me.LB_Byte6.AllowDrop = True
        Me.LB_Byte6.Anchor = CType(resources.GetObject("LB_Byte6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte6.AutoSize = CType(resources.GetObject("LB_Byte6.AutoSize"), Boolean)
        Me.LB_Byte6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte6.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte6.Dock = CType(resources.GetObject("LB_Byte6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte6.Enabled = CType(resources.GetObject("LB_Byte6.Enabled"), Boolean)
        Me.LB_Byte6.Font = CType(resources.GetObject("LB_Byte6.Font"), System.Drawing.Font)
        Me.LB_Byte6.Image = CType(resources.GetObject("LB_Byte6.Image"), System.Drawing.Image)
        Me.LB_Byte6.ImageAlign = CType(resources.GetObject("LB_Byte6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte6.ImageIndex = CType(resources.GetObject("LB_Byte6.ImageIndex"), Integer)
        Me.LB_Byte6.ImeMode = CType(resources.GetObject("LB_Byte6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte6.Location = CType(resources.GetObject("LB_Byte6.Location"), System.Drawing.Point)
        Me.LB_Byte6.Name = "LB_Byte6"
        Me.LB_Byte6.RightToLeft = CType(resources.GetObject("LB_Byte6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte6.Size = CType(resources.GetObject("LB_Byte6.Size"), System.Drawing.Size)
        Me.LB_Byte6.TabIndex = CType(resources.GetObject("LB_Byte6.TabIndex"), Integer)
        Me.LB_Byte6.Tag = "6"
        Me.LB_Byte6.Text = resources.GetString("LB_Byte6.Text")
        Me.LB_Byte6.TextAlign = CType(resources.GetObject("LB_Byte6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte6.Visible = CType(resources.GetObject("LB_Byte6.Visible"), Boolean)
        '
        'ByteContextMenu
        '
        Me.ByteContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FreeByteMenu})
        Me.ByteContextMenu.RightToLeft = CType(resources.GetObject("ByteContextMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'FreeByteMenu
        '
        Me.FreeByteMenu.Enabled = CType(resources.GetObject("FreeByteMenu.Enabled"), Boolean)
        Me.FreeByteMenu.Index = 0
        Me.FreeByteMenu.Shortcut = CType(resources.GetObject("FreeByteMenu.Shortcut"), System.Windows.Forms.Shortcut)
        Me.FreeByteMenu.ShowShortcut = CType(resources.GetObject("FreeByteMenu.ShowShortcut"), Boolean)
        Me.FreeByteMenu.Text = resources.GetString("FreeByteMenu.Text")
        Me.FreeByteMenu.Visible = CType(resources.GetObject("FreeByteMenu.Visible"), Boolean)
        '
        'LB_Byte4
        '
        Me.LB_Byte4.AccessibleDescription = CType(resources.GetObject("LB_Byte4.AccessibleDescription"), String)
        Me.LB_Byte4.AccessibleName = CType(resources.GetObject("LB_Byte4.AccessibleName"), String)
        Me.LB_Byte4.AllowDrop = True
        Me.LB_Byte4.Anchor = CType(resources.GetObject("LB_Byte4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte4.AutoSize = CType(resources.GetObject("LB_Byte4.AutoSize"), Boolean)
        Me.LB_Byte4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte4.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte4.Dock = CType(resources.GetObject("LB_Byte4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte4.Enabled = CType(resources.GetObject("LB_Byte4.Enabled"), Boolean)
        Me.LB_Byte4.Font = CType(resources.GetObject("LB_Byte4.Font"), System.Drawing.Font)
        Me.LB_Byte4.Image = CType(resources.GetObject("LB_Byte4.Image"), System.Drawing.Image)
        Me.LB_Byte4.ImageAlign = CType(resources.GetObject("LB_Byte4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte4.ImageIndex = CType(resources.GetObject("LB_Byte4.ImageIndex"), Integer)
        Me.LB_Byte4.ImeMode = CType(resources.GetObject("LB_Byte4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte4.Location = CType(resources.GetObject("LB_Byte4.Location"), System.Drawing.Point)
        Me.LB_Byte4.Name = "LB_Byte4"
        Me.LB_Byte4.RightToLeft = CType(resources.GetObject("LB_Byte4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte4.Size = CType(resources.GetObject("LB_Byte4.Size"), System.Drawing.Size)
        Me.LB_Byte4.TabIndex = CType(resources.GetObject("LB_Byte4.TabIndex"), Integer)
        Me.LB_Byte4.Tag = "4"
        Me.LB_Byte4.Text = resources.GetString("LB_Byte4.Text")
        Me.LB_Byte4.TextAlign = CType(resources.GetObject("LB_Byte4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte4.Visible = CType(resources.GetObject("LB_Byte4.Visible"), Boolean)
        '
        'LB_Byte2
        '
        Me.LB_Byte2.AccessibleDescription = CType(resources.GetObject("LB_Byte2.AccessibleDescription"), String)
        Me.LB_Byte2.AccessibleName = CType(resources.GetObject("LB_Byte2.AccessibleName"), String)
        Me.LB_Byte2.AllowDrop = True
        Me.LB_Byte2.Anchor = CType(resources.GetObject("LB_Byte2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte2.AutoSize = CType(resources.GetObject("LB_Byte2.AutoSize"), Boolean)
        Me.LB_Byte2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte2.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte2.Dock = CType(resources.GetObject("LB_Byte2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte2.Enabled = CType(resources.GetObject("LB_Byte2.Enabled"), Boolean)
        Me.LB_Byte2.Font = CType(resources.GetObject("LB_Byte2.Font"), System.Drawing.Font)
        Me.LB_Byte2.Image = CType(resources.GetObject("LB_Byte2.Image"), System.Drawing.Image)
        Me.LB_Byte2.ImageAlign = CType(resources.GetObject("LB_Byte2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte2.ImageIndex = CType(resources.GetObject("LB_Byte2.ImageIndex"), Integer)
        Me.LB_Byte2.ImeMode = CType(resources.GetObject("LB_Byte2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte2.Location = CType(resources.GetObject("LB_Byte2.Location"), System.Drawing.Point)
        Me.LB_Byte2.Name = "LB_Byte2"
        Me.LB_Byte2.RightToLeft = CType(resources.GetObject("LB_Byte2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte2.Size = CType(resources.GetObject("LB_Byte2.Size"), System.Drawing.Size)
        Me.LB_Byte2.TabIndex = CType(resources.GetObject("LB_Byte2.TabIndex"), Integer)
        Me.LB_Byte2.Tag = "2"
        Me.LB_Byte2.Text = resources.GetString("LB_Byte2.Text")
        Me.LB_Byte2.TextAlign = CType(resources.GetObject("LB_Byte2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte2.Visible = CType(resources.GetObject("LB_Byte2.Visible"), Boolean)
        '
        'LB_Byte3
        '
        Me.LB_Byte3.AccessibleDescription = CType(resources.GetObject("LB_Byte3.AccessibleDescription"), String)
        Me.LB_Byte3.AccessibleName = CType(resources.GetObject("LB_Byte3.AccessibleName"), String)
        Me.LB_Byte3.AllowDrop = True
        Me.LB_Byte3.Anchor = CType(resources.GetObject("LB_Byte3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte3.AutoSize = CType(resources.GetObject("LB_Byte3.AutoSize"), Boolean)
        Me.LB_Byte3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte3.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte3.Dock = CType(resources.GetObject("LB_Byte3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte3.Enabled = CType(resources.GetObject("LB_Byte3.Enabled"), Boolean)
        Me.LB_Byte3.Font = CType(resources.GetObject("LB_Byte3.Font"), System.Drawing.Font)
        Me.LB_Byte3.Image = CType(resources.GetObject("LB_Byte3.Image"), System.Drawing.Image)
        Me.LB_Byte3.ImageAlign = CType(resources.GetObject("LB_Byte3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte3.ImageIndex = CType(resources.GetObject("LB_Byte3.ImageIndex"), Integer)
        Me.LB_Byte3.ImeMode = CType(resources.GetObject("LB_Byte3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte3.Location = CType(resources.GetObject("LB_Byte3.Location"), System.Drawing.Point)
        Me.LB_Byte3.Name = "LB_Byte3"
        Me.LB_Byte3.RightToLeft = CType(resources.GetObject("LB_Byte3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte3.Size = CType(resources.GetObject("LB_Byte3.Size"), System.Drawing.Size)
        Me.LB_Byte3.TabIndex = CType(resources.GetObject("LB_Byte3.TabIndex"), Integer)
        Me.LB_Byte3.Tag = "3"
        Me.LB_Byte3.Text = resources.GetString("LB_Byte3.Text")
        Me.LB_Byte3.TextAlign = CType(resources.GetObject("LB_Byte3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte3.Visible = CType(resources.GetObject("LB_Byte3.Visible"), Boolean)
        '
        'LB_Byte1
        '
        Me.LB_Byte1.AccessibleDescription = CType(resources.GetObject("LB_Byte1.AccessibleDescription"), String)
        Me.LB_Byte1.AccessibleName = CType(resources.GetObject("LB_Byte1.AccessibleName"), String)
        Me.LB_Byte1.AllowDrop = True
        Me.LB_Byte1.Anchor = CType(resources.GetObject("LB_Byte1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte1.AutoSize = CType(resources.GetObject("LB_Byte1.AutoSize"), Boolean)
        Me.LB_Byte1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte1.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte1.Dock = CType(resources.GetObject("LB_Byte1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte1.Enabled = CType(resources.GetObject("LB_Byte1.Enabled"), Boolean)
        Me.LB_Byte1.Font = CType(resources.GetObject("LB_Byte1.Font"), System.Drawing.Font)
        Me.LB_Byte1.Image = CType(resources.GetObject("LB_Byte1.Image"), System.Drawing.Image)
        Me.LB_Byte1.ImageAlign = CType(resources.GetObject("LB_Byte1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte1.ImageIndex = CType(resources.GetObject("LB_Byte1.ImageIndex"), Integer)
        Me.LB_Byte1.ImeMode = CType(resources.GetObject("LB_Byte1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte1.Location = CType(resources.GetObject("LB_Byte1.Location"), System.Drawing.Point)
        Me.LB_Byte1.Name = "LB_Byte1"
        Me.LB_Byte1.RightToLeft = CType(resources.GetObject("LB_Byte1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte1.Size = CType(resources.GetObject("LB_Byte1.Size"), System.Drawing.Size)
        Me.LB_Byte1.TabIndex = CType(resources.GetObject("LB_Byte1.TabIndex"), Integer)
        Me.LB_Byte1.Tag = "1"
        Me.LB_Byte1.Text = resources.GetString("LB_Byte1.Text")
        Me.LB_Byte1.TextAlign = CType(resources.GetObject("LB_Byte1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte1.Visible = CType(resources.GetObject("LB_Byte1.Visible"), Boolean)
        '
        'LB_Byte7
        '
        Me.LB_Byte7.AccessibleDescription = CType(resources.GetObject("LB_Byte7.AccessibleDescription"), String)
        Me.LB_Byte7.AccessibleName = CType(resources.GetObject("LB_Byte7.AccessibleName"), String)
        Me.LB_Byte7.AllowDrop = True
        Me.LB_Byte7.Anchor = CType(resources.GetObject("LB_Byte7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte7.AutoSize = CType(resources.GetObject("LB_Byte7.AutoSize"), Boolean)
        Me.LB_Byte7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte7.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte7.Dock = CType(resources.GetObject("LB_Byte7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte7.Enabled = CType(resources.GetObject("LB_Byte7.Enabled"), Boolean)
        Me.LB_Byte7.Font = CType(resources.GetObject("LB_Byte7.Font"), System.Drawing.Font)
        Me.LB_Byte7.Image = CType(resources.GetObject("LB_Byte7.Image"), System.Drawing.Image)
        Me.LB_Byte7.ImageAlign = CType(resources.GetObject("LB_Byte7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte7.ImageIndex = CType(resources.GetObject("LB_Byte7.ImageIndex"), Integer)
        Me.LB_Byte7.ImeMode = CType(resources.GetObject("LB_Byte7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte7.Location = CType(resources.GetObject("LB_Byte7.Location"), System.Drawing.Point)
        Me.LB_Byte7.Name = "LB_Byte7"
        Me.LB_Byte7.RightToLeft = CType(resources.GetObject("LB_Byte7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte7.Size = CType(resources.GetObject("LB_Byte7.Size"), System.Drawing.Size)
        Me.LB_Byte7.TabIndex = CType(resources.GetObject("LB_Byte7.TabIndex"), Integer)
        Me.LB_Byte7.Tag = "7"
        Me.LB_Byte7.Text = resources.GetString("LB_Byte7.Text")
        Me.LB_Byte7.TextAlign = CType(resources.GetObject("LB_Byte7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte7.Visible = CType(resources.GetObject("LB_Byte7.Visible"), Boolean)
        '
        'LB_Byte0
        '
        Me.LB_Byte0.AccessibleDescription = CType(resources.GetObject("LB_Byte0.AccessibleDescription"), String)
        Me.LB_Byte0.AccessibleName = CType(resources.GetObject("LB_Byte0.AccessibleName"), String)
        Me.LB_Byte0.AllowDrop = True
        Me.LB_Byte0.Anchor = CType(resources.GetObject("LB_Byte0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte0.AutoSize = CType(resources.GetObject("LB_Byte0.AutoSize"), Boolean)
        Me.LB_Byte0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte0.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte0.Dock = CType(resources.GetObject("LB_Byte0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte0.Enabled = CType(resources.GetObject("LB_Byte0.Enabled"), Boolean)
        Me.LB_Byte0.Font = CType(resources.GetObject("LB_Byte0.Font"), System.Drawing.Font)
        Me.LB_Byte0.Image = CType(resources.GetObject("LB_Byte0.Image"), System.Drawing.Image)
        Me.LB_Byte0.ImageAlign = CType(resources.GetObject("LB_Byte0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte0.ImageIndex = CType(resources.GetObject("LB_Byte0.ImageIndex"), Integer)
        Me.LB_Byte0.ImeMode = CType(resources.GetObject("LB_Byte0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte0.Location = CType(resources.GetObject("LB_Byte0.Location"), System.Drawing.Point)
        Me.LB_Byte0.Name = "LB_Byte0"
        Me.LB_Byte0.RightToLeft = CType(resources.GetObject("LB_Byte0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte0.Size = CType(resources.GetObject("LB_Byte0.Size"), System.Drawing.Size)
        Me.LB_Byte0.TabIndex = CType(resources.GetObject("LB_Byte0.TabIndex"), Integer)
        Me.LB_Byte0.Tag = "0"
        Me.LB_Byte0.Text = resources.GetString("LB_Byte0.Text")
        Me.LB_Byte0.TextAlign = CType(resources.GetObject("LB_Byte0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte0.Visible = CType(resources.GetObject("LB_Byte0.Visible"), Boolean)
        '
        'LB_Byte5
        '
        Me.LB_Byte5.AccessibleDescription = CType(resources.GetObject("LB_Byte5.AccessibleDescription"), String)
        Me.LB_Byte5.AccessibleName = CType(resources.GetObject("LB_Byte5.AccessibleName"), String)
        Me.LB_Byte5.AllowDrop = True
        Me.LB_Byte5.Anchor = CType(resources.GetObject("LB_Byte5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_Byte5.AutoSize = CType(resources.GetObject("LB_Byte5.AutoSize"), Boolean)
        Me.LB_Byte5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_Byte5.ContextMenu = Me.ByteContextMenu
        Me.LB_Byte5.Dock = CType(resources.GetObject("LB_Byte5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_Byte5.Enabled = CType(resources.GetObject("LB_Byte5.Enabled"), Boolean)
        Me.LB_Byte5.Font = CType(resources.GetObject("LB_Byte5.Font"), System.Drawing.Font)
        Me.LB_Byte5.Image = CType(resources.GetObject("LB_Byte5.Image"), System.Drawing.Image)
        Me.LB_Byte5.ImageAlign = CType(resources.GetObject("LB_Byte5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte5.ImageIndex = CType(resources.GetObject("LB_Byte5.ImageIndex"), Integer)
        Me.LB_Byte5.ImeMode = CType(resources.GetObject("LB_Byte5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_Byte5.Location = CType(resources.GetObject("LB_Byte5.Location"), System.Drawing.Point)
        Me.LB_Byte5.Name = "LB_Byte5"
        Me.LB_Byte5.RightToLeft = CType(resources.GetObject("LB_Byte5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_Byte5.Size = CType(resources.GetObject("LB_Byte5.Size"), System.Drawing.Size)
        Me.LB_Byte5.TabIndex = CType(resources.GetObject("LB_Byte5.TabIndex"), Integer)
        Me.LB_Byte5.Tag = "5"
        Me.LB_Byte5.Text = resources.GetString("LB_Byte5.Text")
        Me.LB_Byte5.TextAlign = CType(resources.GetObject("LB_Byte5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_Byte5.Visible = CType(resources.GetObject("LB_Byte5.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Tag = "-1"
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = CType(resources.GetObject("Label11.AccessibleDescription"), String)
        Me.Label11.AccessibleName = CType(resources.GetObject("Label11.AccessibleName"), String)
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.Label11.Tag = "-1"
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'LB_HighLow2
        '
        Me.LB_HighLow2.AccessibleDescription = CType(resources.GetObject("LB_HighLow2.AccessibleDescription"), String)
        Me.LB_HighLow2.AccessibleName = CType(resources.GetObject("LB_HighLow2.AccessibleName"), String)
        Me.LB_HighLow2.Anchor = CType(resources.GetObject("LB_HighLow2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow2.AutoSize = CType(resources.GetObject("LB_HighLow2.AutoSize"), Boolean)
        Me.LB_HighLow2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow2.Dock = CType(resources.GetObject("LB_HighLow2.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow2.Enabled = CType(resources.GetObject("LB_HighLow2.Enabled"), Boolean)
        Me.LB_HighLow2.Font = CType(resources.GetObject("LB_HighLow2.Font"), System.Drawing.Font)
        Me.LB_HighLow2.Image = CType(resources.GetObject("LB_HighLow2.Image"), System.Drawing.Image)
        Me.LB_HighLow2.ImageAlign = CType(resources.GetObject("LB_HighLow2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow2.ImageIndex = CType(resources.GetObject("LB_HighLow2.ImageIndex"), Integer)
        Me.LB_HighLow2.ImeMode = CType(resources.GetObject("LB_HighLow2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow2.Location = CType(resources.GetObject("LB_HighLow2.Location"), System.Drawing.Point)
        Me.LB_HighLow2.Name = "LB_HighLow2"
        Me.LB_HighLow2.RightToLeft = CType(resources.GetObject("LB_HighLow2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow2.Size = CType(resources.GetObject("LB_HighLow2.Size"), System.Drawing.Size)
        Me.LB_HighLow2.TabIndex = CType(resources.GetObject("LB_HighLow2.TabIndex"), Integer)
        Me.LB_HighLow2.Tag = "2"
        Me.LB_HighLow2.Text = resources.GetString("LB_HighLow2.Text")
        Me.LB_HighLow2.TextAlign = CType(resources.GetObject("LB_HighLow2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow2.Visible = CType(resources.GetObject("LB_HighLow2.Visible"), Boolean)
        '
        'LB_HighLow1
        '
        Me.LB_HighLow1.AccessibleDescription = CType(resources.GetObject("LB_HighLow1.AccessibleDescription"), String)
        Me.LB_HighLow1.AccessibleName = CType(resources.GetObject("LB_HighLow1.AccessibleName"), String)
        Me.LB_HighLow1.Anchor = CType(resources.GetObject("LB_HighLow1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow1.AutoSize = CType(resources.GetObject("LB_HighLow1.AutoSize"), Boolean)
        Me.LB_HighLow1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow1.Dock = CType(resources.GetObject("LB_HighLow1.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow1.Enabled = CType(resources.GetObject("LB_HighLow1.Enabled"), Boolean)
        Me.LB_HighLow1.Font = CType(resources.GetObject("LB_HighLow1.Font"), System.Drawing.Font)
        Me.LB_HighLow1.Image = CType(resources.GetObject("LB_HighLow1.Image"), System.Drawing.Image)
        Me.LB_HighLow1.ImageAlign = CType(resources.GetObject("LB_HighLow1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow1.ImageIndex = CType(resources.GetObject("LB_HighLow1.ImageIndex"), Integer)
        Me.LB_HighLow1.ImeMode = CType(resources.GetObject("LB_HighLow1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow1.Location = CType(resources.GetObject("LB_HighLow1.Location"), System.Drawing.Point)
        Me.LB_HighLow1.Name = "LB_HighLow1"
        Me.LB_HighLow1.RightToLeft = CType(resources.GetObject("LB_HighLow1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow1.Size = CType(resources.GetObject("LB_HighLow1.Size"), System.Drawing.Size)
        Me.LB_HighLow1.TabIndex = CType(resources.GetObject("LB_HighLow1.TabIndex"), Integer)
        Me.LB_HighLow1.Tag = "1"
        Me.LB_HighLow1.Text = resources.GetString("LB_HighLow1.Text")
        Me.LB_HighLow1.TextAlign = CType(resources.GetObject("LB_HighLow1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow1.Visible = CType(resources.GetObject("LB_HighLow1.Visible"), Boolean)
        '
        'LB_HighLow7
        '
        Me.LB_HighLow7.AccessibleDescription = CType(resources.GetObject("LB_HighLow7.AccessibleDescription"), String)
        Me.LB_HighLow7.AccessibleName = CType(resources.GetObject("LB_HighLow7.AccessibleName"), String)
        Me.LB_HighLow7.Anchor = CType(resources.GetObject("LB_HighLow7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow7.AutoSize = CType(resources.GetObject("LB_HighLow7.AutoSize"), Boolean)
        Me.LB_HighLow7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow7.Dock = CType(resources.GetObject("LB_HighLow7.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow7.Enabled = CType(resources.GetObject("LB_HighLow7.Enabled"), Boolean)
        Me.LB_HighLow7.Font = CType(resources.GetObject("LB_HighLow7.Font"), System.Drawing.Font)
        Me.LB_HighLow7.Image = CType(resources.GetObject("LB_HighLow7.Image"), System.Drawing.Image)
        Me.LB_HighLow7.ImageAlign = CType(resources.GetObject("LB_HighLow7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow7.ImageIndex = CType(resources.GetObject("LB_HighLow7.ImageIndex"), Integer)
        Me.LB_HighLow7.ImeMode = CType(resources.GetObject("LB_HighLow7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow7.Location = CType(resources.GetObject("LB_HighLow7.Location"), System.Drawing.Point)
        Me.LB_HighLow7.Name = "LB_HighLow7"
        Me.LB_HighLow7.RightToLeft = CType(resources.GetObject("LB_HighLow7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow7.Size = CType(resources.GetObject("LB_HighLow7.Size"), System.Drawing.Size)
        Me.LB_HighLow7.TabIndex = CType(resources.GetObject("LB_HighLow7.TabIndex"), Integer)
        Me.LB_HighLow7.Tag = "7"
        Me.LB_HighLow7.Text = resources.GetString("LB_HighLow7.Text")
        Me.LB_HighLow7.TextAlign = CType(resources.GetObject("LB_HighLow7.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow7.Visible = CType(resources.GetObject("LB_HighLow7.Visible"), Boolean)
        '
        'LB_HighLow0
        '
        Me.LB_HighLow0.AccessibleDescription = CType(resources.GetObject("LB_HighLow0.AccessibleDescription"), String)
        Me.LB_HighLow0.AccessibleName = CType(resources.GetObject("LB_HighLow0.AccessibleName"), String)
        Me.LB_HighLow0.Anchor = CType(resources.GetObject("LB_HighLow0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow0.AutoSize = CType(resources.GetObject("LB_HighLow0.AutoSize"), Boolean)
        Me.LB_HighLow0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow0.Dock = CType(resources.GetObject("LB_HighLow0.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow0.Enabled = CType(resources.GetObject("LB_HighLow0.Enabled"), Boolean)
        Me.LB_HighLow0.Font = CType(resources.GetObject("LB_HighLow0.Font"), System.Drawing.Font)
        Me.LB_HighLow0.Image = CType(resources.GetObject("LB_HighLow0.Image"), System.Drawing.Image)
        Me.LB_HighLow0.ImageAlign = CType(resources.GetObject("LB_HighLow0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow0.ImageIndex = CType(resources.GetObject("LB_HighLow0.ImageIndex"), Integer)
        Me.LB_HighLow0.ImeMode = CType(resources.GetObject("LB_HighLow0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow0.Location = CType(resources.GetObject("LB_HighLow0.Location"), System.Drawing.Point)
        Me.LB_HighLow0.Name = "LB_HighLow0"
        Me.LB_HighLow0.RightToLeft = CType(resources.GetObject("LB_HighLow0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow0.Size = CType(resources.GetObject("LB_HighLow0.Size"), System.Drawing.Size)
        Me.LB_HighLow0.TabIndex = CType(resources.GetObject("LB_HighLow0.TabIndex"), Integer)
        Me.LB_HighLow0.Tag = "0"
        Me.LB_HighLow0.Text = resources.GetString("LB_HighLow0.Text")
        Me.LB_HighLow0.TextAlign = CType(resources.GetObject("LB_HighLow0.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow0.Visible = CType(resources.GetObject("LB_HighLow0.Visible"), Boolean)
        '
        'LB_HighLow6
        '
        Me.LB_HighLow6.AccessibleDescription = CType(resources.GetObject("LB_HighLow6.AccessibleDescription"), String)
        Me.LB_HighLow6.AccessibleName = CType(resources.GetObject("LB_HighLow6.AccessibleName"), String)
        Me.LB_HighLow6.Anchor = CType(resources.GetObject("LB_HighLow6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow6.AutoSize = CType(resources.GetObject("LB_HighLow6.AutoSize"), Boolean)
        Me.LB_HighLow6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow6.Dock = CType(resources.GetObject("LB_HighLow6.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow6.Enabled = CType(resources.GetObject("LB_HighLow6.Enabled"), Boolean)
        Me.LB_HighLow6.Font = CType(resources.GetObject("LB_HighLow6.Font"), System.Drawing.Font)
        Me.LB_HighLow6.Image = CType(resources.GetObject("LB_HighLow6.Image"), System.Drawing.Image)
        Me.LB_HighLow6.ImageAlign = CType(resources.GetObject("LB_HighLow6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow6.ImageIndex = CType(resources.GetObject("LB_HighLow6.ImageIndex"), Integer)
        Me.LB_HighLow6.ImeMode = CType(resources.GetObject("LB_HighLow6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow6.Location = CType(resources.GetObject("LB_HighLow6.Location"), System.Drawing.Point)
        Me.LB_HighLow6.Name = "LB_HighLow6"
        Me.LB_HighLow6.RightToLeft = CType(resources.GetObject("LB_HighLow6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow6.Size = CType(resources.GetObject("LB_HighLow6.Size"), System.Drawing.Size)
        Me.LB_HighLow6.TabIndex = CType(resources.GetObject("LB_HighLow6.TabIndex"), Integer)
        Me.LB_HighLow6.Tag = "6"
        Me.LB_HighLow6.Text = resources.GetString("LB_HighLow6.Text")
        Me.LB_HighLow6.TextAlign = CType(resources.GetObject("LB_HighLow6.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow6.Visible = CType(resources.GetObject("LB_HighLow6.Visible"), Boolean)
        '
        'LB_HighLow5
        '
        Me.LB_HighLow5.AccessibleDescription = CType(resources.GetObject("LB_HighLow5.AccessibleDescription"), String)
        Me.LB_HighLow5.AccessibleName = CType(resources.GetObject("LB_HighLow5.AccessibleName"), String)
        Me.LB_HighLow5.Anchor = CType(resources.GetObject("LB_HighLow5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow5.AutoSize = CType(resources.GetObject("LB_HighLow5.AutoSize"), Boolean)
        Me.LB_HighLow5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow5.Dock = CType(resources.GetObject("LB_HighLow5.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow5.Enabled = CType(resources.GetObject("LB_HighLow5.Enabled"), Boolean)
        Me.LB_HighLow5.Font = CType(resources.GetObject("LB_HighLow5.Font"), System.Drawing.Font)
        Me.LB_HighLow5.Image = CType(resources.GetObject("LB_HighLow5.Image"), System.Drawing.Image)
        Me.LB_HighLow5.ImageAlign = CType(resources.GetObject("LB_HighLow5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow5.ImageIndex = CType(resources.GetObject("LB_HighLow5.ImageIndex"), Integer)
        Me.LB_HighLow5.ImeMode = CType(resources.GetObject("LB_HighLow5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow5.Location = CType(resources.GetObject("LB_HighLow5.Location"), System.Drawing.Point)
        Me.LB_HighLow5.Name = "LB_HighLow5"
        Me.LB_HighLow5.RightToLeft = CType(resources.GetObject("LB_HighLow5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow5.Size = CType(resources.GetObject("LB_HighLow5.Size"), System.Drawing.Size)
        Me.LB_HighLow5.TabIndex = CType(resources.GetObject("LB_HighLow5.TabIndex"), Integer)
        Me.LB_HighLow5.Tag = "5"
        Me.LB_HighLow5.Text = resources.GetString("LB_HighLow5.Text")
        Me.LB_HighLow5.TextAlign = CType(resources.GetObject("LB_HighLow5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow5.Visible = CType(resources.GetObject("LB_HighLow5.Visible"), Boolean)
        '
        'LB_HighLow4
        '
        Me.LB_HighLow4.AccessibleDescription = CType(resources.GetObject("LB_HighLow4.AccessibleDescription"), String)
        Me.LB_HighLow4.AccessibleName = CType(resources.GetObject("LB_HighLow4.AccessibleName"), String)
        Me.LB_HighLow4.Anchor = CType(resources.GetObject("LB_HighLow4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow4.AutoSize = CType(resources.GetObject("LB_HighLow4.AutoSize"), Boolean)
        Me.LB_HighLow4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow4.Dock = CType(resources.GetObject("LB_HighLow4.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow4.Enabled = CType(resources.GetObject("LB_HighLow4.Enabled"), Boolean)
        Me.LB_HighLow4.Font = CType(resources.GetObject("LB_HighLow4.Font"), System.Drawing.Font)
        Me.LB_HighLow4.Image = CType(resources.GetObject("LB_HighLow4.Image"), System.Drawing.Image)
        Me.LB_HighLow4.ImageAlign = CType(resources.GetObject("LB_HighLow4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow4.ImageIndex = CType(resources.GetObject("LB_HighLow4.ImageIndex"), Integer)
        Me.LB_HighLow4.ImeMode = CType(resources.GetObject("LB_HighLow4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow4.Location = CType(resources.GetObject("LB_HighLow4.Location"), System.Drawing.Point)
        Me.LB_HighLow4.Name = "LB_HighLow4"
        Me.LB_HighLow4.RightToLeft = CType(resources.GetObject("LB_HighLow4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow4.Size = CType(resources.GetObject("LB_HighLow4.Size"), System.Drawing.Size)
        Me.LB_HighLow4.TabIndex = CType(resources.GetObject("LB_HighLow4.TabIndex"), Integer)
        Me.LB_HighLow4.Tag = "4"
        Me.LB_HighLow4.Text = resources.GetString("LB_HighLow4.Text")
        Me.LB_HighLow4.TextAlign = CType(resources.GetObject("LB_HighLow4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow4.Visible = CType(resources.GetObject("LB_HighLow4.Visible"), Boolean)
        '
        'LB_HighLow3
        '
        Me.LB_HighLow3.AccessibleDescription = CType(resources.GetObject("LB_HighLow3.AccessibleDescription"), String)
        Me.LB_HighLow3.AccessibleName = CType(resources.GetObject("LB_HighLow3.AccessibleName"), String)
        Me.LB_HighLow3.Anchor = CType(resources.GetObject("LB_HighLow3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_HighLow3.AutoSize = CType(resources.GetObject("LB_HighLow3.AutoSize"), Boolean)
        Me.LB_HighLow3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_HighLow3.Dock = CType(resources.GetObject("LB_HighLow3.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_HighLow3.Enabled = CType(resources.GetObject("LB_HighLow3.Enabled"), Boolean)
        Me.LB_HighLow3.Font = CType(resources.GetObject("LB_HighLow3.Font"), System.Drawing.Font)
        Me.LB_HighLow3.Image = CType(resources.GetObject("LB_HighLow3.Image"), System.Drawing.Image)
        Me.LB_HighLow3.ImageAlign = CType(resources.GetObject("LB_HighLow3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow3.ImageIndex = CType(resources.GetObject("LB_HighLow3.ImageIndex"), Integer)
        Me.LB_HighLow3.ImeMode = CType(resources.GetObject("LB_HighLow3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_HighLow3.Location = CType(resources.GetObject("LB_HighLow3.Location"), System.Drawing.Point)
        Me.LB_HighLow3.Name = "LB_HighLow3"
        Me.LB_HighLow3.RightToLeft = CType(resources.GetObject("LB_HighLow3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_HighLow3.Size = CType(resources.GetObject("LB_HighLow3.Size"), System.Drawing.Size)
        Me.LB_HighLow3.TabIndex = CType(resources.GetObject("LB_HighLow3.TabIndex"), Integer)
        Me.LB_HighLow3.Tag = "3"
        Me.LB_HighLow3.Text = resources.GetString("LB_HighLow3.Text")
        Me.LB_HighLow3.TextAlign = CType(resources.GetObject("LB_HighLow3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LB_HighLow3.Visible = CType(resources.GetObject("LB_HighLow3.Visible"), Boolean)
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
        'ParamCANNovSollTele
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.LB_Byte0, Me.LB_Byte1, Me.LB_Byte2, Me.LB_Byte3, Me.LB_Byte4, Me.LB_Byte5, Me.LB_Byte6, Me.LB_Byte7, Me.LB_Value0, Me.LB_Value1, Me.LB_Value2, Me.LB_Value3, Me.LB_Value4, Me.LB_Value5, Me.LB_Value6, Me.LB_Value7, Me.LB_HighLow0, Me.LB_HighLow1, Me.LB_HighLow2, Me.LB_HighLow3, Me.LB_HighLow4, Me.LB_HighLow5, Me.LB_HighLow6, Me.LB_HighLow7, Me.Label20, Me.Label9, Me.LB_PDTelegram, Me.GB_ByteOrder, Me.Label10, Me.Label11, Me.LV_Pnt, Me.LB_PageName})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamCANNovSollTele"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_ByteOrder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
