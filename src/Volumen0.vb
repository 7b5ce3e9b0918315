''' <summary>
''' The overview. Each page label shows its page and hides the overview until "zurück" shows it
''' again.
''' </summary>
Public Class Volumen0
    Private Sub Seite16_Click(sender As Object, e As EventArgs) Handles Seite16.Click
        Volumen13.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Seite24_Click(sender As Object, e As EventArgs) Handles Seite24.Click
        Volumen23.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Seite27_Click(sender As Object, e As EventArgs) Handles Seite27.Click
        Volumen26.Visible = True
        Me.Visible = False
    End Sub
End Class
