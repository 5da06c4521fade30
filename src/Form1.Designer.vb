<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Answer1 = New System.Windows.Forms.Button()
        Me.Answer2 = New System.Windows.Forms.Button()
        Me.Answer3 = New System.Windows.Forms.Button()
        Me.one = New System.Windows.Forms.Label()
        Me.Two = New System.Windows.Forms.Label()
        Me.Sign = New System.Windows.Forms.Label()
        Me.LblScore = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Begin = New System.Windows.Forms.Button()
        Me.select1 = New System.Windows.Forms.Button()
        Me.select2 = New System.Windows.Forms.Button()
        Me.select3 = New System.Windows.Forms.Button()
        Me.select4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MultiplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DivisionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubtractionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Answer1
        '
        Me.Answer1.Location = New System.Drawing.Point(27, 181)
        Me.Answer1.Name = "Answer1"
        Me.Answer1.Size = New System.Drawing.Size(75, 23)
        Me.Answer1.TabIndex = 0
        Me.Answer1.Text = "Button1"
        Me.Answer1.UseVisualStyleBackColor = True
        Me.Answer1.Visible = False
        '
        'Answer2
        '
        Me.Answer2.Location = New System.Drawing.Point(108, 181)
        Me.Answer2.Name = "Answer2"
        Me.Answer2.Size = New System.Drawing.Size(75, 23)
        Me.Answer2.TabIndex = 1
        Me.Answer2.Text = "Button2"
        Me.Answer2.UseVisualStyleBackColor = True
        Me.Answer2.Visible = False
        '
        'Answer3
        '
        Me.Answer3.Location = New System.Drawing.Point(189, 181)
        Me.Answer3.Name = "Answer3"
        Me.Answer3.Size = New System.Drawing.Size(75, 23)
        Me.Answer3.TabIndex = 2
        Me.Answer3.Text = "Button3"
        Me.Answer3.UseVisualStyleBackColor = True
        Me.Answer3.Visible = False
        '
        'one
        '
        Me.one.AutoSize = True
        Me.one.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.one.Location = New System.Drawing.Point(66, 56)
        Me.one.Name = "one"
        Me.one.Size = New System.Drawing.Size(95, 31)
        Me.one.TabIndex = 3
        Me.one.Text = "Label1"
        Me.one.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.one.Visible = False
        '
        'Two
        '
        Me.Two.AutoSize = True
        Me.Two.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Two.Location = New System.Drawing.Point(66, 99)
        Me.Two.Name = "Two"
        Me.Two.Size = New System.Drawing.Size(95, 31)
        Me.Two.TabIndex = 4
        Me.Two.Text = "Label2"
        Me.Two.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Two.Visible = False
        '
        'Sign
        '
        Me.Sign.AutoSize = True
        Me.Sign.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sign.Location = New System.Drawing.Point(12, 90)
        Me.Sign.Name = "Sign"
        Me.Sign.Size = New System.Drawing.Size(113, 37)
        Me.Sign.TabIndex = 5
        Me.Sign.Text = "Label3"
        Me.Sign.Visible = False
        '
        'LblScore
        '
        Me.LblScore.AutoSize = True
        Me.LblScore.Location = New System.Drawing.Point(225, 16)
        Me.LblScore.Name = "LblScore"
        Me.LblScore.Size = New System.Drawing.Size(39, 13)
        Me.LblScore.TabIndex = 6
        Me.LblScore.Text = "Label4"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(637, 273)
        Me.ShapeContainer1.TabIndex = 7
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 26
        Me.LineShape1.X2 = 222
        Me.LineShape1.Y1 = 139
        Me.LineShape1.Y2 = 139
        '
        'Begin
        '
        Me.Begin.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Begin.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Begin.Location = New System.Drawing.Point(72, 152)
        Me.Begin.Name = "Begin"
        Me.Begin.Size = New System.Drawing.Size(133, 67)
        Me.Begin.TabIndex = 8
        Me.Begin.Text = "Begin"
        Me.Begin.UseVisualStyleBackColor = False
        Me.Begin.Visible = False
        '
        'select1
        '
        Me.select1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.select1.Location = New System.Drawing.Point(384, 39)
        Me.select1.Name = "select1"
        Me.select1.Size = New System.Drawing.Size(111, 39)
        Me.select1.TabIndex = 9
        Me.select1.Text = "Add (+)"
        Me.select1.UseVisualStyleBackColor = True
        '
        'select2
        '
        Me.select2.Location = New System.Drawing.Point(384, 87)
        Me.select2.Name = "select2"
        Me.select2.Size = New System.Drawing.Size(110, 43)
        Me.select2.TabIndex = 10
        Me.select2.Text = "Multiply (X)"
        Me.select2.UseVisualStyleBackColor = True
        '
        'select3
        '
        Me.select3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.select3.Location = New System.Drawing.Point(501, 39)
        Me.select3.Name = "select3"
        Me.select3.Size = New System.Drawing.Size(112, 39)
        Me.select3.TabIndex = 11
        Me.select3.Text = "Subtract (-)"
        Me.select3.UseVisualStyleBackColor = True
        '
        'select4
        '
        Me.select4.Location = New System.Drawing.Point(501, 90)
        Me.select4.Name = "select4"
        Me.select4.Size = New System.Drawing.Size(112, 43)
        Me.select4.TabIndex = 12
        Me.select4.Text = "Divide"
        Me.select4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(144, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(108, 225)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "tester"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(26, 225)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Level 1"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(189, 225)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Level 2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(637, 25)
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MultiplicationToolStripMenuItem, Me.DivisionToolStripMenuItem, Me.AdditionToolStripMenuItem, Me.SubtractionToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        '
        'MultiplicationToolStripMenuItem
        '
        Me.MultiplicationToolStripMenuItem.Name = "MultiplicationToolStripMenuItem"
        Me.MultiplicationToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.MultiplicationToolStripMenuItem.Text = "Multiplication"
        '
        'DivisionToolStripMenuItem
        '
        Me.DivisionToolStripMenuItem.Name = "DivisionToolStripMenuItem"
        Me.DivisionToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.DivisionToolStripMenuItem.Text = "Division"
        '
        'AdditionToolStripMenuItem
        '
        Me.AdditionToolStripMenuItem.Name = "AdditionToolStripMenuItem"
        Me.AdditionToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.AdditionToolStripMenuItem.Text = "Addition"
        '
        'SubtractionToolStripMenuItem
        '
        Me.SubtractionToolStripMenuItem.Name = "SubtractionToolStripMenuItem"
        Me.SubtractionToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.SubtractionToolStripMenuItem.Text = "Subtraction"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 273)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.select4)
        Me.Controls.Add(Me.select3)
        Me.Controls.Add(Me.select2)
        Me.Controls.Add(Me.select1)
        Me.Controls.Add(Me.Begin)
        Me.Controls.Add(Me.LblScore)
        Me.Controls.Add(Me.Sign)
        Me.Controls.Add(Me.Two)
        Me.Controls.Add(Me.one)
        Me.Controls.Add(Me.Answer3)
        Me.Controls.Add(Me.Answer2)
        Me.Controls.Add(Me.Answer1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Form1"
        Me.Text = "0"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Answer1 As System.Windows.Forms.Button
    Friend WithEvents Answer2 As System.Windows.Forms.Button
    Friend WithEvents Answer3 As System.Windows.Forms.Button
    Friend WithEvents one As System.Windows.Forms.Label
    Friend WithEvents Two As System.Windows.Forms.Label
    Friend WithEvents Sign As System.Windows.Forms.Label
    Friend WithEvents LblScore As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Begin As System.Windows.Forms.Button
    Friend WithEvents select1 As System.Windows.Forms.Button
    Friend WithEvents select2 As System.Windows.Forms.Button
    Friend WithEvents select3 As System.Windows.Forms.Button
    Friend WithEvents select4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MultiplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivisionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubtractionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
