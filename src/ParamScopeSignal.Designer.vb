Partial Class ParamScopeSignal
    Inherits C_ParamPage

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ParamScopeSignal))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.TC_Oscilloscope = New System.Windows.Forms.TabControl
        Me.TP_Signal = New System.Windows.Forms.TabPage
        Me.GB_Channel1 = New System.Windows.Forms.GroupBox
        Me.CB_Enable1 = New System.Windows.Forms.CheckBox
        Me.CB_16Bit1 = New System.Windows.Forms.CheckBox
        Me.CB_Kanal1 = New System.Windows.Forms.ComboBox
        Me.CB_Lupe1 = New System.Windows.Forms.CheckBox
        Me.GB_Channel2 = New System.Windows.Forms.GroupBox
        Me.CB_Enable2 = New System.Windows.Forms.CheckBox
        Me.CB_Lupe2 = New System.Windows.Forms.CheckBox
        Me.CB_Kanal2 = New System.Windows.Forms.ComboBox
        Me.TP_Trigger = New System.Windows.Forms.TabPage
        Me.LB_ScopeStatus = New System.Windows.Forms.Label
        Me.GB_Trigger = New System.Windows.Forms.GroupBox
        Me.CB_Lupe3 = New System.Windows.Forms.CheckBox
        Me.CB_Trigger = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RB_NormalTrigger = New System.Windows.Forms.RadioButton
        Me.RB_AutoTrigger = New System.Windows.Forms.RadioButton
        Me.TB_TriggerLevel = New System.Windows.Forms.TextBox
        Me.L_TrigLevel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NUD_TrigDelay = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.L_TgrSlope = New System.Windows.Forms.Label
        Me.PN_Edge = New System.Windows.Forms.Panel
        Me.RB_SlopeTrgPos = New System.Windows.Forms.RadioButton
        Me.RB_SlopeTrgNeg = New System.Windows.Forms.RadioButton
        Me.GB_ZeitBasis = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CB_ZeitBasis = New System.Windows.Forms.ComboBox
        Me.CB_IncDiv = New System.Windows.Forms.ComboBox
        Me.TP_Settings = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BN_Save = New System.Windows.Forms.Button
        Me.TB_Note = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BN_Load = New System.Windows.Forms.Button
        Me.NUD_Setting = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.TP_FFT = New System.Windows.Forms.TabPage
        Me.GP_FrequenzAnalysis = New System.Windows.Forms.GroupBox
        Me.CB_EnableFrequenzAnalysisCh1 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CB_IncFreqDiv = New System.Windows.Forms.ComboBox
        Me.CB_Hold = New System.Windows.Forms.CheckBox
        Me.BN_Copy = New System.Windows.Forms.Button
        Me.TC_Oscilloscope.SuspendLayout()
        Me.TP_Signal.SuspendLayout()
        Me.GB_Channel1.SuspendLayout()
        Me.GB_Channel2.SuspendLayout()
        Me.TP_Trigger.SuspendLayout()
        Me.GB_Trigger.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NUD_TrigDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PN_Edge.SuspendLayout()
        Me.GB_ZeitBasis.SuspendLayout()
        Me.TP_Settings.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NUD_Setting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_FFT.SuspendLayout()
        Me.GP_FrequenzAnalysis.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        resources.ApplyResources(Me.LB_PageName, "LB_PageName")
        Me.LB_PageName.Name = "LB_PageName"
        '
        'TC_Oscilloscope
        '
        resources.ApplyResources(Me.TC_Oscilloscope, "TC_Oscilloscope")
        Me.TC_Oscilloscope.Controls.Add(Me.TP_Signal)
        Me.TC_Oscilloscope.Controls.Add(Me.TP_Trigger)
        Me.TC_Oscilloscope.Controls.Add(Me.TP_Settings)
        Me.TC_Oscilloscope.Controls.Add(Me.TP_FFT)
        Me.TC_Oscilloscope.Multiline = True
        Me.TC_Oscilloscope.Name = "TC_Oscilloscope"
        Me.TC_Oscilloscope.SelectedIndex = 0
        '
        'TP_Signal
        '
        Me.TP_Signal.Controls.Add(Me.GB_Channel1)
        Me.TP_Signal.Controls.Add(Me.GB_Channel2)
        resources.ApplyResources(Me.TP_Signal, "TP_Signal")
        Me.TP_Signal.Name = "TP_Signal"
        Me.TP_Signal.UseVisualStyleBackColor = True
        '
        'GB_Channel1
        '
        Me.GB_Channel1.Controls.Add(Me.CB_Enable1)
        Me.GB_Channel1.Controls.Add(Me.CB_16Bit1)
        Me.GB_Channel1.Controls.Add(Me.CB_Kanal1)
        Me.GB_Channel1.Controls.Add(Me.CB_Lupe1)
        resources.ApplyResources(Me.GB_Channel1, "GB_Channel1")
        Me.GB_Channel1.Name = "GB_Channel1"
        Me.GB_Channel1.TabStop = False
        '
        'CB_Enable1
        '
        Me.CB_Enable1.Checked = True
        Me.CB_Enable1.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CB_Enable1, "CB_Enable1")
        Me.CB_Enable1.Name = "CB_Enable1"
        Me.CB_Enable1.Tag = "1"
        '
        'CB_16Bit1
        '
        resources.ApplyResources(Me.CB_16Bit1, "CB_16Bit1")
        Me.CB_16Bit1.Name = "CB_16Bit1"
        '
        'CB_Kanal1
        '
        Me.CB_Kanal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CB_Kanal1, "CB_Kanal1")
        Me.CB_Kanal1.Items.AddRange(New Object() {resources.GetString("CB_Kanal1.Items"), resources.GetString("CB_Kanal1.Items1"), resources.GetString("CB_Kanal1.Items2"), resources.GetString("CB_Kanal1.Items3"), resources.GetString("CB_Kanal1.Items4"), resources.GetString("CB_Kanal1.Items5"), resources.GetString("CB_Kanal1.Items6"), resources.GetString("CB_Kanal1.Items7"), resources.GetString("CB_Kanal1.Items8"), resources.GetString("CB_Kanal1.Items9"), resources.GetString("CB_Kanal1.Items10"), resources.GetString("CB_Kanal1.Items11"), resources.GetString("CB_Kanal1.Items12"), resources.GetString("CB_Kanal1.Items13")})
        Me.CB_Kanal1.Name = "CB_Kanal1"
        '
        'CB_Lupe1
        '
        resources.ApplyResources(Me.CB_Lupe1, "CB_Lupe1")
        Me.CB_Lupe1.Name = "CB_Lupe1"
        '
        'GB_Channel2
        '
        Me.GB_Channel2.Controls.Add(Me.CB_Enable2)
        Me.GB_Channel2.Controls.Add(Me.CB_Lupe2)
        Me.GB_Channel2.Controls.Add(Me.CB_Kanal2)
        resources.ApplyResources(Me.GB_Channel2, "GB_Channel2")
        Me.GB_Channel2.Name = "GB_Channel2"
        Me.GB_Channel2.TabStop = False
        '
        'CB_Enable2
        '
        Me.CB_Enable2.Checked = True
        Me.CB_Enable2.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.CB_Enable2, "CB_Enable2")
        Me.CB_Enable2.Name = "CB_Enable2"
        Me.CB_Enable2.Tag = "2"
        '
        'CB_Lupe2
        '
        resources.ApplyResources(Me.CB_Lupe2, "CB_Lupe2")
        Me.CB_Lupe2.Name = "CB_Lupe2"
        '
        'CB_Kanal2
        '
        resources.ApplyResources(Me.CB_Kanal2, "CB_Kanal2")
        Me.CB_Kanal2.Items.AddRange(New Object() {resources.GetString("CB_Kanal2.Items"), resources.GetString("CB_Kanal2.Items1"), resources.GetString("CB_Kanal2.Items2"), resources.GetString("CB_Kanal2.Items3"), resources.GetString("CB_Kanal2.Items4"), resources.GetString("CB_Kanal2.Items5"), resources.GetString("CB_Kanal2.Items6"), resources.GetString("CB_Kanal2.Items7"), resources.GetString("CB_Kanal2.Items8"), resources.GetString("CB_Kanal2.Items9"), resources.GetString("CB_Kanal2.Items10"), resources.GetString("CB_Kanal2.Items11"), resources.GetString("CB_Kanal2.Items12"), resources.GetString("CB_Kanal2.Items13")})
        Me.CB_Kanal2.Name = "CB_Kanal2"
        '
        'TP_Trigger
        '
        Me.TP_Trigger.Controls.Add(Me.LB_ScopeStatus)
        Me.TP_Trigger.Controls.Add(Me.GB_Trigger)
        Me.TP_Trigger.Controls.Add(Me.GroupBox2)
        Me.TP_Trigger.Controls.Add(Me.GB_ZeitBasis)
        Me.TP_Trigger.Controls.Add(Me.BN_Copy)
        Me.TP_Trigger.Controls.Add(Me.CB_Hold)
        resources.ApplyResources(Me.TP_Trigger, "TP_Trigger")
        Me.TP_Trigger.Name = "TP_Trigger"
        Me.TP_Trigger.UseVisualStyleBackColor = True
        '
        'LB_ScopeStatus
        '
        Me.LB_ScopeStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_ScopeStatus, "LB_ScopeStatus")
        Me.LB_ScopeStatus.Name = "LB_ScopeStatus"
        '
        'GB_Trigger
        '
        Me.GB_Trigger.Controls.Add(Me.CB_Lupe3)
        Me.GB_Trigger.Controls.Add(Me.CB_Trigger)
        resources.ApplyResources(Me.GB_Trigger, "GB_Trigger")
        Me.GB_Trigger.Name = "GB_Trigger"
        Me.GB_Trigger.TabStop = False
        '
        'CB_Lupe3
        '
        resources.ApplyResources(Me.CB_Lupe3, "CB_Lupe3")
        Me.CB_Lupe3.Name = "CB_Lupe3"
        '
        'CB_Trigger
        '
        resources.ApplyResources(Me.CB_Trigger, "CB_Trigger")
        Me.CB_Trigger.Items.AddRange(New Object() {resources.GetString("CB_Trigger.Items"), resources.GetString("CB_Trigger.Items1"), resources.GetString("CB_Trigger.Items2"), resources.GetString("CB_Trigger.Items3"), resources.GetString("CB_Trigger.Items4"), resources.GetString("CB_Trigger.Items5"), resources.GetString("CB_Trigger.Items6"), resources.GetString("CB_Trigger.Items7"), resources.GetString("CB_Trigger.Items8"), resources.GetString("CB_Trigger.Items9"), resources.GetString("CB_Trigger.Items10"), resources.GetString("CB_Trigger.Items11"), resources.GetString("CB_Trigger.Items12")})
        Me.CB_Trigger.Name = "CB_Trigger"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_NormalTrigger)
        Me.GroupBox2.Controls.Add(Me.RB_AutoTrigger)
        Me.GroupBox2.Controls.Add(Me.TB_TriggerLevel)
        Me.GroupBox2.Controls.Add(Me.L_TrigLevel)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NUD_TrigDelay)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.L_TgrSlope)
        Me.GroupBox2.Controls.Add(Me.PN_Edge)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'RB_NormalTrigger
        '
        resources.ApplyResources(Me.RB_NormalTrigger, "RB_NormalTrigger")
        Me.RB_NormalTrigger.Name = "RB_NormalTrigger"
        '
        'RB_AutoTrigger
        '
        Me.RB_AutoTrigger.Checked = True
        resources.ApplyResources(Me.RB_AutoTrigger, "RB_AutoTrigger")
        Me.RB_AutoTrigger.Name = "RB_AutoTrigger"
        Me.RB_AutoTrigger.TabStop = True
        '
        'TB_TriggerLevel
        '
        resources.ApplyResources(Me.TB_TriggerLevel, "TB_TriggerLevel")
        Me.TB_TriggerLevel.Name = "TB_TriggerLevel"
        '
        'L_TrigLevel
        '
        resources.ApplyResources(Me.L_TrigLevel, "L_TrigLevel")
        Me.L_TrigLevel.Name = "L_TrigLevel"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'NUD_TrigDelay
        '
        resources.ApplyResources(Me.NUD_TrigDelay, "NUD_TrigDelay")
        Me.NUD_TrigDelay.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_TrigDelay.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.NUD_TrigDelay.Name = "NUD_TrigDelay"
        Me.NUD_TrigDelay.ReadOnly = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'L_TgrSlope
        '
        resources.ApplyResources(Me.L_TgrSlope, "L_TgrSlope")
        Me.L_TgrSlope.Name = "L_TgrSlope"
        '
        'PN_Edge
        '
        Me.PN_Edge.Controls.Add(Me.RB_SlopeTrgPos)
        Me.PN_Edge.Controls.Add(Me.RB_SlopeTrgNeg)
        resources.ApplyResources(Me.PN_Edge, "PN_Edge")
        Me.PN_Edge.Name = "PN_Edge"
        '
        'RB_SlopeTrgPos
        '
        resources.ApplyResources(Me.RB_SlopeTrgPos, "RB_SlopeTrgPos")
        Me.RB_SlopeTrgPos.Checked = True
        Me.RB_SlopeTrgPos.Name = "RB_SlopeTrgPos"
        Me.RB_SlopeTrgPos.TabStop = True
        '
        'RB_SlopeTrgNeg
        '
        resources.ApplyResources(Me.RB_SlopeTrgNeg, "RB_SlopeTrgNeg")
        Me.RB_SlopeTrgNeg.Name = "RB_SlopeTrgNeg"
        '
        'GB_ZeitBasis
        '
        Me.GB_ZeitBasis.Controls.Add(Me.Label7)
        Me.GB_ZeitBasis.Controls.Add(Me.Label6)
        Me.GB_ZeitBasis.Controls.Add(Me.CB_ZeitBasis)
        Me.GB_ZeitBasis.Controls.Add(Me.CB_IncDiv)
        resources.ApplyResources(Me.GB_ZeitBasis, "GB_ZeitBasis")
        Me.GB_ZeitBasis.Name = "GB_ZeitBasis"
        Me.GB_ZeitBasis.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'CB_ZeitBasis
        '
        Me.CB_ZeitBasis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CB_ZeitBasis, "CB_ZeitBasis")
        Me.CB_ZeitBasis.Name = "CB_ZeitBasis"
        Me.CB_ZeitBasis.Tag = "-1"
        '
        'CB_IncDiv
        '
        Me.CB_IncDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CB_IncDiv, "CB_IncDiv")
        Me.CB_IncDiv.Name = "CB_IncDiv"
        '
        'TP_Settings
        '
        Me.TP_Settings.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TP_Settings, "TP_Settings")
        Me.TP_Settings.Name = "TP_Settings"
        Me.TP_Settings.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BN_Save)
        Me.GroupBox1.Controls.Add(Me.TB_Note)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BN_Load)
        Me.GroupBox1.Controls.Add(Me.NUD_Setting)
        Me.GroupBox1.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'BN_Save
        '
        resources.ApplyResources(Me.BN_Save, "BN_Save")
        Me.BN_Save.Name = "BN_Save"
        '
        'TB_Note
        '
        resources.ApplyResources(Me.TB_Note, "TB_Note")
        Me.TB_Note.Name = "TB_Note"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'BN_Load
        '
        resources.ApplyResources(Me.BN_Load, "BN_Load")
        Me.BN_Load.Name = "BN_Load"
        '
        'NUD_Setting
        '
        resources.ApplyResources(Me.NUD_Setting, "NUD_Setting")
        Me.NUD_Setting.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_Setting.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Setting.Name = "NUD_Setting"
        Me.NUD_Setting.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TP_FFT
        '
        Me.TP_FFT.BackColor = System.Drawing.Color.Transparent
        Me.TP_FFT.Controls.Add(Me.GP_FrequenzAnalysis)
        resources.ApplyResources(Me.TP_FFT, "TP_FFT")
        Me.TP_FFT.Name = "TP_FFT"
        Me.TP_FFT.UseVisualStyleBackColor = True
        '
        'GP_FrequenzAnalysis
        '
        Me.GP_FrequenzAnalysis.Controls.Add(Me.CB_EnableFrequenzAnalysisCh1)
        Me.GP_FrequenzAnalysis.Controls.Add(Me.Label8)
        Me.GP_FrequenzAnalysis.Controls.Add(Me.CB_IncFreqDiv)
        resources.ApplyResources(Me.GP_FrequenzAnalysis, "GP_FrequenzAnalysis")
        Me.GP_FrequenzAnalysis.Name = "GP_FrequenzAnalysis"
        Me.GP_FrequenzAnalysis.TabStop = False
        '
        'CB_EnableFrequenzAnalysisCh1
        '
        resources.ApplyResources(Me.CB_EnableFrequenzAnalysisCh1, "CB_EnableFrequenzAnalysisCh1")
        Me.CB_EnableFrequenzAnalysisCh1.Name = "CB_EnableFrequenzAnalysisCh1"
        Me.CB_EnableFrequenzAnalysisCh1.Tag = "2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'CB_IncFreqDiv
        '
        Me.CB_IncFreqDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CB_IncFreqDiv, "CB_IncFreqDiv")
        Me.CB_IncFreqDiv.Name = "CB_IncFreqDiv"
        '
        'CB_Hold
        '
        resources.ApplyResources(Me.CB_Hold, "CB_Hold")
        Me.CB_Hold.Name = "CB_Hold"
        '
        'BN_Copy
        '
        resources.ApplyResources(Me.BN_Copy, "BN_Copy")
        Me.BN_Copy.Name = "BN_Copy"
        '
        'ParamScopeSignal
        '
        Me.Controls.Add(Me.TC_Oscilloscope)
        Me.Controls.Add(Me.LB_PageName)
        Me.Name = "ParamScopeSignal"
        resources.ApplyResources(Me, "$this")
        Me.TC_Oscilloscope.ResumeLayout(False)
        Me.TP_Signal.ResumeLayout(False)
        Me.GB_Channel1.ResumeLayout(False)
        Me.GB_Channel2.ResumeLayout(False)
        Me.TP_Trigger.ResumeLayout(False)
        Me.GB_Trigger.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NUD_TrigDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PN_Edge.ResumeLayout(False)
        Me.GB_ZeitBasis.ResumeLayout(False)
        Me.TP_Settings.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NUD_Setting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_FFT.ResumeLayout(False)
        Me.GP_FrequenzAnalysis.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TC_Oscilloscope As System.Windows.Forms.TabControl
    Friend WithEvents TP_Signal As System.Windows.Forms.TabPage
    Friend WithEvents GB_Channel1 As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Channel2 As System.Windows.Forms.GroupBox
    Friend WithEvents TP_Trigger As System.Windows.Forms.TabPage
    Friend WithEvents LB_ScopeStatus As System.Windows.Forms.Label
    Friend WithEvents GB_Trigger As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_NormalTrigger As System.Windows.Forms.RadioButton
    Friend WithEvents RB_AutoTrigger As System.Windows.Forms.RadioButton
    Friend WithEvents TB_TriggerLevel As System.Windows.Forms.TextBox
    Friend WithEvents L_TrigLevel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NUD_TrigDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_TgrSlope As System.Windows.Forms.Label
    Friend WithEvents PN_Edge As System.Windows.Forms.Panel
    Friend WithEvents RB_SlopeTrgPos As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SlopeTrgNeg As System.Windows.Forms.RadioButton
    Friend WithEvents GB_ZeitBasis As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB_ZeitBasis As System.Windows.Forms.ComboBox
    Friend WithEvents CB_IncDiv As System.Windows.Forms.ComboBox
    Friend WithEvents TP_Settings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BN_Save As System.Windows.Forms.Button
    Friend WithEvents TB_Note As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BN_Load As System.Windows.Forms.Button
    Friend WithEvents NUD_Setting As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TP_FFT As System.Windows.Forms.TabPage
    Friend WithEvents GP_FrequenzAnalysis As System.Windows.Forms.GroupBox
    Friend WithEvents CB_EnableFrequenzAnalysisCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CB_IncFreqDiv As System.Windows.Forms.ComboBox
    Friend WithEvents CB_16Bit1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Kanal1 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Lupe1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Lupe2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Kanal2 As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Lupe3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Trigger As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Enable1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Enable2 As System.Windows.Forms.CheckBox
    Friend WithEvents BN_Copy As System.Windows.Forms.Button
    Friend WithEvents CB_Hold As System.Windows.Forms.CheckBox
End Class
