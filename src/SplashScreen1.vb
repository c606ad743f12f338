Imports System.Reflection

Public NotInheritable Class SplashScreen1
    Dim i As Integer = 0
    Private Sub SplashScreen1_HandleDestroyed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleDestroyed
        ' Runs on any disposal of the splash, so the main window opens either way, while the splash's
        ' window still stands, so that the application takes Form1 as its main form.
        Form1.Show()
    End Sub

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the application.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            'If the application title is missing, use the application name, without the extension.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension( _
            My.Application.Info.AssemblyName)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        i += 1
        readmePLS.Text = "by :SAMPLEAUTHOR" & ControlChars.Lf & "(http://author-site.example)"
        ' At 500 ms per tick, the eleventh tick disposes the splash after about 5.5 seconds.
        If i > 10 Then Dispose()
    End Sub
End Class
