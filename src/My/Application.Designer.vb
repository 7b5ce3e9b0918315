Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Volumen.Volumen0
        End Sub

        ' Under Mono, the text of an AutoSize label with a border and a back colour is not drawn
        ' unless compatible (GDI+) text rendering is used.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
