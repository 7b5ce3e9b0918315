Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises events as a user does, through the controls' own On... methods, so that the pages'
''' Handles clauses run.
''' </summary>
Friend Module Ui
    Friend ReadOnly Property Forms As Global.Volumen.My.MyProject.MyForms
        Get
            Return Global.Volumen.My.MyProject.Forms
        End Get
    End Property

    Friend Function Page(name As String) As Form
        Return CType(Forms.GetType().GetProperty(name).GetValue(Forms), Form)
    End Function

    Friend Function Part(form As Form, name As String) As Control
        Return form.Controls(name)
    End Function

    Friend Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Friend Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Types text into an entry box and presses Enter; closes the message box it opens.</summary>
    Friend Sub Answer(box As Control, text As String)
        box.Text = text
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal Then f.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Finally
            closer.Dispose()
        End Try
    End Sub
End Module

''' <summary>Each test starts on fresh default instances of the forms.</summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each name In {"Volumen0", "Volumen13", "Volumen14", "Volumen23", "Volumen24", "Volumen26"}
            Forms.GetType().GetProperty(name).SetValue(Forms, Nothing)
        Next
    End Sub
End Class
