<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Flaechen7
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        Me.Loesung9b = New System.Windows.Forms.Button()
        Me.Loesung9a = New System.Windows.Forms.Button()
        Me.Aufgabe9b = New System.Windows.Forms.Label()
        Me.Aufgabe9a = New System.Windows.Forms.Label()
        Me.Loesung8b = New System.Windows.Forms.Button()
        Me.Loesung8a = New System.Windows.Forms.Button()
        Me.Aufgabe8b = New System.Windows.Forms.Label()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Loesung7b = New System.Windows.Forms.Button()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Eintrag33 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag31 = New System.Windows.Forms.RichTextBox()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Eintrag29 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag27 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag25 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag23 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rechner = New System.Windows.Forms.Label()
        Me.Eintrag19 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag17 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.Label()
        Me.Text2b = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Text4b = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.Label()
        Me.Text6b = New System.Windows.Forms.Label()
        Me.Text7a = New System.Windows.Forms.Label()
        Me.Text7b = New System.Windows.Forms.Label()
        Me.Text8a = New System.Windows.Forms.Label()
        Me.Text8b = New System.Windows.Forms.Label()
        Me.Text9a = New System.Windows.Forms.Label()
        Me.Text9b = New System.Windows.Forms.Label()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bild1.Location = New System.Drawing.Point(605, 124)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 2428
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Loesung9b
        '
        Me.Loesung9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9b.AutoSize = True
        Me.Loesung9b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9b.BackColor = System.Drawing.Color.White
        Me.Loesung9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9b.Location = New System.Drawing.Point(1133, 623)
        Me.Loesung9b.Name = "Loesung9b"
        Me.Loesung9b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9b.TabIndex = 2522
        Me.Loesung9b.Text = "Lösung"
        Me.Loesung9b.UseVisualStyleBackColor = False
        Me.Loesung9b.Visible = False
        '
        'Loesung9a
        '
        Me.Loesung9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9a.AutoSize = True
        Me.Loesung9a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9a.BackColor = System.Drawing.Color.White
        Me.Loesung9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9a.Location = New System.Drawing.Point(1133, 593)
        Me.Loesung9a.Name = "Loesung9a"
        Me.Loesung9a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9a.TabIndex = 2521
        Me.Loesung9a.Text = "Lösung"
        Me.Loesung9a.UseVisualStyleBackColor = False
        Me.Loesung9a.Visible = False
        '
        'Aufgabe9b
        '
        Me.Aufgabe9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9b.AutoSize = True
        Me.Aufgabe9b.BackColor = System.Drawing.Color.White
        Me.Aufgabe9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9b.Location = New System.Drawing.Point(694, 628)
        Me.Aufgabe9b.Name = "Aufgabe9b"
        Me.Aufgabe9b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9b.TabIndex = 2518
        Me.Aufgabe9b.Text = "Aufgabe 148"
        Me.Aufgabe9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe9a
        '
        Me.Aufgabe9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9a.AutoSize = True
        Me.Aufgabe9a.BackColor = System.Drawing.Color.White
        Me.Aufgabe9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9a.Location = New System.Drawing.Point(693, 599)
        Me.Aufgabe9a.Name = "Aufgabe9a"
        Me.Aufgabe9a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9a.TabIndex = 2517
        Me.Aufgabe9a.Text = "Aufgabe 147"
        Me.Aufgabe9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung8b
        '
        Me.Loesung8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8b.AutoSize = True
        Me.Loesung8b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8b.BackColor = System.Drawing.Color.White
        Me.Loesung8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8b.Location = New System.Drawing.Point(1131, 534)
        Me.Loesung8b.Name = "Loesung8b"
        Me.Loesung8b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8b.TabIndex = 2516
        Me.Loesung8b.Text = "Lösung"
        Me.Loesung8b.UseVisualStyleBackColor = False
        Me.Loesung8b.Visible = False
        '
        'Loesung8a
        '
        Me.Loesung8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8a.AutoSize = True
        Me.Loesung8a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8a.BackColor = System.Drawing.Color.White
        Me.Loesung8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8a.Location = New System.Drawing.Point(1131, 504)
        Me.Loesung8a.Name = "Loesung8a"
        Me.Loesung8a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8a.TabIndex = 2515
        Me.Loesung8a.Text = "Lösung"
        Me.Loesung8a.UseVisualStyleBackColor = False
        Me.Loesung8a.Visible = False
        '
        'Aufgabe8b
        '
        Me.Aufgabe8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8b.AutoSize = True
        Me.Aufgabe8b.BackColor = System.Drawing.Color.White
        Me.Aufgabe8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8b.Location = New System.Drawing.Point(692, 539)
        Me.Aufgabe8b.Name = "Aufgabe8b"
        Me.Aufgabe8b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8b.TabIndex = 2512
        Me.Aufgabe8b.Text = "Aufgabe 145"
        Me.Aufgabe8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.AutoSize = True
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(691, 510)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8a.TabIndex = 2511
        Me.Aufgabe8a.Text = "Aufgabe 144"
        Me.Aufgabe8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung7b
        '
        Me.Loesung7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7b.AutoSize = True
        Me.Loesung7b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7b.BackColor = System.Drawing.Color.White
        Me.Loesung7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7b.Location = New System.Drawing.Point(1131, 444)
        Me.Loesung7b.Name = "Loesung7b"
        Me.Loesung7b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7b.TabIndex = 2510
        Me.Loesung7b.Text = "Lösung"
        Me.Loesung7b.UseVisualStyleBackColor = False
        Me.Loesung7b.Visible = False
        '
        'Loesung7a
        '
        Me.Loesung7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7a.AutoSize = True
        Me.Loesung7a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7a.BackColor = System.Drawing.Color.White
        Me.Loesung7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7a.Location = New System.Drawing.Point(1131, 414)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2509
        Me.Loesung7a.Text = "Lösung"
        Me.Loesung7a.UseVisualStyleBackColor = False
        Me.Loesung7a.Visible = False
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.AutoSize = True
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(691, 450)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7b.TabIndex = 2506
        Me.Aufgabe7b.Text = "Aufgabe 142"
        Me.Aufgabe7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.AutoSize = True
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(690, 420)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7a.TabIndex = 2505
        Me.Aufgabe7a.Text = "Aufgabe 141"
        Me.Aufgabe7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung6b
        '
        Me.Loesung6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6b.AutoSize = True
        Me.Loesung6b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6b.BackColor = System.Drawing.Color.White
        Me.Loesung6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6b.Location = New System.Drawing.Point(1131, 338)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 2504
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = False
        Me.Loesung6b.Visible = False
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(1131, 274)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2503
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = False
        Me.Loesung6a.Visible = False
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.AutoSize = True
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(690, 306)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6b.TabIndex = 2500
        Me.Aufgabe6b.Text = "Aufgabe 139"
        Me.Aufgabe6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(690, 237)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6a.TabIndex = 2499
        Me.Aufgabe6a.Text = "Aufgabe 138"
        Me.Aufgabe6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1131, 165)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2498
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1131, 133)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2497
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(690, 165)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5b.TabIndex = 2494
        Me.Aufgabe5b.Text = "Aufgabe 136"
        Me.Aufgabe5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(690, 124)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5a.TabIndex = 2493
        Me.Aufgabe5a.Text = "Aufgabe 135"
        Me.Aufgabe5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = True
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(574, 571)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2492
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(574, 542)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2491
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.AutoSize = True
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(41, 574)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4b.TabIndex = 2488
        Me.Aufgabe4b.Text = "Aufgabe 133"
        Me.Aufgabe4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.AutoSize = True
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(40, 539)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4a.TabIndex = 2487
        Me.Aufgabe4a.Text = "Aufgabe 132"
        Me.Aufgabe4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(574, 464)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2486
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(574, 417)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2485
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.AutoSize = True
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(40, 451)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3b.TabIndex = 2482
        Me.Aufgabe3b.Text = "Aufgabe 130"
        Me.Aufgabe3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(41, 420)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3a.TabIndex = 2481
        Me.Aufgabe3a.Text = "Aufgabe 129"
        Me.Aufgabe3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(574, 351)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2480
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(574, 321)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2479
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(40, 355)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2b.TabIndex = 2476
        Me.Aufgabe2b.Text = "Aufgabe 127"
        Me.Aufgabe2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(40, 323)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2a.TabIndex = 2475
        Me.Aufgabe2a.Text = "Aufgabe 126"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(574, 263)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2474
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(574, 195)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2473
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(40, 219)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1b.TabIndex = 2470
        Me.Aufgabe1b.Text = "Aufgabe 124"
        Me.Aufgabe1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(40, 192)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1a.TabIndex = 2469
        Me.Aufgabe1a.Text = "Aufgabe 123"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1131, 564)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 2468
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1131, 474)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 2464
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Eintrag33
        '
        Me.Eintrag33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag33.Location = New System.Drawing.Point(1014, 627)
        Me.Eintrag33.MaxLength = 4
        Me.Eintrag33.Multiline = False
        Me.Eintrag33.Name = "Eintrag33"
        Me.Eintrag33.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag33.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag33.TabIndex = 2461
        Me.Eintrag33.Text = ""
        Me.Eintrag33.Visible = False
        Me.Eintrag33.WordWrap = False
        '
        'Eintrag31
        '
        Me.Eintrag31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag31.Location = New System.Drawing.Point(1014, 568)
        Me.Eintrag31.MaxLength = 4
        Me.Eintrag31.Multiline = False
        Me.Eintrag31.Name = "Eintrag31"
        Me.Eintrag31.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag31.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag31.TabIndex = 2459
        Me.Eintrag31.Text = ""
        Me.Eintrag31.Visible = False
        Me.Eintrag31.WordWrap = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1131, 384)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2457
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(690, 390)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 2455
        Me.Aufgabe7.Text = "Aufgabe 140"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag29
        '
        Me.Eintrag29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag29.Location = New System.Drawing.Point(1012, 507)
        Me.Eintrag29.MaxLength = 3
        Me.Eintrag29.Multiline = False
        Me.Eintrag29.Name = "Eintrag29"
        Me.Eintrag29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag29.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag29.TabIndex = 2454
        Me.Eintrag29.Text = ""
        Me.Eintrag29.Visible = False
        Me.Eintrag29.WordWrap = False
        '
        'Eintrag27
        '
        Me.Eintrag27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag27.Location = New System.Drawing.Point(1013, 447)
        Me.Eintrag27.MaxLength = 3
        Me.Eintrag27.Multiline = False
        Me.Eintrag27.Name = "Eintrag27"
        Me.Eintrag27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag27.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag27.TabIndex = 2452
        Me.Eintrag27.Text = ""
        Me.Eintrag27.Visible = False
        Me.Eintrag27.WordWrap = False
        '
        'Eintrag25
        '
        Me.Eintrag25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag25.Location = New System.Drawing.Point(1014, 387)
        Me.Eintrag25.MaxLength = 4
        Me.Eintrag25.Multiline = False
        Me.Eintrag25.Name = "Eintrag25"
        Me.Eintrag25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag25.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag25.TabIndex = 2450
        Me.Eintrag25.Text = ""
        Me.Eintrag25.Visible = False
        Me.Eintrag25.WordWrap = False
        '
        'Eintrag23
        '
        Me.Eintrag23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag23.Location = New System.Drawing.Point(1027, 282)
        Me.Eintrag23.MaxLength = 4
        Me.Eintrag23.Multiline = False
        Me.Eintrag23.Name = "Eintrag23"
        Me.Eintrag23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag23.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag23.TabIndex = 2448
        Me.Eintrag23.Text = ""
        Me.Eintrag23.Visible = False
        Me.Eintrag23.WordWrap = False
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
        Me.Label4.TabIndex = 2447
        Me.Label4.Text = "zurück"
        '
        'Rechner
        '
        Me.Rechner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rechner.AutoSize = True
        Me.Rechner.BackColor = System.Drawing.Color.White
        Me.Rechner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechner.Location = New System.Drawing.Point(990, 730)
        Me.Rechner.Name = "Rechner"
        Me.Rechner.Size = New System.Drawing.Size(64, 16)
        Me.Rechner.TabIndex = 2523
        Me.Rechner.Text = "Rechner"
        '
        'Eintrag19
        '
        Me.Eintrag19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag19.Location = New System.Drawing.Point(1002, 165)
        Me.Eintrag19.MaxLength = 4
        Me.Eintrag19.Multiline = False
        Me.Eintrag19.Name = "Eintrag19"
        Me.Eintrag19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag19.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag19.TabIndex = 2445
        Me.Eintrag19.Text = ""
        Me.Eintrag19.Visible = False
        Me.Eintrag19.WordWrap = False
        '
        'Eintrag17
        '
        Me.Eintrag17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag17.Location = New System.Drawing.Point(174, 623)
        Me.Eintrag17.MaxLength = 3
        Me.Eintrag17.Multiline = False
        Me.Eintrag17.Name = "Eintrag17"
        Me.Eintrag17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag17.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag17.TabIndex = 2443
        Me.Eintrag17.Text = ""
        Me.Eintrag17.Visible = False
        Me.Eintrag17.WordWrap = False
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(453, 539)
        Me.Eintrag15.MaxLength = 5
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag15.TabIndex = 2441
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1131, 198)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2440
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(574, 606)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2439
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(574, 513)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2438
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(574, 384)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2437
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(41, 611)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 2432
        Me.Aufgabe5.Text = "Aufgabe 134"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(40, 497)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 2430
        Me.Aufgabe4.Text = "Aufgabe 131"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(40, 387)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 2429
        Me.Aufgabe3.Text = "Aufgabe 128"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(690, 203)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 2435
        Me.Aufgabe6.Text = "Aufgabe 137"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.ForeColor = System.Drawing.Color.Black
        Me.Text6.Location = New System.Drawing.Point(793, 203)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(440, 20)
        Me.Text6.TabIndex = 2436
        Me.Text6.Text = "Wie groß ist der Radius r? "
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
        Me.Label22.TabIndex = 2427
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(175, 465)
        Me.Eintrag11.MaxLength = 6
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag11.TabIndex = 2425
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(574, 289)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2424
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(574, 163)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2423
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(463, 386)
        Me.Eintrag8.MaxLength = 4
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag8.TabIndex = 2421
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(443, 321)
        Me.Eintrag6.MaxLength = 3
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag6.TabIndex = 2419
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(251, 265)
        Me.Eintrag4.MaxLength = 3
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag4.TabIndex = 2417
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(177, 169)
        Me.Eintrag1.MaxLength = 1
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag1.TabIndex = 2415
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(148, 124)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(440, 65)
        Me.Text1.TabIndex = 2413
        Me.Text1.Text = "Der Bogen b eines Kreissektors sei gleich dem Radius " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r = 4 cm des Kreises. Wie groß sind die Sektorfläche A und der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Radius r₁ eines Kreises, der dem Sektor flächengleich i" &
    "st? "
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(40, 291)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 2412
        Me.Aufgabe2.Text = "Aufgabe 125"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(40, 124)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 2411
        Me.Aufgabe1.Text = "Aufgabe 122"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(148, 387)
        Me.Text3.Name = "Text3"
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(440, 20)
        Me.Text3.TabIndex = 2434
        Me.Text3.Text = "Wie groß ist die rot umrandete Fläche A? "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.Color.Black
        Me.Text4.Location = New System.Drawing.Point(148, 497)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(440, 35)
        Me.Text4.TabIndex = 2431
        Me.Text4.Text = "Wie groß sind der Winkel α und die Bögen b₁ und b₂? "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.Color.Black
        Me.Text2.Location = New System.Drawing.Point(148, 291)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(440, 20)
        Me.Text2.TabIndex = 2414
        Me.Text2.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.ForeColor = System.Drawing.Color.Black
        Me.Text5.Location = New System.Drawing.Point(148, 611)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(440, 35)
        Me.Text5.TabIndex = 2433
        Me.Text5.Text = "Wie groß ist der Radius r der kleinen Kreise? "
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.ForeColor = System.Drawing.Color.Black
        Me.Text8.Location = New System.Drawing.Point(796, 480)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(440, 20)
        Me.Text8.TabIndex = 2462
        Me.Text8.Text = "Wie groß ist die Fläche A? "
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(690, 480)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 2463
        Me.Aufgabe8.Text = "Aufgabe 143"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.ForeColor = System.Drawing.Color.Black
        Me.Text7.Location = New System.Drawing.Point(796, 390)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(440, 20)
        Me.Text7.TabIndex = 2456
        Me.Text7.Text = "Wie groß ist die Fläche A? "
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.ForeColor = System.Drawing.Color.Black
        Me.Text9.Location = New System.Drawing.Point(795, 570)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(440, 20)
        Me.Text9.TabIndex = 2467
        Me.Text9.Text = "Wie groß ist die Fläche A? "
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(793, 364)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 16)
        Me.Label1.TabIndex = 2465
        Me.Label1.Text = "Ab hier zusammengesetzte Flächen"
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(693, 569)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9.TabIndex = 2466
        Me.Aufgabe9.Text = "Aufgabe 146"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.ForeColor = System.Drawing.Color.Black
        Me.Text1a.Location = New System.Drawing.Point(148, 192)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(440, 20)
        Me.Text1a.TabIndex = 2472
        Me.Text1a.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.ForeColor = System.Drawing.Color.Black
        Me.Text1b.Location = New System.Drawing.Point(148, 219)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(440, 65)
        Me.Text1b.TabIndex = 2471
        Me.Text1b.Text = "Sektor und Segment eines Kreises seien flächengleich. Wie " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "groß muss der Bogen b des Sektors sein, wenn der Bogen b₁ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d" & "es Segments 5 cm , die Bogenhöhe 1 cm und die Sehne 4 cm betragen? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.ForeColor = System.Drawing.Color.Black
        Me.Text2a.Location = New System.Drawing.Point(148, 323)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(440, 20)
        Me.Text2a.TabIndex = 2477
        Me.Text2a.Text = "Wie groß ist die schraffierte Fläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.ForeColor = System.Drawing.Color.Black
        Me.Text2b.Location = New System.Drawing.Point(148, 355)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(440, 20)
        Me.Text2b.TabIndex = 2478
        Me.Text2b.Text = "Wie groß ist die schraffierte Fläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(148, 420)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(440, 20)
        Me.Text3a.TabIndex = 2484
        Me.Text3a.Text = "Wie groß ist der Umfang U? "
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(148, 451)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(440, 35)
        Me.Text3b.TabIndex = 2483
        Me.Text3b.Text = "Wie groß sind s und die Fläche A des Bauteils? "
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.ForeColor = System.Drawing.Color.Black
        Me.Text4a.Location = New System.Drawing.Point(148, 542)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(440, 20)
        Me.Text4a.TabIndex = 2490
        Me.Text4a.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.ForeColor = System.Drawing.Color.Black
        Me.Text4b.Location = New System.Drawing.Point(148, 574)
        Me.Text4b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.Size = New System.Drawing.Size(440, 20)
        Me.Text4b.TabIndex = 2489
        Me.Text4b.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.ForeColor = System.Drawing.Color.Black
        Me.Text5a.Location = New System.Drawing.Point(793, 124)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(440, 35)
        Me.Text5a.TabIndex = 2496
        Me.Text5a.Text = "Wie groß ist der Radius r der kleinen Kreise? "
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.ForeColor = System.Drawing.Color.Black
        Me.Text5b.Location = New System.Drawing.Point(793, 165)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(440, 20)
        Me.Text5b.TabIndex = 2495
        Me.Text5b.Text = "Wie groß ist der Radius r? "
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.ForeColor = System.Drawing.Color.Black
        Me.Text6a.Location = New System.Drawing.Point(793, 237)
        Me.Text6a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.Size = New System.Drawing.Size(440, 65)
        Me.Text6a.TabIndex = 2502
        Me.Text6a.Text = "Ein rechtwinkliges Dreieck hat die Fläche A = 80 cm². Eine " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kathete verhält sich zur Hypotenuse wie 3 : 5. Wie lang sind " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "di" &
    "e Dreieckseiten?"
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.ForeColor = System.Drawing.Color.Black
        Me.Text6b.Location = New System.Drawing.Point(793, 306)
        Me.Text6b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.Size = New System.Drawing.Size(440, 50)
        Me.Text6b.TabIndex = 2501
        Me.Text6b.Text = "Wie groß ist der Abfall in Prozent, wenn bei einem Rechteck " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(140 mm * 200 mm) die Ecken mit einem Radi" &
    "us von 20 mm " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "abgerundet werden? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text7a
        '
        Me.Text7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7a.ForeColor = System.Drawing.Color.Black
        Me.Text7a.Location = New System.Drawing.Point(796, 420)
        Me.Text7a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7a.Name = "Text7a"
        Me.Text7a.Size = New System.Drawing.Size(440, 20)
        Me.Text7a.TabIndex = 2508
        Me.Text7a.Text = "Wie groß ist die Fläche A? "
        '
        'Text7b
        '
        Me.Text7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7b.ForeColor = System.Drawing.Color.Black
        Me.Text7b.Location = New System.Drawing.Point(796, 450)
        Me.Text7b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7b.Name = "Text7b"
        Me.Text7b.Size = New System.Drawing.Size(440, 20)
        Me.Text7b.TabIndex = 2507
        Me.Text7b.Text = "Wie groß ist die Fläche A? "
        '
        'Text8a
        '
        Me.Text8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8a.ForeColor = System.Drawing.Color.Black
        Me.Text8a.Location = New System.Drawing.Point(795, 510)
        Me.Text8a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8a.Name = "Text8a"
        Me.Text8a.Size = New System.Drawing.Size(440, 20)
        Me.Text8a.TabIndex = 2514
        Me.Text8a.Text = "Wie groß ist die Fläche A? "
        '
        'Text8b
        '
        Me.Text8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8b.ForeColor = System.Drawing.Color.Black
        Me.Text8b.Location = New System.Drawing.Point(795, 539)
        Me.Text8b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8b.Name = "Text8b"
        Me.Text8b.Size = New System.Drawing.Size(440, 20)
        Me.Text8b.TabIndex = 2513
        Me.Text8b.Text = "Wie groß ist die Fläche A? "
        '
        'Text9a
        '
        Me.Text9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9a.ForeColor = System.Drawing.Color.Black
        Me.Text9a.Location = New System.Drawing.Point(797, 599)
        Me.Text9a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9a.Name = "Text9a"
        Me.Text9a.Size = New System.Drawing.Size(440, 20)
        Me.Text9a.TabIndex = 2520
        Me.Text9a.Text = "Wie groß ist die Fläche A? "
        '
        'Text9b
        '
        Me.Text9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9b.ForeColor = System.Drawing.Color.Black
        Me.Text9b.Location = New System.Drawing.Point(797, 628)
        Me.Text9b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9b.Name = "Text9b"
        Me.Text9b.Size = New System.Drawing.Size(440, 20)
        Me.Text9b.TabIndex = 2519
        Me.Text9b.Text = "Wie groß ist die Fläche A? "
        '
        'Flaechen7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Loesung9b)
        Me.Controls.Add(Me.Loesung9a)
        Me.Controls.Add(Me.Aufgabe9b)
        Me.Controls.Add(Me.Aufgabe9a)
        Me.Controls.Add(Me.Loesung8b)
        Me.Controls.Add(Me.Loesung8a)
        Me.Controls.Add(Me.Aufgabe8b)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Controls.Add(Me.Loesung7b)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Eintrag33)
        Me.Controls.Add(Me.Eintrag31)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Eintrag29)
        Me.Controls.Add(Me.Eintrag27)
        Me.Controls.Add(Me.Eintrag25)
        Me.Controls.Add(Me.Eintrag23)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Eintrag19)
        Me.Controls.Add(Me.Eintrag17)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Text7a)
        Me.Controls.Add(Me.Text7b)
        Me.Controls.Add(Me.Text8a)
        Me.Controls.Add(Me.Text8b)
        Me.Controls.Add(Me.Text9a)
        Me.Controls.Add(Me.Text9b)
        Me.Name = "Flaechen7"
        Me.Text = "Flaechen Inhalt Seite 7"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
