' Shows the trigger window with this program's own command line as the trigger, then prints the
' text box and every tree node, indented two spaces a level.
Module Harness

    Sub Main()
        Dim Window As New PDMWorks_Triggers.Form1
        Window.Show()
        Console.WriteLine(Window.Controls.Find("TextBox1", True)(0).Text)
        PrintNodes(CType(Window.Controls.Find("tv1", True)(0), TreeView).Nodes, 0)
        Window.Close()
    End Sub

    Private Sub PrintNodes(ByVal Nodes As TreeNodeCollection, ByVal Depth As Integer)
        For Each Node As TreeNode In Nodes
            Console.WriteLine(Space(2 * Depth) & Node.Text)
            PrintNodes(Node.Nodes, Depth + 1)
        Next
    End Sub

End Module
