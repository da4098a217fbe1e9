''' <summary>
''' Holds Adresse, Stunde, Fehler and Comment; the constructor sets only Adresse, leaving the other
''' integers zero and Comment Nothing.
''' </summary>
Public Structure T_ERR_ENTRY
    Dim Adresse         As Integer
    Dim Stunde          As Integer
    Dim Fehler          As Integer
    Dim Comment         As String
    Public Sub New(ByVal Adr As Integer)
        Adresse = Adr
    End Sub
End Structure
