''' <summary>Dialing through the softphone, and the helper programs, with the stand-ins of stubs/Apps.</summary>
Public Class PhoneTests
    Inherits OnMainWindow

    ''' <summary>
    ''' Runs the base clean-up, then kills every process named after a helper. Running looks
    ''' processes up by name, so a helper left over from one test would otherwise make the next
    ''' test's checks pass or fail wrongly.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        For Each name As String In {"Softphone", "listmanager", "reportbuilder"}
            For Each p As Process In Process.GetProcessesByName(name)
                p.Kill()
            Next
        Next
    End Sub

    ''' <summary>
    ''' The last command the window wrote for the softphone; trimmed so a trailing line break does
    ''' not break the comparison.
    ''' </summary>
    Private Function Command() As String
        Return IO.File.ReadAllText(Root & "/powerdialer/clicktocall/callnumber.txt").Trim()
    End Function

    ''' <summary>
    ''' A missing log reads as empty, so Contains then fails with a plain assert instead of a file
    ''' exception.
    ''' </summary>
    Private Function Log(ByVal name As String) As String
        Dim file As String = Root & "/powerdialer/logs/" & name & ".log"
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    Private Function Running(ByVal name As String) As Boolean
        Return Process.GetProcessesByName(name).Length > 0
    End Function

    <Fact>
    Public Sub EachDialButtonSendsItsNumber()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        Helper("Softphone")
        ClickRow(main, 0)
        main.TextBox9.Text = "555-000-0002"
        main.TextBox10.Text = "555-000-0003"
        main.TextBox11.Text = "555-000-0004"
        ' Call1 is expected to dial the record's stored phone and Call2 to Call4 the numbers in
        ' TextBox9 to TextBox11.
        Dim dials As New Dictionary(Of Button, String) From {{main.Call1, "555-123-4567"}, {main.Call2, "555-000-0002"}, {main.Call3, "555-000-0003"}, {main.Call4, "555-000-0004"}}
        For Each dial In dials
            ' The date is blanked before each dial, so every click must stamp today's date afresh.
            main.LastDatetxt.Text = ""
            ' A dial disables the other dial buttons (see the Button25 test), so each is enabled
            ' again before its click.
            dial.Key.Enabled = True
            dial.Key.PerformClick()
            Assert.Equal(dial.Value, Command())
            Assert.Equal(Date.Now.ToString("MM/dd/yyyy"), main.LastDatetxt.Text)
        Next
        Assert.True(main.hang1.Visible And main.hang4.Visible)
    End Sub

    ''' <summary>
    ''' Call2 has no number behind it. One message is expected, and no command file is written.
    ''' </summary>
    <Fact>
    Public Sub AnEmptyNumberIsNotDialed()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        Helper("Softphone")
        ClickRow(main, 0)
        Dim shown = Answering("OK", Sub() main.Call2.PerformClick())
        Assert.Equal({"There is no number to dial."}, shown)
        Assert.False(IO.File.Exists(Root & "/powerdialer/clicktocall/callnumber.txt"))
    End Sub

    <Fact>
    Public Sub HangUpBesideANumberAndCallPhone1()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        Helper("Softphone")
        ClickRow(main, 0)
        ' Button25 dials phone 1. While the call is up Call2 is disabled; hang1 sends #HANGUP,
        ' enables Call2 again and hides itself.
        CType(Find(main, "Button25"), Button).PerformClick()
        Assert.Equal("555-123-4567", Command())
        Assert.False(main.Call2.Enabled)
        main.hang1.PerformClick()
        Assert.Equal("#HANGUP", Command())
        Assert.True(main.Call2.Enabled)
        Assert.False(main.hang1.Visible)
    End Sub

    <Fact>
    Public Sub APamButtonSendsItsCommandAndSavesWithSavePam()
        NewList({"ANN", "LEE", "555-123-4567", "HOT"})
        ' savepam is written before Start so the window reads it at start. PAM3 must then send
        ' #PAM3 and save PAM3 as the result.
        WriteINI("System", "savepam", "True", Ini)
        Dim main As Form3 = Start()
        Helper("Softphone")
        ClickRow(main, 0)
        main.PAM3.PerformClick()
        Assert.Equal("#PAM3", Command())
        Assert.Equal("PAM3", main.LASTRESULT.Text)
        Assert.Equal("PAM3", Rows("Select LASTRESULT from contact1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TheCallPanelFollowsTheSoftphoneWhichTakesCommandsAndAsksForHangUps()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        Assert.False(main.PamPanel.Visible)
        Dim phone As Process = Helper("Softphone")
        Assert.True(main.PamPanel.Visible)
        Assert.True(main.Call1.Visible)
        ClickRow(main, 0)
        main.Call1.PerformClick()
        Pump()
        Assert.Contains("dial 555-123-4567", Log("Softphone"))

        ' Softphone.exe run with "hangup" asks the window to hang up. About 2500 ms of pumping
        ' give the window time to send #HANGUP and remove hangup.txt.
        Process.Start(Apps & "Softphone.exe", "hangup").WaitForExit()
        Pump(2500)
        Assert.Equal("#HANGUP", Command())
        Assert.Contains("#HANGUP", Log("Softphone"))
        Assert.False(IO.File.Exists(Root & "/powerdialer/clicktocall/hangup.txt"))
        Assert.True(main.Call2.Enabled)

        ' Once the softphone ends, the call panel and Call1 are expected to hide after about 1500
        ' ms of pumping.
        phone.Kill()
        Pump(1500)
        Assert.False(main.PamPanel.Visible)
        Assert.False(main.Call1.Visible)
    End Sub

    <Fact>
    Public Sub WhatIsRunningListsProcessesAndEndsTheSoftphone()
        Dim main As Form3 = StartMain()
        Helper("Softphone")
        main.Button4.PerformClick()
        Assert.Contains("Softphone", main.ListBox1.Items.Cast(Of String)())
        Pump()
        Assert.False(Running("Softphone"))
    End Sub

    ''' <summary>
    ''' Opening one helper must start it, as its log's "started" line shows, and end the other. The
    ''' minimal csvcrm.ini has only a [System] section.
    ''' </summary>
    <Theory>
    <InlineData("ListManagerToolStripMenuItem", "listmanager", "reportbuilder")>
    <InlineData("BuildListPush", "listmanager", "reportbuilder")>
    <InlineData("ReportBuilderToolStripMenuItem", "reportbuilder", "listmanager")>
    Public Sub EachHelperEndsTheOther(ByVal item As String, ByVal started As String, ByVal ended As String)
        NewList()
        IO.File.WriteAllText(Root & "/powerdialer/bin/csvcrm.ini", "[System]" & vbLf)
        Dim main As Form3 = Start()
        Helper(ended)
        Find(main, item).PerformClick()
        Pump(800)
        Assert.True(Running(started))
        Assert.Contains("started", Log(started))
        Assert.False(Running(ended))
    End Sub

    <Fact>
    Public Sub ChooseAListOnTheStartPanelOpensTheList()
        NewList({"ANN", "LEE"})
        IO.File.WriteAllText(Root & "/powerdialer/bin/csvcrm.ini", "[System]" & vbLf)
        Dim main As Form3 = Start()
        Assert.True(main.StartPanel.Visible)
        Choosing(Root & "/powerdialer/datalists/contacts.mdb", Sub() main.ChooseaListPush.PerformClick())
        Pump()
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
    End Sub

    <Fact>
    Public Sub OpenCricketDialerStartsTheSoftphone()
        Dim main As Form3 = StartMain()
        main.StartCricketToolStripMenuItem.PerformClick()
        Pump(800)
        Assert.True(Running("Softphone"))
    End Sub

    <Fact>
    Public Sub PopRecordBringsTheWindowBack()
        Dim main As Form3 = StartMain()
        Helper("Softphone")
        main.TabControl1.SelectTab(1)
        main.WindowState = FormWindowState.Minimized
        ' poprecord is expected to restore a minimized window and return to the first tab.
        CType(Find(main, "poprecord"), Button).PerformClick()
        Assert.Equal(FormWindowState.Normal, main.WindowState)
        Assert.Equal(0, main.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ExitEndsTheHelpersAndClearsUseTel()
        Dim main As Form3 = StartMain()
        ' The c:\ path is expected to reach clickdialer.ini under Root. usetel reads 1 while the
        ' window runs and must read 0 after exit or close.
        Assert.Equal("1", ReadINI("System", "usetel", "c:\powerdialer\bin\clickdialer.ini"))
        Helper("listmanager")
        Helper("reportbuilder")
        main.ExitToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(main.IsDisposed)
        Assert.False(Running("listmanager") Or Running("reportbuilder"))
        Assert.Equal("0", ReadINI("System", "usetel", "c:\powerdialer\bin\clickdialer.ini"))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowClearsUseTel()
        Dim main As Form3 = StartMain()
        main.Close()
        Pump()
        Assert.Equal("0", ReadINI("System", "usetel", "c:\powerdialer\bin\clickdialer.ini"))
    End Sub
End Class
