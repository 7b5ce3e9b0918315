' Presents a sheet of thirteen exercises on a form, each started once by its own button. Seven of
' those buttons reveal a solution link at once. The other six write their question into a label
' and show an entry box, and pressing Enter there compares the typed text with a fixed answer
' string. A wrong answer is overwritten with the right one, the box is locked, and a solution link
' appears that hands a document address to the shell. Two labels switch to other forms, and a
' button opens the system calculator and pins it above other windows.
Imports System.Drawing.Drawing2D
Imports System.Math
Public Class Volumen23
    ''' <summary>
    ''' Holds the last calculator process started by Rechner_Click so the next click can release its
    ''' handle before starting another.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Win32 call that can change a window's position, size and z-order; here only the z-order is
    ''' changed, to keep the calculator on top.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Flag values for SetWindowPos; combined with Or they give 3, which makes it ignore the
    ''' position and size arguments.
    ''' </summary>
    Public Const SWP_NOSIZE As Int32 = 1
    Public Const SWP_NOMOVE As Int32 = 2
    ''' <summary>
    ''' Set to 0 by every task button and to 1 only by the wrong-answer branch of
    ''' Eintrag15_Keypress.
    ''' </summary>
    Dim a As Integer

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button first means each task can be started only once while the form is
        ' open; this task has no entry box, so its solution link is shown straight away.
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
        a = 0
    End Sub


    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        ' Chr(10) breaks the question across lines, and the run of spaces after "V =" leaves room
        ' in the sentence for the answer.
        Text2.Text = "Für die Hülle eines Freiballons braucht man 415 m² Stoff?" & Chr(10) & "Wie groß ist sein Volumen V? V =                m³."
        ' The box is graded when Enter is pressed; see Eintrag2_Keypress.
        Eintrag2.Visible = True
        Eintrag2.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        Text4.Text = "Atomreaktoren sind von einer kugelförmigen Sicherheitshülle " & Chr(10) & "aus Stahl umgeben. Wie viel wiegt eine solche Hülle bei einem " & Chr(10) & "Kugelinnendurchmesser von 56 m, einer Wandstärke von 30 mm " & Chr(10) & "und einer Dichte von 7,94 kg/dm³? Sie wiegt             t."
        Aufgabe4.Enabled = False
        ' Graded by Eintrag4_Keypress, which reveals Loesung4 only on a wrong answer.
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Text6.Text = "Eine Lunge enthält etwa 400 000 000 Lungenbläschen mit einem" & Chr(10) & "Durchmesser von 0,2 mm. Wie groß ist die Oberfläche O aller" & Chr(10) & "Lungenbläschen? Welchen Durchmesser d" & Chr(10) & "hätte eine Kugel mit der gleichen Oberfläche? Welche " & Chr(10) & "Oberfläche O hätte eine Kugel, die das gleiche Volumen wie die " & Chr(10) & "gesamten Lungenbläschen hat? O =                cm²."
        ' The box for this task is Eintrag8a; Eintrag8a_Keypress grades it and reveals Loesung6.
        Eintrag8a.Visible = True
        Eintrag8a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        Aufgabe9.Enabled = False
        Text9.Text = "Wie schwer ist eine Hohlkugel aus Glas mit einem Außen-" & Chr(10) & "durchmesser von 7 cm und einer Wandstärke von 2 mm, wenn " & Chr(10) & "sie eine Dichte von 2,5 g/cm³ hat? Sie wiegt             g."
        ' Eintrag10 belongs to this task; a wrong answer there reveals Loesung9.
        Eintrag10.Visible = True
        Eintrag10.Focus()
        a = 0
    End Sub


    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Aufgabe10.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        Aufgabe11.Enabled = False
        Text11.Text = "Ein halbkugelförmiger Kupferkessel mit einem Durchmesser " & Chr(10) & "von 1,35 m wird in einer Großküche eingesetzt. Er soll mit " & Chr(10) & "Butter ausgestrichen werden. Wie viel Butter braucht man, " & Chr(10) & "wenn 1 g für 10 dm² ausreicht? Wie viel l" & Chr(10) & "Suppe können darin maximal zubereitet werden?          l."
        ' Eintrag13 belongs to this task; grading it reveals Loesung11.
        Eintrag13.Visible = True
        Eintrag13.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click
        Aufgabe12.Enabled = False
        Loesung12.Visible = True
        Loesung12.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        Aufgabe13.Enabled = False
        Text13.Text = "Ein Messzylinder zeigt eine Wassermenge von 58 cm³ an. " & Chr(10) & "Welche Wassermenge M wird angezeigt, wenn 3 Kugeln mit den " & Chr(10) & "Radien 1 cm, 1,5 cm und 2 cm eingetaucht werden? " & Chr(10) & "M =                cm³. Wie viele Kugeln n mit einem Radius von " & Chr(10) & "1,5 cm könnte man noch hinzufügen, wenn naximal 200 cm³ " & Chr(10) & "hineinpassen? "
        ' Eintrag15 belongs to this task; grading it reveals Loesung13.
        Eintrag15.Visible = True
        Eintrag15.Focus()
        a = 0
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' Shows the default instance of the next form, then closes this one; a form closed this
        ' way is rebuilt fresh by My.Forms the next time it is accessed, so its disabled buttons
        ' and locked boxes are not kept.
        My.Forms.Volumen24.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Same hand-over as Label22_Click, but back to Volumen0.
        My.Forms.Volumen0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click
        ' Only the previous process object is released; a calculator started earlier keeps
        ' running.
        If p IsNot Nothing Then p.Dispose()
        p = System.Diagnostics.Process.Start("calc.exe")
        Try
            ' Waiting until the calculator accepts input gives it time to create its main window,
            ' whose handle SetWindowPos needs.
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST, which keeps the window above non-topmost windows
            ' even while this form is active.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe has handed the calculator on to another process and exited.
        End Try
    End Sub


    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers a check, and other keys type normally. The match is exact on the
        ' string, so the answer needs a decimal comma with no spaces or unit: "795.9" or "795,90"
        ' counts as wrong.
        If e.KeyChar = Chr(13) Then
            If Eintrag2.Text = "795,9" Then
                MsgBox("Richtig")
                ' Locking the box after an accepted answer stops it from being graded again; in
                ' this handler the solution link stays hidden on success.
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The right answer replaces the wrong text before the box is locked, and the
                ' solution link is revealed only in this branch.
                Eintrag2.Text = "795,9"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If

        End If

    End Sub

    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Same scheme as Eintrag2_Keypress with the whole-number answer "2342", so "2342,0"
            ' counts as wrong.
            If Eintrag4.Text = "2342" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "2342"
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag8a_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8a.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Unlike Eintrag2 and Eintrag4, a correct answer here also reveals the solution link.
            If Eintrag8a.Text = "682,2" Then
                MsgBox("Richtig")
                Eintrag8a.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag8a.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8a.Text = "682,2"
                Eintrag8a.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then
            ' A correct entry locks the box without showing Loesung9; only a wrong entry reveals
            ' it.
            If Eintrag10.Text = "72,5" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "72,5"
                Eintrag10.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag13_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Both the correct and the wrong branch reveal Loesung11, so the solution is offered
            ' either way.
            If Eintrag13.Text = "644" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
                Loesung11.Visible = True
                Loesung11.Focus()
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "644"
                Eintrag13.ReadOnly = True
                Loesung11.Visible = True
                Loesung11.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag15_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Both branches reveal Loesung13; only the wrong branch also sets a to 1.
            If Eintrag15.Text = "109,8" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
                Loesung13.Visible = True
                Loesung13.Focus()
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "109,8"
                Eintrag15.ReadOnly = True
                a = 1
                Loesung13.Visible = True
                Loesung13.Focus()
            End If
        End If
    End Sub


    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start with an address passes it to the shell, which opens it with the default
        ' handler; the returned process object is not kept.
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe331.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe332.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe333.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe334.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe335.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe336.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe337.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe325.pdf")
    End Sub

    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe326.pdf")
    End Sub

    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe327.pdf")
    End Sub

    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe328.pdf")
    End Sub

    Private Sub Loesung12_Click(sender As Object, e As EventArgs) Handles Loesung12.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe329.pdf")
    End Sub

    Private Sub Loesung13_Click(sender As Object, e As EventArgs) Handles Loesung13.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Volumen/Volumen_Aufgabe330.pdf")
    End Sub

End Class
