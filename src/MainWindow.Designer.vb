Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        map.close()
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Designer generiert
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TC_ParamTree = New System.Windows.Forms.TreeView
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.BN_NotAus = New System.Windows.Forms.Button
        Me.BN_Reset = New System.Windows.Forms.Button
        Me.CB_Start = New System.Windows.Forms.CheckBox
        Me.CB_Freigabe = New System.Windows.Forms.CheckBox
        Me.BN_DeleteError = New System.Windows.Forms.Button
        Me.TT_Status = New System.Windows.Forms.ToolTip(Me.components)
        Me.SBP_NetAndAddress = New System.Windows.Forms.Label
        Me.SBP_Reset = New System.Windows.Forms.Label
        Me.SBP_Type = New System.Windows.Forms.Label
        Me.SBP_Error = New System.Windows.Forms.Label
        Me.SBP_Warning = New System.Windows.Forms.Label
        Me.SBP_NDSt7 = New System.Windows.Forms.Label
        Me.SBP_NDSt6 = New System.Windows.Forms.Label
        Me.SBP_NDSt5 = New System.Windows.Forms.Label
        Me.SBP_NDSt4 = New System.Windows.Forms.Label
        Me.SBP_NDSt3 = New System.Windows.Forms.Label
        Me.SBP_NDSt2 = New System.Windows.Forms.Label
        Me.SBP_NDSt1 = New System.Windows.Forms.Label
        Me.SBP_NDSt0 = New System.Windows.Forms.Label
        Me.CB_Scope = New System.Windows.Forms.CheckBox
        Me.SBP_TempNd31 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SBP_Verbindung = New ND30Cfg.ConnectionState
        Me.LB_ActSpeed = New System.Windows.Forms.Label
        Me.LB_DesTorque = New System.Windows.Forms.Label
        Me.LB_ActPos = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem99 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuLevel0 = New System.Windows.Forms.MenuItem
        Me.MenuLevel1 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MainTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'GroupBox21
        '
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'TC_ParamTree
        '
        Me.TC_ParamTree.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.TC_ParamTree, "TC_ParamTree")
        Me.TC_ParamTree.ImageList = Me.TreeImageList
        Me.TC_ParamTree.ItemHeight = 20
        Me.TC_ParamTree.Name = "TC_ParamTree"
        '
        'TreeImageList
        '
        Me.TreeImageList.ImageStream = CType(resources.GetObject("TreeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.TreeImageList.Images.SetKeyName(0, "")
        Me.TreeImageList.Images.SetKeyName(1, "")
        Me.TreeImageList.Images.SetKeyName(2, "")
        Me.TreeImageList.Images.SetKeyName(3, "")
        Me.TreeImageList.Images.SetKeyName(4, "")
        Me.TreeImageList.Images.SetKeyName(5, "")
        Me.TreeImageList.Images.SetKeyName(6, "")
        Me.TreeImageList.Images.SetKeyName(7, "")
        Me.TreeImageList.Images.SetKeyName(8, "")
        Me.TreeImageList.Images.SetKeyName(9, "")
        Me.TreeImageList.Images.SetKeyName(10, "")
        Me.TreeImageList.Images.SetKeyName(11, "")
        Me.TreeImageList.Images.SetKeyName(12, "")
        Me.TreeImageList.Images.SetKeyName(13, "")
        Me.TreeImageList.Images.SetKeyName(14, "")
        Me.TreeImageList.Images.SetKeyName(15, "")
        '
        'BN_NotAus
        '
        Me.BN_NotAus.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.BN_NotAus, "BN_NotAus")
        Me.BN_NotAus.Name = "BN_NotAus"
        Me.TT_Status.SetToolTip(Me.BN_NotAus, resources.GetString("BN_NotAus.ToolTip"))
        Me.BN_NotAus.UseVisualStyleBackColor = False
        '
        'BN_Reset
        '
        resources.ApplyResources(Me.BN_Reset, "BN_Reset")
        Me.BN_Reset.Name = "BN_Reset"
        Me.TT_Status.SetToolTip(Me.BN_Reset, resources.GetString("BN_Reset.ToolTip"))
        '
        'CB_Start
        '
        resources.ApplyResources(Me.CB_Start, "CB_Start")
        Me.CB_Start.Name = "CB_Start"
        Me.TT_Status.SetToolTip(Me.CB_Start, resources.GetString("CB_Start.ToolTip"))
        '
        'CB_Freigabe
        '
        resources.ApplyResources(Me.CB_Freigabe, "CB_Freigabe")
        Me.CB_Freigabe.Name = "CB_Freigabe"
        Me.TT_Status.SetToolTip(Me.CB_Freigabe, resources.GetString("CB_Freigabe.ToolTip"))
        '
        'BN_DeleteError
        '
        resources.ApplyResources(Me.BN_DeleteError, "BN_DeleteError")
        Me.BN_DeleteError.Name = "BN_DeleteError"
        Me.TT_Status.SetToolTip(Me.BN_DeleteError, resources.GetString("BN_DeleteError.ToolTip"))
        '
        'SBP_NetAndAddress
        '
        Me.SBP_NetAndAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NetAndAddress, "SBP_NetAndAddress")
        Me.SBP_NetAndAddress.Name = "SBP_NetAndAddress"
        Me.TT_Status.SetToolTip(Me.SBP_NetAndAddress, resources.GetString("SBP_NetAndAddress.ToolTip"))
        '
        'SBP_Reset
        '
        Me.SBP_Reset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Reset.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.SBP_Reset, "SBP_Reset")
        Me.SBP_Reset.Name = "SBP_Reset"
        Me.TT_Status.SetToolTip(Me.SBP_Reset, resources.GetString("SBP_Reset.ToolTip"))
        '
        'SBP_Type
        '
        Me.SBP_Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_Type, "SBP_Type")
        Me.SBP_Type.Name = "SBP_Type"
        Me.TT_Status.SetToolTip(Me.SBP_Type, resources.GetString("SBP_Type.ToolTip"))
        '
        'SBP_Error
        '
        Me.SBP_Error.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SBP_Error.ForeColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.SBP_Error, "SBP_Error")
        Me.SBP_Error.Name = "SBP_Error"
        Me.TT_Status.SetToolTip(Me.SBP_Error, resources.GetString("SBP_Error.ToolTip"))
        '
        'SBP_Warning
        '
        Me.SBP_Warning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_Warning, "SBP_Warning")
        Me.SBP_Warning.Name = "SBP_Warning"
        Me.TT_Status.SetToolTip(Me.SBP_Warning, resources.GetString("SBP_Warning.ToolTip"))
        '
        'SBP_NDSt7
        '
        Me.SBP_NDSt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt7, "SBP_NDSt7")
        Me.SBP_NDSt7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt7.Name = "SBP_NDSt7"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt7, resources.GetString("SBP_NDSt7.ToolTip"))
        '
        'SBP_NDSt6
        '
        Me.SBP_NDSt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt6, "SBP_NDSt6")
        Me.SBP_NDSt6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt6.Name = "SBP_NDSt6"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt6, resources.GetString("SBP_NDSt6.ToolTip"))
        '
        'SBP_NDSt5
        '
        Me.SBP_NDSt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt5, "SBP_NDSt5")
        Me.SBP_NDSt5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt5.Name = "SBP_NDSt5"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt5, resources.GetString("SBP_NDSt5.ToolTip"))
        '
        'SBP_NDSt4
        '
        Me.SBP_NDSt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt4, "SBP_NDSt4")
        Me.SBP_NDSt4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt4.Name = "SBP_NDSt4"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt4, resources.GetString("SBP_NDSt4.ToolTip"))
        '
        'SBP_NDSt3
        '
        Me.SBP_NDSt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt3, "SBP_NDSt3")
        Me.SBP_NDSt3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt3.Name = "SBP_NDSt3"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt3, resources.GetString("SBP_NDSt3.ToolTip"))
        '
        'SBP_NDSt2
        '
        Me.SBP_NDSt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt2, "SBP_NDSt2")
        Me.SBP_NDSt2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt2.Name = "SBP_NDSt2"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt2, resources.GetString("SBP_NDSt2.ToolTip"))
        '
        'SBP_NDSt1
        '
        Me.SBP_NDSt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt1, "SBP_NDSt1")
        Me.SBP_NDSt1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt1.Name = "SBP_NDSt1"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt1, resources.GetString("SBP_NDSt1.ToolTip"))
        '
        'SBP_NDSt0
        '
        Me.SBP_NDSt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_NDSt0, "SBP_NDSt0")
        Me.SBP_NDSt0.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SBP_NDSt0.Name = "SBP_NDSt0"
        Me.TT_Status.SetToolTip(Me.SBP_NDSt0, resources.GetString("SBP_NDSt0.ToolTip"))
        '
        'CB_Scope
        '
        resources.ApplyResources(Me.CB_Scope, "CB_Scope")
        Me.CB_Scope.Name = "CB_Scope"
        Me.TT_Status.SetToolTip(Me.CB_Scope, resources.GetString("CB_Scope.ToolTip"))
        '
        'SBP_TempNd31
        '
        Me.SBP_TempNd31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.SBP_TempNd31, "SBP_TempNd31")
        Me.SBP_TempNd31.Name = "SBP_TempNd31"
        Me.TT_Status.SetToolTip(Me.SBP_TempNd31, resources.GetString("SBP_TempNd31.ToolTip"))
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.TT_Status.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.TT_Status.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.TT_Status.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'SBP_Verbindung
        '
        resources.ApplyResources(Me.SBP_Verbindung, "SBP_Verbindung")
        Me.SBP_Verbindung.Name = "SBP_Verbindung"
        Me.TT_Status.SetToolTip(Me.SBP_Verbindung, resources.GetString("SBP_Verbindung.ToolTip"))
        '
        'LB_ActSpeed
        '
        Me.LB_ActSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.LB_ActSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ActSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.LB_ActSpeed, "LB_ActSpeed")
        Me.LB_ActSpeed.Name = "LB_ActSpeed"
        Me.TT_Status.SetToolTip(Me.LB_ActSpeed, resources.GetString("LB_ActSpeed.ToolTip"))
        '
        'LB_DesTorque
        '
        Me.LB_DesTorque.BackColor = System.Drawing.SystemColors.Control
        Me.LB_DesTorque.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_DesTorque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.LB_DesTorque, "LB_DesTorque")
        Me.LB_DesTorque.Name = "LB_DesTorque"
        Me.TT_Status.SetToolTip(Me.LB_DesTorque, resources.GetString("LB_DesTorque.ToolTip"))
        '
        'LB_ActPos
        '
        Me.LB_ActPos.BackColor = System.Drawing.SystemColors.Control
        Me.LB_ActPos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ActPos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.LB_ActPos, "LB_ActPos")
        Me.LB_ActPos.Name = "LB_ActPos"
        Me.TT_Status.SetToolTip(Me.LB_ActPos, resources.GetString("LB_ActPos.ToolTip"))
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5, Me.MenuItem21, Me.MenuItem18, Me.MenuItem7})
        resources.ApplyResources(Me.MenuItem1, "MenuItem1")
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        resources.ApplyResources(Me.MenuItem4, "MenuItem4")
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        resources.ApplyResources(Me.MenuItem5, "MenuItem5")
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 2
        resources.ApplyResources(Me.MenuItem21, "MenuItem21")
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 3
        resources.ApplyResources(Me.MenuItem18, "MenuItem18")
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 4
        resources.ApplyResources(Me.MenuItem7, "MenuItem7")
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem99, Me.MenuItem8})
        resources.ApplyResources(Me.MenuItem2, "MenuItem2")
        '
        'MenuItem99
        '
        Me.MenuItem99.Index = 0
        resources.ApplyResources(Me.MenuItem99, "MenuItem99")
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        resources.ApplyResources(Me.MenuItem8, "MenuItem8")
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem38})
        resources.ApplyResources(Me.MenuItem3, "MenuItem3")
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 0
        resources.ApplyResources(Me.MenuItem38, "MenuItem38")
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem23, Me.MenuItem3})
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 2
        Me.MenuItem23.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuLevel0, Me.MenuLevel1, Me.MenuItem9, Me.MenuItem11})
        resources.ApplyResources(Me.MenuItem23, "MenuItem23")
        '
        'MenuLevel0
        '
        Me.MenuLevel0.Index = 0
        Me.MenuLevel0.RadioCheck = True
        resources.ApplyResources(Me.MenuLevel0, "MenuLevel0")
        '
        'MenuLevel1
        '
        Me.MenuLevel1.Index = 1
        Me.MenuLevel1.RadioCheck = True
        resources.ApplyResources(Me.MenuLevel1, "MenuLevel1")
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 2
        resources.ApplyResources(Me.MenuItem9, "MenuItem9")
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 3
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12, Me.MenuItem13})
        resources.ApplyResources(Me.MenuItem11, "MenuItem11")
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 0
        Me.MenuItem12.RadioCheck = True
        resources.ApplyResources(Me.MenuItem12, "MenuItem12")
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.RadioCheck = True
        resources.ApplyResources(Me.MenuItem13, "MenuItem13")
        '
        'MainTimer
        '
        '
        'MainWindow
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.LB_DesTorque)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LB_ActPos)
        Me.Controls.Add(Me.LB_ActSpeed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SBP_Verbindung)
        Me.Controls.Add(Me.SBP_NetAndAddress)
        Me.Controls.Add(Me.BN_DeleteError)
        Me.Controls.Add(Me.CB_Freigabe)
        Me.Controls.Add(Me.CB_Start)
        Me.Controls.Add(Me.BN_Reset)
        Me.Controls.Add(Me.BN_NotAus)
        Me.Controls.Add(Me.TC_ParamTree)
        Me.Controls.Add(Me.SBP_Reset)
        Me.Controls.Add(Me.SBP_Type)
        Me.Controls.Add(Me.SBP_Error)
        Me.Controls.Add(Me.SBP_Warning)
        Me.Controls.Add(Me.SBP_NDSt7)
        Me.Controls.Add(Me.SBP_NDSt6)
        Me.Controls.Add(Me.SBP_NDSt5)
        Me.Controls.Add(Me.SBP_NDSt4)
        Me.Controls.Add(Me.SBP_NDSt3)
        Me.Controls.Add(Me.SBP_NDSt2)
        Me.Controls.Add(Me.SBP_NDSt1)
        Me.Controls.Add(Me.SBP_NDSt0)
        Me.Controls.Add(Me.CB_Scope)
        Me.Controls.Add(Me.SBP_TempNd31)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MainWindow"
        Me.TT_Status.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_ActPos As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MainTimer As System.Windows.Forms.Timer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents TC_ParamTree As System.Windows.Forms.TreeView
    Friend WithEvents BN_NotAus As System.Windows.Forms.Button
    Friend WithEvents BN_Reset As System.Windows.Forms.Button
    Friend WithEvents CB_Start As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Freigabe As System.Windows.Forms.CheckBox
    Friend WithEvents BN_DeleteError As System.Windows.Forms.Button
    Friend WithEvents MenuItem99 As System.Windows.Forms.MenuItem
    Friend WithEvents SBP_NetAndAddress As System.Windows.Forms.Label
    Friend WithEvents SBP_Reset As System.Windows.Forms.Label
    Friend WithEvents SBP_Type As System.Windows.Forms.Label
    Friend WithEvents SBP_Error As System.Windows.Forms.Label
    Friend WithEvents SBP_Warning As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt7 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt6 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt5 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt4 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt3 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt2 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt1 As System.Windows.Forms.Label
    Friend WithEvents SBP_NDSt0 As System.Windows.Forms.Label
    Friend WithEvents TT_Status As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents CB_Scope As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuLevel1 As System.Windows.Forms.MenuItem
    Friend WithEvents SBP_TempNd31 As System.Windows.Forms.Label
    Friend WithEvents SBP_Verbindung As ND30Cfg.ConnectionState
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LB_ActSpeed As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LB_DesTorque As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuLevel0 As System.Windows.Forms.MenuItem

End Class
