''' <summary>
''' Checks the window's title and tab count at start, and that choosing a node in the help tree puts
''' that topic's text, including the tabs' formulas, into the rich text box.
''' </summary>
Public Class StartAndHelpTests
    <Fact>
    Public Sub WindowOpensWithItsTitleAndNineTabs()
        Using form = OpenOn(Function(f) f.TabPage8)
            Assert.Equal("GEOMETRIC DESIGN (1.1)", form.Text)
            Assert.Equal(9, form.TabControl1.TabPages.Count)
            Assert.Contains("choose a topic", form.RichTextBox1.Text.ToLower())
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingATopicShowsItsText()
        Using form = OpenOn(Function(f) f.TabPage7)
            ' Nodes looks nodes up by key, and setting SelectedNode on the shown form refreshes
            ' the text.
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("Terrain Classification")
            Assert.Contains("Percent cross slope of the country", form.RichTextBox1.Text)

            form.TreeView1.SelectedNode = form.TreeView1.Nodes("Sight dist").Nodes("OSD")
            Assert.Contains("OSD = d1+d2+d3", form.RichTextBox1.Text)

            ' The formulas read as the tabs compute them.
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("Superelevation")
            ' The trailing space is part of the string that must match.
            Assert.Contains("Va = (0.22*g*R)^0.5 ", form.RichTextBox1.Text)
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("transition")
            Assert.Contains("Ls1 = (0.0215*V^3/(C*R))", form.RichTextBox1.Text)
            form.TreeView1.SelectedNode = form.TreeView1.Nodes("summit")
            Assert.Contains("8*H/N", form.RichTextBox1.Text)
        End Using
    End Sub
End Class
