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
        Me.Panel06 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.lettname = New System.Windows.Forms.Label
        Me.lettromaji = New System.Windows.Forms.Label
        Me.statename = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.stateother = New System.Windows.Forms.Label
        Me.linklabel2 = New System.Windows.Forms.LinkLabel
        Me.noteLN1 = New System.Windows.Forms.Label
        Me.noteLN2 = New System.Windows.Forms.LinkLabel
        Me.Panel02 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel06.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel06
        '
        Me.Panel06.BackColor = Global.japwrite.My.MySettings.Default.Panel06_W_BKColor
        Me.Panel06.Controls.Add(Me.TextBox1)
        Me.Panel06.Controls.Add(Me.Button1)
        Me.Panel06.Controls.Add(Me.Button2)
        Me.Panel06.Controls.Add(Me.Button3)
        Me.Panel06.Controls.Add(Me.TextBox2)
        Me.Panel06.Location = New System.Drawing.Point(12, 12)
        Me.Panel06.Name = "Panel06"
        Me.Panel06.Size = New System.Drawing.Size(420, 200)
        Me.Panel06.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(10, 10)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(400, 60)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Hiragana"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(110, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Katakana"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(210, 80)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 28)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Romaji"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(10, 118)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(400, 70)
        Me.TextBox2.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BackColor = Global.japwrite.My.MySettings.Default.Panel5_Y_BKcolor
        Me.Panel5.Controls.Add(Me.lettname)
        Me.Panel5.Controls.Add(Me.lettromaji)
        Me.Panel5.Controls.Add(Me.statename)
        Me.Panel5.Controls.Add(Me.LinkLabel1)
        Me.Panel5.Controls.Add(Me.stateother)
        Me.Panel5.Controls.Add(Me.linklabel2)
        Me.Panel5.Controls.Add(Me.noteLN1)
        Me.Panel5.Controls.Add(Me.noteLN2)
        Me.Panel5.Location = New System.Drawing.Point(444, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(244, 200)
        Me.Panel5.TabIndex = 1
        '
        'lettname
        '
        Me.lettname.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lettname.Location = New System.Drawing.Point(10, 10)
        Me.lettname.Name = "lettname"
        Me.lettname.Size = New System.Drawing.Size(90, 60)
        Me.lettname.TabIndex = 0
        Me.lettname.Text = "/"
        '
        'lettromaji
        '
        Me.lettromaji.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lettromaji.Location = New System.Drawing.Point(110, 25)
        Me.lettromaji.Name = "lettromaji"
        Me.lettromaji.Size = New System.Drawing.Size(120, 30)
        Me.lettromaji.TabIndex = 1
        Me.lettromaji.Text = "/"
        '
        'statename
        '
        Me.statename.Location = New System.Drawing.Point(10, 82)
        Me.statename.Name = "statename"
        Me.statename.Size = New System.Drawing.Size(80, 20)
        Me.statename.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(90, 80)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 20)
        Me.LinkLabel1.TabIndex = 3
        '
        'stateother
        '
        Me.stateother.Location = New System.Drawing.Point(10, 105)
        Me.stateother.Name = "stateother"
        Me.stateother.Size = New System.Drawing.Size(80, 20)
        Me.stateother.TabIndex = 4
        Me.stateother.Visible = False
        '
        'linklabel2
        '
        Me.linklabel2.Location = New System.Drawing.Point(90, 105)
        Me.linklabel2.Name = "linklabel2"
        Me.linklabel2.Size = New System.Drawing.Size(60, 20)
        Me.linklabel2.TabIndex = 5
        Me.linklabel2.Visible = False
        '
        'noteLN1
        '
        Me.noteLN1.Location = New System.Drawing.Point(10, 130)
        Me.noteLN1.Name = "noteLN1"
        Me.noteLN1.Size = New System.Drawing.Size(224, 20)
        Me.noteLN1.TabIndex = 6
        Me.noteLN1.Text = "..."
        '
        'noteLN2
        '
        Me.noteLN2.Location = New System.Drawing.Point(10, 160)
        Me.noteLN2.Name = "noteLN2"
        Me.noteLN2.Size = New System.Drawing.Size(100, 20)
        Me.noteLN2.TabIndex = 7
        Me.noteLN2.Text = "More Info"
        Me.noteLN2.Visible = False
        '
        'Panel02
        '
        Me.Panel02.BackColor = Global.japwrite.My.MySettings.Default.Panel02_allchars_BKcolor
        Me.Panel02.Location = New System.Drawing.Point(12, 224)
        Me.Panel02.Name = "Panel02"
        Me.Panel02.Size = New System.Drawing.Size(420, 305)
        Me.Panel02.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = Global.japwrite.My.MySettings.Default.Panel4_OTHER
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Location = New System.Drawing.Point(444, 224)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(244, 52)
        Me.Panel4.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.japwrite.My.Resources.Resources.icon2
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(52, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 28)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Show / Hide letter table"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = Global.japwrite.My.MySettings.Default.FormBKcolor
        Me.ClientSize = New System.Drawing.Size(700, 541)
        Me.Controls.Add(Me.Panel06)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel02)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "Form1"
        Me.Text = "japwrite"
        Me.Panel06.ResumeLayout(False)
        Me.Panel06.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel06 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lettname As System.Windows.Forms.Label
    Friend WithEvents lettromaji As System.Windows.Forms.Label
    Friend WithEvents statename As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents stateother As System.Windows.Forms.Label
    Friend WithEvents linklabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents noteLN1 As System.Windows.Forms.Label
    Friend WithEvents noteLN2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel02 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
