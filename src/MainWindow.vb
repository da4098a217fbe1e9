' Main window of a drive-configuration tool: it builds a set of parameter pages, lists them in a
' folder tree by their slash-separated titles, and shows one page at a time. MainTimer drives
' everything after construction. Each tick reads the GLOBAL objects from the shared C_NBMap into
' the status bar and buttons, lets the active page and either the scope or resolver-tuning page
' update, then calls map.send for GLOBAL, GLOBAL_INFO and LOCAL. Buttons and menus mostly write
' values into the map, and the next tick sends them. The user level held by C_Dictionary decides
' which pages appear in the tree, so the tree is rebuilt whenever that level changes.
Option Strict On
Option Explicit On
Imports Microsoft.Win32
Imports System.Resources
Imports System.Threading
Imports System.Globalization

Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built in ParamInit with the shared map and MainTimer; it supplies the timer interval, the
    ''' net and bus-address text, and the connection-selection dialog.
    ''' </summary>
    Private ConnectionData As C_ConnectionData

    Protected dia_Info As DialogInfo, dia_FileTransfer As DialogFileTransfer

    'Run-Time Objekte mit Dim Deklarieren
    Private MyScope As WinScope

    ''' <summary>
    ''' dic and map are created once and handed to every page and dialog, so all pages read and
    ''' write one shared object map.
    ''' </summary>
    Protected dic As C_Dictionary
    Protected map As C_NBMap
    ''' <summary>
    ''' Last control byte read from GLOBAL sub-index 3 on each tick; the Start and Freigabe handlers
    ''' change one bit of this copy and write the result back.
    ''' </summary>
    Protected iNBControl As Integer

    'Scope
    Protected ParamScope As ParamScopeSignal
    ''' <summary>
    ''' These indices record where the scope and resolver-tuning pages sit in ParamPage, so
    ''' AfterSelect can set ScopeSwitch when either page is chosen.
    ''' </summary>
    Protected ParamScopeIndex As Integer
    Protected ParamResolverTuning As C_ParamResolverTuning
    Protected ParamResolverTuningIndex As Integer

    'ParamPageArray
    Protected ParamPageIndex As Integer = -1
    ''' <summary>
    ''' ReDim ParamPage(iPageAmount) makes iPageAmount + 1 slots (0..64), and ParamInit fills
    ''' exactly that many, so adding a page means raising this value.
    ''' </summary>
    Protected iPageAmount As Integer = 64
    ''' <summary>
    ''' Slot 0 is the start page; it is never put in the tree, and folder nodes (Tag 0) show it.
    ''' </summary>
    Protected ParamPage() As C_ParamPage
    ''' <summary>
    ''' Set by AfterSelect and cleared at the end of the next tick, so for one tick the connection
    ''' display ignores the LOCAL quality of the newly chosen page.
    ''' </summary>
    Protected PageChange As Boolean
    ''' <summary>
    ''' 1 makes each tick call ParamScope.MainTimerTick and 2 makes it call
    ''' ParamResolverTuning.MainTimerTick; any other value calls neither.
    ''' </summary>
    Public ScopeSwitch As Integer = 1

    'Parameter Objekte anlegen
    Private Sub ParamInit()
        Dim ii As Integer
        ' Map and dictionary must exist before the scope window and the pages, because every
        ' constructor below receives them.
        dic = New C_Dictionary
        map = New C_NBMap(0)
        MyScope = New WinScope(map, dic)
        ' Every slot must be filled: GenerateTreeStructure walks the whole array and would fail on
        ' an empty entry.
        ReDim ParamPage(iPageAmount)

        ConnectionData = New C_ConnectionData(map, MainTimer)
        ConnectionData.ApplyConnectionData()
        dia_Info = New DialogInfo()

        ' The file-transfer dialog receives the same ParamPage array, which is filled in the lines
        ' below.
        dia_FileTransfer = New DialogFileTransfer(dic, map, MainTimer, ParamPage)

        ' Each page goes into the next slot, so its array position becomes its tree Tag and
        ' depends only on this order.
        ii = 0
        ParamPage(ii) = New ParamLogo(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamGeneralInfo(dic, map)
        ii += 1
        ParamPage(ii) = New ParamGeneralOperationMode(dic, map)
        ii += 1
        ParamPage(ii) = New ParamGeneralMainSettings(dic, map)
        ii += 1
        ParamPage(ii) = New ParamGeneralFlags(dic, map)
        ii += 1
        ParamPage(ii) = New ParamGeneralLimitSwitches(dic, map)
        ii += 1
        ParamPage(ii) = New ParamGeneralBrakeFunction(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamLimitationCurrent(dic, map)
        ii += 1
        ParamPage(ii) = New ParamLimitiationSpeed(dic, map)
        ii += 1
        ParamPage(ii) = New ParamLimitationRamps(dic, map)
        ii += 1
        ParamPage(ii) = New ParamLimitiationTrackingError(dic, map)
        ii += 1
        ParamPage(ii) = New ParamLimitationBrakeCopper(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamMotorGeneral(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotorFeedback(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotorSinusEncoder(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotDigitalEncoderHall(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotorTemperature(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotorGearFactor(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMotorAutoComm(dic, map)
        ii += 1
        ' Index saved before construction, so AfterSelect can recognise this page and switch
        ' ScopeSwitch to 2.
        ParamResolverTuningIndex = ii
        ParamResolverTuning = New C_ParamResolverTuning(dic, map, MyScope)
        ParamPage(ii) = ParamResolverTuning
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamControlStructure(dic, map)
        ii += 1
        ParamPage(ii) = New ParamControlCurrent(dic, map)
        ii += 1
        ParamPage(ii) = New ParamControlSpeed(dic, map)
        ii += 1
        ParamPage(ii) = New ParamControlPosition(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamIOAnalogInput1(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamIOAnalogInput2(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamIOAnalogOutput(dic, map)
        ii += 1
        ParamPage(ii) = New ParamIOAnalogOutput2(dic, map)
        ii += 1
        ParamPage(ii) = New ParamIOGPInAndGPO(dic, map)
        ii += 1
        ParamPage(ii) = New ParamIODigitalEncoder(dic, map)
        ii += 1
        ParamPage(ii) = New ParamIOFrequenzDirection(dic, map)
        ii += 1
        ParamPage(ii) = New ParamIOEncoderOutput(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamScopeIndex = ii
        ' Scope page index is saved in the same way; both this page and all other pages leave
        ' ScopeSwitch at 1.
        ParamScope = New ParamScopeSignal(dic, map, MyScope)
        ParamPage(ii) = ParamScope
        ii += 1
        ParamPage(ii) = New ParamMonitorErrorHistory(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamMonitor(dic, map, 1)
        ii += 1
        ParamPage(ii) = New ParamMonitorXRam(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMonitorRAMEditor(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMonitorAsicPeripheri(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMonitorAsicPotential(dic, map)
        ii += 1
        ParamPage(ii) = New ParamMonitorTroubleShooting(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamSoftwareProgramPointer(dic, map)
        ii += 1
        ParamPage(ii) = New ParamSoftwareCustomerProgram(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamSoftwareFlowControlInstallation(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamSoftwareFlowControlSet(dic, map)
        ii += 1
        ParamPage(ii) = New ParamSoftwareFlowControlGPIN(dic, map)
        ii += 1
        ParamPage(ii) = New ParamSoftwareFlowControlMonitor(dic, map)
        ii += 1
        ParamPage(ii) = New ParamSoftwareLimitSpeedGeneral(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamSoftwareLimitSpeedInfo(dic, map)
        ii += 1
        ParamPage(ii) = New ParamSoftwareEndatInstall(dic, map, MainTimer)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamEndDatFeedback(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestSpeedCommandl(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestHoming(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestOnlinePositioning(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestTableInterpolation(dic, map, MainTimer)
        ii += 1
        ParamPage(ii) = New ParamTestResolverJustage(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestEndatJustage(dic, map)
        ii += 1
        ParamPage(ii) = New ParamTestEndStufe(dic, map)
        ii += 1
        '-----------------------------------------------------------------------------
        ParamPage(ii) = New ParamCANBusGeneral(dic, map)
        ii += 1
        ParamPage(ii) = New ParamCANBusSDO(dic, map)
        ii += 1
        ParamPage(ii) = New ParamCANBusPDO(dic, map)
        ii += 1
        ParamPage(ii) = New ParamCANBusRPDO(dic, map)
        ii += 1
        ParamPage(ii) = New ParamCANBusTPDO(dic, map)
        ii += 1
        ParamPage(ii) = New ParamCANBusFeinInterpolator(dic, map)
        ii += 1
        ParamPage(ii) = New ParamProfibusGeneral(dic, map)
        ii += 1
        ParamPage(ii) = New ParamProfibusApplication(dic, map)

        '-----------------------------------------------------------------------------
        ParamPageIndex = 0

        ' ParamPageIndex must already be 0 here, because selecting a tree node raises AfterSelect,
        ' which first hides ParamPage(ParamPageIndex); with -1 that would fail.
        GenerateTreeStructure()

        ' Sub-indices 1..14 registered here are what MainTimer_Tick reads with getData(GLOBAL, n)
        ' and what the buttons write with setData.
        map.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL, 14)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 1, &HFE8B, C_NBMap.E_ObjSize.ND_BYTE)         'CMD-Type
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 2, &HFFF2, C_NBMap.E_ObjSize.ND_BYTE)         'State
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 3, &HFF52, C_NBMap.E_ObjSize.ND_BYTE)         'Control
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 4, &HFE00, C_NBMap.E_ObjSize.ND_WORD)         'Error
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 5, &HFE10, C_NBMap.E_ObjSize.ND_WORD)         'Warning
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 6, &HFFFF, C_NBMap.E_ObjSize.ND_RESET)        'Reset
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 7, &HFF57, C_NBMap.E_ObjSize.ND_BYTE)         'Aut. Response
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 8, &HFFF8, C_NBMap.E_ObjSize.ND_LONG)         'LifeTick 02
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 9, &HC04E, C_NBMap.E_ObjSize.ND_LONG)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 10, &HFE7E, C_NBMap.E_ObjSize.ND_WORD)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 11, &HFE7C, C_NBMap.E_ObjSize.ND_WORD)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 12, &HFE68, C_NBMap.E_ObjSize.ND_WORD)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 13, &HFE5E, C_NBMap.E_ObjSize.ND_WORD)
        map.setObj(C_NBMap.E_MainIndex.GLOBAL, 14, &HFF05, C_NBMap.E_ObjSize.ND_BYTE)

        'GlobalInfo 10 Objekte
        map.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL_INFO, 10)
        ' Ten word objects at consecutive even addresses: ii = 0 gives &HFE00 and ii = 9 gives
        ' &HFE00 + 18 = &HFE12; the first shares its address with GLOBAL sub-index 4.
        For ii = 0 To 9
            map.setObj(C_NBMap.E_MainIndex.GLOBAL_INFO, ii + 1, &HFE00 + ii * 2, C_NBMap.E_ObjSize.ND_WORD)
        Next ii

        map.errorLogging(True)

        ' Polling starts only after the map and all pages exist, because the first Tick already
        ' uses them.
        MainTimer.Interval = ConnectionData.CycleTime
        MainTimer.Start()

        ' Sets the level menu check marks from the level stored in dic.
        DetermineUserLevel(1)

    End Sub

    ''' <summary>
    ''' Adds each page to the form at one fixed location, hidden, and rebuilds the tree from the
    ''' titles of pages allowed at the current user level. Call it again after a level change to
    ''' show or hide pages.
    ''' </summary>
    Private Sub GenerateTreeStructure()
        Dim iIndex As Integer
        Dim TNode As TreeNode
        Dim NPL As Point, Path As String

        NPL = New Point(217, 40)

        ' BeginUpdate/EndUpdate stop the tree from redrawing once per added node.
        TC_ParamTree.BeginUpdate()

        '-------- alles raus
        TC_ParamTree.Nodes.Clear()

        '------rein
        For iIndex = 0 To ParamPage.Length - 1
            ParamPage(iIndex).Hide()
            Me.Controls.Add(ParamPage(iIndex))
            ParamPage(iIndex).Location = NPL

            '--- Ordner aufbauen
            If iIndex > 0 Then
                ' Page 0 is skipped by the test above; the others appear only if their
                ' VisibleAbUserLevel is at most the current level.
                If (PageAllowedInCurrUserLevel(ParamPage(iIndex).VisibleAbUserLevel)) Then
                    Path = ParamPage(iIndex).getTitle
                    AddingNodes(Path, TC_ParamTree.Nodes, iIndex, ParamPage(iIndex).ImageIndex)
                End If
            End If

        Next iIndex

        TC_ParamTree.EndUpdate()

        ' Selects the first top-level folder (Tag 0); this raises AfterSelect and so shows page 0.
        For Each TNode In TC_ParamTree.Nodes
            If CInt(TNode.Tag) = 0 Then
                TC_ParamTree.SelectedNode = TNode
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recursively walks a slash path such as "Motor/Feedback": the first call takes "Motor",
    ''' reuses or creates that folder (Tag 0, image 0), then recurses with "Feedback". Once the path
    ''' is used up, it adds a leaf with Tag iTag, image imgIndex1 and selected image imgIndex1 + 1.
    ''' </summary>
    Private Sub AddingNodes(ByVal sName As String, ByRef TNode As TreeNodeCollection, ByVal iTag As Integer, ByVal imgIndex1 As Integer)
        Dim ActNode As TreeNode, ChildNode As TreeNode

        ' GetPathName shortens sName in place; sName is ByVal, so the caller's title string is
        ' left unchanged.
        Dim sNodeName As String = GetPathName(sName)

        'Wenn das Ende erreicht ist
        If (sName = String.Empty) Then
            ' An empty remainder means sNodeName was the last path part, so this node is the page
            ' leaf.
            ActNode = TNode.Add(sNodeName)
            ActNode.Tag = iTag
            ActNode.ImageIndex = imgIndex1
            ActNode.SelectedImageIndex = imgIndex1 + 1
            Exit Sub
        End If

        'Jetzt erst checken ob der Ordner schon existiert.
        For Each ChildNode In TNode
            ' Folders are matched only by text within the current level, so pages with the same
            ' prefix share one folder.
            If ChildNode.Text = sNodeName Then
                AddingNodes(sName, ChildNode.Nodes, iTag, imgIndex1)
                Exit Sub
            End If
        Next

        'Wenn der Ordner noch nicht dabei ist
        ActNode = TNode.Add(sNodeName)
        ' Tag 0 marks a folder, which TreeFolderStateCheck and the initial selection rely on.
        ActNode.Tag = 0
        ActNode.ImageIndex = 0
        ActNode.SelectedImageIndex = 0
        AddingNodes(sName, ActNode.Nodes, iTag, imgIndex1)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns the text before the first "/" and removes it, including the slash, from sPath:
    ''' "A/B/C" gives "A" and leaves "B/C". With no slash it returns the whole string and leaves
    ''' sPath empty, which ends the recursion in AddingNodes.
    ''' </summary>
    Private Function GetPathName(ByRef sPath As String) As String
        Dim index As Integer, NodeName As String

        index = sPath.IndexOf("/")
        If index <> -1 Then
            '--------------------- Es wurde ein Slash gefunden
            NodeName = sPath.Substring(0, index)
            sPath = sPath.Remove(0, index + 1)
            Return NodeName
        End If
        '--------------------- Es gibt keine Slash mehr
        NodeName = sPath
        sPath = String.Empty
        Return NodeName
    End Function

    ''' <summary>
    ''' True when the page level is at most the current user level; for example, a level-3 page is
    ''' hidden when the current level is 2.
    ''' </summary>
    Private Function PageAllowedInCurrUserLevel(ByVal PageLevel As Integer) As Boolean
        'is PageLevel higher  than the CurrentLevel -> Hide The Page
        If (PageLevel > dic.GetCurrentUserLevel) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Marks MenuLevel1 for either customer level and MenuLevel0 for USER_EVTEZA; for any other
    ''' level both check marks stay as they are.
    ''' </summary>
    Private Sub DetermineUserLevel(ByVal SubLevel As Integer)
        Select Case dic.GetCurrentUserLevel()
            Case C_NBMap.ND_USERLEVELS.USER_KUNDE_1, C_NBMap.ND_USERLEVELS.USER_KUNDE_2
                MenuLevel1.Checked = True
                MenuLevel0.Checked = False
            Case C_NBMap.ND_USERLEVELS.USER_EVTEZA
                MenuLevel1.Checked = False
                MenuLevel0.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Switches pages: the old page is deactivated and hidden before the new page is activated,
    ''' updated once, shown and raised. A folder's Tag 0 leads to the start page.
    ''' </summary>
    Private Sub TC_ParamTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterSelect
        Dim tn As TreeNode

        ParamPage(ParamPageIndex).ParamDeactive()
        ParamPage(ParamPageIndex).Hide()
        ' Lets the next tick report the connection as OK while the new page's LOCAL objects are
        ' still settling.
        PageChange = True
        tn = TC_ParamTree.SelectedNode
        TC_ParamTree.SelectedNode.ForeColor = System.Drawing.Color.RoyalBlue
        ParamPageIndex = CInt(tn.Tag)
        Select Case ParamPageIndex

            Case ParamScopeIndex
                ScopeSwitch = 1
            Case ParamResolverTuningIndex
                ScopeSwitch = 2
            Case Else
                ScopeSwitch = 1
        End Select

        ParamPage(ParamPageIndex).ParamActive()
        ParamPage(ParamPageIndex).ParamUpdate()
        ParamPage(ParamPageIndex).Show()
        ParamPage(ParamPageIndex).BringToFront()
    End Sub

    ''' <summary>
    ''' The previous selection is painted back to normal before the new one is painted blue in
    ''' AfterSelect. When nothing is selected yet, SelectedNode is Nothing and the exception is
    ''' swallowed.
    ''' </summary>
    Private Sub TC_ParamTree_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TC_ParamTree.BeforeSelect
        Try
            TC_ParamTree.SelectedNode.ForeColor = System.Drawing.SystemColors.ControlText
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expanding or collapsing any folder refreshes the folder icons of the whole tree.
    ''' </summary>
    Private Sub TC_ParamTree_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterExpand
        TreeFolderStateCheck(TC_ParamTree.Nodes)
    End Sub

    Private Sub TC_ParamTree_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterCollapse
        TreeFolderStateCheck(TC_ParamTree.Nodes)
    End Sub

    ''' <summary>
    ''' Folder nodes (Tag 0) get image 1 when expanded and 0 when collapsed, and only folders are
    ''' searched further; page leaves keep their own images.
    ''' </summary>
    Private Sub TreeFolderStateCheck(ByRef TNode As TreeNodeCollection)
        Dim ChildNode As TreeNode
        For Each ChildNode In TNode
            If CInt(ChildNode.Tag) = 0 Then
                If (ChildNode.IsExpanded) Then
                    ChildNode.ImageIndex = 1
                    ChildNode.SelectedImageIndex = 1
                Else
                    ChildNode.ImageIndex = 0
                    ChildNode.SelectedImageIndex = 0
                End If
                TreeFolderStateCheck(ChildNode.Nodes)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs every ConnectionData.CycleTime ms. It shows the GLOBAL values and sends the pending map
    ''' data.
    ''' </summary>
    Private Sub MainTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTimer.Tick
        Dim cp As Integer
        Dim LifeTick02 As Integer
        Dim iError, iWarning As Integer
        Dim iCmdType As Integer
        Dim Flags1 As Integer
        Dim State As Integer
        Dim Pos As Long, Vel As Integer
        Dim iPosWord1, iPosWord2 As Integer
        Dim PosData As Long
        Dim iq_actual As Integer

        Dim iConnState As Boolean
        Dim scState As Boolean
        Dim iBlocking As Integer
        Dim iTempTot As Integer

        'MesszySwitch
        CB_Scope.Checked = MyScope.Visible
        ' The scope checkbox first mirrors the scope window's visibility; a ParamDo(3, 0) result
        ' of 1 or 2 then forces it on or off.
        Select Case ParamScope.ParamDo(3, 0)
            Case 1
                CB_Scope.Checked = True
            Case 2
                CB_Scope.Checked = False
        End Select

        'GlobalInfomation => Type 
        If map.isValid(C_NBMap.E_MainIndex.GLOBAL_INFO) Then
            ' -1 stands for invalid GLOBAL_INFO data.
            LifeTick02 = map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, &H1)
        Else
            LifeTick02 = -1
        End If

        'Bus/Netz und Adresse 
        Me.SBP_NetAndAddress.Text = ConnectionData.GetNetName & " / " & ConnectionData.GetBusAddressName()

        ' Object 7 is rewritten with the same fixed value every tick, so every GLOBAL send
        ' includes it.
        map.setData(C_NBMap.E_MainIndex.GLOBAL, 7, CByte(&H52))
        'Global Objekte
        If map.isValid(C_NBMap.E_MainIndex.GLOBAL) Then
            'Typ
            iCmdType = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H1)

            'Error / Warning
            iError = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H4)
            iWarning = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H5)

            ' Kept in a field, not a local, because CB_Start_Click and CB_Freigabe_Click build
            ' their writes from it.
            iNBControl = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H3)


            '-----------------------------------
            'Temp
            iTempTot = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H8)

            '-----------------------------------
            'AktuellePosition
            PosData = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H9) And &HFFFFFFFFL
            ' The And &HFFFFFFFFL on object 9 keeps its low 32 bits as a non-negative Long (raw -1
            ' becomes 4294967295). Objects 10 and 11 are joined into Pos by dic.IntegerFromWords.
            iPosWord1 = map.getData(C_NBMap.E_MainIndex.GLOBAL, &HA)
            iPosWord2 = map.getData(C_NBMap.E_MainIndex.GLOBAL, &HB)
            Pos = dic.IntegerFromWords(iPosWord1, iPosWord2)

            '-----------------------------------
            'Geschwindigkeit
            Vel = map.getData(C_NBMap.E_MainIndex.GLOBAL, &HC)

            iq_actual = map.getData(C_NBMap.E_MainIndex.GLOBAL, &HD)

            Flags1 = map.getData(C_NBMap.E_MainIndex.GLOBAL, &HE)
            ' Bit 7 of object 14 becomes the State argument (1 or 0) for dic.SpeedDisplay.
            If (Flags1 And 128) <> 0 Then
                State = 1
            Else
                State = 0
            End If

            Me.SBP_TempNd31.Text = TempNd31(iTempTot)


            '-----------------------------------
            'Control Word
            If (iNBControl And 1) > 0 Then
                ' A set bit means the checkbox is off: bit 0 set unchecks Freigabe, and bit 7 set
                ' unchecks Start. After BN_NotAus writes &H81, both boxes clear on the next tick.
                CB_Freigabe.Checked = False
            Else
                CB_Freigabe.Checked = True
            End If

            'Start/Stopbit
            If (iNBControl And &H80) > 0 Then
                CB_Start.Checked = False
            Else
                CB_Start.Checked = True
            End If

            'Type Anzeigen
            Me.SBP_Type.Text = dic.Bezeichnung(dic.My_SHLR(iCmdType, 4))

            'Errormessage
            If (iError = 0 Or (iError And &HFF00) = &HAF00) Then
                ' Zero, or a high byte of &HAF, shows "---"; otherwise the low 12 bits are shown
                ' in hex, so &H2312 shows as &H312. BN_DeleteError writes &HAF00 so that the
                ' display returns to "---".
                Me.SBP_Error.Text = "---"
            Else
                Me.SBP_Error.Text = dic.Int2Hex(12, (iError And &HFFF))
            End If
            ' The tooltip is set even when the text is "---", using dic.FehlerCodeSolve on the
            ' full raw value.
            TT_Status.SetToolTip(SBP_Error, dic.sErrorPreText & dic.FehlerCodeSolve(iError))

            'Warningmessage
            If (iWarning = 0 Or (iWarning And &HFF00) = &HAF00) Then
                Me.SBP_Warning.Text = "---"
            Else
                Me.SBP_Warning.Text = dic.Int2Hex(12, (iWarning And &HFFF))
            End If
            TT_Status.SetToolTip(SBP_Warning, dic.sWarningPreText & dic.FehlerCodeSolve(iWarning))

            LB_ActPos.Text = dic.PosDisplay(Pos, PosData, True, True)
            LB_ActSpeed.Text = dic.SpeedDisplay(Vel, State, PosData, True).ToString("0.0")
            ' The raw 16-bit current is first made signed, then scaled by the factor for the
            ' current type and divided by 256.
            LB_DesTorque.Text = (dic.Unsign2Sign(16, iq_actual) * dic.Effektivstromfaktor(dic.My_SHLR(iCmdType, 4)) / 256.0).ToString("0.0")

            ' Each of the eight state bits turns its status label red; bit 0 controls SBP_NDSt0,
            ' up to bit 7 for SBP_NDSt7.
            cp = map.getData(C_NBMap.E_MainIndex.GLOBAL, &H2)
            If (cp And 1) > 0 Then
                Me.SBP_NDSt0.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt0.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 2) > 0 Then
                Me.SBP_NDSt1.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt1.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 4) > 0 Then
                Me.SBP_NDSt2.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt2.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 8) > 0 Then
                Me.SBP_NDSt3.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt3.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 16) > 0 Then
                Me.SBP_NDSt4.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt4.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 32) > 0 Then
                Me.SBP_NDSt5.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt5.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            ' Bit 6 also greys the reset label and re-enables Start and Freigabe, undoing what the
            ' ParamUpdate failure branch below does.
            If (cp And 64) > 0 Then
                Me.SBP_NDSt6.ForeColor = System.Drawing.Color.Red
                Me.SBP_Reset.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
                Me.CB_Start.Enabled = True
                Me.CB_Freigabe.Enabled = True
            Else
                Me.SBP_NDSt6.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If

            If (cp And 128) > 0 Then
                Me.SBP_NDSt7.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt7.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)
            End If
        Else
            ' Without valid GLOBAL data the type, error and warning fields show "---", and the
            ' checkboxes keep their last state.
            Me.SBP_Type.Text = "---"

            iBlocking = map.getErrorCount(C_NBMap.E_MainIndex.GLOBAL_INFO)
            Me.SBP_Error.Text = "---"
            Me.SBP_Warning.Text = "---"
        End If

        '-----------------------------------
        'Verbindungsüberwachung
        If ParamPageIndex > 0 Then
            ' The start page (index 0) does not require LOCAL quality; any other page does.
            iConnState = map.ConnectionQuality(C_NBMap.E_MainIndex.LOCAL)
        Else
            iConnState = True
        End If

        ' OK needs GLOBAL quality plus either LOCAL quality or a page change in this tick.
        ' Otherwise it shows error if GLOBAL has logged errors, or pending if it has none.
        If (map.ConnectionQuality(C_NBMap.E_MainIndex.GLOBAL) And (iConnState Or PageChange)) Then
            SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnOk)
        Else
            If map.getErrorCount(C_NBMap.E_MainIndex.GLOBAL) > 0 Then
                SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnError)
            Else
                SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnPending)
            End If
        End If

        'ParamPage
        If ParamPage(ParamPageIndex).isActive Then
            ' A False result from the active page triggers the emergency stop, paints the reset
            ' label red and locks Start and Freigabe until state bit 6 appears.
            scState = ParamPage(ParamPageIndex).ParamUpdate()
            If scState = False Then
                Me.SBP_Reset.ForeColor = System.Drawing.Color.Red
                Me.BN_NotAus.PerformClick()
                Me.CB_Start.Enabled = False
                Me.CB_Freigabe.Enabled = False
            End If
        End If

        Select Case ScopeSwitch
            Case 1
                ParamScope.MainTimerTick()
            Case 2
                ParamResolverTuning.MainTimerTick()
        End Select



        ' Everything written with setData since the last tick, by this tick or by button handlers,
        ' goes out here; -1, -1 is passed for each group.
        map.send(C_NBMap.E_MainIndex.GLOBAL, -1, -1)
        map.send(C_NBMap.E_MainIndex.GLOBAL_INFO, -1, -1)
        map.send(C_NBMap.E_MainIndex.LOCAL, -1, -1)
        ' Cleared only after the connection check, so a page change affects exactly one tick.
        PageChange = False

        ' While LOCAL_DATA has registered objects the tree is disabled, so the page cannot change.
        ' It is re-enabled and focused once, when the count returns to -1.
        If map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA) > -1 Then
            TC_ParamTree.Enabled = False
        Else
            If Not (TC_ParamTree.Enabled) Then
                TC_ParamTree.Enabled = True
                TC_ParamTree.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Converts a packed 32-bit value into a temperature string from the largest of its four bytes.
    ''' Zero, or a hex string too short to split, gives "???".
    ''' </summary>
    Private Function TempNd31(ByVal iTempTot As Integer) As String
        Dim Tnd30s As Double, ii As Integer
        Dim sTemp As String = String.Empty
        Dim iTempPart As Integer()
        ReDim iTempPart(3)

        'Prüfen ob ND31 initalisiert ist 
        'Nichtinitalisiert sind nur 0 dann ???
        If iTempTot = 0 Then Return "???"

        'Umrechnung MSW 15 --> 28LSB
        sTemp = dic.Int2Hex(32, iTempTot)
        Dim iMaxTemp As Integer = 0
        Try
            ' Splits the hex text into four two-digit pairs; for example, "0A1B3320" gives bytes
            ' 10, 27, 51 and 32, and the maximum is 51.
            For ii = 0 To 3
                iTempPart(ii) = CInt("&h" & sTemp.Substring(ii * 2, 2))
                If iTempPart(ii) > iMaxTemp Then iMaxTemp = iTempPart(ii)
            Next
        Catch ex As Exception
            Return "???"
        End Try

        'Temperatur schätzen
        Tnd30s = (Math.Log(56.32 / iMaxTemp - 0.1) / 3425.0)
        ' With maximum 51: ln(56.32/51 - 0.1) / 3425 is about 1.2568E-6; adding DC30 gives
        ' 0.00335696, whose inverse is 297.888, and subtracting 272.5 yields "25.4 °C". Larger
        ' byte values give higher temperatures, for example 255 gives about 92.6 °C.
        Dim DC30 As Double = 0.003355704697986577
        Return (-272.5 + 1.0 / (Tnd30s + DC30)).ToString("0.0") & " °C"
    End Function

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Before the transfer dialog opens, the drive is emergency-stopped, the first tree node is
    ''' selected (which switches pages), and the scope gets ParamDo(2, 0), the same call as
    ''' unchecking CB_Scope.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        BN_NotAus.PerformClick()
        TC_ParamTree.SelectedNode = TC_ParamTree.Nodes.Item(0)
        ParamScope.ParamDo(2, 0)
        ' MenuItem4 passes True and MenuItem5 passes False; the rest of the sequence is identical.
        dia_FileTransfer.SelectLoadSave(True)
        dia_FileTransfer.MyShowDialog()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        BN_NotAus.PerformClick()
        TC_ParamTree.SelectedNode = TC_ParamTree.Nodes.Item(0)
        ParamScope.ParamDo(2, 0)
        dia_FileTransfer.SelectLoadSave(False)
        dia_FileTransfer.MyShowDialog()
    End Sub

    Private Sub MenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem99.Click
        ConnectionData.SelectConnectionData(Me)
    End Sub

    ''' <summary>
    ''' Menu reset does exactly what the reset button does.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        BN_Reset.PerformClick()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        dia_Info.MyShowDialog()
    End Sub

    ''' <summary>
    ''' Forwards to whichever page is currently shown.
    ''' </summary>
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        ParamPage(ParamPageIndex).Copy()
    End Sub

#Region " EventHandlers LevelMenu "
    Private Sub MenuLevel0sub1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(1)
        GenerateTreeStructure()
    End Sub
    Private Sub MenuLevel0sub2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(2)
        GenerateTreeStructure()
    End Sub
    ''' <summary>
    ''' Each level item changes the password state in dic, refreshes the menu check marks, then
    ''' rebuilds the tree so pages above the new level disappear or reappear.
    ''' </summary>
    Private Sub MenuLevel0sub3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLevel0.Click
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(3)
        GenerateTreeStructure()
    End Sub
    Private Sub MenuLevel0sub4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(4)
        GenerateTreeStructure()
    End Sub

    ''' <summary>
    ''' Passes True to ChangeCurrentPassWord; the level items above pass False.
    ''' </summary>
    Private Sub MenuLevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLevel1.Click
        dic.ChangeCurrentPassWord(True)
        DetermineUserLevel(0)
        GenerateTreeStructure()
    End Sub
