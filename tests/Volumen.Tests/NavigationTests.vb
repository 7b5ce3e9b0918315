''' <summary>
''' Checks page navigation: Label4 on every content page shows the overview and disposes the page,
''' and Label22 opens the next page with its title.
''' </summary>
Public Class NavigationTests
    Inherits FormsTest

    <Theory>
    <InlineData("Volumen13")>
    <InlineData("Volumen14")>
    <InlineData("Volumen23")>
    <InlineData("Volumen24")>
    <InlineData("Volumen26")>
    Public Sub Zurueck_shows_the_overview_and_closes_the_page(page As String)
        Dim p = Ui.Page(page)
        p.Show()
        Click(Part(p, "Label4"))
        Assert.True(Forms.Volumen0.Visible)
        ' IsDisposed shows the page was closed, not just hidden.
        Assert.True(p.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Volumen13", "Volumen14", "Volumen Inhalt Seite 17")>
    <InlineData("Volumen23", "Volumen24", "Volumen Inhalt Seite 25")>
    Public Sub Mehr_opens_the_next_page(page As String, nextPage As String, title As String)
        Dim p = Ui.Page(page)
        p.Show()
        Click(Part(p, "Label22"))
        ' Ui.Page reads the default instance, so this is the form that the click showed.
        Assert.True(Ui.Page(nextPage).Visible)
        Assert.Equal(title, Ui.Page(nextPage).Text)
        Assert.True(p.IsDisposed)
    End Sub
End Class
