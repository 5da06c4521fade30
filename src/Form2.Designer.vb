<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lista = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListB = New System.Windows.Forms.ListBox()
        Me.ListC = New System.Windows.Forms.ListBox()
        Me.Listd = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Level1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Level2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Level3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZaraslistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbllvl = New System.Windows.Forms.Label()
        Me.lblword = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(239, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 53)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Next"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-17, 205)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(206, 324)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(207, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(206, 324)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(419, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 50)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "because"
        Me.Label1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(71, 352)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "one"
        '
        'Lista
        '
        Me.Lista.Enabled = False
        Me.Lista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lista.FormattingEnabled = True
        Me.Lista.ItemHeight = 16
        Me.Lista.Items.AddRange(New Object() {"be", "use", "her", "than", "and", "this", "an", "would", "first", "to", "have", "each", "make", "water", "in", "from", "which", "like", "been", "is", "or", "she", "him", "call", "you", "one", "do", "into", "who", "that", "had", "how", "time", "because", "it", "by", "their", "has", "red", "he", "me", "if", "look", "now", "was", "but", "will", "two", "find", "for", "not", "up", "more", "long", "on", "what", "other", "write", "down", "are", "all", "about", "go", "day", "as", "were", "out", "see", "did", "with", "we", "many", "number", "get", "his", "when", "then", "no", "come", "they", "your", "them", "way", "made", "I", "can", "these", "could", "may", "a", "said", "so", "people", "part"})
        Me.Lista.Location = New System.Drawing.Point(21, 48)
        Me.Lista.Name = "Lista"
        Me.Lista.Size = New System.Drawing.Size(150, 324)
        Me.Lista.TabIndex = 5
        Me.Lista.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(157, 431)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "1"
        Me.Label2.Visible = False
        '
        'ListB
        '
        Me.ListB.Enabled = False
        Me.ListB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.ItemHeight = 16
        Me.ListB.Items.AddRange(New Object() {"over", "name", "boy", "such", "become", "new", "good", "follow", "don't", "across", "sound", "am", "came", "turned", "against", "take", "man", "want", "here", "believe", "only", "think", "show", "why", "along", "little", "say", "also", "asked", "cold", "work", "great", "around", "went", "bike", "know", "where", "form", "men", "couldn't", "place", "help", "three", "read", "boot", "years", "through", "small", "need", "deep", "live", "much", "see", "land", "brother", "me", "before", "put", "different", "dinner", "back", "line", "end", "home", "doing", "give", "right", "does", "us", "ball", "most", "too", "another", "move", "dry", "very", "means", "well", "try", "still", "after", "old", "large", "kind", "learn", "things", "any", "must", "hand", "should", "our", "same", "big", "picture", "became", "just", "tell", "even", "again", "world"})
        Me.ListB.Location = New System.Drawing.Point(21, 48)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(150, 324)
        Me.ListB.TabIndex = 8
        Me.ListB.Visible = False
        '
        'ListC
        '
        Me.ListC.Enabled = False
        Me.ListC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListC.FormattingEnabled = True
        Me.ListC.ItemHeight = 16
        Me.ListC.Items.AddRange(New Object() {"Wish", "Always", "Lady", "Four", "Order", "Teacher ", "Cat", "Boat", "Last", "Friend", "Outside", "That's ", "Caught", "Cut", "fish", "lives", "seen", "they're ", "behind", "box", "fix", "room", "park", "whole ", "clean", "didn't", "fun", "run", "ship", "near ", "best", "build", "hurt", "mad", "shot", "ready ", "between", "dog", "eat", "scared", "pick", "really ", "complete", "door", "else", "maybe", "simple", "nothing ", "body", "dream", "ever", "paper", "probably", "today ", "dad", "become", "got", "miss", "form", "started ", "anything", "across", "green", "past", "hold", "top ", "died", "against", "fast", "perhaps", "hour", "stop ", "bus", "believe", "half", "sick", "lost", "story ", "baby", "along", "happy", "possible", "lots", "stuff ", "draw", "cold", "knew", "life", "once", "sure ", "care", "bike", "finally", "hit", "making", "used ", "above", "couldn't", "fire", "hope", "second", "wasn't ", "add", "boot", "heavy", "ride", "set", "third", "city", "deep", "less", "lot", "shall", "thought ", "almost", "brother", "funny", "love", "mom", "sleep ", "clothes", "dinner", "earth", "sat", "moon", "nice ", "although", "doing", "getting", "school", "shown", "something ", "black", "ball", "important", "means", "since", "rest ", "country", "dry", "gone", "several", "size", "without ", "both", "full", "everything", "mind", "problem", "told ", "bring", "early", "job", "short", "snow", "wouldn't ", "brought", "easy", "grow", "person", "someone", "tried ", "ate", "either", "kept", "side", "soon", "you ", "called", "goes", "killed", "sister", "special", "summer ", "beautiful", "every", "field", "hill", "together", "upon ", "able", "fact", "head", "list", "stay", "ten", "certain", "group", "heard", "lived", "tree", "watch ", "being", "keep", "leave", "looking", "trouble", "while ", "below", "kids", "let", "often", "trying", "win ", "already", "hard", "however", "running", "sun", "rain ", "coming", "having", "gave", "main", "teach", "real ", "among", "hear", "idea", "sea", "wanted", "reason ", "books", "heart", "enough", "own", "week", "space ", "dark", "left", "instead", "might", "though", "start ", "broke", "during", "grade", "party", "sky", "stood ", "ask", "game", "fare", "money", "next", "state ", "buy", "I'd", "father", "morning", "night", "store ", "bad", "girl", "feel", "plants", "red", "street ", "car", "inside", "fell", "myself", "stand", "under ", "carry", "everyone", "fight", "light", "woke", "talk ", "catch", "family", "fine", "tree", "took", "walk ", "began", "jump", "later", "front", "yard", "themselves ", "class", "favorite", "five", "river", "yes", "those ", "close", "feet", "food", "round", "your", "throw ", "better", "few", "high", "lunch", "until", "bed"})
        Me.ListC.Location = New System.Drawing.Point(21, 48)
        Me.ListC.Name = "ListC"
        Me.ListC.Size = New System.Drawing.Size(150, 324)
        Me.ListC.TabIndex = 9
        Me.ListC.Visible = False
        '
        'Listd
        '
        Me.Listd.Enabled = False
        Me.Listd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listd.FormattingEnabled = True
        Me.Listd.ItemHeight = 16
        Me.Listd.Items.AddRange(New Object() {"Love", "Tessa", "Owen", "Ninja", "Mom", "Red", "Dad", "Bath", "Rosa", "Peter", "Bed", "Nico", "Dog", "Cat", "Bingo"})
        Me.Listd.Location = New System.Drawing.Point(21, 48)
        Me.Listd.Name = "Listd"
        Me.Listd.Size = New System.Drawing.Size(150, 292)
        Me.Listd.TabIndex = 10
        Me.Listd.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(481, 333)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.LevelToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(474, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'LevelToolStripMenuItem
        '
        Me.LevelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Level1ToolStripMenuItem, Me.Level2ToolStripMenuItem, Me.Level3ToolStripMenuItem, Me.ZaraslistToolStripMenuItem})
        Me.LevelToolStripMenuItem.Name = "LevelToolStripMenuItem"
        Me.LevelToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.LevelToolStripMenuItem.Text = "Level"
        '
        'Level1ToolStripMenuItem
        '
        Me.Level1ToolStripMenuItem.Name = "Level1ToolStripMenuItem"
        Me.Level1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Level1ToolStripMenuItem.Text = "Level 1"
        '
        'Level2ToolStripMenuItem
        '
        Me.Level2ToolStripMenuItem.Name = "Level2ToolStripMenuItem"
        Me.Level2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Level2ToolStripMenuItem.Text = "Level 2"
        '
        'Level3ToolStripMenuItem
        '
        Me.Level3ToolStripMenuItem.Name = "Level3ToolStripMenuItem"
        Me.Level3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Level3ToolStripMenuItem.Text = "Level 3"
        '
        'ZaraslistToolStripMenuItem
        '
        Me.ZaraslistToolStripMenuItem.Name = "ZaraslistToolStripMenuItem"
        Me.ZaraslistToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZaraslistToolStripMenuItem.Text = "Mayaslist"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(330, 283)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 53)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Next"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Monotype Corsiva", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(234, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 25)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Current Level"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Monotype Corsiva", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 361)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 25)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Current Word #"
        '
        'lbllvl
        '
        Me.lbllvl.AutoSize = True
        Me.lbllvl.BackColor = System.Drawing.Color.Transparent
        Me.lbllvl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbllvl.Font = New System.Drawing.Font("Papyrus", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllvl.Location = New System.Drawing.Point(428, 24)
        Me.lbllvl.Name = "lbllvl"
        Me.lbllvl.Size = New System.Drawing.Size(34, 42)
        Me.lbllvl.TabIndex = 16
        Me.lbllvl.Text = "1"
        Me.lbllvl.Visible = False
        '
        'lblword
        '
        Me.lblword.AutoSize = True
        Me.lblword.BackColor = System.Drawing.Color.Transparent
        Me.lblword.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblword.Font = New System.Drawing.Font("Papyrus", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblword.Location = New System.Drawing.Point(167, 352)
        Me.lblword.Name = "lblword"
        Me.lblword.Size = New System.Drawing.Size(34, 42)
        Me.lblword.TabIndex = 17
        Me.lblword.Text = "1"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(226, 283)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 53)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Back"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Modern No. 20", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(397, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 38)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "because"
        Me.Label17.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 403)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lblword)
        Me.Controls.Add(Me.lbllvl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Listd)
        Me.Controls.Add(Me.ListC)
        Me.Controls.Add(Me.ListB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lista)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.Text = "SightWords v 1.2b"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Lista As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents ListC As System.Windows.Forms.ListBox
    Friend WithEvents Listd As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LevelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Level1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Level2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Level3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZaraslistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbllvl As System.Windows.Forms.Label
    Friend WithEvents lblword As System.Windows.Forms.Label
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
