<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParamLimitationCurrent
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ParamLimitationCurrent))
        Me.L_TCi = New System.Windows.Forms.Label
        Me.LB_TCi = New System.Windows.Forms.Label
        Me.TB_Zeitkonstante = New System.Windows.Forms.TrackBar
        Me.L_ISystem = New System.Windows.Forms.Label
        Me.L_IQt = New System.Windows.Forms.Label
        Me.L_iimax = New System.Windows.Forms.Label
        Me.TB_Imax = New System.Windows.Forms.TrackBar
        Me.LB_iQt = New System.Windows.Forms.Label
        Me.LB_iimax = New System.Windows.Forms.Label
        Me.TB_IQuadratT = New System.Windows.Forms.TrackBar
        Me.LB_iEff = New System.Windows.Forms.Label
        Me.LB_ISystem = New System.Windows.Forms.Label
        Me.L_iEff = New System.Windows.Forms.Label
        Me.CB_ZeitKonstAktiv = New System.Windows.Forms.CheckBox
        Me.PBV_System = New ND30Cfg.ProgressBarVertical
        Me.PBV_IEff = New ND30Cfg.ProgressBarVertical
        Me.LB_PageName = New System.Windows.Forms.Label
        CType(Me.TB_Zeitkonstante, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_Imax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB_IQuadratT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_TCi
        '
        resources.ApplyResources(Me.L_TCi, "L_TCi")
        Me.L_TCi.Name = "L_TCi"
        '
        'LB_TCi
        '
        Me.LB_TCi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_TCi, "LB_TCi")
        Me.LB_TCi.Name = "LB_TCi"
        '
        'TB_Zeitkonstante
        '
        Me.TB_Zeitkonstante.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.TB_Zeitkonstante, "TB_Zeitkonstante")
        Me.TB_Zeitkonstante.Maximum = 255
        Me.TB_Zeitkonstante.Minimum = 231
        Me.TB_Zeitkonstante.Name = "TB_Zeitkonstante"
        Me.TB_Zeitkonstante.TickFrequency = 2
        Me.TB_Zeitkonstante.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TB_Zeitkonstante.Value = 231
        '
        'L_ISystem
        '
        resources.ApplyResources(Me.L_ISystem, "L_ISystem")
        Me.L_ISystem.Name = "L_ISystem"
        '
        'L_IQt
        '
        resources.ApplyResources(Me.L_IQt, "L_IQt")
        Me.L_IQt.Name = "L_IQt"
        '
        'L_iimax
        '
        resources.ApplyResources(Me.L_iimax, "L_iimax")
        Me.L_iimax.Name = "L_iimax"
        '
        'TB_Imax
        '
        Me.TB_Imax.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.TB_Imax, "TB_Imax")
        Me.TB_Imax.Maximum = 116
        Me.TB_Imax.Name = "TB_Imax"
        Me.TB_Imax.TickFrequency = 8
        Me.TB_Imax.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'LB_iQt
        '
        Me.LB_iQt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_iQt, "LB_iQt")
        Me.LB_iQt.Name = "LB_iQt"
        '
        'LB_iimax
        '
        Me.LB_iimax.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_iimax, "LB_iimax")
        Me.LB_iimax.Name = "LB_iimax"
        '
        'TB_IQuadratT
        '
        Me.TB_IQuadratT.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.TB_IQuadratT, "TB_IQuadratT")
        Me.TB_IQuadratT.Maximum = 116
        Me.TB_IQuadratT.Name = "TB_IQuadratT"
        Me.TB_IQuadratT.TickFrequency = 8
        Me.TB_IQuadratT.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'LB_iEff
        '
        Me.LB_iEff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_iEff, "LB_iEff")
        Me.LB_iEff.Name = "LB_iEff"
        '
        'LB_ISystem
        '
        Me.LB_ISystem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LB_ISystem, "LB_ISystem")
        Me.LB_ISystem.Name = "LB_ISystem"
        '
        'L_iEff
        '
        resources.ApplyResources(Me.L_iEff, "L_iEff")
        Me.L_iEff.Name = "L_iEff"
        '
        'CB_ZeitKonstAktiv
        '
        resources.ApplyResources(Me.CB_ZeitKonstAktiv, "CB_ZeitKonstAktiv")
        Me.CB_ZeitKonstAktiv.Name = "CB_ZeitKonstAktiv"
        '
        'PBV_System
        '
        resources.ApplyResources(Me.PBV_System, "PBV_System")
        Me.PBV_System.Name = "PBV_System"
        '
        'PBV_IEff
        '
        resources.ApplyResources(Me.PBV_IEff, "PBV_IEff")
        Me.PBV_IEff.Name = "PBV_IEff"
        '
        'LB_PageName
        '
        resources.ApplyResources(Me.LB_PageName, "LB_PageName")
        Me.LB_PageName.Name = "LB_PageName"
        '
        'ParamStromgrenzwerte
        '
        Me.Controls.Add(Me.LB_PageName)
        Me.Controls.Add(Me.PBV_System)
        Me.Controls.Add(Me.CB_ZeitKonstAktiv)
        Me.Controls.Add(Me.L_TCi)
        Me.Controls.Add(Me.LB_TCi)
        Me.Controls.Add(Me.TB_Zeitkonstante)
        Me.Controls.Add(Me.L_ISystem)
        Me.Controls.Add(Me.L_IQt)
        Me.Controls.Add(Me.L_iimax)
        Me.Controls.Add(Me.TB_Imax)
        Me.Controls.Add(Me.LB_iQt)
        Me.Controls.Add(Me.LB_iimax)
        Me.Controls.Add(Me.TB_IQuadratT)
        Me.Controls.Add(Me.LB_iEff)
        Me.Controls.Add(Me.LB_ISystem)
        Me.Controls.Add(Me.L_iEff)
        Me.Controls.Add(Me.PBV_IEff)
        Me.Name = "ParamStromgrenzwerte"
        resources.ApplyResources(Me, "$this")
        CType(Me.TB_Zeitkonstante, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_Imax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB_IQuadratT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LB_TCi As System.Windows.Forms.Label
    Friend WithEvents TB_Imax As System.Windows.Forms.TrackBar
    Friend WithEvents LB_iQt As System.Windows.Forms.Label
    Friend WithEvents LB_iimax As System.Windows.Forms.Label
    Friend WithEvents TB_IQuadratT As System.Windows.Forms.TrackBar
    Friend WithEvents TB_Zeitkonstante As System.Windows.Forms.TrackBar
    Friend WithEvents LB_iEff As System.Windows.Forms.Label
    Friend WithEvents LB_ISystem As System.Windows.Forms.Label
    Friend WithEvents CB_ZeitKonstAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents PBV_System As ND30Cfg.ProgressBarVertical
    Friend WithEvents PBV_IEff As ND30Cfg.ProgressBarVertical
    Friend WithEvents LB_PageName As System.Windows.Forms.Label

    Friend WithEvents L_TCi As System.Windows.Forms.Label

    Friend WithEvents L_ISystem As System.Windows.Forms.Label

    Friend WithEvents L_IQt As System.Windows.Forms.Label

    Friend WithEvents L_iimax As System.Windows.Forms.Label

    Friend WithEvents L_iEff As System.Windows.Forms.Label

End Class
