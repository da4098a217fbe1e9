Partial Public Class ParamIOGPInAndGPO
    Inherits ND30Cfg.C_ParamPage

    Friend WithEvents MyImageList As System.Windows.Forms.ImageList
    Friend WithEvents LB_GPIN1 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN2 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN3 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN4 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN6 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN5 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN9 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN10 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN7 As System.Windows.Forms.Label
    Friend WithEvents LB_GPIN8 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO2 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO6 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO9 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO1 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO4 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO5 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO8 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO7 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO3 As System.Windows.Forms.Label
    Friend WithEvents LB_GPO10 As System.Windows.Forms.Label
    Friend WithEvents L_OutRegister As System.Windows.Forms.Label

End Class
