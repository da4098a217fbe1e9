Option Explicit On

Imports System.Resources

Public Class ParamSoftwareFlowControlMonitor

#Region " private Variables "
    Dim m_iStzStatus As Int32     ' System-status of above commandline
    Dim m_iStzFunk As Int32       ' function of current commandline
    Dim m_iStzMode As Int32       ' Mode of current commandline
    Dim m_iStzPosHw As Int32      ' high word of position (and velocity)  F1
    Dim m_iStzPosLw As Int32      ' low word of position (and velocity)   F1
    Dim m_iStzBasis As Int32      ' 0x6021: pointer to current commandline: 0xd000-0xdfff
    Dim m_iStzNext As Int32       ' following commandline:  0 - 4095
    Dim m_iStzGroup As Int32      ' commandline bit 5 - 11, bit 0 = start bit

    Dim m_iAkStatus As Int32      ' status of automatic commanline

    Dim m_lGearFactor As Long     ' conversion 2^-16 rev./unit

    Dim m_iLageIst As Int32
    Dim m_iUmdrIst As Int32

    Dim MyTextResource As ResourceManager                  ' Resourcemanager for texts

    Dim m_sDistUnit As String

#End Region

#Region " new "
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        Me.ImageIndex = 4
        ' The texts come from the resource file in the assembly of ParamSoftwareFlowControlSet.
        ' The keys F0 to F13, Wait and the mode keys must exist there, because
        ' ResourceManager.GetString returns Nothing for a missing key.
        MyTextResource = New ResourceManager("ND30Cfg.ParamAblaufsteuerungSatzTexts", GetType(ParamSoftwareFlowControlSet).Assembly)
    End Sub

#End Region

