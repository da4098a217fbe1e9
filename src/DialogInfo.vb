Public Class DialogInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Product name and version come from assembly info, replacing the designer text.
        Label1.Text = Application.ProductName
        Label2.Text = Application.ProductVersion
        CenterToScreen()
        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the modal dialog ends ShowDialog and only hides it, so MyShowDialog can show this
    ''' instance again. Shown without ShowDialog, it is hidden instead of closed.
    ''' </summary>
    Private Sub DialogInfo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'Wenn Formular geschlossen wird nicht schliessen sondern nur verstecken
        e.Cancel = Not Me.Modal
        If e.Cancel Then Me.Hide()
    End Sub

    Public Sub MyShowDialog()
        CenterToScreen()
        ShowDialog()
    End Sub
End Class
