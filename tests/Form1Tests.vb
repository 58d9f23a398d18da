''' <summary>
''' Fills the first and last name boxes, clicks the combine button, and expects the label to show
''' both names joined by one space.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub CombineShowsFirstSpaceLast()
        Using form As New WindowsApplication1.Form1()
            ' The form is shown first because PerformClick raises Click only when the button can
            ' be selected, which needs it visible.
            form.Show()
            form.Controls("txtFN").Text = "Ada"
            form.Controls("txtLN").Text = "Lovelace"
            CType(form.Controls("cmdCombine"), Button).PerformClick()
            Assert.Equal("Ada Lovelace", form.Controls("lblDisplay").Text)
        End Using
    End Sub
End Class
