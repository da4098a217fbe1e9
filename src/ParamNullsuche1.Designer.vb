Partial Class ParamNullsuche1
    Inherits C_ParamPage

    'Das Formular berschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer bentigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TB_RefV2 As System.Windows.Forms.TrackBar
    Friend WithEvents TB_RefV1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LB_Nullp As System.Windows.Forms.Label
    Friend WithEvents TB_Ref_Istwert1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TB_NPIOffset As System.Windows.Forms.TextBox
    Friend WithEvents TB_RefV3 As System.Windows.Forms.TrackBar
    Friend WithEvents LB_RefV2 As System.Windows.Forms.Label
    Friend WithEvents LB_RefV1 As System.Windows.Forms.Label
    Friend WithEvents Label_RevV2 As System.Windows.Forms.Label
    Friend WithEvents Label_RefV1 As System.Windows.Forms.Label
    Friend WithEvents Label_Nullsuche As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer mglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht mglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LB_RefV2 = New System.Windows.Forms.Label
        Me.LB_RefV1 = New System.Windows.Forms.Label
        Me.Label_RevV2 = New System.Windows.Forms.Label
        Me.Label_RefV1 = New System.Windows.Forms.Label
        Me.TB_RefV2 = New System.Windows.Forms.TrackBar
        Me.TB_RefV1 = New System.Windows.Forms.TrackBar
        Me.TB_NPIOffset = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.LB_Nullp = New System.Windows.Forms.Label
        Me.Label_Nullsuche = New System.Windows.Forms.Label
        Me.TB_RefV3 = New System.Windows.Forms.TrackBar
        Me.TB_Ref_Istwert1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_RefV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_RefV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_RefV3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_RefV2
        '
        Me.LB_RefV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_RefV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_RefV2.Location = New System.Drawing.Point(72, 48)
        Me.LB_RefV2.Name = "LB_RefV2"
        Me.LB_RefV2.Size = New System.Drawing.Size(72, 32)
        Me.LB_RefV2.TabIndex = 1040
        Me.LB_RefV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_RefV1
        '
        Me.LB_RefV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_RefV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_RefV1.Location = New System.Drawing.Point(8, 48)
        Me.LB_RefV1.Name = "LB_RefV1"
        Me.LB_RefV1.Size = New System.Drawing.Size(72, 32)
        Me.LB_RefV1.TabIndex = 1039
        Me.LB_RefV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_RevV2
        '
        Me.Label_RevV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_RevV2.Location = New System.Drawing.Point(88, 32)
        Me.Label_RevV2.Name = "Label_RevV2"
        Me.Label_RevV2.Size = New System.Drawing.Size(40, 16)
        Me.Label_RevV2.TabIndex = 1038
        Me.Label_RevV2.Text = "Ref V2"
        Me.Label_RevV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_RefV1
        '
        Me.Label_RefV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_RefV1.Location = New System.Drawing.Point(16, 32)
        Me.Label_RefV1.Name = "Label_RefV1"
        Me.Label_RefV1.Size = New System.Drawing.Size(40, 16)
        Me.Label_RefV1.TabIndex = 1037
        Me.Label_RefV1.Text = "Ref V1"
        Me.Label_RefV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_RefV2
        '
        Me.TB_RefV2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TB_RefV2.Location = New System.Drawing.Point(86, 80)
        Me.TB_RefV2.Maximum = 26844
        Me.TB_RefV2.Minimum = -26844
        Me.TB_RefV2.Name = "TB_RefV2"
        Me.TB_RefV2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TB_RefV2.Size = New System.Drawing.Size(45, 270)
        Me.TB_RefV2.TabIndex = 1035
        Me.TB_RefV2.TickFrequency = 1024
        Me.TB_RefV2.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TB_RefV1
        '
        Me.TB_RefV1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TB_RefV1.Location = New System.Drawing.Point(22, 80)
        Me.TB_RefV1.Maximum = 26844
        Me.TB_RefV1.Minimum = -26844
        Me.TB_RefV1.Name = "TB_RefV1"
        Me.TB_RefV1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TB_RefV1.Size = New System.Drawing.Size(45, 270)
        Me.TB_RefV1.TabIndex = 1036
        Me.TB_RefV1.TickFrequency = 1024
        Me.TB_RefV1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TB_NPIOffset
        '
        Me.TB_NPIOffset.Location = New System.Drawing.Point(88, 376)
        Me.TB_NPIOffset.Name = "TB_NPIOffset"
        Me.TB_NPIOffset.Size = New System.Drawing.Size(64, 20)
        Me.TB_NPIOffset.TabIndex = 1045
        Me.TB_NPIOffset.Text = ""
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(0, 368)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 32)
        Me.Label16.TabIndex = 1044
        Me.Label16.Text = "Kommspuroffset (NPIOffset)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_Nullp
        '
        Me.LB_Nullp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_Nullp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_Nullp.Location = New System.Drawing.Point(168, 48)
        Me.LB_Nullp.Name = "LB_Nullp"
        Me.LB_Nullp.Size = New System.Drawing.Size(72, 32)
        Me.LB_Nullp.TabIndex = 1042
        Me.LB_Nullp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Nullsuche
        '
        Me.Label_Nullsuche.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label_Nullsuche.Location = New System.Drawing.Point(176, 32)
        Me.Label_Nullsuche.Name = "Label_Nullsuche"
        Me.Label_Nullsuche.Size = New System.Drawing.Size(56, 16)
        Me.Label_Nullsuche.TabIndex = 1041
        Me.Label_Nullsuche.Text = "Ref V3"
        Me.Label_Nullsuche.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_RefV3
        '
        Me.TB_RefV3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TB_RefV3.Location = New System.Drawing.Point(182, 80)
        Me.TB_RefV3.Maximum = 26844
        Me.TB_RefV3.Minimum = -26844
        Me.TB_RefV3.Name = "TB_RefV3"
        Me.TB_RefV3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TB_RefV3.Size = New System.Drawing.Size(45, 270)
        Me.TB_RefV3.TabIndex = 1043
        Me.TB_RefV3.TickFrequency = 1024
        Me.TB_RefV3.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TB_Ref_Istwert1
        '
        Me.TB_Ref_Istwert1.Location = New System.Drawing.Point(248, 376)
        Me.TB_Ref_Istwert1.Name = "TB_Ref_Istwert1"
        Me.TB_Ref_Istwert1.Size = New System.Drawing.Size(64, 20)
        Me.TB_Ref_Istwert1.TabIndex = 1047
        Me.TB_Ref_Istwert1.Text = ""
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(160, 368)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 32)
        Me.Label22.TabIndex = 1046
        Me.Label22.Text = "Istwert setzen:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 1048
        Me.LB_PageName.Text = "Zusatzfunktionen / Nullsuche 1"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ParamNullsuche1
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.TB_Ref_Istwert1, Me.Label22, Me.TB_NPIOffset, Me.Label16, Me.LB_Nullp, Me.Label_Nullsuche, Me.TB_RefV3, Me.LB_RefV2, Me.LB_RefV1, Me.Label_RevV2, Me.Label_RefV1, Me.TB_RefV2, Me.TB_RefV1})
        Me.Name = "ParamNullsuche1"
        Me.Size = New System.Drawing.Size(320, 420)
        CType(Me.TB_RefV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_RefV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_RefV3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
