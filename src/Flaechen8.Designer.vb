<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Flaechen8
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Flaechen8))
        Me.Loesung8b = New System.Windows.Forms.Button()
        Me.Loesung8a = New System.Windows.Forms.Button()
        Me.Loesung7c = New System.Windows.Forms.Button()
        Me.Loesung7b = New System.Windows.Forms.Button()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Loesung5c = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Aufgabe5c = New System.Windows.Forms.Label()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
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
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Eintrag28 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag22 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Rechner = New System.Windows.Forms.Label()
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag18 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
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
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.Label()
        Me.Text2b = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Text3b = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Text4b = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.Label()
        Me.Text5c = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.Label()
        Me.Text6b = New System.Windows.Forms.Label()
        Me.Text7a = New System.Windows.Forms.Label()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Text7b = New System.Windows.Forms.Label()
        Me.Text7c = New System.Windows.Forms.Label()
        Me.Aufgabe7c = New System.Windows.Forms.Label()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Text8a = New System.Windows.Forms.Label()
        Me.Text8b = New System.Windows.Forms.Label()
        Me.Aufgabe8b = New System.Windows.Forms.Label()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        Me.Eintrag26 = New System.Windows.Forms.RichTextBox()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Loesung8b
        '
        Me.Loesung8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8b.AutoSize = True
        Me.Loesung8b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8b.BackColor = System.Drawing.Color.White
        Me.Loesung8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8b.Location = New System.Drawing.Point(1153, 628)
        Me.Loesung8b.Name = "Loesung8b"
        Me.Loesung8b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8b.TabIndex = 2604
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
        Me.Loesung8a.Location = New System.Drawing.Point(1153, 537)
        Me.Loesung8a.Name = "Loesung8a"
        Me.Loesung8a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8a.TabIndex = 2603
        Me.Loesung8a.Text = "Lösung"
        Me.Loesung8a.UseVisualStyleBackColor = False
        Me.Loesung8a.Visible = False
        '
        'Loesung7c
        '
        Me.Loesung7c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7c.AutoSize = True
        Me.Loesung7c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7c.BackColor = System.Drawing.Color.White
        Me.Loesung7c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7c.Location = New System.Drawing.Point(1153, 401)
        Me.Loesung7c.Name = "Loesung7c"
        Me.Loesung7c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7c.TabIndex = 2598
        Me.Loesung7c.Text = "Lösung"
        Me.Loesung7c.UseVisualStyleBackColor = False
        Me.Loesung7c.Visible = False
        '
        'Loesung7b
        '
        Me.Loesung7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7b.AutoSize = True
        Me.Loesung7b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7b.BackColor = System.Drawing.Color.White
        Me.Loesung7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7b.Location = New System.Drawing.Point(1153, 371)
        Me.Loesung7b.Name = "Loesung7b"
        Me.Loesung7b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7b.TabIndex = 2597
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
        Me.Loesung7a.Location = New System.Drawing.Point(1153, 313)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2596
        Me.Loesung7a.Text = "Lösung"
        Me.Loesung7a.UseVisualStyleBackColor = False
        Me.Loesung7a.Visible = False
        '
        'Loesung6b
        '
        Me.Loesung6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6b.AutoSize = True
        Me.Loesung6b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6b.BackColor = System.Drawing.Color.White
        Me.Loesung6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6b.Location = New System.Drawing.Point(1153, 112)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 2589
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = False
        Me.Loesung6b.Visible = False
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.AutoSize = True
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(636, 115)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6b.TabIndex = 2587
        Me.Aufgabe6b.Text = "Aufgabe 167"
        Me.Aufgabe6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(540, 634)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2586
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = False
        Me.Loesung6a.Visible = False
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(57, 634)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6a.TabIndex = 2584
        Me.Aufgabe6a.Text = "Aufgabe 166"
        Me.Aufgabe6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5c
        '
        Me.Loesung5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5c.AutoSize = True
        Me.Loesung5c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5c.BackColor = System.Drawing.Color.White
        Me.Loesung5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5c.Location = New System.Drawing.Point(539, 574)
        Me.Loesung5c.Name = "Loesung5c"
        Me.Loesung5c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5c.TabIndex = 2583
        Me.Loesung5c.Text = "Lösung"
        Me.Loesung5c.UseVisualStyleBackColor = False
        Me.Loesung5c.Visible = False
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(539, 544)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2582
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Aufgabe5c
        '
        Me.Aufgabe5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5c.AutoSize = True
        Me.Aufgabe5c.BackColor = System.Drawing.Color.White
        Me.Aufgabe5c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5c.Location = New System.Drawing.Point(57, 574)
        Me.Aufgabe5c.Name = "Aufgabe5c"
        Me.Aufgabe5c.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5c.TabIndex = 2579
        Me.Aufgabe5c.Text = "Aufgabe 164"
        Me.Aufgabe5c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(56, 544)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5b.TabIndex = 2578
        Me.Aufgabe5b.Text = "Aufgabe 163"
        Me.Aufgabe5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(539, 514)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2577
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(56, 514)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5a.TabIndex = 2575
        Me.Aufgabe5a.Text = "Aufgabe 162"
        Me.Aufgabe5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = True
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(540, 454)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2574
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.AutoSize = True
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(56, 454)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4b.TabIndex = 2572
        Me.Aufgabe4b.Text = "Aufgabe 160"
        Me.Aufgabe4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(539, 424)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2571
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.AutoSize = True
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(56, 424)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4a.TabIndex = 2569
        Me.Aufgabe4a.Text = "Aufgabe 159"
        Me.Aufgabe4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(539, 352)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2568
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
        Me.Loesung3a.Location = New System.Drawing.Point(539, 322)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2567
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
        Me.Aufgabe3b.Location = New System.Drawing.Point(56, 354)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3b.TabIndex = 2564
        Me.Aufgabe3b.Text = "Aufgabe 157"
        Me.Aufgabe3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(55, 324)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3a.TabIndex = 2563
        Me.Aufgabe3a.Text = "Aufgabe 156"
        Me.Aufgabe3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(539, 262)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2562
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
        Me.Loesung2a.Location = New System.Drawing.Point(539, 232)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2561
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
        Me.Aufgabe2b.Location = New System.Drawing.Point(56, 264)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2b.TabIndex = 2558
        Me.Aufgabe2b.Text = "Aufgabe 154"
        Me.Aufgabe2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(55, 234)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2a.TabIndex = 2557
        Me.Aufgabe2a.Text = "Aufgabe 153"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(539, 172)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2556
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
        Me.Loesung1a.Location = New System.Drawing.Point(539, 142)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2555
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
        Me.Aufgabe1b.Location = New System.Drawing.Point(56, 174)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1b.TabIndex = 2552
        Me.Aufgabe1b.Text = "Aufgabe 151"
        Me.Aufgabe1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(55, 145)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1a.TabIndex = 2551
        Me.Aufgabe1a.Text = "Aufgabe 150"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1153, 486)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 2549
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1153, 254)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2546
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
        Me.Aufgabe7.Location = New System.Drawing.Point(636, 190)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 2544
        Me.Aufgabe7.Text = "Aufgabe 168"
        '
        'Eintrag28
        '
        Me.Eintrag28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag28.Location = New System.Drawing.Point(769, 595)
        Me.Eintrag28.MaxLength = 4
        Me.Eintrag28.Multiline = False
        Me.Eintrag28.Name = "Eintrag28"
        Me.Eintrag28.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag28.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag28.TabIndex = 2542
        Me.Eintrag28.Text = ""
        Me.Eintrag28.Visible = False
        Me.Eintrag28.WordWrap = False
        '
        'Eintrag22
        '
        Me.Eintrag22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag22.Location = New System.Drawing.Point(964, 366)
        Me.Eintrag22.MaxLength = 3
        Me.Eintrag22.Multiline = False
        Me.Eintrag22.Name = "Eintrag22"
        Me.Eintrag22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag22.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag22.TabIndex = 2537
        Me.Eintrag22.Text = ""
        Me.Eintrag22.Visible = False
        Me.Eintrag22.WordWrap = False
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
        Me.Label4.TabIndex = 2535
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
        Me.Rechner.TabIndex = 2605
        Me.Rechner.Text = "Rechner"
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(852, 251)
        Me.Eintrag20.MaxLength = 1
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag20.TabIndex = 2534
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Eintrag18
        '
        Me.Eintrag18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag18.Location = New System.Drawing.Point(379, 632)
        Me.Eintrag18.MaxLength = 6
        Me.Eintrag18.Multiline = False
        Me.Eintrag18.Name = "Eintrag18"
        Me.Eintrag18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag18.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag18.TabIndex = 2532
        Me.Eintrag18.Text = ""
        Me.Eintrag18.Visible = False
        Me.Eintrag18.WordWrap = False
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(379, 573)
        Me.Eintrag16.MaxLength = 6
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag16.TabIndex = 2530
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(539, 604)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2528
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
        Me.Loesung5.Location = New System.Drawing.Point(539, 484)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2527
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
        Me.Loesung4.Location = New System.Drawing.Point(539, 394)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2526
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
        Me.Loesung3.Location = New System.Drawing.Point(539, 292)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2525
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
        Me.Aufgabe5.Location = New System.Drawing.Point(55, 484)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 2520
        Me.Aufgabe5.Text = "Aufgabe 161"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(55, 384)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 2518
        Me.Aufgabe4.Text = "Aufgabe 158"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(55, 294)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 2517
        Me.Aufgabe3.Text = "Aufgabe 155"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(57, 604)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 2523
        Me.Aufgabe6.Text = "Aufgabe 165"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.ForeColor = System.Drawing.Color.Black
        Me.Text6.Location = New System.Drawing.Point(160, 604)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(194, 16)
        Me.Text6.TabIndex = 2524
        Me.Text6.Text = "Wie groß ist die Fläche A? "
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
        Me.Label22.TabIndex = 2515
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(375, 513)
        Me.Eintrag14.MaxLength = 2
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag14.TabIndex = 2514
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(376, 452)
        Me.Eintrag12.MaxLength = 3
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag12.TabIndex = 2512
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(539, 202)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2510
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
        Me.Loesung1.Location = New System.Drawing.Point(539, 112)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2509
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(423, 397)
        Me.Eintrag10.MaxLength = 6
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag10.TabIndex = 2508
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(376, 322)
        Me.Eintrag8.MaxLength = 4
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag8.TabIndex = 2506
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(457, 263)
        Me.Eintrag6.MaxLength = 4
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag6.TabIndex = 2504
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(377, 203)
        Me.Eintrag4.MaxLength = 5
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag4.TabIndex = 2502
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(375, 143)
        Me.Eintrag2.MaxLength = 5
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag2.TabIndex = 2500
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.Location = New System.Drawing.Point(158, 115)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(440, 20)
        Me.Text1.TabIndex = 2497
        Me.Text1.Text = "Wie groß ist die Fläche A? "
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(55, 204)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 2496
        Me.Aufgabe2.Text = "Aufgabe 152"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(55, 115)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 2495
        Me.Aufgabe1.Text = "Aufgabe 149"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(158, 294)
        Me.Text3.Name = "Text3"
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(440, 20)
        Me.Text3.TabIndex = 2522
        Me.Text3.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.ForeColor = System.Drawing.Color.Black
        Me.Text4.Location = New System.Drawing.Point(158, 384)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(440, 35)
        Me.Text4.TabIndex = 2519
        Me.Text4.Text = "Ein landwirtschaftlicher Betrieb bietet Ackerflächen an." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie groß ist die Gesa" &
    "mtfläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "b) Wie groß ist die schraffierte Fläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "c) Wie groß ist die Fläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.ForeColor = System.Drawing.Color.Black
        Me.Text2.Location = New System.Drawing.Point(158, 204)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(440, 20)
        Me.Text2.TabIndex = 2498
        Me.Text2.Text = "Wie groß ist die Fläche A? "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.ForeColor = System.Drawing.Color.Black
        Me.Text5.Location = New System.Drawing.Point(158, 484)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(440, 20)
        Me.Text5.TabIndex = 2521
        Me.Text5.Text = "Wie groß ist die Fläche A? "
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.ForeColor = System.Drawing.Color.Black
        Me.Text8.Location = New System.Drawing.Point(740, 439)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(440, 65)
        Me.Text8.TabIndex = 2547
        Me.Text8.Text = "Die Kreisbahn der Erde um die Sonne hat einen Radius von " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "150 Mio km. W" &
    "ie groß ist deren Länge? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mit welcher Geschwindigkeit bewegt sich die Erde, wenn si" &
    "e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "365 Tage für eine Umrundung braucht?"
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(636, 439)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 2548
        Me.Aufgabe8.Text = "Aufgabe 172"
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.ForeColor = System.Drawing.Color.Black
        Me.Text7.Location = New System.Drawing.Point(739, 190)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(440, 85)
        Me.Text7.TabIndex = 2545
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(739, 155)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 16)
        Me.Label1.TabIndex = 2550
        Me.Label1.Text = "Ab hier Anwendungsaufgaben"
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.ForeColor = System.Drawing.Color.Black
        Me.Text1a.Location = New System.Drawing.Point(159, 145)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(440, 20)
        Me.Text1a.TabIndex = 2554
        Me.Text1a.Text = "Wie groß ist die Fläche A? "
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.ForeColor = System.Drawing.Color.Black
        Me.Text1b.Location = New System.Drawing.Point(159, 174)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(440, 20)
        Me.Text1b.TabIndex = 2553
        Me.Text1b.Text = "Wie groß ist die Fläche A? "
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.ForeColor = System.Drawing.Color.Black
        Me.Text2a.Location = New System.Drawing.Point(159, 234)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(440, 20)
        Me.Text2a.TabIndex = 2560
        Me.Text2a.Text = "Wie groß ist die Fläche A? "
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.ForeColor = System.Drawing.Color.Black
        Me.Text2b.Location = New System.Drawing.Point(159, 264)
        Me.Text2b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.Size = New System.Drawing.Size(440, 20)
        Me.Text2b.TabIndex = 2559
        Me.Text2b.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.ForeColor = System.Drawing.Color.Black
        Me.Text3a.Location = New System.Drawing.Point(159, 324)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(440, 20)
        Me.Text3a.TabIndex = 2566
        Me.Text3a.Text = "Wie groß ist die Fläche A? "
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.ForeColor = System.Drawing.Color.Black
        Me.Text3b.Location = New System.Drawing.Point(159, 354)
        Me.Text3b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.Size = New System.Drawing.Size(440, 20)
        Me.Text3b.TabIndex = 2565
        Me.Text3b.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.ForeColor = System.Drawing.Color.Black
        Me.Text4a.Location = New System.Drawing.Point(159, 424)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(440, 20)
        Me.Text4a.TabIndex = 2570
        Me.Text4a.Text = "Wie groß ist die schraffierte Fläche A? "
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.ForeColor = System.Drawing.Color.Black
        Me.Text4b.Location = New System.Drawing.Point(160, 454)
        Me.Text4b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.Size = New System.Drawing.Size(440, 20)
        Me.Text4b.TabIndex = 2573
        Me.Text4b.Text = "Wie groß ist die Fläche A? "
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.ForeColor = System.Drawing.Color.Black
        Me.Text5a.Location = New System.Drawing.Point(159, 514)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(440, 20)
        Me.Text5a.TabIndex = 2576
        Me.Text5a.Text = "Wie groß ist die Fläche A? "
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.ForeColor = System.Drawing.Color.Black
        Me.Text5b.Location = New System.Drawing.Point(160, 544)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(440, 20)
        Me.Text5b.TabIndex = 2581
        Me.Text5b.Text = "Wie groß ist die Fläche A? "
        '
        'Text5c
        '
        Me.Text5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5c.ForeColor = System.Drawing.Color.Black
        Me.Text5c.Location = New System.Drawing.Point(160, 574)
        Me.Text5c.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5c.Name = "Text5c"
        Me.Text5c.Size = New System.Drawing.Size(440, 20)
        Me.Text5c.TabIndex = 2580
        Me.Text5c.Text = "Wie groß ist die Fläche A? "
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.ForeColor = System.Drawing.Color.Black
        Me.Text6a.Location = New System.Drawing.Point(160, 634)
        Me.Text6a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.Size = New System.Drawing.Size(440, 20)
        Me.Text6a.TabIndex = 2585
        Me.Text6a.Text = "Wie groß ist die Fläche A? "
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.ForeColor = System.Drawing.Color.Black
        Me.Text6b.Location = New System.Drawing.Point(740, 115)
        Me.Text6b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.Size = New System.Drawing.Size(440, 20)
        Me.Text6b.TabIndex = 2588
        Me.Text6b.Text = "Wie groß ist die Fläche A? "
        '
        'Text7a
        '
        Me.Text7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7a.ForeColor = System.Drawing.Color.Black
        Me.Text7a.Location = New System.Drawing.Point(740, 280)
        Me.Text7a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7a.Name = "Text7a"
        Me.Text7a.Size = New System.Drawing.Size(440, 50)
        Me.Text7a.TabIndex = 2595
        Me.Text7a.Text = "Ein Grundstück von 400 m² hat die Form eines Trapezes. Die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Straßenfront ist 20 " &
    "m lang, die gegenüberliegende Seite 12 m." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie tief ist das Grundstück? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.AutoSize = True
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(636, 281)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7a.TabIndex = 2590
        Me.Aufgabe7a.Text = "Aufgabe 169"
        '
        'Text7b
        '
        Me.Text7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7b.ForeColor = System.Drawing.Color.Black
        Me.Text7b.Location = New System.Drawing.Point(740, 337)
        Me.Text7b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7b.Name = "Text7b"
        Me.Text7b.Size = New System.Drawing.Size(440, 50)
        Me.Text7b.TabIndex = 2594
        Me.Text7b.Text = "Die 4 Wiesen sollen eingezäunt werden? Wie viel m Zaun " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "braucht man, w" &
    "enn zwischen benachbarten Wiesen nur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ein Zaun gezogen wird?"
        '
        'Text7c
        '
        Me.Text7c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7c.ForeColor = System.Drawing.Color.Black
        Me.Text7c.Location = New System.Drawing.Point(740, 392)
        Me.Text7c.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7c.Name = "Text7c"
        Me.Text7c.Size = New System.Drawing.Size(440, 35)
        Me.Text7c.TabIndex = 2593
        Me.Text7c.Text = "Wie groß ist die Dachfläche A? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie lang ist die Dachrinne? "
        '
        'Aufgabe7c
        '
        Me.Aufgabe7c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7c.AutoSize = True
        Me.Aufgabe7c.BackColor = System.Drawing.Color.White
        Me.Aufgabe7c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7c.Location = New System.Drawing.Point(636, 391)
        Me.Aufgabe7c.Name = "Aufgabe7c"
        Me.Aufgabe7c.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7c.TabIndex = 2592
        Me.Aufgabe7c.Text = "Aufgabe 171"
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.AutoSize = True
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(636, 337)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7b.TabIndex = 2591
        Me.Aufgabe7b.Text = "Aufgabe 170"
        '
        'Text8a
        '
        Me.Text8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8a.ForeColor = System.Drawing.Color.Black
        Me.Text8a.Location = New System.Drawing.Point(740, 511)
        Me.Text8a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8a.Name = "Text8a"
        Me.Text8a.Size = New System.Drawing.Size(440, 50)
        Me.Text8a.TabIndex = 2600
        Me.Text8a.Text = "Ein Mast hat einen Umfang von 41,8 cm. Wie lang muss ein " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stift sein, der mi" &
    "ttig eingesetzt wird und beidseitig 1 cm " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "übersteht? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text8b
        '
        Me.Text8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8b.ForeColor = System.Drawing.Color.Black
        Me.Text8b.Location = New System.Drawing.Point(740, 566)
        Me.Text8b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8b.Name = "Text8b"
        Me.Text8b.Size = New System.Drawing.Size(440, 85)
        Me.Text8b.TabIndex = 2599
        Me.Text8b.Text = resources.GetString("Text8b.Text")
        '
        'Aufgabe8b
        '
        Me.Aufgabe8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8b.AutoSize = True
        Me.Aufgabe8b.BackColor = System.Drawing.Color.White
        Me.Aufgabe8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8b.Location = New System.Drawing.Point(636, 566)
        Me.Aufgabe8b.Name = "Aufgabe8b"
        Me.Aufgabe8b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8b.TabIndex = 2602
        Me.Aufgabe8b.Text = "Aufgabe 174"
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.AutoSize = True
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(636, 511)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8a.TabIndex = 2601
        Me.Aufgabe8a.Text = "Aufgabe 173"
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bild1.Location = New System.Drawing.Point(444, 115)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 2516
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Eintrag26
        '
        Me.Eintrag26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag26.Location = New System.Drawing.Point(1040, 484)
        Me.Eintrag26.MaxLength = 6
        Me.Eintrag26.Multiline = False
        Me.Eintrag26.Name = "Eintrag26"
        Me.Eintrag26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag26.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag26.TabIndex = 2540
        Me.Eintrag26.Text = ""
        Me.Eintrag26.Visible = False
        Me.Eintrag26.WordWrap = False
        '
        'Flaechen8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Loesung8b)
        Me.Controls.Add(Me.Loesung8a)
        Me.Controls.Add(Me.Loesung7c)
        Me.Controls.Add(Me.Loesung7b)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Loesung5c)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe5c)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Loesung4a)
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
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Eintrag28)
        Me.Controls.Add(Me.Eintrag26)
        Me.Controls.Add(Me.Eintrag22)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Eintrag18)
        Me.Controls.Add(Me.Eintrag16)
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
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag2)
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
        Me.Controls.Add(Me.Label1)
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
        Me.Controls.Add(Me.Text5c)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Text7a)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Text7b)
        Me.Controls.Add(Me.Text7c)
        Me.Controls.Add(Me.Aufgabe7c)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Text8a)
        Me.Controls.Add(Me.Text8b)
        Me.Controls.Add(Me.Aufgabe8b)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Name = "Flaechen8"
        Me.Text = "Flaechen Inhalt Seite 8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
