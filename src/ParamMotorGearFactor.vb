''' <summary>
''' Shows and edits a motor gear factor held in local map object 1, together with a distance unit
''' chosen in a combo box. ParamActive registers the three local map objects and picks the rotation
''' word for the label; ParamUpdate then reads object 1 and picks one of three display modes from
''' its value. The key and combo-box handlers write values back to the map. m_bTBModify is shared by
''' all the handlers: while it is set, ParamUpdate leaves the text box alone so a value being typed
''' is not overwritten.
''' </summary>
Public Class ParamMotorGearFactor
    Inherits C_ParamPage

    Dim m_lGearFact As Long
    Dim m_bTBModify As Boolean
    Dim m_sDistUnit As String
    Dim m_sRotation As String

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        InitializeComponent()

    End Sub

    Public Overrides Sub ParamActive()
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 3)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, 49230, C_NBMap.E_ObjSize.ND_LONG) 'Resolution (Gearfactor)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, 49230, C_NBMap.E_ObjSize.ND_WORD)
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, 49232, C_NBMap.E_ObjSize.ND_WORD)

        MyBase.ParamActive()

        m_bTBModify = False

        ' The rotation word becomes the denominator of the unit label built in ParamUpdate.
        Select Case Dic.CurCulture().ToLower
            Case "de"
                m_sRotation = "Umdr"
            Case Else
                m_sRotation = "rotation"
        End Select
    End Sub

    Public Overrides Function ParamUpdate() As Boolean

        Dim db As Double

        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) Then

            ' The mask keeps the low 32 bits, so a value read as -1 becomes 4294967295 and matches
            ' the second case.
            m_lGearFact = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1) And &HFFFFFFFFL
            Select Case m_lGearFact
                Case 0
                    db = 360
                    TB_GearFactor.Text = db.ToString("0")
                    m_sDistUnit = CB_Units.Items(2).ToString
                    ' The selection is not changed while the list is open, so it does not jump
                    ' under the user.
                    If Not CB_Units.DroppedDown Then CB_Units.SelectedIndex = 2
                    TB_GearFactor.ReadOnly = True
                Case 4294967295
                    db = 65536
                    TB_GearFactor.Text = db.ToString("0")
                    m_sDistUnit = CB_Units.Items(1).ToString
                    If Not CB_Units.DroppedDown Then CB_Units.SelectedIndex = 1
                    TB_GearFactor.ReadOnly = True
                Case Else
                    ' For example, a stored value of 500000 gives 500000 * 0.000002 = 1.000000.
                    db = m_lGearFact * 0.000002
                    If Not m_bTBModify Then TB_GearFactor.Text = db.ToString("0.000000")
                    m_sDistUnit = CB_Units.Items(0).ToString
                    If Not CB_Units.DroppedDown Then CB_Units.SelectedIndex = 0
                    TB_GearFactor.ReadOnly = False
            End Select
            LB_FactorUnit.Text = m_sDistUnit & "/" & m_sRotation

        Else
            If Not m_bTBModify Then TB_GearFactor.Text = "--"
        End If
        Return True
    End Function

#Region "GearFactor"
    Private Sub TB_GearFactor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TB_GearFactor.Enter
        If PageActiveFlag Then
            m_bTBModify = True
        End If
    End Sub

    Private Sub TB_GearFactor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TB_GearFactor.Leave
        If PageActiveFlag Then
            m_bTBModify = False
        End If
    End Sub

    Private Sub TB_GearFactor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles TB_GearFactor.KeyDown
        If PageActiveFlag Then
            If e.KeyCode = Windows.Forms.Keys.Enter Or e.KeyCode = Windows.Forms.Keys.Escape Then
                If e.KeyCode = Windows.Forms.Keys.Enter Then
                    Try
                        ' This is the inverse of the display scaling: typing 2.5 stores 1250000.
                        ' Text that is not a number, or a value above about 4294.97 that overflows
                        ' Integer, throws and is ignored, so nothing is written.
                        Dim l As Integer = CInt(CDbl(TB_GearFactor.Text) * 500000)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, l)
                    Catch ex As Exception

                    End Try
                End If
                m_bTBModify = False
                ' Moving focus away ends editing, so the next ParamUpdate can refresh the box.
                GB_GearFactor.Focus()   'remove focus from textbox
            Else
                ' Any other key counts as editing in progress.
                m_bTBModify = True
            End If
        End If
    End Sub

    Private Sub ParamMotGetriebefaktor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.Leave
        If PageActiveFlag Then
            m_bTBModify = False
        End If
    End Sub

    Private Sub CB_Units_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CB_Units.SelectedIndexChanged
        If PageActiveFlag Then
            ' ParamUpdate sets m_sDistUnit before it changes SelectedIndex, so its own selection
            ' changes match here and write nothing back.
            If CB_Units.SelectedItem.ToString <> m_sDistUnit Then
                Select Case CB_Units.SelectedIndex
                    Case 0
                        ' When leaving a fixed mode, 500000 is written, which ParamUpdate shows as
                        ' 1.000000.
                        If m_lGearFact = 0 Or m_lGearFact = 4294967295 Then
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 500000)
                        End If
                    Case 1
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 2, 65535)
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 3, 65535)
                    Case 2
                        Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, 0)
                End Select

            End If
            CB_Units.Focus()
        End If
    End Sub
#End Region


End Class
