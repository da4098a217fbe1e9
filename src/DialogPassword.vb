''' <summary>
''' Modal password prompt: MyShowDialog centers and shows it, Enter or Escape in the box presses OK
''' or Cancel, and the caller then takes the text with ReadEnteredPswd.
''' </summary>
Public Class DialogPassword
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Blanks the box after reading it, so a second call returns an empty string and the next
    ''' showing starts empty.
    ''' </summary>
    Public Function ReadEnteredPswd() As String
        'Puffer PasswortString erzeugen
        Dim RetVal As String = TB_Pswd.Text

        'Reset Passwort
        TB_Pswd.Text = String.Empty

        Return RetVal
    End Function


    Public Function MyShowDialog() As System.Windows.Forms.DialogResult
        CenterToScreen()
        Return Me.ShowDialog()
    End Function


    Private Sub TB_Pswd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Pswd.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' PerformClick runs the button's own Click handling, so the key acts exactly like the
            ' button.
            BN_OK.PerformClick()
        ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
            BN_Cancel.PerformClick()
        End If
    End Sub


    Private Sub TB_Pswd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Pswd.TextChanged

    End Sub
End Class
