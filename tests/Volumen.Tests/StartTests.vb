Imports System.Reflection

Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub Main_form_is_the_overview()
        ' OnCreateMainForm and MainForm are non-public members, so reflection calls the one and
        ' reads the other; the result must be the default Volumen0 instance.
        Dim app = Global.Volumen.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.Same(Forms.Volumen0, app.GetType().GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Theory>
    <InlineData("Seite16", "Volumen13")>
    <InlineData("Seite24", "Volumen23")>
    <InlineData("Seite27", "Volumen26")>
    Public Sub Page_label_opens_its_page_and_hides_the_overview(label As String, page As String)
        ' The overview is shown first so that the click can be seen hiding it.
        Forms.Volumen0.Show()
        Click(Part(Forms.Volumen0, label))
        Assert.True(Ui.Page(page).Visible)
        Assert.False(Forms.Volumen0.Visible)
    End Sub
End Class
