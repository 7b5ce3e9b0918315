<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volumen13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Volumen13))
        Me.Loesung13 = New System.Windows.Forms.Button()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Loesung12 = New System.Windows.Forms.Button()
        Me.Aufgabe12 = New System.Windows.Forms.Label()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Loesung11 = New System.Windows.Forms.Button()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rechner = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Text10 = New System.Windows.Forms.RichTextBox()
        Me.Text11 = New System.Windows.Forms.RichTextBox()
        Me.Text13 = New System.Windows.Forms.RichTextBox()
        Me.Text9 = New System.Windows.Forms.RichTextBox()
        Me.Text12 = New System.Windows.Forms.RichTextBox()
        Me.Text14 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe14 = New System.Windows.Forms.Label()
        Me.Loesung14 = New System.Windows.Forms.Button()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Text4 = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Loesung13
        '
        Me.Loesung13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung13.AutoSize = True
        Me.Loesung13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung13.BackColor = System.Drawing.Color.White
        Me.Loesung13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung13.Location = New System.Drawing.Point(180, 580)
        Me.Loesung13.Name = "Loesung13"
        Me.Loesung13.Size = New System.Drawing.Size(68, 26)
        Me.Loesung13.TabIndex = 4247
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
        Me.Aufgabe13.Location = New System.Drawing.Point(66, 528)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe13.TabIndex = 4248
        Me.Aufgabe13.Text = "Aufgabe 213"
        Me.Aufgabe13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(362, 558)
        Me.Eintrag16.MaxLength = 2
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag16.TabIndex = 4245
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Loesung12
        '
        Me.Loesung12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung12.AutoSize = True
        Me.Loesung12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung12.BackColor = System.Drawing.Color.White
        Me.Loesung12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung12.Location = New System.Drawing.Point(180, 501)
        Me.Loesung12.Name = "Loesung12"
        Me.Loesung12.Size = New System.Drawing.Size(68, 26)
        Me.Loesung12.TabIndex = 4242
        Me.Loesung12.Text = "Lösung"
        Me.Loesung12.UseVisualStyleBackColor = False
        Me.Loesung12.Visible = False
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = True
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(66, 449)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe12.TabIndex = 4243
        Me.Aufgabe12.Text = "Aufgabe 212"
        Me.Aufgabe12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(180, 338)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 4239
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
        Me.Aufgabe10.Location = New System.Drawing.Point(66, 247)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe10.TabIndex = 4240
        Me.Aufgabe10.Text = "Aufgabe 210"
        Me.Aufgabe10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung11
        '
        Me.Loesung11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung11.AutoSize = True
        Me.Loesung11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung11.BackColor = System.Drawing.Color.White
        Me.Loesung11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung11.Location = New System.Drawing.Point(180, 424)
        Me.Loesung11.Name = "Loesung11"
        Me.Loesung11.Size = New System.Drawing.Size(68, 26)
        Me.Loesung11.TabIndex = 4236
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
        Me.Aufgabe11.Location = New System.Drawing.Point(66, 374)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe11.TabIndex = 4237
        Me.Aufgabe11.Text = "Aufgabe 211"
        Me.Aufgabe11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(211, 403)
        Me.Eintrag14.MaxLength = 5
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag14.TabIndex = 4235
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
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
        Me.Label4.TabIndex = 4214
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
        Me.Rechner.TabIndex = 4368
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
        Me.Label22.TabIndex = 4207
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(406, 199)
        Me.Eintrag10.MaxLength = 4
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag10.TabIndex = 4201
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(179, 127)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 4226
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
        Me.Aufgabe8.Location = New System.Drawing.Point(66, 59)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 4227
        Me.Aufgabe8.Text = "Aufgabe 208"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(178, 59)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(440, 65)
        Me.Text8.TabIndex = 4228
        Me.Text8.Text = "Aus einem Kegel mit einem Grundkreisradius r = 4,9 cm und" & Global.Microsoft.VisualBasic.ChrW(10) & "einer Höhe h von 13,2 cm soll die größte quadratisc" & _
    "he " & Global.Microsoft.VisualBasic.ChrW(10) & "Pyramide gleicher Höhe gefertigt werden. Wie groß ist der " & Global.Microsoft.VisualBasic.ChrW(10) & "Abfall " &
    "A? "
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(178, 221)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 4229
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
        Me.Aufgabe9.Location = New System.Drawing.Point(66, 153)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9.TabIndex = 4230
        Me.Aufgabe9.Text = "Aufgabe 209"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(178, 247)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text10.Size = New System.Drawing.Size(440, 100)
        Me.Text10.TabIndex = 4241
        Me.Text10.Text = resources.GetString("Text10.Text")
        '
        'Text11
        '
        Me.Text11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Location = New System.Drawing.Point(180, 374)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text11.Size = New System.Drawing.Size(440, 50)
        Me.Text11.TabIndex = 4238
        Me.Text11.Text = "Wie groß ist das Volumen des Rotationskörpers, wenn " & Global.Microsoft.VisualBasic.ChrW(10) & "a + b = 12 cm und wenn sich a:b wie b:(" & _
    "a + b) verhält?"
        '
        'Text13
        '
        Me.Text13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Location = New System.Drawing.Point(179, 528)
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text13.Size = New System.Drawing.Size(440, 50)
        Me.Text13.TabIndex = 4249
        Me.Text13.Text = "Ein Würfel und eine Pyramide haben gleiches Volumen von " & Global.Microsoft.VisualBasic.ChrW(10) & "1 000 cm³ und gleich groß" &
    "e Grundflächen. Wie groß ist die " & Global.Microsoft.VisualBasic.ChrW(10) & "Höhe h der Pyramide? "
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(178, 153)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(440, 65)
        Me.Text9.TabIndex = 4231
        Me.Text9.Text = "Der Achsenschnitt eines Kegels ist ein gleichschenkliges " & Global.Microsoft.VisualBasic.ChrW(10) & "Dreieck mit einer Höhe h von 3 cm und de" &
    "r Länge l eines" & Global.Microsoft.VisualBasic.ChrW(10) & "Schenkels von 5 cm. Wie groß sind das Volumen V und die " & Global.Microsoft.VisualBasic.ChrW(10) & "Mantelfläche M d" &
    "es Kegels?"
        '
        'Text12
        '
        Me.Text12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Location = New System.Drawing.Point(179, 450)
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text12.Size = New System.Drawing.Size(450, 50)
        Me.Text12.TabIndex = 4244
        Me.Text12.Text = "Wie groß ist die Mantelfläche M einer Pyramide mit einem" & Global.Microsoft.VisualBasic.ChrW(10) & "regelmäßigen Sechseck, Seitenlänge = 6" &
    " cm, als Grundfläche" & Global.Microsoft.VisualBasic.ChrW(10) & "und einer Seitenhöhe hs von 10 cm?"
        '
        'Text14
        '
        Me.Text14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Location = New System.Drawing.Point(180, 605)
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text14.Size = New System.Drawing.Size(440, 50)
        Me.Text14.TabIndex = 4256
        Me.Text14.Text = "Wie groß sind die Oberfläche O und das Volumen V eines " & Global.Microsoft.VisualBasic.ChrW(10) & "Oktaeders mit Seite" & _
    "nlängen a von je 4,8 cm? "
        '
        'Aufgabe14
        '
        Me.Aufgabe14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14.AutoSize = True
        Me.Aufgabe14.BackColor = System.Drawing.Color.White
        Me.Aufgabe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe14.Location = New System.Drawing.Point(66, 605)
        Me.Aufgabe14.Name = "Aufgabe14"
        Me.Aufgabe14.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe14.TabIndex = 4255
        Me.Aufgabe14.Text = "Aufgabe 214"
        Me.Aufgabe14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung14
        '
        Me.Loesung14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung14.AutoSize = True
        Me.Loesung14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung14.BackColor = System.Drawing.Color.White
        Me.Loesung14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung14.Location = New System.Drawing.Point(180, 648)
        Me.Loesung14.Name = "Loesung14"
        Me.Loesung14.Size = New System.Drawing.Size(68, 26)
        Me.Loesung14.TabIndex = 4254
        Me.Loesung14.Text = "Lösung"
        Me.Loesung14.UseVisualStyleBackColor = False
        Me.Loesung14.Visible = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(653, 468)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 4352
        Me.Aufgabe5.Text = "Aufgabe 219"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(766, 535)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 4354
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
        Me.Aufgabe4.Location = New System.Drawing.Point(654, 376)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 4351
        Me.Aufgabe4.Text = "Aufgabe 218"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(766, 443)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 4353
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
        Me.Aufgabe3.Location = New System.Drawing.Point(653, 283)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 4350
        Me.Aufgabe3.Text = "Aufgabe 217"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(1010, 121)
        Me.Eintrag1.MaxLength = 3
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag1.TabIndex = 4348
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(1043, 330)
        Me.Eintrag6.MaxLength = 4
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag6.TabIndex = 4343
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(765, 351)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 4339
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
        Me.Aufgabe2.Location = New System.Drawing.Point(653, 162)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 4338
        Me.Aufgabe2.Text = "Aufgabe 216"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(766, 140)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 4337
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
        Me.Aufgabe1.Location = New System.Drawing.Point(653, 59)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 4336
        Me.Aufgabe1.Text = "Aufgabe 215"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(832, 515)
        Me.Eintrag8.MaxLength = 4
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag8.TabIndex = 4345
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(765, 283)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(444, 65)
        Me.Text3.TabIndex = 4356
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(765, 228)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 4359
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
        Me.Text1.Location = New System.Drawing.Point(765, 59)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(440, 85)
        Me.Text1.TabIndex = 4361
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(765, 162)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(440, 65)
        Me.Text2.TabIndex = 4360
        Me.Text2.Text = "Wie groß sind das Volumen V und die Mantelfläche M der" & Global.Microsoft.VisualBasic.ChrW(10) & "quadratischen Pyramide? Wie g" &
    "roß ist ihre neue Höhe h, wenn " & Global.Microsoft.VisualBasic.ChrW(10) & "man die Grundfläche beibehält, aber das Volumen um 1/5 " & Global.Microsoft.VisualBasic.ChrW(10) & "verringer" &
    "t? "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(766, 376)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(444, 65)
        Me.Text4.TabIndex = 4357
        Me.Text4.Text = "Eine quadratische Pyramide als Turmdach wird gedeckt. Wie " & Global.Microsoft.VisualBasic.ChrW(10) & "teuer wird das Dach, wenn eine Seitenfläch" &
    "e der Pyramide 10 m " & Global.Microsoft.VisualBasic.ChrW(10) & "hoch und ihre Grundseite 8 m lang ist und 1 m² Dach 108 € " & Global.Microsoft.VisualBasic.ChrW(10) & "kostet? "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(766, 468)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(440, 65)
        Me.Text5.TabIndex = 4358
        Me.Text5.Text = "Das dargestellte Werkstück (2 Kegel) besteht aus 2 mm " & Global.Microsoft.VisualBasic.ChrW(10) & "dickem Blech, Dichte 7,85 kg/dm³ und " &
    "hat an der Nahtstelle " & Global.Microsoft.VisualBasic.ChrW(10) & "einen Umfang von 1,2 m. Wie schwer ist das fertige Teil? "
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(653, 559)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 4362
        Me.Aufgabe6.Text = "Aufgabe 220"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(765, 688)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 4355
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(765, 559)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(440, 130)
        Me.Text6.TabIndex = 4363
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(766, 260)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 18)
        Me.Label1.TabIndex = 4365
        Me.Label1.Text = "Ab hier Anwendungsaufgaben zu spitzen Körpern."
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bild1.InitialImage = Nothing
        Me.Bild1.Location = New System.Drawing.Point(679, 91)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 4367
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Volumen13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Loesung13)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Loesung12)
        Me.Controls.Add(Me.Aufgabe12)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Loesung11)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text12)
        Me.Controls.Add(Me.Aufgabe14)
        Me.Controls.Add(Me.Loesung14)
        Me.Controls.Add(Me.Text14)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Volumen13"
        Me.Text = "Volumen Inhalt Seite 16"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Loesung13 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Eintrag16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung12 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe12 As System.Windows.Forms.Label
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Loesung11 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Eintrag14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Rechner As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    Friend WithEvents Text10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe14 As System.Windows.Forms.Label
    Friend WithEvents Loesung14 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Text6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Bild1 As System.Windows.Forms.PictureBox
End Class
