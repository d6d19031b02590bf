Public Class FormTests
    ' The main window opens as Program.Main opens it; its Load lists the embedded .xml
    ' files without their prefix and hands the tree the four images of Form1.resx.
    <Fact>
    Sub MainWindowOpensAndLists()
        Using Form As New Form1
            Form.Show()
            Assert.True(Form.Visible)
            Assert.Equal("OfficeCommandbarViewer2019", Form.Text)
            Assert.Equal({"Excel.xml", "Word.xml"}, Form.ListBox1.Items.Cast(Of String)().OrderBy(Function(s) s))
            Assert.Equal(4, Form.TreeView1.ImageList.Images.Count)
            Assert.Equal(New Drawing.Size(16, 16), Form.TreeView1.ImageList.ImageSize)
        End Using
    End Sub

    ' Picking a file builds its tree; picking the other one replaces it and empties the
    ' attribute pane.
    <Fact>
    Sub PickingAFileBuildsItsTree()
        Using Form As New Form1
            Form.Show()
            Form.ListBox1.SelectedItem = "Excel.xml"
            Assert.Equal(1, Form.TreeView1.Nodes.Count)
            Dim Root As TreeNode = Form.TreeView1.Nodes(0)
            Assert.Equal("CommandBars", Root.Text)
            Assert.True(Root.IsExpanded)
            Assert.Equal({"Worksheet Menu Bar", "Standard", "Cell"}, Root.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Dim Controls As TreeNode = Root.Nodes(0).Nodes(0)
            Assert.Equal("Controls", Controls.Text)
            Dim FileMenu As TreeNode = Controls.Nodes(0)
            Assert.Equal("File", FileMenu.Text)
            Assert.Equal("New...", FileMenu.Nodes(0).Text)
            For Each Node In {Root, Root.Nodes(0), Controls, FileMenu}
                Assert.Equal(1, Node.ImageIndex)
                Assert.Equal(1, Node.SelectedImageIndex)
            Next
            ' A leaf keeps the tree's default image, which Windows draws as image 0.
            Assert.Equal(-1, FileMenu.Nodes(0).ImageIndex)

            Form.TreeView1.SelectedNode = Root.Nodes(0)
            Assert.NotEqual("", Form.RichTextBox1.Text)
            Form.ListBox1.SelectedItem = "Word.xml"
            Assert.Equal(1, Form.TreeView1.Nodes.Count)
            ' Word.xml's comment is skipped, not loaded as a node.
            Assert.Equal({"Standard", "Formatting", "Text"}, Form.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Assert.Equal("", Form.RichTextBox1.Text)
        End Using
    End Sub

    ' Selecting a node lists its element's attributes, one name=value a line.
    <Fact>
    Sub SelectingANodeShowsItsAttributes()
        Using Form As New Form1
            Form.Show()
            Form.ListBox1.SelectedItem = "Word.xml"
            Form.TreeView1.SelectedNode = Form.TreeView1.Nodes(0).Nodes(1)
            Assert.Equal("Name=Formatting" & vbNewLine & "Index=2" & vbNewLine & "Type=0" & vbNewLine & "Visible=True" & vbNewLine, Form.RichTextBox1.Text)
        End Using
    End Sub

    ' A renamed node keeps its element.
    <Fact>
    Sub RenamedNodeKeepsItsElement()
        Using Form As New Form1
            Form.Show()
            Form.ListBox1.SelectedItem = "Word.xml"
            Dim Text As TreeNode = Form.TreeView1.Nodes(0).Nodes(2)
            Assert.True(Form.TreeView1.LabelEdit)
            Text.Text = "Renamed"
            Form.TreeView1.SelectedNode = Text
            Assert.Equal("Name=Text" & vbNewLine & "Type=2" & vbNewLine & "Visible=False" & vbNewLine, Form.RichTextBox1.Text)
        End Using
    End Sub
End Class
