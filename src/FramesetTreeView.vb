' Maps tab page indexes 0 to 149 to names. When a tree node is selected, it switches the attached
' TabControl to the page whose stored name equals the leaf's text, or the first child's text for a
' branch.
Imports System.ComponentModel

<DesignerCategory("code")> _
Public Class FramesetTreeView
    Inherits TreeView

    Private TabIndexArr(149) As String

    Public Sub SetDic(ByVal TabIndex As Integer, ByVal Name As String)
        TabIndexArr(TabIndex) = Name
    End Sub

    Public Function GetName(ByVal TabIndex As Integer) As String
        Return TabIndexArr(TabIndex)
    End Function

    Public Function GetIndex(ByVal Name As String) As Integer
        ' Returns the lowest index holding Name, or -1 when no slot does.
        Return Array.IndexOf(TabIndexArr, Name)
    End Function

    Public Sub ClearDic()
        ' ReDim without Preserve swaps in an empty array of the same length, so every stored name
        ' is dropped.
        ReDim TabIndexArr(TabIndexArr.Length - 1)
    End Sub


    Public Property TabControl As TabControl

    Public Sub AddNode(ByVal TabIndex As Integer, ByVal Name As String)

        With TabControl.TabPages
            SetDic(TabIndex, Name)
            .Item(TabIndex).Text = Name
        End With
    End Sub


    Public Sub SubAfterSelect(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        OnAfterSelect(e)
    End Sub

    Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
        Dim Name As String
        If (e.Node.Nodes.Count = 0) Then
            Name = e.Node.Text
        Else
            Name = e.Node.FirstNode.Text
        End If
        TabControl.SelectedIndex = GetIndex(Name)
        Focus()

        MyBase.OnAfterSelect(e)
    End Sub

End Class
