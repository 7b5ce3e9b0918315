''' <summary>
''' Runs a form with volume exercises. Each task button disables itself so it fires once, then
''' either shows a question with an answer box or shows a solution link, and sets the shared picture
''' Bild1 for that task. When Enter is pressed in an answer box, the text is compared exactly with a
''' fixed answer; a wrong entry is replaced by that answer and locked, and the matching solution
''' link appears. Solution links open a PDF through the shell. Bild1 can be dragged with the left
''' button and hidden with the right. The field a is written by the task handlers and by Eintrag13.
''' </summary>
Public Class Volumen26
    'Rechner
    Private p As System.Diagnostics.Process

    'Windows API constants and function
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' P/Invoke into user32; the SWP flags combined here make SetWindowPos change only the z-order
    ''' and keep the window's position and size.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Set to 0 by each task button and to 1 only when a wrong Eintrag13 answer is replaced.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Question 8 needs a typed answer, so it fills Text8 and focuses Eintrag11 so Enter can be
    ''' pressed at once; Loesung8 appears only after a wrong answer.
    ''' </summary>
    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Text8.Text = "Wie groß ist die Wassermenge V in dem Stehkolben?" & vbLf & "V =                cm³."
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe368
        Bild1.BringToFront()
    End Sub

    ''' <summary>
    ''' Task 9 has no answer box: it shows the solution link straight away along with its picture.
    ''' </summary>
    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        Aufgabe9.Enabled = False
        Loesung9.Visible = True
        Loesung9.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe369
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Aufgabe10.Enabled = False
        Text10.Text = "Zwei Kugeln mit einem Radius von 27 mm und einem von" & vbLf & "15 mm  werden so abgeschliffen, dass sie eine gemeinsame" & vbLf & "Berührungsfläche mit einem Durchmesser von 23 mm haben." & vbLf & "Wie groß sind die Volumina der beiden Segmente nach dem " & vbLf & "Abschleifen, kleineres zuerst? V₁ =          mm³"
        Eintrag13.Visible = True
        Eintrag13.Focus()
        a = 0
        ' Task 10 has no picture, so any picture left from an earlier task is hidden.
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        Aufgabe11.Enabled = False
        Loesung11.Visible = True
        Loesung11.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe371
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click
        Aufgabe12.Enabled = False
        Text12.Text = "Wie groß ist die Masse m des Deckels aus Grauguss, wenn" & vbLf & "er eine Dichte von 7,2 g/cm³ hat? m =        kg."
        Eintrag16.Visible = True
        Eintrag16.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe372
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        Aufgabe13.Enabled = False
        Loesung13.Visible = True
        Loesung13.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe373
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe14_Click(sender As Object, e As EventArgs) Handles Aufgabe14.Click
        Aufgabe14.Enabled = False
        Text14.Text = "In einer 100 g Tüte sind 20 Schokokugeln mit einem Durch-" & vbLf & "messer von 20 mm. Wie viel Kugeln müssten In einer Tüte" & vbLf & "sein, wenn ihr Durchmesser halb so groß wäre? n = 160 " & vbLf & "Welchen Durchmesser d hätte eine Kugel aus der gleichen" & vbLf & "Menge Schokolade wie der Inhalt einer Tüte? d =             cm."
        Eintrag19.Visible = True
        Eintrag19.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe15_Click(sender As Object, e As EventArgs) Handles Aufgabe15.Click
        Aufgabe15.Enabled = False
        Loesung15.Visible = True
        Loesung15.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    ''' <summary>
    ''' Makes the Volumen0 form visible before closing this one, so the user goes back there.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Volumen0.Visible = True
        Me.Close()
    End Sub


    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click

        ' Disposes the handle of the previous launch before the field is overwritten; this does
        ' not close the calculator window it belonged to.
        If p IsNot Nothing Then p.Dispose()
        p = System.Diagnostics.Process.Start("calc.exe")
        Try
            ' Waits until the new process can take input, so that MainWindowHandle refers to a
            ' window. InvalidOperationException is caught because WaitForInputIdle and
            ' MainWindowHandle throw it if the process has no GUI or has already exited, and the
            ' click then only starts the calculator.
            p.WaitForInputIdle()

            ' An hWndInsertAfter of -1 is HWND_TOPMOST, which keeps the calculator above this
            ' form. The Nothing arguments become 0 and are ignored because of SWP_NOMOVE and
            ' SWP_NOSIZE.
            SetWindowPos(p.MainWindowHandle, (-1), Nothing, Nothing, Nothing, Nothing, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As System.InvalidOperationException
        End Try


    End Sub

    Private Sub Eintrag11_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        ' Chr(13) is the Enter key; every other keystroke goes into the box unchecked.
        If e.KeyChar = Chr(13) Then
            ' This is an exact string match with a comma as the decimal separator. For example
            ' "386.7", "386,70" or " 386,7" all count as wrong and get overwritten.
            If Eintrag11.Text = "386,7" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                ' An empty box leaves the field editable so the user can try again, and the
                ' picture stays visible.
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "386,7"
                Eintrag11.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
            ' The text is now empty only in the blank-input case, so the picture is hidden after a
            ' correct or a corrected answer.
            If Eintrag11.Text <> "" Then Bild1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other answer boxes, this one shows the Loesung10 link after a correct answer as
    ''' well as after a wrong one.
    ''' </summary>
    Private Sub Eintrag13_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag13.Text = "542" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
                Loesung10.Visible = True
                Loesung10.Focus()
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "542"
                Eintrag13.ReadOnly = True
                a = 1
                Loesung10.Visible = True
                Loesung10.Focus()
            End If
            If Eintrag13.Text <> "" Then Bild1.Visible = False
        End If
    End Sub

    Private Sub Eintrag16_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag16.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag16.Text = "11" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            ElseIf Eintrag16.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = "11"
                Eintrag16.ReadOnly = True
                Loesung12.Visible = True
                Loesung12.Focus()
            End If
            If Eintrag16.Text <> "" Then Bild1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same Enter check as the other boxes against "5,43". Bild1 is not touched here, because task
    ''' 14 already hid it.
    ''' </summary>
    Private Sub Eintrag19_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag19.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag19.Text = "5,43" Then
                MsgBox("Richtig")
                Eintrag19.ReadOnly = True
            ElseIf Eintrag19.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag19.Text = "5,43"
                Eintrag19.ReadOnly = True
                Loesung14.Visible = True
                Loesung14.Focus()

            End If
        End If
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        ' Process.Start with a URL hands it to the shell, which opens it in the default handler
        ' for that link.
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe368.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe369.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe370.pdf")
    End Sub

    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe371.pdf")
    End Sub

    Private Sub Loesung12_Click(sender As Object, e As EventArgs) Handles Loesung12.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe372.pdf")
    End Sub

    Private Sub Loesung13_Click(sender As Object, e As EventArgs) Handles Loesung13.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe373.pdf")
    End Sub

    Private Sub Loesung14_Click(sender As Object, e As EventArgs) Handles Loesung14.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe374.pdf")
    End Sub

    Private Sub Loesung15_Click(sender As Object, e As EventArgs) Handles Loesung15.Click
        System.Diagnostics.Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe375.pdf")
    End Sub

    ''' <summary>
    ''' A right click hides the picture. The task button that showed it is disabled, so it cannot be
    ''' shown again that way.
    ''' </summary>
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' These hold the offset between the cursor and Bild1's top-left corner, taken at the moment
    ''' the mouse button goes down.
    ''' </summary>
    Private x, y As Integer
    Private newpoint As New System.Drawing.Point
    ''' <summary>
    ''' Both values use the screen cursor position minus the control's parent-relative location.
    ''' MouseMove subtracts the same offset, so the mix of coordinate systems cancels out. For
    ''' example, cursor X 500 with Location.X 300 gives x = 200.
    ''' </summary>
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        x = System.Windows.Forms.Control.MousePosition.X - Bild1.Location.X
        y = System.Windows.Forms.Control.MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub

    ''' <summary>
    ''' Moving the cursor to X 520 puts Bild1 at 320, so the picture keeps its grip point under the
    ''' cursor while the left button is held.
    ''' </summary>
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If (e.Button = MouseButtons.Left) Then
            newpoint = System.Windows.Forms.Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint the moved picture during the drag, before more mouse
            ' messages are handled.
            Application.DoEvents()
        End If
    End Sub


End Class
