''' <summary>
''' Page 0: shows the logo at start and whenever a folder node is selected. The logo is a blank
''' placeholder image.
''' </summary>
Public Class ParamLogo
    Inherits C_ParamPage

    Friend WithEvents PB_Logo As PictureBox

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        PB_Logo = New PictureBox
        PB_Logo.Dock = DockStyle.Fill
        PB_Logo.Image = New Bitmap(320, 400)
        Me.Size = PB_Logo.Image.Size
        Me.Controls.Add(PB_Logo)
    End Sub
End Class