#End Region

    ''' <summary>
    ''' Saves "en-US" as the per-user language, ignoring registry errors, and asks whether to close.
    ''' The new culture takes effect only when the constructor reads it at the next start. The check
    ''' marks swap at once even if the user answers No.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        If Not (MenuItem12.Checked) Then
            MenuItem12.Checked = True
            MenuItem13.Checked = False
            Dim iReturn As Integer
            Dim regKey As RegistryKey
            Dim rm As ResourceManager

            Try
                regKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
                regKey.SetValue("Sprache", "en-US")
                regKey.Close()
            Catch ex As Exception
            End Try

            ' The question text comes from the MessageMBX resources in the current UI culture,
            ' which is still the old one.
            rm = New ResourceManager("ND30Cfg.MessageMBX", GetType(MainWindow).Assembly)

            iReturn = MessageBox.Show(rm.GetString("LanguageChangeMsg"), String.Empty, _
                      MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If (iReturn = DialogResult.Yes) Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' German counterpart of MenuItem12_Click, storing "de-DE".
    ''' </summary>
    Private Sub MenuItem13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        If Not (MenuItem13.Checked) Then
            MenuItem13.Checked = True
            MenuItem12.Checked = False
            Dim iReturn As Integer
            Dim regKey As RegistryKey
            Dim rm As ResourceManager

            Try
                regKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND30Cfg")
                regKey.SetValue("Sprache", "de-DE")
                regKey.Close()
            Catch ex As Exception
            End Try

            rm = New ResourceManager("ND30Cfg.MessageMBX", GetType(MainWindow).Assembly)

            iReturn = MessageBox.Show(rm.GetString("LanguageChangeMsg"), String.Empty, _
                      MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If (iReturn = DialogResult.Yes) Then
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes 1 to GLOBAL sub-index 6 (registered as ND_RESET); it goes out with the next tick's
    ''' send.
    ''' </summary>
    Private Sub BN_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Reset.Click
        SBP_Reset.ForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.GrayText)

        map.setData(C_NBMap.E_MainIndex.GLOBAL, 6, 1)
    End Sub

    Private Sub CB_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Start.Click
        If CB_Start.Checked Then
            ' Checked clears bit 7 and unchecked sets it, matching how the tick reads the bit. And
            ' &H7F also keeps only the low 7 bits.
            map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iNBControl And &H7F)
        Else
            map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iNBControl Or &H80)
        End If

    End Sub

    ''' <summary>
    ''' Same scheme for bit 0: &amp;HFE clears it and keeps the rest of the low byte, and Or 1 sets
    ''' it.
    ''' </summary>
    Private Sub CB_Freigabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Freigabe.Click
        If CB_Freigabe.Checked Then
            map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iNBControl And &HFE)
            'Freigabesoftware
        Else
            map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, iNBControl Or &H1)
            'Freigabesoftware
        End If

    End Sub

    ''' <summary>
    ''' Writing &amp;HAF00 makes the tick show "---" for the error field; the warning is simply
    ''' zeroed.
    ''' </summary>
    Private Sub BN_DeleteError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_DeleteError.Click
        map.setData(C_NBMap.E_MainIndex.GLOBAL, 4, &HAF00)
        map.setData(C_NBMap.E_MainIndex.GLOBAL, 5, 0)
    End Sub

    ''' <summary>
    ''' ParamDo(1, 0) when the box is checked, ParamDo(2, 0) when unchecked; the tick may override
    ''' the box again through ParamDo(3, 0).
    ''' </summary>
    Private Sub CB_Scope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Scope.Click
        If CB_Scope.Checked Then
            ParamScope.ParamDo(1, 0)
        Else
            ParamScope.ParamDo(2, 0)
        End If
    End Sub

    ''' <summary>
    ''' Sets both control bits (&amp;H81) and sends at once instead of waiting for the next tick.
    ''' MenuItem4, MenuItem5 and the ParamUpdate failure path use it through PerformClick.
    ''' </summary>
    Private Sub BN_NotAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_NotAus.Click
        map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, &H81)
        map.send(C_NBMap.E_MainIndex.GLOBAL, -1, -1)
    End Sub

    ''' <summary>
    ''' Menu Marker setzen
    ''' </summary>
    ''' <param name="sCultureName"></param>
    ''' <remarks></remarks>
    Private Sub CultureCheck(ByVal sCultureName As String)
        ' Only "de-DE" marks MenuItem13; any other name, including an empty one, marks MenuItem12.
        Select Case sCultureName
            Case "de-DE"
                MenuItem13.Checked = True
                MenuItem12.Checked = False
            Case Else
                MenuItem12.Checked = True
                MenuItem13.Checked = False
        End Select
    End Sub

    ''' <summary>
    ''' Construction order matters. The UI culture is set before InitializeComponent so localized
    ''' designer resources load, and ParamInit runs after it because it uses MainTimer, the tree and
    ''' the form's controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Dim sCS As String
        Try
            Dim keyBase As String = "Software\Evteza\ND30Cfg"
            Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(keyBase)
            ' A missing value returns an empty string, and New CultureInfo("") gives the invariant
            ' culture.
            sCS = regKey.GetValue("Sprache", String.Empty).ToString()
            regKey.Close()
        Catch e As Exception
            ' Any registry failure falls back to English.
            sCS = "en-US"
        End Try
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(sCS)
        InitializeComponent()                                   'Must be there
        Me.CenterToScreen()
        Me.MaximizeBox = False
        ParamInit()
        CultureCheck(sCS)
    End Sub

    ''' <summary>
    ''' Starts the message loop with the default MainWindow instance, whose constructor does all the
    ''' setup.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(My.Forms.MainWindow)

    End Sub

End Class
