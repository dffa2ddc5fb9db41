''' <summary>
''' Checks that PlotBuilder.nodeSorter, given a sortProperty of "Text" and set as a TreeView's
''' sorter, orders three added nodes alphabetically by their text.
''' </summary>
Public Class NodeSorterTests

    <Fact>
    Public Sub SortsNodesByTheNamedProperty()
        Dim tree As New TreeView()
        tree.Nodes.Add("Chapter C")
        tree.Nodes.Add("Chapter A")
        tree.Nodes.Add("Chapter B")
        tree.TreeViewNodeSorter = New PlotBuilder.nodeSorter With {.sortProperty = "Text"}
        tree.Sort()
        Assert.Equal({"Chapter A", "Chapter B", "Chapter C"}, tree.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
    End Sub

End Class
