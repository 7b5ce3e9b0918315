<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volumen23
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Volumen23))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rechner = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Loesung12 = New System.Windows.Forms.Button()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Loesung11 = New System.Windows.Forms.Button()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Eintrag13 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.RichTextBox()
        Me.Text10 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe12 = New System.Windows.Forms.Label()
        Me.Text12 = New System.Windows.Forms.RichTextBox()
        Me.Text11 = New System.Windows.Forms.RichTextBox()
        Me.Loesung13 = New System.Windows.Forms.Button()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Text13 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Eintrag8a = New System.Windows.Forms.RichTextBox()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Text4 = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1070, 730)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 5005
        Me.Label4.Text = "zurück"
        '
        'Rechner
        '
        Me.Rechner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rechner.AutoSize = True
        Me.Rechner.BackColor = System.Drawing.Color.White
        Me.Rechner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechner.Location = New System.Drawing.Point(995, 730)
        Me.Rechner.Name = "Rechner"
        Me.Rechner.Size = New System.Drawing.Size(64, 16)
        Me.Rechner.TabIndex = 5010
        Me.Rechner.Text = "Rechner"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1140, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 16)
        Me.Label22.TabIndex = 4998
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(496, 212)
        Me.Eintrag10.MaxLength = 4
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag10.TabIndex = 4992
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Loesung12
        '
        Me.Loesung12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung12.AutoSize = True
        Me.Loesung12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung12.BackColor = System.Drawing.Color.White
        Me.Loesung12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung12.Location = New System.Drawing.Point(191, 510)
        Me.Loesung12.Name = "Loesung12"
        Me.Loesung12.Size = New System.Drawing.Size(68, 26)
        Me.Loesung12.TabIndex = 5034
        Me.Loesung12.Text = "Lösung"
        Me.Loesung12.UseVisualStyleBackColor = False
        Me.Loesung12.Visible = False
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(223, 582)
        Me.Eintrag15.MaxLength = 5
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag15.TabIndex = 5033
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(191, 326)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 5030
        Me.Loesung10.Text = "Lösung"
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Aufgabe10
        '
        Me.Aufgabe10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10.AutoSize = True
        Me.Aufgabe10.BackColor = System.Drawing.Color.White
        Me.Aufgabe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe10.Location = New System.Drawing.Point(77, 258)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe10.TabIndex = 5031
        Me.Aufgabe10.Text = "Aufgabe 350"
        Me.Aufgabe10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung11
        '
        Me.Loesung11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung11.AutoSize = True
        Me.Loesung11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung11.BackColor = System.Drawing.Color.White
        Me.Loesung11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung11.Location = New System.Drawing.Point(191, 432)
        Me.Loesung11.Name = "Loesung11"
        Me.Loesung11.Size = New System.Drawing.Size(68, 26)
        Me.Loesung11.TabIndex = 5027
        Me.Loesung11.Text = "Lösung"
        Me.Loesung11.UseVisualStyleBackColor = False
        Me.Loesung11.Visible = False
        '
        'Aufgabe11
        '
        Me.Aufgabe11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11.AutoSize = True
        Me.Aufgabe11.BackColor = System.Drawing.Color.White
        Me.Aufgabe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe11.Location = New System.Drawing.Point(77, 350)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe11.TabIndex = 5028
        Me.Aufgabe11.Text = "Aufgabe 351"
        Me.Aufgabe11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag13
        '
        Me.Eintrag13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag13.Location = New System.Drawing.Point(530, 411)
        Me.Eintrag13.MaxLength = 3
        Me.Eintrag13.Multiline = False
        Me.Eintrag13.Name = "Eintrag13"
        Me.Eintrag13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag13.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag13.TabIndex = 5025
        Me.Eintrag13.Text = ""
        Me.Eintrag13.Visible = False
        Me.Eintrag13.WordWrap = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(191, 146)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 5017
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(77, 72)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 5018
        Me.Aufgabe8.Text = "Aufgabe 348"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(189, 72)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(440, 85)
        Me.Text8.TabIndex = 5019
        Me.Text8.Text = resources.GetString("Text8.Text")
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(189, 232)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 5020
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(77, 181)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9.TabIndex = 5021
        Me.Aufgabe9.Text = "Aufgabe 349"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(189, 181)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(440, 50)
        Me.Text9.TabIndex = 5022
        Me.Text9.Text = "Wie schwer ist eine Hohlkugel aus Glas mit einem Außen-" & Global.Microsoft.VisualBasic.ChrW(10) & "durchmesser von 7" & _
    " cm und einer Wandstärke von 2 mm, wenn " & Global.Microsoft.VisualBasic.ChrW(10) & "sie eine Dichte von 2,5 g/cm³ hat? "
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(189, 258)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text10.Size = New System.Drawing.Size(440, 65)
        Me.Text10.TabIndex = 5032
        Me.Text10.Text = "Eine Platinkugel mit einem Radius von 4 cm und 2 mit einem" & Global.Microsoft.VisualBasic.ChrW(10) & "Radius von je 3 cm st" & _
    "ehen zur Wahl. Um wie viel Prozent p " & Global.Microsoft.VisualBasic.ChrW(10) & "unterscheiden sich deren Volumina, w" & _
    "enn das größere 100% " & Global.Microsoft.VisualBasic.ChrW(10) & "entsprechen soll? "
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = True
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(77, 457)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe12.TabIndex = 5035
        Me.Aufgabe12.Text = "Aufgabe 352"
        Me.Aufgabe12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text12
        '
        Me.Text12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Location = New System.Drawing.Point(191, 457)
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text12.Size = New System.Drawing.Size(440, 50)
        Me.Text12.TabIndex = 5036
        Me.Text12.Text = "Wie viel Kugeln Eis können aus 3 Packungen mit jeweils 1 l" & Global.Microsoft.VisualBasic.ChrW(10) & "Inhalt mit einem Eis" & _
    "portionierer mit 5 cm Durchmesser" & Global.Microsoft.VisualBasic.ChrW(10) & "ausgegeben werden?  "
        '
        'Text11
        '
        Me.Text11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Location = New System.Drawing.Point(191, 350)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text11.Size = New System.Drawing.Size(440, 85)
        Me.Text11.TabIndex = 5029
        Me.Text11.Text = resources.GetString("Text11.Text")
        '
        'Loesung13
        '
        Me.Loesung13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung13.AutoSize = True
        Me.Loesung13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung13.BackColor = System.Drawing.Color.White
        Me.Loesung13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung13.Location = New System.Drawing.Point(191, 639)
        Me.Loesung13.Name = "Loesung13"
        Me.Loesung13.Size = New System.Drawing.Size(68, 26)
        Me.Loesung13.TabIndex = 5039
        Me.Loesung13.Text = "Lösung"
        Me.Loesung13.UseVisualStyleBackColor = False
        Me.Loesung13.Visible = False
        '
        'Aufgabe13
        '
        Me.Aufgabe13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13.AutoSize = True
        Me.Aufgabe13.BackColor = System.Drawing.Color.White
        Me.Aufgabe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe13.Location = New System.Drawing.Point(77, 537)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe13.TabIndex = 5040
        Me.Aufgabe13.Text = "Aufgabe 353"
        Me.Aufgabe13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text13
        '
        Me.Text13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Location = New System.Drawing.Point(191, 537)
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text13.Size = New System.Drawing.Size(440, 100)
        Me.Text13.TabIndex = 5041
        Me.Text13.Text = resources.GetString("Text13.Text")
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(756, 600)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 5097
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(644, 406)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 5094
        Me.Aufgabe5.Text = "Aufgabe 358"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(757, 474)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 5096
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(644, 316)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 5093
        Me.Aufgabe4.Text = "Aufgabe 357"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(756, 382)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 5095
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(644, 226)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 5092
        Me.Aufgabe3.Text = "Aufgabe 356"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(993, 180)
        Me.Eintrag2.MaxLength = 5
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag2.TabIndex = 5091
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(1064, 363)
        Me.Eintrag4.MaxLength = 4
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag4.TabIndex = 5083
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(756, 293)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 5081
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(644, 165)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 5080
        Me.Aufgabe2.Text = "Aufgabe 355"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(756, 133)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 5079
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(644, 72)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 5078
        Me.Aufgabe1.Text = "Aufgabe 354"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag8a
        '
        Me.Eintrag8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8a.Location = New System.Drawing.Point(1009, 578)
        Me.Eintrag8a.MaxLength = 5
        Me.Eintrag8a.Multiline = False
        Me.Eintrag8a.Name = "Eintrag8a"
        Me.Eintrag8a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8a.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag8a.TabIndex = 5088
        Me.Eintrag8a.Text = ""
        Me.Eintrag8a.Visible = False
        Me.Eintrag8a.WordWrap = False
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(756, 226)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(444, 65)
        Me.Text3.TabIndex = 5098
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(758, 201)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 5101
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(756, 72)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(440, 65)
        Me.Text1.TabIndex = 5103
        Me.Text1.Text = "Wie dick ist ein Ölfilm, der aus einem Öltropfen mit einem " & Global.Microsoft.VisualBasic.ChrW(10) & "Durchmess" & _
    "er von 4 mm entsteht und sich auf einer kreis-" & Global.Microsoft.VisualBasic.ChrW(10) & "runden Fläche mit einem Radius von " & _
    "1 200 mm ausbreitet? "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(756, 165)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(440, 35)
        Me.Text2.TabIndex = 5102
        Me.Text2.Text = "Für die Hülle eines Freiballons braucht man 415 m² Stoff?" & Global.Microsoft.VisualBasic.ChrW(10) & "Wie groß ist sein Volumen" & _
    " V? "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(756, 316)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(444, 65)
        Me.Text4.TabIndex = 5099
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(757, 406)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(440, 65)
        Me.Text5.TabIndex = 5100
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(644, 499)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 5104
        Me.Aufgabe6.Text = "Aufgabe 359"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(644, 626)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 5107
        Me.Aufgabe7.Text = "Aufgabe 360"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(756, 675)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 5106
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(756, 499)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(440, 100)
        Me.Text6.TabIndex = 5105
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(756, 625)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(440, 50)
        Me.Text7.TabIndex = 5108
        Me.Text7.Text = "Aus einer Bleikugel mit dem Durchmesser 1 cm sollen 10" & Global.Microsoft.VisualBasic.ChrW(10) & "gleich große Kugeln gegos" & _
    "sen werden. Wie groß ist der" & Global.Microsoft.VisualBasic.ChrW(10) & "Durchmesser d einer dieser Kugeln? "
        '
        'Volumen23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Eintrag8a)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Loesung13)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Loesung12)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Loesung11)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Eintrag13)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Aufgabe12)
        Me.Controls.Add(Me.Text12)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text13)
        Me.Name = "Volumen23"
        Me.Text = "Volumen Inhalt Seite 24"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Rechner As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung12 As System.Windows.Forms.Button
    Friend WithEvents Eintrag15 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Loesung11 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Eintrag13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe12 As System.Windows.Forms.Label
    Friend WithEvents Text12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung13 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Text13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Text6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text7 As System.Windows.Forms.RichTextBox
End Class