#Region " call control / update "

    ' --------------------------------------------------------------------------------------
    '   Routine Name:   ParamActive
    '
    '   Description:    create the ND-map and request the ND dictionary entries
    '
    '   Calling method:     return to model
    '   -> own routine      ParamUpdate
    '
    ' --------------------------------------------------------------------------------------
    Public Overrides Sub ParamActive()

        ' Must cover every index set below, because ParamUpdate reads indexes 1 to 12 with
        ' getData.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 12)                                ' Index-Bereich 1-12

        ' These index numbers are the keys that ParamUpdate passes to getData. Keep both lists in
        ' step when adding or moving an entry.
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, &HD192, C_NBMap.E_ObjSize.ND_BYTE)  ' 53650 1,0,Byte      Statusword act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 2, &HD030, C_NBMap.E_ObjSize.ND_BYTE)  ' 53296 2,0,Byte      Function  act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 3, &HD031, C_NBMap.E_ObjSize.ND_BYTE)  ' 53297 3,0,Byte      Mode      act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 4, &HC048, C_NBMap.E_ObjSize.ND_WORD)  ' 49224 4,0,U16       Basepointer   act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 5, &HD049, C_NBMap.E_ObjSize.ND_BYTE)  ' 53321 5,0,Byte      Pointer   Next command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 6, &HD048, C_NBMap.E_ObjSize.ND_BYTE)  ' 53320 6,0,Byte      Fieldbus Indicator
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 7, &HFE2C, C_NBMap.E_ObjSize.ND_BYTE)  ' 65068 7,0,Byte      Statusword from automatic command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 8, &HD032, C_NBMap.E_ObjSize.ND_WORD)  ' 53298 8,0,U16       Destination-Position high word   from act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 9, &HD034, C_NBMap.E_ObjSize.ND_WORD)  ' 53300 9,0,U16       Destination-Position low word    from act. command string
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 10, &HC04E, C_NBMap.E_ObjSize.ND_LONG)  ' 49230 10,0,U32      Positions result of gear factor 2^-16 rev./xxx
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 11, &HFE7C, C_NBMap.E_ObjSize.ND_WORD)  ' 65148 11,0,U16      Lageistwert hw
        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 12, &HFE7E, C_NBMap.E_ObjSize.ND_WORD)  ' 65150 12,0,U16


        ' Comes last so that the map already holds all twelve entries when the base class runs.
        MyBase.ParamActive()
    End Sub


    ' --------------------------------------------------------------------------------------
    ' PAGE NAME: Statusanzeige Satz ohne Positionsanzeige 
    ' SOURCE NAME: FormBediengeraet_NT_SW.frb
    ' FORM_ID 306
    ' --------------------------------------------------------------------------------------
    ' --------------------------------------------------------------------------------------
    '   Routine Name:   ParamUpdate
    '
    '   Description:    updates the entries on the page
    '
    '   Calling method:     
    '   -> timer_tick of model (or command)
    '
    ' --------------------------------------------------------------------------------------
    Public Overrides Function ParamUpdate() As Boolean

        ' When the map is not valid, all labels keep the values from the last valid update.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then


            ' read data
            ' --------------------------------------------------------------------------------------
            m_iStzStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)                ' 53650 1,0,Byte      Statusword act. command string
            m_iStzFunk = Map.getData(C_NBMap.E_MainIndex.LOCAL, 2)                  ' 53296 2,0,Byte      Function  act. command string
            m_iStzMode = Map.getData(C_NBMap.E_MainIndex.LOCAL, 3)                  ' 53297 3,0,Byte      Mode      act. command string
            m_iStzBasis = Map.getData(C_NBMap.E_MainIndex.LOCAL, 4)                 ' 49224 4,0,U16       Basepointer   act. command string
            m_iStzNext = Map.getData(C_NBMap.E_MainIndex.LOCAL, 5)                  ' 53321 5,0,Byte      Pointer   Next command string
            ' Bits 5 and up hold the group number and bit 0 holds the start flag. Both are split
            ' apart when the labels are set below.
            m_iStzGroup = Map.getData(C_NBMap.E_MainIndex.LOCAL, 6)                 ' 53320 6,0,Byte      Fieldbus Indicator
            m_iAkStatus = Map.getData(C_NBMap.E_MainIndex.LOCAL, 7)                 ' 65068 7,0,Byte      Statusword from automatic command string

            m_iStzPosHw = Map.getData(C_NBMap.E_MainIndex.LOCAL, 8)                 ' 53298 8,0,U16       Destination-Position high word   from act. command string
            m_iStzPosLw = Map.getData(C_NBMap.E_MainIndex.LOCAL, 9)                 ' 53300 9,0,U16       Destination-Position low word    from act. command string

            ' The mask keeps only the low 32 bits as a non-negative Long, so an all-ones word
            ' arrives as 4294967295 and the unit selection below can match it.
            m_lGearFactor = Map.getData(C_NBMap.E_MainIndex.LOCAL, 10) And &HFFFFFFFFL   ' 49230 10,0,U32      Positions result of gear factor 2^-16 rev./xxx

            m_iLageIst = Map.getData(C_NBMap.E_MainIndex.LOCAL, 11)
            m_iUmdrIst = Map.getData(C_NBMap.E_MainIndex.LOCAL, 12)


            ' setup values
            ' --------------------------------------------------------------------------------------

            ' e_LageAktWert
            Select Case m_lGearFactor
                ' Order matters because the first matching Case wins: the all-ones value must be
                ' tested before the range 1 To 4294967296, which would otherwise catch it and show
                ' "mm" instead of "Inc".
                Case 0
                    m_sDistUnit = "°"
                Case 4294967295
                    m_sDistUnit = "Inc"
                Case 1 To 4294967296
                    m_sDistUnit = "mm"
                Case Else
                    m_sDistUnit = "mm"
            End Select


            ' COMMAND LINE
            LB_CmdLine.Text = ((m_iStzBasis - &HD000) \ &H20).ToString("0")                     ' Basepointer = &HD100-&HDF00

            ' FUNCTION / MODE
            LB_Function.Text = FunctionDecode(m_iStzFunk)
            ' ModeDecode gets the whole function byte, while FunctionDecode masks it with &HF. If
            ' any bit above bit 3 is set, the function text is still shown but the mode text is
            ' empty.
            LB_Mode.Text = ModeDecode(m_iStzFunk, m_iStzMode)

            ' STATUS LEDs and NEXT COMMAND
            If (m_iStzStatus And &H80) > 0 Then
                ' Bits 7 to 4 of the status byte drive the four LEDs, where image 1 is on and
                ' image 0 is off. Example: &HA0 lights Active and Interrupted.
                LB_Active.ImageIndex = 1
            Else
                LB_Active.ImageIndex = 0
            End If
            If (m_iStzStatus And &H40) > 0 Then
                LB_Finished.ImageIndex = 1
            Else
                LB_Finished.ImageIndex = 0
            End If
            If (m_iStzStatus And &H20) > 0 Then
                LB_Interrupted.ImageIndex = 1
            Else
                LB_Interrupted.ImageIndex = 0
            End If
            If (m_iStzStatus And &H10) > 0 Then
                LB_WaitEnable.ImageIndex = 1
            Else
                LB_WaitEnable.ImageIndex = 0
            End If
            LB_Next.Text = m_iStzNext.ToString("0")


            ' FIELDBUS VALUES
            LB_Group.Text = (m_iStzGroup \ &H20).ToString("0")
            ' Shows "Yes" when bit 0 is clear. Example: group byte &H41 gives group 2 on the line
            ' above (&H41 \ &H20) and "No" here, because bit 0 is set.
            LB_WithStart.Text = Format(((m_iStzGroup And &H1) = 0), "Yes/No")

            ' AUTOMATIC COMMAND LINE
            LB_Autokomm.Text = m_iAkStatus.ToString("0")


        End If

        ' start with a full update and then process only changed values (param <> 255) 
        Dim bRet As Boolean = NeedNoReset
        ' Hands back the value from before this call and then sets it, so only a call made while
        ' NeedNoReset is False returns False. This also runs when the map is not valid, even
        ' though the labels were not refreshed.
        NeedNoReset = True

        Return bRet
    End Function

