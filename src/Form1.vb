' Lists the XML files embedded in the assembly, and for the one picked, shows it as a tree and as
' raw text in a browser pane. A dictionary maps each tree node to the XML element it was built
' from, and tree construction fills it. Selecting a node then uses that map to show the element's
' attributes. Each new file selection replaces the map, so lookups only cover the current tree.
Imports System.IO
Imports System.Xml

Public Class Form1
    Dim ASM As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
    Dim Stream1 As IO.Stream
    Dim Reader As IO.StreamReader
    Dim Doc As Xml.XmlDocument
    Dim Root_XML As Xml.XmlElement
    Dim Root_Tree
    Dim dic As Dictionary(Of TreeNode, XmlElement)

    Private Function GetStream(ByVal ResourcePath As String) As Stream
        Return ASM.GetManifestResourceStream(ResourcePath)
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim AllName() As String = ASM.GetManifestResourceNames
        Dim ResourceName As String
        For Each ResourceName In AllName
            ' The prefix is stripped for display, and the selection handler adds it back, so
            ' "OfficeCommandbarViewer2019.Word.xml" appears as "Word.xml".
            If ResourceName.EndsWith(".xml") Then ListBox1.Items.Add(ResourceName.Replace("OfficeCommandbarViewer2019.", ""))
        Next
        With WebBrowser1
            .ScriptErrorsSuppressed = True
            .IsWebBrowserContextMenuEnabled = False
        End With
        With TreeView1
            .LabelEdit = True
            .ImageList = ImageList1
        End With
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Stream1 = GetStream("OfficeCommandbarViewer2019." & ListBox1.Text)
        Doc = New Xml.XmlDocument
        ' With no resolver, external DTDs and entities are not fetched during Load.
        Doc.XmlResolver = Nothing
        dic = New Dictionary(Of TreeNode, XmlElement)
        Doc.Load(Stream1)
        Stream1.Close()
        Root_XML = Doc.DocumentElement
        RichTextBox1.Text = ""
        TreeView1.Nodes.Clear()
        Root_Tree = TreeView1.Nodes.Add(Root_XML.Name)
        ' The root is registered too, so selecting it shows its attributes.
        dic.Item(Root_Tree) = Root_XML
        Root_Tree.ImageIndex = 1
        Root_Tree.SelectedImageIndex = 1
        XML2Tree(Doc.DocumentElement, Root_Tree)
        Root_Tree.Expand()

        ' A second stream is opened because Doc.Load consumed the first and it was closed.
        Stream1 = GetStream("OfficeCommandbarViewer2019." & ListBox1.Text)
        Reader = New IO.StreamReader(Stream1)
        WebBrowser1.DocumentText = "<?xml version='1.0'?>" & vbNewLine & Reader.ReadToEnd
        Reader.Close()

    End Sub

    ''' <summary>
    ''' Walks only element children, skipping text and comments, and labels each node with its Name
    ''' attribute, else Caption, else the tag name. HasChildNodes also counts text, so a text-only
    ''' element gets image 1 without tree children.
    ''' </summary>
    Private Sub XML2Tree(ByRef CurrentElement As Xml.XmlElement, ByVal CurrentNode As TreeNode)
        Dim ReadNode As TreeNode
        Dim NodeName As String
        Dim child As Xml.XmlElement
        For Each child In CurrentElement.ChildNodes.OfType(Of Xml.XmlElement)()
            If child.HasAttribute("Name") Then
                NodeName = child.GetAttribute("Name")
            ElseIf child.HasAttribute("Caption") Then
                NodeName = child.GetAttribute("Caption")
            Else
                NodeName = child.Name
            End If
            ReadNode = CurrentNode.Nodes.Add(NodeName)
            dic.Item(ReadNode) = child
            If child.HasChildNodes Then
                ReadNode.ImageIndex = 1
                ReadNode.SelectedImageIndex = 1
                XML2Tree(child, ReadNode)
            End If
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Every node was added to the map during building, so the lookup finds it.
        Dim CurrentElement As Xml.XmlElement = dic.Item(e.Node)
        Dim ListOfAttributes As String = String.Empty
        Dim eachattribute As Xml.XmlAttribute
        With CurrentElement
            For Each eachattribute In .Attributes
                ' Builds one "name=value" line per attribute; an element without attributes clears
                ' the box.
                ListOfAttributes &= eachattribute.Name & "=" & eachattribute.Value & vbNewLine
            Next
        End With
        RichTextBox1.Text = ListOfAttributes
    End Sub

End Class
