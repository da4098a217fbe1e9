<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamMonitorAsicPeripheri
    Inherits ND30Cfg.C_ParamPage

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_SR = New System.Windows.Forms.GroupBox
        Me.LB_SRbit7 = New System.Windows.Forms.Label
        Me.LB_SRbit6 = New System.Windows.Forms.Label
        Me.LB_SRbit5 = New System.Windows.Forms.Label
        Me.LB_SRbit2 = New System.Windows.Forms.Label
        Me.LB_SRbit4 = New System.Windows.Forms.Label
        Me.LB_SRbit3 = New System.Windows.Forms.Label
        Me.LB_SRbit0 = New System.Windows.Forms.Label
        Me.LB_SRbit1 = New System.Windows.Forms.Label
        Me.GB_ISR = New System.Windows.Forms.GroupBox
        Me.LB_ISRbit7 = New System.Windows.Forms.Label
        Me.LB_ISRbit0 = New System.Windows.Forms.Label
        Me.LB_ISRbit1 = New System.Windows.Forms.Label
        Me.LB_ISRbit3 = New System.Windows.Forms.Label
        Me.LB_ISRbit2 = New System.Windows.Forms.Label
        Me.LB_ISRbit6 = New System.Windows.Forms.Label
        Me.LB_ISRbit5 = New System.Windows.Forms.Label
        Me.LB_ISRbit4 = New System.Windows.Forms.Label
        Me.GB_Counter = New System.Windows.Forms.GroupBox
        Me.LB_LBCRC = New System.Windows.Forms.Label
        Me.LB_LBPCRC = New System.Windows.Forms.Label
        Me.LB_CEC = New System.Windows.Forms.Label
        Me.LB_PCEC = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LB_SerbusSpike = New System.Windows.Forms.Label
        Me.GB_SR.SuspendLayout()
        Me.GB_ISR.SuspendLayout()
        Me.GB_Counter.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 547
        Me.LB_PageName.Text = "Monitor /ASIC / Periphery"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GB_SR
        '
        Me.GB_SR.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_SRbit7, Me.LB_SRbit6, Me.LB_SRbit5, Me.LB_SRbit2, Me.LB_SRbit4, Me.LB_SRbit3, Me.LB_SRbit0, Me.LB_SRbit1})
        Me.GB_SR.Location = New System.Drawing.Point(8, 32)
        Me.GB_SR.Name = "GB_SR"
        Me.GB_SR.Size = New System.Drawing.Size(304, 120)
        Me.GB_SR.TabIndex = 548
        Me.GB_SR.TabStop = False
        Me.GB_SR.Text = "Status Register ( _SR)"
        '
        'LB_SRbit7
        '
        Me.LB_SRbit7.Location = New System.Drawing.Point(16, 16)
        Me.LB_SRbit7.Name = "LB_SRbit7"
        Me.LB_SRbit7.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit7.TabIndex = 0
        Me.LB_SRbit7.Text = "Disable inverter"
        Me.LB_SRbit7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit6
        '
        Me.LB_SRbit6.Location = New System.Drawing.Point(16, 40)
        Me.LB_SRbit6.Name = "LB_SRbit6"
        Me.LB_SRbit6.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit6.TabIndex = 0
        Me.LB_SRbit6.Text = "Brake chopper enable"
        Me.LB_SRbit6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit5
        '
        Me.LB_SRbit5.Location = New System.Drawing.Point(16, 64)
        Me.LB_SRbit5.Name = "LB_SRbit5"
        Me.LB_SRbit5.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit5.TabIndex = 0
        Me.LB_SRbit5.Text = "Reg adress error"
        Me.LB_SRbit5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit2
        '
        Me.LB_SRbit2.Location = New System.Drawing.Point(160, 40)
        Me.LB_SRbit2.Name = "LB_SRbit2"
        Me.LB_SRbit2.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit2.TabIndex = 0
        Me.LB_SRbit2.Text = "Under voltage"
        Me.LB_SRbit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit4
        '
        Me.LB_SRbit4.Location = New System.Drawing.Point(16, 88)
        Me.LB_SRbit4.Name = "LB_SRbit4"
        Me.LB_SRbit4.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit4.TabIndex = 0
        Me.LB_SRbit4.Text = "Wait generator error"
        Me.LB_SRbit4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit3
        '
        Me.LB_SRbit3.Location = New System.Drawing.Point(160, 16)
        Me.LB_SRbit3.Name = "LB_SRbit3"
        Me.LB_SRbit3.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit3.TabIndex = 0
        Me.LB_SRbit3.Text = "Serbus watchdog"
        Me.LB_SRbit3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit0
        '
        Me.LB_SRbit0.Location = New System.Drawing.Point(160, 88)
        Me.LB_SRbit0.Name = "LB_SRbit0"
        Me.LB_SRbit0.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit0.TabIndex = 0
        Me.LB_SRbit0.Text = "Over current"
        Me.LB_SRbit0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_SRbit1
        '
        Me.LB_SRbit1.Location = New System.Drawing.Point(160, 64)
        Me.LB_SRbit1.Name = "LB_SRbit1"
        Me.LB_SRbit1.Size = New System.Drawing.Size(128, 23)
        Me.LB_SRbit1.TabIndex = 0
        Me.LB_SRbit1.Text = "Over voltage"
        Me.LB_SRbit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_ISR
        '
        Me.GB_ISR.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_ISRbit7, Me.LB_ISRbit0, Me.LB_ISRbit1, Me.LB_ISRbit3, Me.LB_ISRbit2, Me.LB_ISRbit6, Me.LB_ISRbit5, Me.LB_ISRbit4})
        Me.GB_ISR.Location = New System.Drawing.Point(8, 160)
        Me.GB_ISR.Name = "GB_ISR"
        Me.GB_ISR.Size = New System.Drawing.Size(304, 120)
        Me.GB_ISR.TabIndex = 549
        Me.GB_ISR.TabStop = False
        Me.GB_ISR.Text = "Interface Status Register ( _ISR)"
        '
        'LB_ISRbit7
        '
        Me.LB_ISRbit7.Location = New System.Drawing.Point(16, 16)
        Me.LB_ISRbit7.Name = "LB_ISRbit7"
        Me.LB_ISRbit7.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit7.TabIndex = 0
        Me.LB_ISRbit7.Text = "Serbus ready"
        Me.LB_ISRbit7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit0
        '
        Me.LB_ISRbit0.Location = New System.Drawing.Point(160, 88)
        Me.LB_ISRbit0.Name = "LB_ISRbit0"
        Me.LB_ISRbit0.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit0.TabIndex = 0
        Me.LB_ISRbit0.Text = "H8 adress error"
        Me.LB_ISRbit0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit1
        '
        Me.LB_ISRbit1.Location = New System.Drawing.Point(160, 64)
        Me.LB_ISRbit1.Name = "LB_ISRbit1"
        Me.LB_ISRbit1.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit1.TabIndex = 0
        Me.LB_ISRbit1.Text = "H8 data error"
        Me.LB_ISRbit1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit3
        '
        Me.LB_ISRbit3.Location = New System.Drawing.Point(160, 16)
        Me.LB_ISRbit3.Name = "LB_ISRbit3"
        Me.LB_ISRbit3.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit3.TabIndex = 0
        Me.LB_ISRbit3.Text = "H8AsErr"
        Me.LB_ISRbit3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit2
        '
        Me.LB_ISRbit2.Location = New System.Drawing.Point(160, 40)
        Me.LB_ISRbit2.Name = "LB_ISRbit2"
        Me.LB_ISRbit2.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit2.TabIndex = 0
        Me.LB_ISRbit2.Text = "H8 read write Error"
        Me.LB_ISRbit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit6
        '
        Me.LB_ISRbit6.Location = New System.Drawing.Point(16, 40)
        Me.LB_ISRbit6.Name = "LB_ISRbit6"
        Me.LB_ISRbit6.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit6.TabIndex = 0
        Me.LB_ISRbit6.Text = "Serbus write error"
        Me.LB_ISRbit6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit5
        '
        Me.LB_ISRbit5.Location = New System.Drawing.Point(16, 64)
        Me.LB_ISRbit5.Name = "LB_ISRbit5"
        Me.LB_ISRbit5.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit5.TabIndex = 0
        Me.LB_ISRbit5.Text = "Write disable"
        Me.LB_ISRbit5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_ISRbit4
        '
        Me.LB_ISRbit4.Location = New System.Drawing.Point(16, 88)
        Me.LB_ISRbit4.Name = "LB_ISRbit4"
        Me.LB_ISRbit4.Size = New System.Drawing.Size(128, 23)
        Me.LB_ISRbit4.TabIndex = 0
        Me.LB_ISRbit4.Text = "H8 Watchdog error"
        Me.LB_ISRbit4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_Counter
        '
        Me.GB_Counter.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_LBCRC, Me.LB_LBPCRC, Me.LB_CEC, Me.LB_PCEC})
        Me.GB_Counter.Location = New System.Drawing.Point(8, 288)
        Me.GB_Counter.Name = "GB_Counter"
        Me.GB_Counter.Size = New System.Drawing.Size(304, 72)
        Me.GB_Counter.TabIndex = 550
        Me.GB_Counter.TabStop = False
        Me.GB_Counter.Text = "Counter"
        '
        'LB_LBCRC
        '
        Me.LB_LBCRC.Location = New System.Drawing.Point(16, 16)
        Me.LB_LBCRC.Name = "LB_LBCRC"
        Me.LB_LBCRC.Size = New System.Drawing.Size(152, 23)
        Me.LB_LBCRC.TabIndex = 0
        Me.LB_LBCRC.Text = "CRC error counter"
        Me.LB_LBCRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_LBPCRC
        '
        Me.LB_LBPCRC.Location = New System.Drawing.Point(16, 40)
        Me.LB_LBPCRC.Name = "LB_LBPCRC"
        Me.LB_LBPCRC.Size = New System.Drawing.Size(152, 23)
        Me.LB_LBPCRC.TabIndex = 0
        Me.LB_LBPCRC.Text = "POT chip CRC error counter"
        Me.LB_LBPCRC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_CEC
        '
        Me.LB_CEC.Location = New System.Drawing.Point(176, 16)
        Me.LB_CEC.Name = "LB_CEC"
        Me.LB_CEC.Size = New System.Drawing.Size(112, 23)
        Me.LB_CEC.TabIndex = 0
        Me.LB_CEC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LB_PCEC
        '
        Me.LB_PCEC.Location = New System.Drawing.Point(176, 40)
        Me.LB_PCEC.Name = "LB_PCEC"
        Me.LB_PCEC.Size = New System.Drawing.Size(112, 23)
        Me.LB_PCEC.TabIndex = 0
        Me.LB_PCEC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_SerbusSpike})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 368)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 48)
        Me.GroupBox1.TabIndex = 551
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Noise"
        '
        'LB_SerbusSpike
        '
        Me.LB_SerbusSpike.Location = New System.Drawing.Point(16, 16)
        Me.LB_SerbusSpike.Name = "LB_SerbusSpike"
        Me.LB_SerbusSpike.Size = New System.Drawing.Size(128, 23)
        Me.LB_SerbusSpike.TabIndex = 0
        Me.LB_SerbusSpike.Text = "Serbus spike"
        Me.LB_SerbusSpike.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ParamAsicPeripheri
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GB_Counter, Me.GB_ISR, Me.GB_SR, Me.LB_PageName})
        Me.Name = "ParamAsicPeripheri"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.GB_SR.ResumeLayout(False)
        Me.GB_ISR.ResumeLayout(False)
        Me.GB_Counter.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents GB_SR As System.Windows.Forms.GroupBox
    Friend WithEvents LB_SRbit7 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit6 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit5 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit2 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit4 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit3 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit1 As System.Windows.Forms.Label
    Friend WithEvents LB_SRbit0 As System.Windows.Forms.Label
    Friend WithEvents GB_ISR As System.Windows.Forms.GroupBox
    Friend WithEvents LB_ISRbit7 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit6 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit5 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit4 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit3 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit2 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit1 As System.Windows.Forms.Label
    Friend WithEvents LB_ISRbit0 As System.Windows.Forms.Label
    Friend WithEvents LB_LBCRC As System.Windows.Forms.Label
    Friend WithEvents LB_LBPCRC As System.Windows.Forms.Label
    Friend WithEvents LB_CEC As System.Windows.Forms.Label
    Friend WithEvents LB_PCEC As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB_SerbusSpike As System.Windows.Forms.Label
    Friend WithEvents GB_Counter As System.Windows.Forms.GroupBox

End Class
