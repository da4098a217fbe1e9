Partial Class ParamMonitorXRam
    Inherits ND30Cfg.C_ParamPage

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TB_Addr1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Addr11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TB_Addr12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TB_Value1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value8 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value9 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value11 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Value12 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.TB_Addr1 = New System.Windows.Forms.TextBox()
        Me.TB_Value1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_Value2 = New System.Windows.Forms.TextBox()
        Me.TB_Addr2 = New System.Windows.Forms.TextBox()
        Me.TB_Value3 = New System.Windows.Forms.TextBox()
        Me.TB_Value4 = New System.Windows.Forms.TextBox()
        Me.TB_Addr4 = New System.Windows.Forms.TextBox()
        Me.TB_Addr3 = New System.Windows.Forms.TextBox()
        Me.TB_Addr5 = New System.Windows.Forms.TextBox()
        Me.TB_Addr8 = New System.Windows.Forms.TextBox()
        Me.TB_Value5 = New System.Windows.Forms.TextBox()
        Me.TB_Value8 = New System.Windows.Forms.TextBox()
        Me.TB_Value7 = New System.Windows.Forms.TextBox()
        Me.TB_Addr7 = New System.Windows.Forms.TextBox()
        Me.TB_Value6 = New System.Windows.Forms.TextBox()
        Me.TB_Addr6 = New System.Windows.Forms.TextBox()
        Me.TB_Addr10 = New System.Windows.Forms.TextBox()
        Me.TB_Value10 = New System.Windows.Forms.TextBox()
        Me.TB_Value9 = New System.Windows.Forms.TextBox()
        Me.TB_Addr9 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TB_Addr11 = New System.Windows.Forms.TextBox()
        Me.TB_Value11 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TB_Value12 = New System.Windows.Forms.TextBox()
        Me.TB_Addr12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 36
        Me.LB_PageName.Tag = "-255"
        Me.LB_PageName.Text = "Monitor / XRAM"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TB_Addr1
        '
        Me.TB_Addr1.Location = New System.Drawing.Point(64, 64)
        Me.TB_Addr1.Name = "TB_Addr1"
        Me.TB_Addr1.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr1.TabIndex = 0
        Me.TB_Addr1.Tag = "1"
        Me.TB_Addr1.Text = ""
        Me.TB_Addr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value1
        '
        Me.TB_Value1.Location = New System.Drawing.Point(168, 64)
        Me.TB_Value1.Name = "TB_Value1"
        Me.TB_Value1.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value1.TabIndex = 1
        Me.TB_Value1.Tag = "1"
        Me.TB_Value1.Text = ""
        Me.TB_Value1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Tag = "-255"
        Me.Label1.Text = "XAddresse [Hex]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(168, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Tag = "-255"
        Me.Label2.Text = "Value [Hex]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_Value2
        '
        Me.TB_Value2.Location = New System.Drawing.Point(168, 90)
        Me.TB_Value2.Name = "TB_Value2"
        Me.TB_Value2.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value2.TabIndex = 3
        Me.TB_Value2.Tag = "2"
        Me.TB_Value2.Text = ""
        Me.TB_Value2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr2
        '
        Me.TB_Addr2.Location = New System.Drawing.Point(64, 90)
        Me.TB_Addr2.Name = "TB_Addr2"
        Me.TB_Addr2.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr2.TabIndex = 2
        Me.TB_Addr2.Tag = "2"
        Me.TB_Addr2.Text = ""
        Me.TB_Addr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value3
        '
        Me.TB_Value3.Location = New System.Drawing.Point(168, 116)
        Me.TB_Value3.Name = "TB_Value3"
        Me.TB_Value3.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value3.TabIndex = 5
        Me.TB_Value3.Tag = "3"
        Me.TB_Value3.Text = ""
        Me.TB_Value3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Value4
        '
        Me.TB_Value4.Location = New System.Drawing.Point(168, 142)
        Me.TB_Value4.Name = "TB_Value4"
        Me.TB_Value4.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value4.TabIndex = 7
        Me.TB_Value4.Tag = "4"
        Me.TB_Value4.Text = ""
        Me.TB_Value4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr4
        '
        Me.TB_Addr4.Location = New System.Drawing.Point(64, 142)
        Me.TB_Addr4.Name = "TB_Addr4"
        Me.TB_Addr4.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr4.TabIndex = 6
        Me.TB_Addr4.Tag = "4"
        Me.TB_Addr4.Text = ""
        Me.TB_Addr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Addr3
        '
        Me.TB_Addr3.Location = New System.Drawing.Point(64, 116)
        Me.TB_Addr3.Name = "TB_Addr3"
        Me.TB_Addr3.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr3.TabIndex = 4
        Me.TB_Addr3.Tag = "3"
        Me.TB_Addr3.Text = ""
        Me.TB_Addr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Addr5
        '
        Me.TB_Addr5.Location = New System.Drawing.Point(64, 168)
        Me.TB_Addr5.Name = "TB_Addr5"
        Me.TB_Addr5.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr5.TabIndex = 8
        Me.TB_Addr5.Tag = "5"
        Me.TB_Addr5.Text = ""
        Me.TB_Addr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Addr8
        '
        Me.TB_Addr8.Location = New System.Drawing.Point(64, 246)
        Me.TB_Addr8.Name = "TB_Addr8"
        Me.TB_Addr8.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr8.TabIndex = 14
        Me.TB_Addr8.Tag = "8"
        Me.TB_Addr8.Text = ""
        Me.TB_Addr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value5
        '
        Me.TB_Value5.Location = New System.Drawing.Point(168, 168)
        Me.TB_Value5.Name = "TB_Value5"
        Me.TB_Value5.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value5.TabIndex = 9
        Me.TB_Value5.Tag = "5"
        Me.TB_Value5.Text = ""
        Me.TB_Value5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Value8
        '
        Me.TB_Value8.Location = New System.Drawing.Point(168, 246)
        Me.TB_Value8.Name = "TB_Value8"
        Me.TB_Value8.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value8.TabIndex = 15
        Me.TB_Value8.Tag = "8"
        Me.TB_Value8.Text = ""
        Me.TB_Value8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Value7
        '
        Me.TB_Value7.Location = New System.Drawing.Point(168, 220)
        Me.TB_Value7.Name = "TB_Value7"
        Me.TB_Value7.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value7.TabIndex = 13
        Me.TB_Value7.Tag = "7"
        Me.TB_Value7.Text = ""
        Me.TB_Value7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr7
        '
        Me.TB_Addr7.Location = New System.Drawing.Point(64, 220)
        Me.TB_Addr7.Name = "TB_Addr7"
        Me.TB_Addr7.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr7.TabIndex = 12
        Me.TB_Addr7.Tag = "7"
        Me.TB_Addr7.Text = ""
        Me.TB_Addr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value6
        '
        Me.TB_Value6.Location = New System.Drawing.Point(168, 194)
        Me.TB_Value6.Name = "TB_Value6"
        Me.TB_Value6.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value6.TabIndex = 11
        Me.TB_Value6.Tag = "6"
        Me.TB_Value6.Text = ""
        Me.TB_Value6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr6
        '
        Me.TB_Addr6.Location = New System.Drawing.Point(64, 194)
        Me.TB_Addr6.Name = "TB_Addr6"
        Me.TB_Addr6.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr6.TabIndex = 10
        Me.TB_Addr6.Tag = "6"
        Me.TB_Addr6.Text = ""
        Me.TB_Addr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Addr10
        '
        Me.TB_Addr10.Location = New System.Drawing.Point(64, 298)
        Me.TB_Addr10.Name = "TB_Addr10"
        Me.TB_Addr10.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr10.TabIndex = 18
        Me.TB_Addr10.Tag = "10"
        Me.TB_Addr10.Text = ""
        Me.TB_Addr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value10
        '
        Me.TB_Value10.Location = New System.Drawing.Point(168, 298)
        Me.TB_Value10.Name = "TB_Value10"
        Me.TB_Value10.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value10.TabIndex = 19
        Me.TB_Value10.Tag = "10"
        Me.TB_Value10.Text = ""
        Me.TB_Value10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Value9
        '
        Me.TB_Value9.Location = New System.Drawing.Point(168, 272)
        Me.TB_Value9.Name = "TB_Value9"
        Me.TB_Value9.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value9.TabIndex = 17
        Me.TB_Value9.Tag = "9"
        Me.TB_Value9.Text = ""
        Me.TB_Value9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr9
        '
        Me.TB_Addr9.Location = New System.Drawing.Point(64, 272)
        Me.TB_Addr9.Name = "TB_Addr9"
        Me.TB_Addr9.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr9.TabIndex = 16
        Me.TB_Addr9.Tag = "9"
        Me.TB_Addr9.Text = ""
        Me.TB_Addr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 39
        Me.Label3.Tag = "-255"
        Me.Label3.Text = "1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 39
        Me.Label4.Tag = "-255"
        Me.Label4.Text = "2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 20)
        Me.Label5.TabIndex = 39
        Me.Label5.Tag = "-255"
        Me.Label5.Text = "3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(32, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.TabIndex = 39
        Me.Label6.Tag = "-255"
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 20)
        Me.Label7.TabIndex = 39
        Me.Label7.Tag = "-255"
        Me.Label7.Text = "5"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(32, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 20)
        Me.Label8.TabIndex = 39
        Me.Label8.Tag = "-255"
        Me.Label8.Text = "6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(32, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 20)
        Me.Label9.TabIndex = 39
        Me.Label9.Tag = "-255"
        Me.Label9.Text = "7"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(32, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 39
        Me.Label10.Tag = "-255"
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(32, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 20)
        Me.Label11.TabIndex = 39
        Me.Label11.Tag = "-255"
        Me.Label11.Text = "10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(32, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 20)
        Me.Label12.TabIndex = 39
        Me.Label12.Tag = "-255"
        Me.Label12.Text = "9"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_Addr11
        '
        Me.TB_Addr11.Location = New System.Drawing.Point(64, 324)
        Me.TB_Addr11.Name = "TB_Addr11"
        Me.TB_Addr11.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr11.TabIndex = 20
        Me.TB_Addr11.Tag = "11"
        Me.TB_Addr11.Text = ""
        Me.TB_Addr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Value11
        '
        Me.TB_Value11.Location = New System.Drawing.Point(168, 324)
        Me.TB_Value11.Name = "TB_Value11"
        Me.TB_Value11.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value11.TabIndex = 21
        Me.TB_Value11.Tag = "11"
        Me.TB_Value11.Text = ""
        Me.TB_Value11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(32, 328)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 20)
        Me.Label13.TabIndex = 39
        Me.Label13.Tag = "-255"
        Me.Label13.Text = "11"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_Value12
        '
        Me.TB_Value12.Location = New System.Drawing.Point(168, 350)
        Me.TB_Value12.Name = "TB_Value12"
        Me.TB_Value12.Size = New System.Drawing.Size(96, 20)
        Me.TB_Value12.TabIndex = 23
        Me.TB_Value12.Tag = "12"
        Me.TB_Value12.Text = ""
        Me.TB_Value12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Addr12
        '
        Me.TB_Addr12.Location = New System.Drawing.Point(64, 350)
        Me.TB_Addr12.Name = "TB_Addr12"
        Me.TB_Addr12.Size = New System.Drawing.Size(96, 20)
        Me.TB_Addr12.TabIndex = 22
        Me.TB_Addr12.Tag = "12"
        Me.TB_Addr12.Text = ""
        Me.TB_Addr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(32, 352)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 20)
        Me.Label14.TabIndex = 39
        Me.Label14.Tag = "-255"
        Me.Label14.Text = "12"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ParamXRamMonitor
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.Label1, Me.TB_Addr1, Me.LB_PageName, Me.TB_Value1, Me.Label2, Me.TB_Value2, Me.TB_Addr2, Me.TB_Value3, Me.TB_Value4, Me.TB_Addr4, Me.TB_Addr3, Me.TB_Addr5, Me.TB_Addr8, Me.TB_Value5, Me.TB_Value8, Me.TB_Value7, Me.TB_Addr7, Me.TB_Value6, Me.TB_Addr6, Me.TB_Addr10, Me.TB_Value10, Me.TB_Value9, Me.TB_Addr9, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.TB_Addr11, Me.TB_Value11, Me.Label13, Me.TB_Value12, Me.TB_Addr12, Me.Label14})
        Me.Name = "ParamXRamMonitor"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.ResumeLayout(False)

    End Sub
End Class
