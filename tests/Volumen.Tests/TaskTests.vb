''' <summary>
''' Checks what clicking a task button does: the button is disabled, and the task's entry box,
''' figure and solution button appear. It also checks that the task texts end with the expected gap
''' and unit.
''' </summary>
Public Class TaskTests
    Inherits FormsTest

    <Fact>
    Public Sub Task_with_entry_box_opens_once_with_its_gap()
        Dim p = Forms.Volumen13
        p.Show()
        ' Aufgabe1 is disabled after one click, so a task opens only once.
        Click(p.Aufgabe1)
        Assert.False(p.Aufgabe1.Enabled)
        Assert.True(p.Eintrag1.Visible)
        ' The run of spaces after "b =" is the gap left for Eintrag1.
        Assert.EndsWith("Würfelseite b und der Abfall A? b =          cm", p.Text1.Text)
    End Sub

    <Fact>
    Public Sub Task_with_figure_shows_it_and_its_solution_button()
        Dim p = Forms.Volumen13
        p.Show()
        Click(p.Aufgabe2)
        Assert.True(p.Loesung2.Visible)
        Assert.True(p.Bild1.Visible)
        ' Equal sizes show that Bild1 holds the Aufgabe193 resource image.
        Assert.Equal(Global.Volumen.My.Resources.Aufgabe193.Size, p.Bild1.Image.Size)
        ' Opening another task hides the figure of the previous one.
        Click(p.Aufgabe4)
        Assert.False(p.Bild1.Visible)
    End Sub

    <Fact>
    Public Sub Alveoli_task_asks_for_square_centimetres()
        Dim p = Forms.Volumen23
        p.Show()
        Click(p.Aufgabe6)
        Assert.True(p.Eintrag8a.Visible)
        Assert.EndsWith("hat? O =                cm².", p.Text6.Text)
    End Sub

    <Fact>
    Public Sub Task_on_last_page_shows_its_figure()
        Dim p = Forms.Volumen26
        p.Show()
        Click(p.Aufgabe8)
        Assert.True(p.Eintrag11.Visible)
        Assert.True(p.Bild1.Visible)
        Assert.NotNull(p.Bild1.Image)
    End Sub

    <Theory>
    <InlineData("Volumen13", "Text1 Text3 Text6 Text10")>
    <InlineData("Volumen23", "Text3 Text4 Text5 Text6 Text8 Text11 Text13")>
    <InlineData("Volumen26", "Text10 Text14")>
    Public Sub Task_texts_from_the_resources_are_present(page As String, texts As String)
        Dim p = Ui.Page(page)
        ' The text of each listed label must end with a question mark and a space.
        For Each name In texts.Split(" "c)
            Assert.EndsWith("? ", Part(p, name).Text)
        Next
    End Sub
End Class
