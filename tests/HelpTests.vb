<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class HelpTests
    <Fact>
    Public Sub LoginNodeShowsTheLoginPage()
        Dim help As New FRMHELP
        help.Show()
        ' Selecting the node alone, with no click, must load the login help into rtb1.
        help.TreeView1.SelectedNode = help.TreeView1.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Login")
        Assert.StartsWith("The Software will only open on valid login", help.rtb1.Text)
        help.Close()
    End Sub
End Class