#End Region

#Region "Decoding private"


    ' --------------------------------------------------------------------------------------
    ' decoding functions and modes (command string)
    ' --------------------------------------------------------------------------------------
    Private Function FunctionDecode(ByVal iFunction As Int32) As String

        ' function -- resource-texts, "---", not used by CoDeSys 2.2

        Select Case iFunction And &HF
            Case &H0                                    ' 0 Reference journey
                Return (MyTextResource.GetString("F0"))
            Case &H1                                    ' 1 positioning
                ' The position text uses m_sDistUnit and the two position words, which ParamUpdate
                ' sets before it calls this decoder. Calling the decoder from anywhere else would
                ' show stale or empty values.
                Return (MyTextResource.GetString("F1") + "  " + DecodePosition() + m_sDistUnit)
            Case &H2                                    ' 2 Tipping
                Return (MyTextResource.GetString("F2"))
            Case &H3                                    ' 3 no longer used
                Return (MyTextResource.GetString("F3"))
            Case &H4                                    ' 4 Profile Control
                Return (MyTextResource.GetString("F4"))
            Case &H5                                    ' 5 -???
                Return (MyTextResource.GetString("F5"))
            Case &H7                                    ' 7 set actual position
                Return (MyTextResource.GetString("F7"))
            Case &H8                                    ' 8 Speed set points
                Return (MyTextResource.GetString("F8"))
            Case &HA                                    ' A-D- does not exist
                Return (MyTextResource.GetString("F10"))
            Case &HB
                Return (MyTextResource.GetString("F11"))
            Case &HC
                Return (MyTextResource.GetString("F12"))
            Case &HD
                Return (MyTextResource.GetString("F13"))
            Case &HE, &HF                               ' E-F- not used
                Return (MyTextResource.GetString("Wait"))
            Case Else
                ' After the &HF mask, only functions 6 and 9 reach this branch.
                Return ("---")
        End Select

    End Function

    Private Function ModeDecode(ByVal iFunction As Int32, ByVal iMode As Int32) As String
        Select Case iFunction
            Case &H0
                Return (ReferenceFahrtMode(iMode))      ' 0 Reference movement
            Case &H1
                Return (PositionierungMode(iMode))      ' 1 positioning
            Case &H2
                Return (TippenMode(iMode))              ' 2 Tipping
            Case &H4
                Return (ProfilMode(iMode))              ' 4 Profile Control
            Case &H8
                Return (FRVorgabeMode(iMode))           ' 8 Speed predefined
            Case &H3, &H5, &H7, &HA To &HD
                Return ("-")

        End Select

        ' Reached for functions E and F, for 6 and 9, and for any byte above &HF, so the mode
        ' label is cleared.
        Return String.Empty
    End Function


    ' Function 0 Reference movement
    Private Function ReferenceFahrtMode(ByVal iMode As Int32) As String

        Dim sTxt As String = String.Empty

        ' Bit &H40 takes precedence over bit &H20. Example: iMode &H58 gives F0M1, and because
        ' bits 8 and 16 are both set, F0Mx2.
        If ((iMode And &H40) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F0M1")
        ElseIf ((iMode And &H20) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F0M2")
        Else
            sTxt = sTxt + MyTextResource.GetString("F0M0")
        End If

        ' Bit 16 only matters when bit 8 is set. With bit 8 clear, F0Mx0 is shown regardless of
        ' bit 16.
        If ((iMode And 8) = 0) Then
            sTxt = sTxt + ", " + MyTextResource.GetString("F0Mx0")
        ElseIf ((iMode And 16) <> 0) Then
            sTxt = sTxt + ", " + MyTextResource.GetString("F0Mx2")
        Else
            sTxt = sTxt + ", " + MyTextResource.GetString("F0Mx1")
        End If

        Return sTxt

    End Function


    ' Funktion 1 positioning (Position)
    Private Function PositionierungMode(ByVal iMode As Int32) As String

        Dim sTxt As String = String.Empty

        If ((iMode And &H1) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F1M0")
        Else
            sTxt = sTxt + MyTextResource.GetString("F1M1")
        End If

        If ((iMode And 2) <> 0) Then
            sTxt = sTxt + ", " + MyTextResource.GetString("F1Mx1")
        Else
            sTxt = sTxt + ", " + MyTextResource.GetString("F1Mx0")
        End If

        Return sTxt

    End Function


    ' Function 2 Tipping 
    Private Function TippenMode(ByVal iMode As Int32) As String

        Dim sTxt As String = String.Empty

        If ((iMode And &H80) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F2M1")
        Else
            sTxt = sTxt + MyTextResource.GetString("F2M0")
        End If

        Return sTxt

    End Function


    ' Function 4 Profile Control 
    Private Function ProfilMode(ByVal iMode As Int32) As String

        Dim sTxt As String = String.Empty

        If ((iMode And 2) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F4M0")
        Else
            sTxt = sTxt + MyTextResource.GetString("F4M1")
        End If

        Return sTxt

    End Function


    ' Funktion 8 Geschwindigkeitsvorgaben
    Private Function FRVorgabeMode(ByVal iMode As Int32) As String

        Dim sTxt As String = String.Empty

        If ((iMode And 4) <> 0) Then
            sTxt = sTxt + MyTextResource.GetString("F8M1")
        Else
            sTxt = sTxt + MyTextResource.GetString("F8M0")
        End If

        Select Case (iMode And &H3)
            Case 0
                sTxt = sTxt + ", " + MyTextResource.GetString("F8Mx0")
            Case 1
                sTxt = sTxt + ", " + MyTextResource.GetString("F8Mx1")
            Case 2
                sTxt = sTxt + ", " + MyTextResource.GetString("F8Mx2")
            Case 3
                sTxt = sTxt + ", " + MyTextResource.GetString("F8Mx3")
            Case Else
                Return String.Empty
        End Select

        Return sTxt
    End Function


    ' -------------------------------------------------------------------------------------------------------------------
    ' private positioning functions
    ' -------------------------------------------------------------------------------------------------------------------

    Private Function GearFactor() As Double
        Return (m_lGearFactor * 0.000002)
    End Function

    Private Function DecodePosition() As String
        ' The high word is passed first. Both words belong to the current command line and are
        ' only meaningful for function 1.
        Dim lPos As Long = Dic.IntegerFromWords(m_iStzPosHw, m_iStzPosLw)
        Return Dic.PosDisplay(lPos, m_lGearFactor, False, False) & " "
    End Function

#End Region

End Class
