Imports System.Windows.Forms

' The form resources (src/*.resx): MainWindow's own start builds every page and dialog from them,
' the tree lists the pages under their titles, and every shown control lies in its container
' without covering another.
Public Class FormResourcesTests
    Inherits DriveTest

    ' MainWindow with its pages and dialogs in reach.
    Private Class Window
        Inherits MainWindow
        Public ReadOnly Property Pages As C_ParamPage()
            Get
                Return ParamPage
            End Get
        End Property
        Public ReadOnly Property Dialogs As Form()
            Get
                Return New Form() {dia_Info, dia_FileTransfer, New DialogPassword(), New DialogRegister(dic), _
                                   New WinScope(map, dic), New C_DialogConnect(map, New C_ConnectionData(map, New Timer()))}
            End Get
        End Property
    End Class

    Private Shared Sub AssertLaidOut(ByVal Owner As String, ByVal c As Control)
        Dim Kids As New List(Of Control)
        For Each k As Control In c.Controls
            If k.Visible Then Kids.Add(k)
        Next
        For i As Integer = 0 To Kids.Count - 1
            Assert.True(Kids(i).Width > 0 And Kids(i).Height > 0, Owner & ": " & Kids(i).Name & " has no size")
            For j As Integer = i + 1 To Kids.Count - 1
                Assert.False(Kids(i).Bounds.IntersectsWith(Kids(j).Bounds), Owner & ": " & Kids(i).Name & " covers " & Kids(j).Name)
            Next
            If TypeOf Kids(i) Is GroupBox Or TypeOf Kids(i) Is Panel Or TypeOf Kids(i) Is TabControl Or TypeOf Kids(i) Is TabPage Then
                AssertLaidOut(Owner, Kids(i))
            End If
        Next
    End Sub

    Private Shared Sub Leaves(ByVal Nodes As TreeNodeCollection, ByVal Path As String, ByVal Found As Dictionary(Of Integer, String))
        For Each n As TreeNode In Nodes
            If n.Nodes.Count = 0 Then Found(CInt(n.Tag)) = Path & n.Text Else Leaves(n.Nodes, Path & n.Text & "/", Found)
        Next
    End Sub

    <Fact>
    Public Sub MainWindowBuildsEveryPageAndDialogReadable()
        Dim w As Window = Start(Of Window)()
        AssertLaidOut("MainWindow", w)
        Dim Tree As TreeView = Nothing
        For Each c As Control In w.Controls
            If TypeOf c Is TreeView Then Tree = CType(c, TreeView)
        Next
        Dim Found As New Dictionary(Of Integer, String)
        Leaves(Tree.Nodes, "", Found)

        Assert.Equal(65, w.Pages.Length)
        For i As Integer = 1 To w.Pages.Length - 1
            Dim p As C_ParamPage = w.Pages(i)
            If p.VisibleAbUserLevel = 0 Then Assert.Equal(p.getTitle(), Found(i))
            p.Show()
            AssertLaidOut(p.GetType().Name, p)
            p.Hide()
        Next
        For Each d As Form In w.Dialogs
            d.Show()
            AssertLaidOut(d.GetType().Name, d)
            d.Dispose()
        Next
    End Sub
End Class
