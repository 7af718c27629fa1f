''' <summary>
''' The intro screen: its start button opens the level 1 form and leaves the intro open.
''' </summary>
Public Class frmintro

    Private Sub btnstart_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Level1Form.Show()
    End Sub
End Class
