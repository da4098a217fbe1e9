Partial Class C_ParamResolverTuning
    Inherits C_ParamPage

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_AutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents CB_AutoAbort As System.Windows.Forms.CheckBox
    Friend WithEvents PB_Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents RB_SpeedSelection1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SpeedSelection2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SpeedSelection3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_COFF As System.Windows.Forms.TextBox
    Friend WithEvents TB_SOFF As System.Windows.Forms.TextBox
    Friend WithEvents TB_RCTD As System.Windows.Forms.TextBox
    Friend WithEvents TB_RSTD As System.Windows.Forms.TextBox
    Friend WithEvents GP_Harmonic As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TB_Harmonic4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_Harmonic3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_Harmonic2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB_Harmonic1 As System.Windows.Forms.TextBox
    Friend WithEvents RTB_Info As System.Windows.Forms.RichTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TB_Harmonic5 As System.Windows.Forms.TextBox
    Friend WithEvents BN_Copy As System.Windows.Forms.Button
    Friend WithEvents CB_Hold As System.Windows.Forms.CheckBox
    Friend WithEvents TB_FreqStep As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(C_ParamResolverTuning))
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.CB_AutoStart = New System.Windows.Forms.CheckBox
        Me.CB_AutoAbort = New System.Windows.Forms.CheckBox
        Me.PB_Progress = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.RB_SpeedSelection1 = New System.Windows.Forms.RadioButton
        Me.RB_SpeedSelection2 = New System.Windows.Forms.RadioButton
        Me.RB_SpeedSelection3 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_COFF = New System.Windows.Forms.TextBox
        Me.TB_RCTD = New System.Windows.Forms.TextBox
        Me.TB_SOFF = New System.Windows.Forms.TextBox
        Me.TB_RSTD = New System.Windows.Forms.TextBox
        Me.GP_Harmonic = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TB_Harmonic5 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB_Harmonic4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_Harmonic3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_Harmonic2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_Harmonic1 = New System.Windows.Forms.TextBox
        Me.RTB_Info = New System.Windows.Forms.RichTextBox
        Me.BN_Copy = New System.Windows.Forms.Button
        Me.CB_Hold = New System.Windows.Forms.CheckBox
        Me.TB_FreqStep = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GP_Harmonic.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        resources.ApplyResources(Me.LB_PageName, "LB_PageName")
        Me.LB_PageName.Name = "LB_PageName"
        '
        'CB_AutoStart
        '
        resources.ApplyResources(Me.CB_AutoStart, "CB_AutoStart")
        Me.CB_AutoStart.Name = "CB_AutoStart"
        '
        'CB_AutoAbort
        '
        resources.ApplyResources(Me.CB_AutoAbort, "CB_AutoAbort")
        Me.CB_AutoAbort.Name = "CB_AutoAbort"
        '
        'PB_Progress
        '
        resources.ApplyResources(Me.PB_Progress, "PB_Progress")
        Me.PB_Progress.Name = "PB_Progress"
        Me.PB_Progress.Step = 1
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'RB_SpeedSelection1
        '
        resources.ApplyResources(Me.RB_SpeedSelection1, "RB_SpeedSelection1")
        Me.RB_SpeedSelection1.Checked = True
        Me.RB_SpeedSelection1.Name = "RB_SpeedSelection1"
        Me.RB_SpeedSelection1.TabStop = True
        Me.RB_SpeedSelection1.UseVisualStyleBackColor = True
        '
        'RB_SpeedSelection2
        '
        resources.ApplyResources(Me.RB_SpeedSelection2, "RB_SpeedSelection2")
        Me.RB_SpeedSelection2.Name = "RB_SpeedSelection2"
        Me.RB_SpeedSelection2.TabStop = True
        Me.RB_SpeedSelection2.UseVisualStyleBackColor = True
        '
        'RB_SpeedSelection3
        '
        resources.ApplyResources(Me.RB_SpeedSelection3, "RB_SpeedSelection3")
        Me.RB_SpeedSelection3.Name = "RB_SpeedSelection3"
        Me.RB_SpeedSelection3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB_SpeedSelection1)
        Me.GroupBox1.Controls.Add(Me.RB_SpeedSelection3)
        Me.GroupBox1.Controls.Add(Me.RB_SpeedSelection2)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TB_FreqStep)
        Me.GroupBox2.Controls.Add(Me.CB_AutoStart)
        Me.GroupBox2.Controls.Add(Me.CB_AutoAbort)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PB_Progress)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TB_COFF)
        Me.GroupBox3.Controls.Add(Me.TB_RCTD)
        Me.GroupBox3.Controls.Add(Me.TB_SOFF)
        Me.GroupBox3.Controls.Add(Me.TB_RSTD)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TB_COFF
        '
        resources.ApplyResources(Me.TB_COFF, "TB_COFF")
        Me.TB_COFF.Name = "TB_COFF"
        Me.TB_COFF.ReadOnly = True
        '
        'TB_RCTD
        '
        resources.ApplyResources(Me.TB_RCTD, "TB_RCTD")
        Me.TB_RCTD.Name = "TB_RCTD"
        Me.TB_RCTD.ReadOnly = True
        '
        'TB_SOFF
        '
        resources.ApplyResources(Me.TB_SOFF, "TB_SOFF")
        Me.TB_SOFF.Name = "TB_SOFF"
        Me.TB_SOFF.ReadOnly = True
        '
        'TB_RSTD
        '
        resources.ApplyResources(Me.TB_RSTD, "TB_RSTD")
        Me.TB_RSTD.Name = "TB_RSTD"
        Me.TB_RSTD.ReadOnly = True
        '
        'GP_Harmonic
        '
        Me.GP_Harmonic.Controls.Add(Me.Label10)
        Me.GP_Harmonic.Controls.Add(Me.TB_Harmonic5)
        Me.GP_Harmonic.Controls.Add(Me.Label9)
        Me.GP_Harmonic.Controls.Add(Me.TB_Harmonic4)
        Me.GP_Harmonic.Controls.Add(Me.Label8)
        Me.GP_Harmonic.Controls.Add(Me.TB_Harmonic3)
        Me.GP_Harmonic.Controls.Add(Me.Label7)
        Me.GP_Harmonic.Controls.Add(Me.TB_Harmonic2)
        Me.GP_Harmonic.Controls.Add(Me.Label6)
        Me.GP_Harmonic.Controls.Add(Me.TB_Harmonic1)
        resources.ApplyResources(Me.GP_Harmonic, "GP_Harmonic")
        Me.GP_Harmonic.Name = "GP_Harmonic"
        Me.GP_Harmonic.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TB_Harmonic5
        '
        resources.ApplyResources(Me.TB_Harmonic5, "TB_Harmonic5")
        Me.TB_Harmonic5.Name = "TB_Harmonic5"
        Me.TB_Harmonic5.ReadOnly = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TB_Harmonic4
        '
        resources.ApplyResources(Me.TB_Harmonic4, "TB_Harmonic4")
        Me.TB_Harmonic4.Name = "TB_Harmonic4"
        Me.TB_Harmonic4.ReadOnly = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TB_Harmonic3
        '
        resources.ApplyResources(Me.TB_Harmonic3, "TB_Harmonic3")
        Me.TB_Harmonic3.Name = "TB_Harmonic3"
        Me.TB_Harmonic3.ReadOnly = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TB_Harmonic2
        '
        resources.ApplyResources(Me.TB_Harmonic2, "TB_Harmonic2")
        Me.TB_Harmonic2.Name = "TB_Harmonic2"
        Me.TB_Harmonic2.ReadOnly = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TB_Harmonic1
        '
        resources.ApplyResources(Me.TB_Harmonic1, "TB_Harmonic1")
        Me.TB_Harmonic1.Name = "TB_Harmonic1"
        Me.TB_Harmonic1.ReadOnly = True
        '
        'RTB_Info
        '
        Me.RTB_Info.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.RTB_Info, "RTB_Info")
        Me.RTB_Info.Name = "RTB_Info"
        Me.RTB_Info.ReadOnly = True
        '
        'BN_Copy
        '
        resources.ApplyResources(Me.BN_Copy, "BN_Copy")
        Me.BN_Copy.Name = "BN_Copy"
        '
        'CB_Hold
        '
        resources.ApplyResources(Me.CB_Hold, "CB_Hold")
        Me.CB_Hold.Name = "CB_Hold"
        '
        'TB_FreqStep
        '
        resources.ApplyResources(Me.TB_FreqStep, "TB_FreqStep")
        Me.TB_FreqStep.Name = "TB_FreqStep"
        '
        'C_ParamResolverTuning
        '
        Me.Controls.Add(Me.RTB_Info)
        Me.Controls.Add(Me.GP_Harmonic)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BN_Copy)
        Me.Controls.Add(Me.CB_Hold)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LB_PageName)
        Me.Name = "C_ParamResolverTuning"
        resources.ApplyResources(Me, "$this")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GP_Harmonic.ResumeLayout(False)
        Me.GP_Harmonic.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
