' Checks that starting the program shows the main window with its title and pictures, reaching the
' application's non-public startup members by reflection, and that settings reread from storage
' after the main window opens still hold their defaults.
Imports System.Reflection

Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub ProgramStartOpensTheMainWindowWithItsPictures()
        Dim app As New Global.Raffle.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' Runs the startup step that sets MainForm, which is read on the next line.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Global.Raffle.main = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        form.Show()
        Pump(300)
        Assert.Equal("Club Raffle", form.Text)
        Assert.NotNull(form.BackgroundImage)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.NotNull(form.PictureBox2.Image)
        Assert.NotNull(form.PictureBox3.Image)
    End Sub

    <Fact>
    Public Sub TheSettingsSavedAtStartKeepTheirDefaultsForTheNextStart()
        OpenMain()
        ' Rereads the stored values so the asserts check what was saved, not what is in memory.
        Settings.Reload()
        Assert.Equal("members.txt", Settings.orig_members_file)
        Assert.Equal("$500", Settings.orig_first_prize)
        Assert.Equal(10, Settings.countdown)
    End Sub
End Class
