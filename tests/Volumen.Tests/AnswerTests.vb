''' <summary>
''' Checks how an entry box reacts when an answer is typed and Enter is pressed. An empty answer
''' leaves it editable, while a wrong one is overwritten with the expected value. After an answer
''' the box is locked, and the solution button and figure are checked.
''' </summary>
Public Class AnswerTests
    Inherits FormsTest

    <Fact>
    Public Sub Empty_answer_stays_editable_and_wrong_one_is_replaced()
        Dim p = Forms.Volumen13
        p.Show()
        Click(p.Aufgabe5)
        ' An empty answer leaves the box editable, and the figure shown by Aufgabe5 stays visible.
        Answer(p.Eintrag8, "")
        Assert.False(p.Eintrag8.ReadOnly)
        Assert.True(p.Bild1.Visible)
        ' 6,1 differs from the expected 6,14, so the box shows 6,14, locks, shows Loesung5 and
        ' hides Bild1.
        Answer(p.Eintrag8, "6,1")
        Assert.Equal("6,14", p.Eintrag8.Text)
        Assert.True(p.Eintrag8.ReadOnly)
        Assert.True(p.Loesung5.Visible)
        Assert.False(p.Bild1.Visible)
    End Sub

    <Fact>
    Public Sub Right_answer_locks_the_box_without_solution_button()
        Dim p = Forms.Volumen13
        p.Show()
        Click(p.Aufgabe3)
        Answer(p.Eintrag6, "52,1")
        Assert.True(p.Eintrag6.ReadOnly)
        Assert.False(p.Loesung3.Visible)
    End Sub

    <Fact>
    Public Sub Alveoli_answer_in_square_centimetres_is_right()
        Dim p = Forms.Volumen23
        p.Show()
        Click(p.Aufgabe6)
        ' The typed 682,2 is kept unchanged, and Loesung6 still appears.
        Answer(p.Eintrag8a, "682,2")
        Assert.Equal("682,2", p.Eintrag8a.Text)
        Assert.True(p.Eintrag8a.ReadOnly)
        Assert.True(p.Loesung6.Visible)
    End Sub

    <Fact>
    Public Sub Wrong_answer_on_last_page_is_replaced_and_hides_figure()
        Dim p = Forms.Volumen26
        p.Show()
        Click(p.Aufgabe8)
        Answer(p.Eintrag11, "380")
        Assert.Equal("386,7", p.Eintrag11.Text)
        Assert.True(p.Eintrag11.ReadOnly)
        Assert.True(p.Loesung8.Visible)
        Assert.False(p.Bild1.Visible)
    End Sub
End Class
