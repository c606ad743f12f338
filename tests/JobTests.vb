<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' One test a job of the program, through its own forms as the program joins them.
Public Class JobTests

    ' Start: the splash opens the main window, and the program goes on when the splash is gone.
    <Fact>
    Sub StartShowsSplashThenKeepsRunningOnTheMainWindow()
        Dim program As System.Diagnostics.Process = System.Diagnostics.Process.Start("mono", """" & New System.Uri(GetType(japwrite.Form1).Assembly.CodeBase).LocalPath & """")
        Dim exited As Boolean = program.WaitForExit(8000)
        If Not exited Then program.Kill()
        Assert.False(exited)
    End Sub

    <Fact>
    Sub ConvertButtonsPutTheTextInTheChosenScript()
        Using form As New japwrite.Form1
            form.Show()
            form.TextBox1.Text = "しゃしん ちょっと"
            form.Button2.PerformClick()
            Assert.Equal("シャシン チョット", form.TextBox2.Text)
            form.TextBox1.Text = form.TextBox2.Text
            form.Button1.PerformClick()
            Assert.Equal("しゃしん ちょっと", form.TextBox2.Text)
            form.Button3.PerformClick()
            Assert.Equal("shashin chotto", form.TextBox2.Text)
            form.TextBox1.Text = ""
            form.Button3.PerformClick()
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

    ' The letter table, shown and hidden by its button, and the details of the letter clicked.
    <Fact>
    Sub LetterTableShowsDetailsOfEveryLetterAndItsTwin()
        Using form As New japwrite.Form1
            form.Show()
            Dim shown As Boolean = form.Panel02.Visible
            form.Button4.PerformClick()
            Assert.Equal(Not shown, form.Panel02.Visible)
            Assert.Equal(form.Panel02.Visible, japwrite.My.Settings.showhideLTsetting)
            If Not form.Panel02.Visible Then form.Button4.PerformClick()
            Assert.Equal(151, form.Panel02.Controls.Count)
            For Each letter As System.Windows.Forms.Button In form.Panel02.Controls
                letter.PerformClick()
                Assert.Equal(letter.Text, form.lettname.Text)
                Assert.NotEqual("/", form.lettromaji.Text)
            Next

            FindLetter(form, "っ").PerformClick()
            Assert.Equal("ッ", form.LinkLabel1.Text)
            Assert.True(form.noteLN2.Visible)
            Assert.Contains("'tto'", form.nl2msgbox)
            GetType(System.Windows.Forms.LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.LinkLabel1, {New System.Windows.Forms.LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})
            Assert.Equal("ッ", form.lettname.Text)
            Assert.Equal("Katakana of", form.statename.Text)
            Assert.Equal("っ", form.LinkLabel1.Text)

            ' The next letter clears the notes of the last one; ー has no twin to link to.
            FindLetter(form, "ー").PerformClick()
            Assert.False(form.LinkLabel1.Visible)
            Assert.False(form.noteLN2.Visible)
            Assert.Equal("Unreadable", form.noteLN1.Text)
        End Using
    End Sub

    ' The colours come from My.Settings, and still hold their defaults once a run that left them
    ' alone has saved the settings and a new run reads them again.
    <Fact>
    Sub ColoursComeFromTheSettingsAndLastOverASave()
        For Each saved As String In System.IO.Directory.GetFiles(System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData), "user.config", System.IO.SearchOption.AllDirectories)
            If saved.Contains("japwrite.Tests") Then System.IO.File.Delete(saved)
        Next
        japwrite.My.Settings.Reload()
        Using form As New japwrite.Form1
            japwrite.My.Settings.showhideLTsetting = Not japwrite.My.Settings.showhideLTsetting
            japwrite.My.Settings.Save()
        End Using
        japwrite.My.Settings.Reload()
        Using form As New japwrite.Form1
            Assert.Equal("GradientInactiveCaption", form.BackColor.Name)
            Assert.Equal("LightSkyBlue", form.Panel06.BackColor.Name)
            Assert.Equal("AliceBlue", form.Panel5.BackColor.Name)
            Assert.Equal("ActiveCaption", form.Panel02.BackColor.Name)
            Assert.Equal("Azure", form.Panel4.BackColor.Name)
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    Private Function FindLetter(ByVal form As japwrite.Form1, ByVal letter As String) As System.Windows.Forms.Button
        For Each button As System.Windows.Forms.Button In form.Panel02.Controls
            If button.Text = letter Then Return button
        Next
        Return Nothing
    End Function
End Class
