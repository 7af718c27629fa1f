''' <summary>
''' The menu: its level 1 button replaces the menu with the intro screen.
''' </summary>
Public Class frmmenu

    Private Sub btnlvl1_Click(sender As Object, e As EventArgs) Handles Level1Button.Click
        frmintro.Show()
        Me.Hide()
    End Sub
End Class
