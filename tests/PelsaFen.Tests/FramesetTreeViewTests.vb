''' <summary>
''' Checks that selecting a FramesetTreeView node selects the TabControl page mapped to the node's
''' text through SetDic. "Receive" selects index 1 and "Common" selects index 0. The parent
''' "Channels" has no entry of its own, so it selects the tab of its first child, "Send", which is
''' index 2.
''' </summary>
Public Class FramesetTreeViewTests

    <Fact>
    Public Sub SelectingNode_SelectsTabByName_ParentSelectsFirstChildsTab()
        Using tc As New TabControl, tv As New FramesetTreeView
            tc.TabPages.Add("A")
            tc.TabPages.Add("B")
            tc.TabPages.Add("C")
            tv.TabControl = tc
            tv.SetDic(0, "Common")
            tv.SetDic(1, "Receive")
            tv.SetDic(2, "Send")
            Dim parent As TreeNode = tv.Nodes.Add("Channels")
            parent.Nodes.Add("Send")
            parent.Nodes.Add("Receive")
            Dim common As TreeNode = tv.Nodes.Add("Common")

            tv.SubAfterSelect(New TreeViewEventArgs(parent.Nodes(1)))
            Assert.Equal(1, tc.SelectedIndex)
            tv.SubAfterSelect(New TreeViewEventArgs(parent))
            Assert.Equal(2, tc.SelectedIndex)
            tv.SubAfterSelect(New TreeViewEventArgs(common))
            Assert.Equal(0, tc.SelectedIndex)
        End Using
    End Sub

End Class
