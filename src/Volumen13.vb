''' <summary>
''' Runs one page of volume exercises about pyramids, cones, cubes and sheet-metal weights. Some
''' task buttons write a question into a label and open an input box; pressing Enter in that box
''' compares the typed text with a fixed answer. The other task buttons only reveal a solution
''' label. Each solution label hands a document address to the shell. The shared picture box Bild1
''' shows a task illustration, can be dragged with the left button and is hidden with a right click.
''' Other controls start a topmost calculator or switch to another form.
''' </summary>
Public Class Volumen13
    ''' <summary>
    ''' Holds the most recently started calculator process so that its wrapper can be disposed
    ''' before the next launch replaces it.
    ''' </summary>
    Private p As Process                                               '  Startet Rechner
    ''' <summary>
    ''' SetWindowPos flag meaning "keep the current size", so the cx and cy arguments are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1                           '  Startet Rechner
    ''' <summary>
    ''' SetWindowPos flag meaning "keep the current position"; combined with SWP_NOSIZE (1 Or 2 =
    ''' 3), only the window's z-order changes.
    ''' </summary>
    Public Const SWP_NOMOVE As Integer = &H2                           '  Startet Rechner
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean 'Rechner
    ''' <summary>
    ''' x and y hold the offset between the cursor and Bild1's top-left corner, taken in
    ''' Bild1_MouseDown and used in Bild1_MouseMove. a is set to 0 whenever a task opens and to 1 in
    ''' some handlers when a wrong answer is overwritten.
    ''' </summary>
    Private a, x, y As Integer
    ''' <summary>
    ''' Reused by every drag step as the target location for Bild1.
    ''' </summary>
    Dim newpoint As New Point
    Private Sub Aufgabe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means the task can be opened only once per form instance.
        Aufgabe1.Enabled = False
        ' Chr(10) breaks the question into lines inside the label.
        Text1.Text = "Aus einer quadratischen Pyramide mit einer Grundseite a von " &
               Chr(10) & "6 cm und einer Höhe h von 8 cm wird ein Würfel abgetrennt, " &
       Chr(10) & "dessen Grundfläche auf der Pyramidengrundfläche liegt und " &
       Chr(10) & "4 Ecken auf den Pyramidenseitenkanten. Wie groß sind eine " &
       Chr(10) & "Würfelseite b und der Abfall A? b =          cm"
        Eintrag1.Visible = True
        ' Focus lets the user type the answer straight away, without clicking the box first.
        Eintrag1.Focus()
        a = 0
        ' Task 1 has no picture, so any illustration left over from another task is hidden.
        Bild1.Visible = False
    End Sub

    ''' <summary>
    ''' Task 2 has no input box; it only reveals the solution label and its illustration.
    ''' </summary>
    Private Sub Aufgabe2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe193
        ' BringToFront keeps the illustration above controls that overlap it on the form.
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' Same pattern as task 1, but the question goes into Text3 and the answer box is Eintrag6.
        Text3.Text = "Zwei Kirchtürme haben als Dach quadratische Pyramiden " &
                     Chr(10) & "(Seitenlänge der Grundfläche 9,2 m, Höhe der Pyramide 15,2 m) " &
             Chr(10) & "und sind aus 10 mm dickem Kupferblech (ρ = 8,9 kg/dm³). " &
             Chr(10) & "Wie schwer ist die Bedachung? Es sind             t."
        Aufgabe3.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the question, opens Eintrag8 and displays the two-cone illustration that the question
    ''' refers to.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        Text5.Text = "Das dargestellte Werkstück (2 Kegel) besteht aus 2 mm " &
        Chr(10) & "dickem Blech, Dichte 7,85 kg/dm³ und hat an der Nahtstelle " &
        Chr(10) & "einen Umfang von 1,2 m. Wie schwer ist das fertige Teil? " &
        Chr(10) & "Es wiegt             kg."
        Aufgabe5.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe196
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe9.Click
        Aufgabe9.Enabled = False
        Text9.Text = "Der Achsenschnitt eines Kegels ist ein gleichschenkliges " &
                     Chr(10) & "Dreieck mit einer Höhe h von 3 cm und der Länge l eines" &
             Chr(10) & "Schenkels von 5 cm. Wie groß sind das Volumen V und die " &
             Chr(10) & "Mantelfläche M des Kegels? V =             cm³ "
        Eintrag10.Visible = True
        Eintrag10.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe10.Click
        Aufgabe10.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe11.Click
        Aufgabe11.Enabled = False
        ' The question depends on the drawing of the rotation body, so Bild1 is loaded with that
        ' image.
        Text11.Text = "Wie groß ist das Volumen des Rotationskörpers, wenn " &
               Chr(10) & "a + b = 12 cm und wenn sich a:b wie b:(a + b) verhält?" &
       Chr(10) & "V =                cm³. "
        Eintrag14.Visible = True
        Eintrag14.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe188
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe12.Click
        Aufgabe12.Enabled = False
        Loesung12.Visible = True
        Loesung12.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe13.Click
        Aufgabe13.Enabled = False
        Text13.Text = "Ein Würfel und eine Pyramide haben gleiches Volumen von " &
                      Chr(10) & "1 000 cm³ und gleich große Grundflächen. Wie groß ist die " &
              Chr(10) & "Höhe h der Pyramide? h =        cm."
        Eintrag16.Visible = True
        Eintrag16.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    Private Sub Aufgabe14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe14.Click
        Aufgabe14.Enabled = False
        Loesung14.Visible = True
        Loesung14.Focus()
        a = 0
        Bild1.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the next exercise form first and then closes this one.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click
        Volumen14.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes the Volumen0 form visible again and closes this one.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Volumen0.Visible = True
        Me.Close()
    End Sub


    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechner.Click
        ' Dispose frees only this Process wrapper; a calculator window started earlier stays open.
        If p IsNot Nothing Then p.Dispose()                         'Startet Rechner
        p = Process.Start("calc.exe")                               'Startet Rechner
        Try
            ' Blocks until the new process's message loop is idle, so MainWindowHandle refers to a
            ' window that actually exists.
            p.WaitForInputIdle()                                    'Startet Rechner
            ' IntPtr(-1) is the Win32 HWND_TOPMOST value, so the calculator stays above this form
            ' while the exercises are worked. The four zeros are ignored because of the flags.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), _
                0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)               'Startet Rechner
        Catch ex As InvalidOperationException
            ' calc.exe has handed the calculator on to another process and exited.
        End Try
    End Sub

    ''' <summary>
    ''' Reacts only to Enter (Chr(13)). The check is an exact string comparison, so "3,40", "3.4" or
    ''' " 3,4" all count as wrong and are replaced by "3,4".
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "3,4" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            Else
                ' For empty input, Exit Sub leaves the box editable and the picture untouched, so
                ' the user can try again.
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    ' A wrong answer is overwritten with the correct value and locked, so each box
                    ' is judged once.
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag1.Text = "3,4"
                    Eintrag1.ReadOnly = True
                    a = 1
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
            ' After either branch above the text is never empty, so this always hides the picture
            ' once an answer has been judged.
            If Eintrag1.Text <> "" Then
                Bild1.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same checking scheme for task 3, with the expected text "52,1". Here the solution label
    ''' Loesung3 is revealed only in the wrong-answer branch, and Bild1 is not touched.
    ''' </summary>
    Private Sub Eintrag6_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag6.Text = "52,1" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            Else
                If Eintrag6.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag6.Text = "52,1"
                    Eintrag6.ReadOnly = True
                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks task 5 against "6,14". Loesung5 appears only after a wrong answer, and Bild1 is
    ''' hidden once the box holds a judged answer.
    ''' </summary>
    Private Sub Eintrag8_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag8.Text = "6,14" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "6,14"
                    Eintrag8.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
            If Eintrag8.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks task 9 against "50,2". Both the correct and the wrong branch reveal Loesung9.
    ''' </summary>
    Private Sub Eintrag10_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag10.Text = "50,2" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            Else
                If Eintrag10.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag10.Text = "50,2"
                    Eintrag10.ReadOnly = True
                    a = 1
                    Loesung9.Visible = True
                    Loesung9.Focus()
                End If
            End If

            If Eintrag10.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks task 11 against "114,4". Loesung11 appears only after a wrong answer, and the
    ''' rotation-body picture is hidden afterwards.
    ''' </summary>
    Private Sub Eintrag14_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag14.Text = "114,4" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            Else
                If Eintrag14.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag14.Text = "114,4"
                    Eintrag14.ReadOnly = True
                    a = 1
                    Loesung11.Visible = True
                    Loesung11.Focus()
                End If
            End If

            If Eintrag14.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks task 13 against "30". Only an exact match is accepted, so "30,0" is corrected to
    ''' "30".
    ''' </summary>
    Private Sub Eintrag16_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag16.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag16.Text = "30" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            Else
                If Eintrag16.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                    Exit Sub
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag16.Text = "30"
                    Eintrag16.ReadOnly = True
                    Loesung13.Visible = True
                    Loesung13.Focus()
                End If
            End If
        End If
    End Sub


    Private Sub Loesung1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Process.Start passes the address to the shell, which opens the worked solution sheet for
        ' this task.
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe192.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe193.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe194.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe195.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe196.pdf")
    End Sub

    Private Sub Loesung6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe197.pdf")
    End Sub

    ''' <summary>
    ''' The label numbers do not follow the sheet numbers: Loesung8 to Loesung14 open sheets 185 to
    ''' 191, and Loesung1 to Loesung6 open 192 to 197.
    ''' </summary>
    Private Sub Loesung8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe185.pdf")
    End Sub

    Private Sub Loesung9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe186.pdf")
    End Sub

    Private Sub Loesung10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung10.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe187.pdf")
    End Sub

    Private Sub Loesung11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung11.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe188.pdf")
    End Sub

    Private Sub Loesung12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung12.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe189.pdf")
    End Sub

    Private Sub Loesung13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung13.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe190.pdf")
    End Sub

    Private Sub Loesung14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung14.Click
        Process.Start("https://www.uebungsblatt.example/Volumen/Volumen_Aufgabe191.pdf")
    End Sub

    Private Sub Bild1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseClick
        ' A right click only hides the picture; the task button that showed it stays disabled, so
        ' it cannot be reopened from here.
        If e.Button = MouseButtons.Right Then
            Bild1.Visible = False
            Exit Sub
        End If
    End Sub


    Private Sub Bild1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates and Location in the parent's client coordinates.
        ' The stored offset includes that difference, and MouseMove subtracts the same offset, so
        ' it cancels out.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        ' Raises the picture when a drag starts so it is not drawn beneath other controls.
        Bild1.BringToFront()
    End Sub

    Private Sub Bild1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Bild1.MouseMove

        ' Moves the picture only while the left button is held. Example: with Bild1 at (100,50)
        ' and the cursor at (400,300) on MouseDown, x=300 and y=250; moving the cursor to
        ' (410,305) sets the location to (110,55).
        If e.Button = MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Lets pending paint messages run so the picture redraws during the drag rather than
            ' only after it.
            Application.DoEvents()
        End If
    End Sub
End Class
