''' <summary>Settings (Form2) as File > Change Or Edit Settings opens it on the main window.</summary>
Public Class SettingsTests
    Inherits OnMainWindow

    ''' <summary>
    ''' Pumping for 200 ms gives Form2 time to open before it is fetched.
    ''' </summary>
    Private Function OpenSettings(ByVal main As Form3) As Form2
        main.EditSettingsToolStripMenuItem.PerformClick()
        Pump(200)
        Return ProgramForms().Form2
    End Function

    ''' <summary>
    ''' With user1 unset, its label is expected to keep the default USER1: while the REGION caption
    ''' of user2 fills TextBox18. showcustom False leaves customCheck unticked.
    ''' </summary>
    <Fact>
    Public Sub SettingsShowsWhatIsStored()
        NewList()
        WriteINI("System", "user2", "REGION", Ini)
        WriteINI("System", "map", "Zillow Maps", Ini)
        WriteINI("System", "savepam", "True", Ini)
        WriteINI("System", "showcustom", "False", Ini)
        Dim settings As Form2 = OpenSettings(Start())
        Assert.Equal("USER1:", settings.user1.Text)
        Assert.Equal("REGION", settings.user2.Text)
        Assert.Equal("REGION", settings.TextBox18.Text)
        Assert.Equal("", settings.TextBox17.Text)
        Assert.Equal("Zillow Maps", settings.MapSearch.Text)
        Assert.True(settings.savepam.Checked)
        Assert.False(settings.customCheck.Checked)
    End Sub

    <Fact>
    Public Sub SavedCaptionsReachTheMainWindowAndItsGrid()
        Dim main As Form3 = StartMain({"ANN", "LEE"})
        Dim settings As Form2 = OpenSettings(main)
        ' The trailing space and lower case are expected to be stored as REGION. Typing a first
        ' caption ticks customCheck, so showcustom is saved as True.
        settings.TextBox17.Text = "region "
        settings.MapSearch.Text = "Google Maps"
        settings.Button3.PerformClick()
        Assert.Equal("REGION", ReadINI("System", "user1", Ini))
        Assert.Equal("True", ReadINI("System", "showcustom", Ini))
        Assert.Equal("Google Maps", ReadINI("System", "map", Ini))
        Assert.Equal("REGION", settings.user1.Text)
        Assert.False(main.bigpic.Visible)
        ' The main window is expected to take the new caption only after pumping. Its second
        ' caption box stays hidden, since no user2 is set.
        Pump()
        Assert.Equal("REGION", main.user1.Text)
        Assert.True(main.user1.Visible And main.TextBox17.Visible)
        Assert.False(main.TextBox18.Visible)
        Assert.True(main.DataGridView1.Columns(15).Visible)
        Assert.Equal("REGION", main.DataGridView1.Columns(15).HeaderText)
        Assert.True(Find(main, "Button24").Visible)
        Assert.False(main.refreshscreen.Enabled)
    End Sub

    <Fact>
    Public Sub ExitClosesSettingsAndReloadsTheList()
        Dim main As Form3 = StartMain({"ANN", "LEE"})
        Dim settings As Form2 = OpenSettings(main)
        ' The row is added straight to the table while Settings is open, so BOB can only appear if
        ' Exit reloads the list.
        Sql("Insert into contact1 (FIRSTNAME) values ('BOB')")
        settings.Button1.PerformClick()
        Pump()
        Assert.True(settings.IsDisposed)
        Assert.Equal({"ANN", "BOB"}, Shown(main, "FIRSTNAME"))
    End Sub

    <Fact>
    Public Sub AutoSavePamIsStoredAtOnceAndThenAPamClickSaves()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        Dim settings As Form2 = OpenSettings(main)
        settings.savepam.Checked = True
        ' Ticking savepam is expected to write the INI at once, before Save is pressed.
        Assert.Equal("True", ReadINI("System", "savepam", Ini))
        settings.Button3.PerformClick()
        Pump()
        Dim phone As Process = Helper("Softphone")
        ' Finally kills the softphone even when the click throws, so the process does not outlive
        ' the test.
        Try
            ClickRow(main, 0)
            main.PAM2.PerformClick()
        Finally
            phone.Kill()
        End Try
        Assert.Equal("PAM2", Rows("Select LASTRESULT from contact1").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' Typing a first caption is expected to tick customCheck, and clearing it to untick.
    ''' </summary>
    <Fact>
    Public Sub TheFirstCaptionTicksShowCustomFields()
        Dim settings As Form2 = OpenSettings(StartMain())
        settings.TextBox17.Text = "R"
        Assert.True(settings.customCheck.Checked)
        settings.TextBox17.Text = ""
        Assert.False(settings.customCheck.Checked)
    End Sub
End Class
