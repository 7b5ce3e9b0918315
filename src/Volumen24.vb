''' <summary>
''' Label4 shows the overview Volumen0 again and closes this page.
''' </summary>
Public Class Volumen24
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Volumen0.Visible = True
        Me.Close()
    End Sub
End Class
