<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamMonitorAsicPotential
#Region " Windows Forms Designer generated code "
    Inherits C_ParamPage


    'Der Designer erfordert diese Deklaration
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_PSR As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PSRbit7 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit6 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit5 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit1 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit4 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit3 As System.Windows.Forms.Label
    Friend WithEvents LB_PSRbit0 As System.Windows.Forms.Label
    Friend WithEvents GB_PCR As System.Windows.Forms.GroupBox
    Friend WithEvents LB_PCRbit7 As System.Windows.Forms.Label
    Friend WithEvents LB_PCRbit0 As System.Windows.Forms.Label
    Friend WithEvents LB_PCRbit1 As System.Windows.Forms.Label
    Friend WithEvents LB_PCRbit6 As System.Windows.Forms.Label
    Friend WithEvents LB_PCRbit5 As System.Windows.Forms.Label
    Friend WithEvents LB_PCRbit4 As System.Windows.Forms.Label
    Friend WithEvents GB_Sonstiges As System.Windows.Forms.GroupBox
    Friend WithEvents LB_LBBalCnt As System.Windows.Forms.Label
    Friend WithEvents LB_BalCnt As System.Windows.Forms.Label
    Friend WithEvents LB_UZK As System.Windows.Forms.Label
    Friend WithEvents LB_LBUZK As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LB_T1 As System.Windows.Forms.Label
    Friend WithEvents LB_T3 As System.Windows.Forms.Label
    Friend WithEvents LB_T2 As System.Windows.Forms.Label
    Friend WithEvents LB_T4 As System.Windows.Forms.Label
    Friend WithEvents LB_T0 As System.Windows.Forms.Label
    Friend WithEvents CB_PCRbit3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PCRbit2 As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_PSR = New System.Windows.Forms.GroupBox
        Me.LB_PSRbit7 = New System.Windows.Forms.Label
        Me.LB_PSRbit6 = New System.Windows.Forms.Label
        Me.LB_PSRbit5 = New System.Windows.Forms.Label
        Me.LB_PSRbit1 = New System.Windows.Forms.Label
        Me.LB_PSRbit4 = New System.Windows.Forms.Label
        Me.LB_PSRbit3 = New System.Windows.Forms.Label
        Me.LB_PSRbit0 = New System.Windows.Forms.Label
        Me.GB_PCR = New System.Windows.Forms.GroupBox
        Me.LB_PCRbit7 = New System.Windows.Forms.Label
        Me.LB_PCRbit0 = New System.Windows.Forms.Label
        Me.LB_PCRbit1 = New System.Windows.Forms.Label
        Me.LB_PCRbit6 = New System.Windows.Forms.Label
        Me.LB_PCRbit5 = New System.Windows.Forms.Label
        Me.LB_PCRbit4 = New System.Windows.Forms.Label
        Me.GB_Sonstiges = New System.Windows.Forms.GroupBox
        Me.LB_LBBalCnt = New System.Windows.Forms.Label
        Me.LB_BalCnt = New System.Windows.Forms.Label
        Me.LB_UZK = New System.Windows.Forms.Label
        Me.LB_LBUZK = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LB_T0 = New System.Windows.Forms.Label
        Me.LB_T1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LB_T3 = New System.Windows.Forms.Label
        Me.LB_T2 = New System.Windows.Forms.Label
        Me.LB_T4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CB_PCRbit3 = New System.Windows.Forms.CheckBox
        Me.CB_PCRbit2 = New System.Windows.Forms.CheckBox
        Me.GB_PSR.SuspendLayout()
        Me.GB_PCR.SuspendLayout()
        Me.GB_Sonstiges.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 548
        Me.LB_PageName.Text = "Monitor /ASIC / Potential"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GB_PSR
        '
        Me.GB_PSR.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PSRbit7, Me.LB_PSRbit6, Me.LB_PSRbit5, Me.LB_PSRbit1, Me.LB_PSRbit4, Me.LB_PSRbit3, Me.LB_PSRbit0})
        Me.GB_PSR.Location = New System.Drawing.Point(8, 32)
        Me.GB_PSR.Name = "GB_PSR"
        Me.GB_PSR.Size = New System.Drawing.Size(304, 120)
        Me.GB_PSR.TabIndex = 549
        Me.GB_PSR.TabStop = False
        Me.GB_PSR.Text = "Potential Chip Status Register ( _PSR)"
        '
        'LB_PSRbit7
        '
        Me.LB_PSRbit7.Location = New System.Drawing.Point(16, 16)
        Me.LB_PSRbit7.Name = "LB_PSRbit7"
        Me.LB_PSRbit7.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit7.TabIndex = 0
        Me.LB_PSRbit7.Text = "Disable control"
        Me.LB_PSRbit7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit6
        '
        Me.LB_PSRbit6.Location = New System.Drawing.Point(16, 40)
        Me.LB_PSRbit6.Name = "LB_PSRbit6"
        Me.LB_PSRbit6.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit6.TabIndex = 0
        Me.LB_PSRbit6.Text = "Brake chopper enable"
        Me.LB_PSRbit6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit5
        '
        Me.LB_PSRbit5.Location = New System.Drawing.Point(16, 64)
        Me.LB_PSRbit5.Name = "LB_PSRbit5"
        Me.LB_PSRbit5.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit5.TabIndex = 0
        Me.LB_PSRbit5.Text = "Bus error "
        Me.LB_PSRbit5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit1
        '
        Me.LB_PSRbit1.Location = New System.Drawing.Point(160, 40)
        Me.LB_PSRbit1.Name = "LB_PSRbit1"
        Me.LB_PSRbit1.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit1.TabIndex = 0
        Me.LB_PSRbit1.Text = "Pin IO1 (IN1)"
        Me.LB_PSRbit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit4
        '
        Me.LB_PSRbit4.Location = New System.Drawing.Point(16, 88)
        Me.LB_PSRbit4.Name = "LB_PSRbit4"
        Me.LB_PSRbit4.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit4.TabIndex = 0
        Me.LB_PSRbit4.Text = "External error"
        Me.LB_PSRbit4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit3
        '
        Me.LB_PSRbit3.Location = New System.Drawing.Point(160, 16)
        Me.LB_PSRbit3.Name = "LB_PSRbit3"
        Me.LB_PSRbit3.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit3.TabIndex = 0
        Me.LB_PSRbit3.Text = "Windup"
        Me.LB_PSRbit3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PSRbit0
        '
        Me.LB_PSRbit0.Location = New System.Drawing.Point(160, 64)
        Me.LB_PSRbit0.Name = "LB_PSRbit0"
        Me.LB_PSRbit0.Size = New System.Drawing.Size(128, 23)
        Me.LB_PSRbit0.TabIndex = 0
        Me.LB_PSRbit0.Text = "Pin FB[5] (IN2)"
        Me.LB_PSRbit0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_PCR
        '
        Me.GB_PCR.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_PCRbit3, Me.LB_PCRbit7, Me.LB_PCRbit0, Me.LB_PCRbit1, Me.LB_PCRbit6, Me.LB_PCRbit5, Me.LB_PCRbit4, Me.CB_PCRbit2})
        Me.GB_PCR.Location = New System.Drawing.Point(8, 160)
        Me.GB_PCR.Name = "GB_PCR"
        Me.GB_PCR.Size = New System.Drawing.Size(304, 120)
        Me.GB_PCR.TabIndex = 550
        Me.GB_PCR.TabStop = False
        Me.GB_PCR.Text = "Potential Chip Control Register ( _PCR)"
        '
        'LB_PCRbit7
        '
        Me.LB_PCRbit7.Location = New System.Drawing.Point(16, 16)
        Me.LB_PCRbit7.Name = "LB_PCRbit7"
        Me.LB_PCRbit7.Size = New System.Drawing.Size(128, 23)
        Me.LB_PCRbit7.TabIndex = 0
        Me.LB_PCRbit7.Text = "Disable control"
        Me.LB_PCRbit7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCRbit0
        '
        Me.LB_PCRbit0.Location = New System.Drawing.Point(160, 88)
        Me.LB_PCRbit0.Name = "LB_PCRbit0"
        Me.LB_PCRbit0.Size = New System.Drawing.Size(136, 23)
        Me.LB_PCRbit0.TabIndex = 0
        Me.LB_PCRbit0.Text = "IO1 pin output register"
        Me.LB_PCRbit0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCRbit1
        '
        Me.LB_PCRbit1.Location = New System.Drawing.Point(160, 64)
        Me.LB_PCRbit1.Name = "LB_PCRbit1"
        Me.LB_PCRbit1.Size = New System.Drawing.Size(136, 23)
        Me.LB_PCRbit1.TabIndex = 0
        Me.LB_PCRbit1.Text = "IO1 pin direction register"
        Me.LB_PCRbit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCRbit6
        '
        Me.LB_PCRbit6.Location = New System.Drawing.Point(16, 40)
        Me.LB_PCRbit6.Name = "LB_PCRbit6"
        Me.LB_PCRbit6.Size = New System.Drawing.Size(128, 23)
        Me.LB_PCRbit6.TabIndex = 0
        Me.LB_PCRbit6.Text = "Brake chopper enabled"
        Me.LB_PCRbit6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCRbit5
        '
        Me.LB_PCRbit5.Location = New System.Drawing.Point(16, 64)
        Me.LB_PCRbit5.Name = "LB_PCRbit5"
        Me.LB_PCRbit5.Size = New System.Drawing.Size(128, 23)
        Me.LB_PCRbit5.TabIndex = 0
        Me.LB_PCRbit5.Text = "Clear error"
        Me.LB_PCRbit5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCRbit4
        '
        Me.LB_PCRbit4.Location = New System.Drawing.Point(16, 88)
        Me.LB_PCRbit4.Name = "LB_PCRbit4"
        Me.LB_PCRbit4.Size = New System.Drawing.Size(128, 23)
        Me.LB_PCRbit4.TabIndex = 0
        Me.LB_PCRbit4.Text = "Telegram 3"
        Me.LB_PCRbit4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_Sonstiges
        '
        Me.GB_Sonstiges.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LBBalCnt, Me.LB_BalCnt, Me.LB_UZK, Me.LB_LBUZK, Me.Label1, Me.Label2, Me.LB_T0, Me.LB_T1, Me.Label5, Me.Label6, Me.LB_T3, Me.LB_T2, Me.LB_T4, Me.Label10})
        Me.GB_Sonstiges.Location = New System.Drawing.Point(8, 288)
        Me.GB_Sonstiges.Name = "GB_Sonstiges"
        Me.GB_Sonstiges.Size = New System.Drawing.Size(304, 128)
        Me.GB_Sonstiges.TabIndex = 551
        Me.GB_Sonstiges.TabStop = False
        Me.GB_Sonstiges.Text = "Measure Values"
        '
        'LB_LBBalCnt
        '
        Me.LB_LBBalCnt.Location = New System.Drawing.Point(16, 16)
        Me.LB_LBBalCnt.Name = "LB_LBBalCnt"
        Me.LB_LBBalCnt.Size = New System.Drawing.Size(128, 23)
        Me.LB_LBBalCnt.TabIndex = 0
        Me.LB_LBBalCnt.Text = "Brake chopper counter"
        Me.LB_LBBalCnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_BalCnt
        '
        Me.LB_BalCnt.Location = New System.Drawing.Point(152, 16)
        Me.LB_BalCnt.Name = "LB_BalCnt"
        Me.LB_BalCnt.Size = New System.Drawing.Size(80, 23)
        Me.LB_BalCnt.TabIndex = 0
        Me.LB_BalCnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_UZK
        '
        Me.LB_UZK.Location = New System.Drawing.Point(152, 40)
        Me.LB_UZK.Name = "LB_UZK"
        Me.LB_UZK.Size = New System.Drawing.Size(80, 23)
        Me.LB_UZK.TabIndex = 0
        Me.LB_UZK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_LBUZK
        '
        Me.LB_LBUZK.Location = New System.Drawing.Point(16, 40)
        Me.LB_LBUZK.Name = "LB_LBUZK"
        Me.LB_LBUZK.Size = New System.Drawing.Size(128, 23)
        Me.LB_LBUZK.TabIndex = 0
        Me.LB_LBUZK.Text = "DC voltage"
        Me.LB_LBUZK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "T0 :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "T1 :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_T0
        '
        Me.LB_T0.Location = New System.Drawing.Point(56, 72)
        Me.LB_T0.Name = "LB_T0"
        Me.LB_T0.Size = New System.Drawing.Size(40, 23)
        Me.LB_T0.TabIndex = 0
        Me.LB_T0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_T1
        '
        Me.LB_T1.Location = New System.Drawing.Point(56, 96)
        Me.LB_T1.Name = "LB_T1"
        Me.LB_T1.Size = New System.Drawing.Size(40, 23)
        Me.LB_T1.TabIndex = 0
        Me.LB_T1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(112, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "T2 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(112, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 23)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "T3 :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_T3
        '
        Me.LB_T3.Location = New System.Drawing.Point(152, 96)
        Me.LB_T3.Name = "LB_T3"
        Me.LB_T3.Size = New System.Drawing.Size(40, 23)
        Me.LB_T3.TabIndex = 0
        Me.LB_T3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_T2
        '
        Me.LB_T2.Location = New System.Drawing.Point(152, 72)
        Me.LB_T2.Name = "LB_T2"
        Me.LB_T2.Size = New System.Drawing.Size(40, 23)
        Me.LB_T2.TabIndex = 0
        Me.LB_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_T4
        '
        Me.LB_T4.Location = New System.Drawing.Point(248, 72)
        Me.LB_T4.Name = "LB_T4"
        Me.LB_T4.Size = New System.Drawing.Size(40, 23)
        Me.LB_T4.TabIndex = 0
        Me.LB_T4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(208, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 23)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "T4 :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CB_PCRbit3
        '
        Me.CB_PCRbit3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CB_PCRbit3.Location = New System.Drawing.Point(160, 16)
        Me.CB_PCRbit3.Name = "CB_PCRbit3"
        Me.CB_PCRbit3.Size = New System.Drawing.Size(136, 24)
        Me.CB_PCRbit3.TabIndex = 1
        Me.CB_PCRbit3.Tag = "CheckBox"
        Me.CB_PCRbit3.Text = "Current offset clear"
        '
        'CB_PCRbit2
        '
        Me.CB_PCRbit2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CB_PCRbit2.Location = New System.Drawing.Point(160, 40)
        Me.CB_PCRbit2.Name = "CB_PCRbit2"
        Me.CB_PCRbit2.Size = New System.Drawing.Size(136, 24)
        Me.CB_PCRbit2.TabIndex = 1
        Me.CB_PCRbit2.Tag = "CheckBox"
        Me.CB_PCRbit2.Text = "Current offset load"
        '
        'ParamMonitorAsicPotential
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GB_Sonstiges, Me.GB_PCR, Me.GB_PSR, Me.LB_PageName})
        Me.Name = "ParamAsicPotential"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.GB_PSR.ResumeLayout(False)
        Me.GB_PCR.ResumeLayout(False)
        Me.GB_Sonstiges.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
