''' <summary>
''' Asserts that a new form has exactly one toolbar with seven buttons, each showing an image, and
''' disposes the form afterward.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub ToolbarShowsTheSevenImages()
        Using form As New MainForm
            Dim buttons = form.Controls.OfType(Of ToolStrip).Single().Items.OfType(Of ToolStripButton).ToList()
            Assert.Equal(7, buttons.Count)
            Assert.All(buttons, Sub(button) Assert.NotNull(button.Image))
        End Using
    End Sub
End Class
