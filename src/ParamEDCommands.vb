Partial Public Class ParamEDCommands
    Inherits C_ParamPage

    Public Sub New()
        ' Base page constructor runs before InitializeComponent adds this page's controls.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
