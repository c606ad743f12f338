Public Class Form1
    ' Filled by changeletter with the More Info text of the character shown.
    Friend nl2msgbox As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel02.Visible = My.Settings.showhideLTsetting
        ' One button for each character that changeletter knows, fifteen to a row.
        Dim letters As String = "あいうえおかきくけこさしすせそたちつてとっらりるれろまみむめもなにぬねのんはひふへほわやをゆよがぎぐげござじずぜぞだぢづでどぱぴぷぺぽばびぶべぼゃゅょアイウエオカキクケコサシスセソタチツテトッラリルレロマミムメモナニヌネノンハヒフヘホワヤヲユヨガギグゲゴザジズゼゾダヂヅデドパピプペポバビブベボャュョー"
        For n As Integer = 0 To letters.Length - 1
            Dim letter As New System.Windows.Forms.Button
            letter.Text = letters(n)
            letter.SetBounds(5 + (n Mod 15) * 27, 5 + (n \ 15) * 27, 26, 26)
            AddHandler letter.Click, AddressOf letter_Click
            Panel02.Controls.Add(letter)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox2.Text = Changecharacters(TextBox1.Text, 0)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox2.Text = Changecharacters(TextBox1.Text, 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox2.Text = Changecharacters(TextBox1.Text, 2)
    End Sub

    ' A letter button, or LinkLabel1 with the twin in the other script, shows that character's details.
    Private Sub letter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.LinkClicked
        changeletter(CType(sender, System.Windows.Forms.Control).Text, LinkLabel1, linklabel2, noteLN1, noteLN2, statename, stateother, lettname, lettromaji, nl2msgbox)
    End Sub

    Private Sub noteLN2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles noteLN2.LinkClicked
        MsgBox(nl2msgbox)
    End Sub

    ' Shows or hides the letter table; the choice is saved on exit and applied at the next load.
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Settings.showhideLTsetting = TrueFalseSWITCH(My.Settings.showhideLTsetting)
        Panel02.Visible = My.Settings.showhideLTsetting
    End Sub
End Class
