<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Volumen26
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Volumen26))
        Me.Loesung15 = New System.Windows.Forms.Button()
        Me.Aufgabe15 = New System.Windows.Forms.Label()
        Me.Loesung14 = New System.Windows.Forms.Button()
        Me.Aufgabe14 = New System.Windows.Forms.Label()
        Me.Loesung13 = New System.Windows.Forms.Button()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rechner = New System.Windows.Forms.Label()
        Me.Loesung12 = New System.Windows.Forms.Button()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Loesung11 = New System.Windows.Forms.Button()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Eintrag13 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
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
        Me.Text13 = New System.Windows.Forms.RichTextBox()
        Me.Text14 = New System.Windows.Forms.RichTextBox()
        Me.Text15 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        Me.Eintrag19 = New System.Windows.Forms.RichTextBox()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Loesung15
        '
        Me.Loesung15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung15.AutoSize = True
        Me.Loesung15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung15.BackColor = System.Drawing.Color.White
        Me.Loesung15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung15.Location = New System.Drawing.Point(475, 663)
        Me.Loesung15.Name = "Loesung15"
        Me.Loesung15.Size = New System.Drawing.Size(68, 26)
        Me.Loesung15.TabIndex = 5243
        Me.Loesung15.Text = "Lösung"
        Me.Loesung15.UseVisualStyleBackColor = False
        Me.Loesung15.Visible = False
        '
        'Aufgabe15
        '
        Me.Aufgabe15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15.AutoSize = True
        Me.Aufgabe15.BackColor = System.Drawing.Color.White
        Me.Aufgabe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe15.Location = New System.Drawing.Point(361, 595)
        Me.Aufgabe15.Name = "Aufgabe15"
        Me.Aufgabe15.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe15.TabIndex = 5244
        Me.Aufgabe15.Text = "Aufgabe 398"
        Me.Aufgabe15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung14
        '
        Me.Loesung14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung14.AutoSize = True
        Me.Loesung14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung14.BackColor = System.Drawing.Color.White
        Me.Loesung14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung14.Location = New System.Drawing.Point(475, 571)
        Me.Loesung14.Name = "Loesung14"
        Me.Loesung14.Size = New System.Drawing.Size(68, 26)
        Me.Loesung14.TabIndex = 5240
        Me.Loesung14.Text = "Lösung"
        Me.Loesung14.UseVisualStyleBackColor = False
        Me.Loesung14.Visible = False
        '
        'Aufgabe14
        '
        Me.Aufgabe14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14.AutoSize = True
        Me.Aufgabe14.BackColor = System.Drawing.Color.White
        Me.Aufgabe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe14.Location = New System.Drawing.Point(361, 488)
        Me.Aufgabe14.Name = "Aufgabe14"
        Me.Aufgabe14.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe14.TabIndex = 5241
        Me.Aufgabe14.Text = "Aufgabe 397"
        Me.Aufgabe14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung13
        '
        Me.Loesung13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung13.AutoSize = True
        Me.Loesung13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung13.BackColor = System.Drawing.Color.White
        Me.Loesung13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung13.Location = New System.Drawing.Point(475, 456)
        Me.Loesung13.Name = "Loesung13"
        Me.Loesung13.Size = New System.Drawing.Size(68, 26)
        Me.Loesung13.TabIndex = 5237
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
        Me.Aufgabe13.Location = New System.Drawing.Point(361, 431)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe13.TabIndex = 5238
        Me.Aufgabe13.Text = "Aufgabe 396"
        Me.Aufgabe13.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.Label4.TabIndex = 5205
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
        Me.Rechner.TabIndex = 5260
        Me.Rechner.Text = "Rechner"
        '
        'Loesung12
        '
        Me.Loesung12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung12.AutoSize = True
        Me.Loesung12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung12.BackColor = System.Drawing.Color.White
        Me.Loesung12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung12.Location = New System.Drawing.Point(475, 405)
        Me.Loesung12.Name = "Loesung12"
        Me.Loesung12.Size = New System.Drawing.Size(68, 26)
        Me.Loesung12.TabIndex = 5234
        Me.Loesung12.Text = "Lösung"
        Me.Loesung12.UseVisualStyleBackColor = False
        Me.Loesung12.Visible = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(475, 285)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 5230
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
        Me.Aufgabe10.Location = New System.Drawing.Point(361, 202)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe10.TabIndex = 5231
        Me.Aufgabe10.Text = "Aufgabe 393"
        Me.Aufgabe10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung11
        '
        Me.Loesung11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung11.AutoSize = True
        Me.Loesung11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung11.BackColor = System.Drawing.Color.White
        Me.Loesung11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung11.Location = New System.Drawing.Point(475, 344)
        Me.Loesung11.Name = "Loesung11"
        Me.Loesung11.Size = New System.Drawing.Size(68, 26)
        Me.Loesung11.TabIndex = 5227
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
        Me.Aufgabe11.Location = New System.Drawing.Point(361, 309)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe11.TabIndex = 5228
        Me.Aufgabe11.Text = "Aufgabe 394"
        Me.Aufgabe11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Eintrag13
        '
        Me.Eintrag13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag13.Location = New System.Drawing.Point(718, 264)
        Me.Eintrag13.MaxLength = 3
        Me.Eintrag13.Multiline = False
        Me.Eintrag13.Name = "Eintrag13"
        Me.Eintrag13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag13.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag13.TabIndex = 5225
        Me.Eintrag13.Text = ""
        Me.Eintrag13.Visible = False
        Me.Eintrag13.WordWrap = False
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(505, 97)
        Me.Eintrag11.MaxLength = 5
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag11.TabIndex = 5223
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(475, 117)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 5217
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
        Me.Aufgabe8.Location = New System.Drawing.Point(361, 83)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 5218
        Me.Aufgabe8.Text = "Aufgabe 391"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(473, 83)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(440, 35)
        Me.Text8.TabIndex = 5219
        Me.Text8.Text = "Wie groß ist die Wassermenge V in dem Stehkolben?"
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(473, 178)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 5220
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
        Me.Aufgabe9.Location = New System.Drawing.Point(361, 143)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9.TabIndex = 5221
        Me.Aufgabe9.Text = "Aufgabe 392"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(473, 143)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(440, 35)
        Me.Text9.TabIndex = 5222
        Me.Text9.Text = "Wie groß ist das Volumen V, das der Behälter für Weizen" & Global.Microsoft.VisualBasic.ChrW(10) & "einschließlich Deckel umfasst? "
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(473, 202)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text10.Size = New System.Drawing.Size(440, 85)
        Me.Text10.TabIndex = 5232
        Me.Text10.Text = resources.GetString("Text10.Text")
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = True
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(361, 369)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe12.TabIndex = 5235
        Me.Aufgabe12.Text = "Aufgabe 395"
        Me.Aufgabe12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text12
        '
        Me.Text12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Location = New System.Drawing.Point(475, 369)
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text12.Size = New System.Drawing.Size(440, 35)
        Me.Text12.TabIndex = 5236
        Me.Text12.Text = "Wie groß ist die Masse m des Deckels aus Grauguss, wenn" & Global.Microsoft.VisualBasic.ChrW(10) & "er eine Dichte von 7,2 g/cm³ hat? "
        '
        'Text11
        '
        Me.Text11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text11.Location = New System.Drawing.Point(475, 309)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text11.Size = New System.Drawing.Size(440, 35)
        Me.Text11.TabIndex = 5229
        Me.Text11.Text = "Wie groß ist die Masse m des Rings, wenn er eine Dichte von" & Global.Microsoft.VisualBasic.ChrW(10) & "21,4 g/cm³ har? "
        '
        'Text13
        '
        Me.Text13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Location = New System.Drawing.Point(475, 431)
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text13.Size = New System.Drawing.Size(440, 35)
        Me.Text13.TabIndex = 5239
        Me.Text13.Text = "Wie groß ist das Volumen V der Kugel nach dem Aufbohren?"
        '
        'Text14
        '
        Me.Text14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Location = New System.Drawing.Point(475, 488)
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text14.Size = New System.Drawing.Size(440, 85)
        Me.Text14.TabIndex = 5242
        Me.Text14.Text = resources.GetString("Text14.Text")
        '
        'Text15
        '
        Me.Text15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text15.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Location = New System.Drawing.Point(475, 595)
        Me.Text15.Name = "Text15"
        Me.Text15.ReadOnly = True
        Me.Text15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text15.Size = New System.Drawing.Size(440, 65)
        Me.Text15.TabIndex = 5245
        Me.Text15.Text = "Eine Hohlkugel besteht aus 80 cm³ Schokolade und hat einen " & Global.Microsoft.VisualBasic.ChrW(10) & "Umfang von 40 cm. Welche Dicke d hat die Schicht? " & Global.Microsoft.VisualBasic.ChrW(10) & "We" & _
    "lchen Durchmesser d hätte eine mit einer " & Global.Microsoft.VisualBasic.ChrW(10) & "Schichtdicke von 3 mm bei gleicher Menge? "
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(733, 383)
        Me.Eintrag16.MaxLength = 2
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag16.TabIndex = 5253
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bild1.InitialImage = Nothing
        Me.Bild1.Location = New System.Drawing.Point(942, 161)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 5250
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Eintrag19
        '
        Me.Eintrag19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag19.Location = New System.Drawing.Point(820, 550)
        Me.Eintrag19.MaxLength = 4
        Me.Eintrag19.Multiline = False
        Me.Eintrag19.Name = "Eintrag19"
        Me.Eintrag19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag19.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag19.TabIndex = 5258
        Me.Eintrag19.Text = ""
        Me.Eintrag19.Visible = False
        Me.Eintrag19.WordWrap = False
        '
        'Volumen26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Eintrag19)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Loesung15)
        Me.Controls.Add(Me.Aufgabe15)
        Me.Controls.Add(Me.Loesung14)
        Me.Controls.Add(Me.Aufgabe14)
        Me.Controls.Add(Me.Loesung13)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Loesung12)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Loesung11)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Eintrag13)
        Me.Controls.Add(Me.Eintrag11)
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
        Me.Controls.Add(Me.Text14)
        Me.Controls.Add(Me.Text15)
        Me.Name = "Volumen26"
        Me.Text = "Volumen Inhalt seite 27"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Loesung15 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe15 As System.Windows.Forms.Label
    Friend WithEvents Loesung14 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe14 As System.Windows.Forms.Label
    Friend WithEvents Loesung13 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Rechner As System.Windows.Forms.Label
    Friend WithEvents Loesung12 As System.Windows.Forms.Button
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Loesung11 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Eintrag13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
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
    Friend WithEvents Text13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text15 As System.Windows.Forms.RichTextBox
    Friend WithEvents Bild1 As System.Windows.Forms.PictureBox
    Friend WithEvents Eintrag16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag19 As System.Windows.Forms.RichTextBox
End Class
