''' <summary>
''' Checks the task figure Bild1 on two pages: a left click leaves it shown and a right click hides
''' it. Dragging with the left button moves it by the distance the cursor travels.
''' </summary>
Public Class FigureTests
    Inherits FormsTest

    <Theory>
    <InlineData("Volumen13", "Aufgabe2")>
    <InlineData("Volumen26", "Aufgabe9")>
    Public Sub Right_click_hides_the_figure_and_left_click_does_not(page As String, task As String)
        Dim p = Ui.Page(page)
        p.Show()
        Click(Part(p, task))
        Dim bild = Part(p, "Bild1")
        ' A left click leaves the figure shown, so only the right click below hides it.
        Raise(bild, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.True(bild.Visible)
        Raise(bild, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Assert.False(bild.Visible)
    End Sub

    <Theory>
    <InlineData("Volumen13", "Aufgabe2")>
    <InlineData("Volumen26", "Aufgabe9")>
    Public Sub Dragging_moves_the_figure_with_the_cursor(page As String, task As String)
        Dim p = Ui.Page(page)
        p.Show()
        Click(Part(p, task))
        Dim bild = Part(p, "Bild1")
        Dim start = bild.Location
        ' The cursor goes from (400,300) to (430,320), so the expected shift is 30 right and 20
        ' down; the event coordinates (5,5) to (35,25) give the same delta.
        Cursor.Position = New Point(400, 300)
        Raise(bild, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Cursor.Position = New Point(430, 320)
        Raise(bild, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 35, 25, 0))
        Assert.Equal(New Point(start.X + 30, start.Y + 20), bild.Location)
    End Sub
End Class
