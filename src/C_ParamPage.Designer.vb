Partial Public Class C_ParamPage
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.Name = "C_ParamPage"
        Me.Size = New System.Drawing.Size(320, 400)
    End Sub

End Class
