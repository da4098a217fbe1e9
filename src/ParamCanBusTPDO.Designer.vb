Partial Class ParamCANBusTPDO
    Inherits ND30Cfg.C_ParamPage

    Friend WithEvents LB_AddrName7 As System.Windows.Forms.Label
    Friend WithEvents NUD_TelegramLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents L_TelegramLength As System.Windows.Forms.Label

End Class
