''' <summary>
''' Smoke-tests Form1 by filling its inputs, clicking two buttons in order, then checking the tree's
''' first grandchild node.
''' </summary>
Module Tests
    Sub Main()
        Dim form As New Form1
        form.Show()
        form.tbPath.Text = "tests"
        form.cbClient.DroppedDown = True
        form.tbNumber.Text = "12"
        form.cbOpenProject.PerformClick()
        form.cbTreeview.PerformClick()
        ' A nonzero exit code marks failure; an empty tree throws here instead.
        If form.tvSubFolders.Nodes(0).Nodes(0).Text <> "Old" Then Environment.Exit(1)
    End Sub
End Module
