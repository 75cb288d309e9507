''' <summary>
''' Exercises the Tutorial form by looking up its controls by name. One test requires its list to
''' hold, for each number from 1 to 19, an entry starting with that number, a period and a space.
''' The other clicks the toolbar button twice and expects one images window, with no picture before
''' a selection and a picture after selecting entries 0 and 8. Clearing the image between the two
''' selections shows the second selection loaded a picture of its own.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub TutorialListsTheGuideSteps()
        Using window As New Tutorial()
            Dim steps = CType(window.Controls("ListBox1"), ListBox).Items.Cast(Of String)()
            For number = 1 To 19
                Dim prefix = number & ". "
                Assert.Contains(steps, Function(line) line.StartsWith(prefix))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ImagesButtonOpensOneWindowShowingTheChosenPicture()
        Using window As New Tutorial()
            Dim button = CType(window.Controls("ToolStrip1"), ToolStrip).Items("ToolStripButton1")
            button.PerformClick()
            button.PerformClick()
            Dim opened = Application.OpenForms.OfType(Of images)().ToList()
            Assert.Single(opened)
            Dim pictures = CType(opened(0).Controls("ListBox1"), ListBox)
            Dim shown = CType(opened(0).Controls("PictureBox1"), PictureBox)
            Assert.Null(shown.Image)
            pictures.SelectedIndex = 0
            Assert.NotNull(shown.Image)
            shown.Image = Nothing
            pictures.SelectedIndex = 8
            Assert.NotNull(shown.Image)
            opened(0).Close()
        End Using
    End Sub
End Class
