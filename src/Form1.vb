''' <summary>
''' Shows the two text boxes' contents, joined by one space, in a label when the button is clicked.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lblLN_Click(sender As System.Object, e As System.EventArgs) Handles lblLN.Click

    End Sub

    Private Sub cmdCombine_Click(sender As System.Object, e As System.EventArgs) Handles cmdCombine.Click
        ' The space is always added, so "Ann" and an empty box give "Ann ".
        lblDisplay.Text = txtFN.Text + " " + txtLN.Text
    End Sub
End Class
