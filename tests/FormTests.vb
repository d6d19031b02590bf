Imports OfficeCommandbarViewer2019

Public Class FormTests
    ' Job 1: the main window opens as Program.Main opens it, and its Load hands the tree the
    ' four images of Form1.resx.
    <Fact>
    Sub MainWindowOpensAndLoads()
        Using Form As New Form1
            Form.Show()
            Assert.True(Form.Visible)
            Assert.Equal("OfficeCommandbarViewer2019", Form.Text)
            Assert.Equal(4, Form.TreeView1.ImageList.Images.Count)
            Assert.Equal(New Drawing.Size(16, 16), Form.TreeView1.ImageList.ImageSize)
        End Using
    End Sub
End Class
