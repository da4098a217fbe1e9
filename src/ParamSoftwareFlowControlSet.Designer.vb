Partial Class ParamSoftwareFlowControlSet
    Inherits ND30Cfg.C_ParamPage

    Friend WithEvents LB_Param9 As System.Windows.Forms.Label
    Friend WithEvents LB_Param10 As System.Windows.Forms.Label
    Friend WithEvents LB_Param14 As System.Windows.Forms.Label
    Friend WithEvents LB_Param13 As System.Windows.Forms.Label
    Friend WithEvents LB_Param12 As System.Windows.Forms.Label
    Friend WithEvents LB_Param11 As System.Windows.Forms.Label
    Friend WithEvents LB_Param15 As System.Windows.Forms.Label
    Friend WithEvents LB_Param8 As System.Windows.Forms.Label
    Friend WithEvents LB_Param7 As System.Windows.Forms.Label
    Friend WithEvents CB_Function As System.Windows.Forms.ComboBox
    Friend WithEvents LB_Procent1 As System.Windows.Forms.Label
    Friend WithEvents LB_Procent2 As System.Windows.Forms.Label
    Friend WithEvents LB_Procent3 As System.Windows.Forms.Label
    Friend WithEvents LB_Procent4 As System.Windows.Forms.Label
    Friend WithEvents LB_Procent5 As System.Windows.Forms.Label
    Friend WithEvents LB_Procent6 As System.Windows.Forms.Label
    Friend WithEvents LB_CmdLine As System.Windows.Forms.Label
    Friend WithEvents CB_WithStart As System.Windows.Forms.CheckBox
    Friend WithEvents LB_Param16 As System.Windows.Forms.Label
    Friend WithEvents LB_Param5b As System.Windows.Forms.Label
    Friend WithEvents LB_Param6a As System.Windows.Forms.Label
    Friend WithEvents LB_Param2a As System.Windows.Forms.Label
    Friend WithEvents TB_Position As System.Windows.Forms.TextBox
    Friend WithEvents LB_Param4a As System.Windows.Forms.Label
    Friend WithEvents TB_Speed As System.Windows.Forms.TextBox
    Friend WithEvents LB_Param3a As System.Windows.Forms.Label
    Friend WithEvents LB_Param3b As System.Windows.Forms.Label
    Friend WithEvents CB_ModeB As System.Windows.Forms.ComboBox
    Friend WithEvents LB_Param2b As System.Windows.Forms.Label
    Friend WithEvents CB_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents LB_Param5a As System.Windows.Forms.Label
    Friend WithEvents TB_RampN As System.Windows.Forms.TextBox
    Friend WithEvents LB_Param6b As System.Windows.Forms.Label
    Friend WithEvents LB_Param4b As System.Windows.Forms.Label
    Friend WithEvents TB_Ramp As System.Windows.Forms.TextBox
    Friend WithEvents MyToolTip As System.Windows.Forms.ToolTip
End Class
