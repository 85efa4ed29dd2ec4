''' <summary>The main window's handlers for saving, call back lists and search helpers.</summary>
Public Class HandlerTests
    Inherits OnMainWindow

    ''' <summary>
    ''' Presses a button found by name through Find, which also reaches non-public members, and
    ''' returns the form.
    ''' </summary>
    Private Function Click(ByVal main As Form3, ByVal name As String) As Form3
        CType(Find(main, name), Button).PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub SaveUpdateWritesTheShownRecordAndKeepsItsCallBack()
        ' The contact's stored call back is 07041430. MergeCode is set to 0101 before saving, yet
        ' MERGECODES must stay 07041430: the save keeps the record's call back, not the box's.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", "07041430"})
        ClickRow(main, 0)
        main.TextBox5.Text = "MR LEE"
        main.Button13.PerformClick()
        main.MergeCode.Text = "0101"
        Click(main, "Button2")
        Dim row As DataRow = Rows("Select * from contact1").Rows(0)
        Assert.Equal("MR LEE", row("CONTACT"))
        Assert.Equal("SOLD", row("LASTRESULT"))
        Assert.Equal("SOLD", row("CREATEAT"))
        Assert.Equal("07041430", row("MERGECODES"))
    End Sub

    <Fact>
    Public Sub SaveUpdateNeedsAResult()
        ' LASTRESULT is "", so the save must be refused with exactly this message and CONTACT must
        ' stay "" in the file.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", ""})
        ClickRow(main, 0)
        main.TextBox5.Text = "MR LEE"
        Dim shown = Answering("OK", Sub() Click(main, "Button2"))
        Assert.Equal({"You must choose a LASTRESULT to save this record."}, shown)
        Assert.Equal("", Rows("Select CONTACT from contact1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AResultInProgressiveModeSavesTheRecord()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        ClickRow(main, 0)
        ' With CheckBox1 checked, the result button alone writes BUSY to the list; Button2 is
        ' never pressed.
        main.CheckBox1.Checked = True
        main.Button15.PerformClick()
        Assert.Equal("BUSY", Rows("Select LASTRESULT from contact1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ShowAllReloadsTheWholeList()
        ' Searching LASTRESULT for SOLD narrows the grid to BOB. Button3 then reloads, and Pump
        ' lets the reload run before the grid is read.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"}, {"BOB", "RAY", "555-222-3333", "SOLD"})
        main.searchfor.Text = "LASTRESULT"
        main.TextBox1.Text = "SOLD"
        main.Button1.PerformClick()
        Assert.Equal({"BOB"}, Shown(main, "FIRSTNAME"))
        Click(main, "Button3")
        Pump()
        Assert.Equal({"ANN", "BOB"}, Shown(main, "FIRSTNAME"))
    End Sub

    <Theory>
    <InlineData("Button21", 0)>
    <InlineData("Button22", 1)>
    <InlineData("ViewAllCallBacksToolStripMenuItem", -1)>
    Public Sub CallBackListsByMonth(ByVal name As String, ByVal month As Integer)
        ' MERGECODES holds MMddHHmm. This month's list expects DI (day 01, 08:00) before ANN (day
        ' 28, 09:00), so call backs are ordered by code. CY, with an empty code, is never shown.
        Dim thisMonth As String = Date.Now.ToString("MM")
        Dim nextMonth As String = Date.Now.AddMonths(1).ToString("MM")
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", thisMonth & "280900", "", "", "", "07/01/2026", "09:00 AM"},
                                      {"BOB", "RAY", "555-222-3333", "HOT", nextMonth & "011000"},
                                      {"CY", "NG", "555-333-4444", "HOT", ""},
                                      {"DI", "OX", "555-444-5555", "HOT", thisMonth & "010800"})
        Dim target As Object = Find(main, name)
        target.PerformClick()
        Dim expected() As String = If(month = 0, {"DI", "ANN"}, If(month = 1, {"BOB"}, {"DI", "ANN", "BOB"}))
        ' In December, next month's codes start with 01, which sorts before 12, so BOB leads the
        ' full list.
        If month = -1 And thisMonth = "12" Then expected = {"BOB", "DI", "ANN"}
        Assert.Equal(expected, Shown(main, "FIRSTNAME"))
        Assert.True(main.CBPanel.Visible)
        ' ComboBox1 must hold one entry per call back shown in the grid.
        Assert.Equal(expected.Length, main.ComboBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub NoCallBacksThisMonthShowsThePanel()
        ' The only call back is two months ahead, so this month's list is empty and the
        ' no-call-backs panel shows instead.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", Date.Now.AddMonths(2).ToString("MM") & "010900"})
        Click(main, "Button21")
        Assert.True(main.NOcallsPanel.Visible)
        Assert.Equal("You have NO CALL BACKS this month.", main.Label1.Text)
    End Sub

    <Fact>
    Public Sub PickingFromTheCallBackListShowsTheRecordAndCancelHidesIt()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", "01010900"}, {"BOB", "RAY", "555-222-3333", "SOLD", "01020900"})
        main.ViewAllCallBacksToolStripMenuItem.PerformClick()
        ' Picking BOB's entry shows his record: TextBox3 gets the first name and recNum gets 2,
        ' his row in the list.
        main.ComboBox1.SelectedItem = main.ComboBox1.Items.Cast(Of String)().First(Function(s) s.Contains("BOB"))
        Assert.Equal("BOB", main.TextBox3.Text)
        Assert.Equal("2", main.recNum.Text)
        Click(main, "Button23")
        Assert.False(main.CBPanel.Visible)
        Assert.False(main.ComboBox1.Visible)
    End Sub

    <Fact>
    Public Sub ExportSearchResultsWritesTheGrid()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        ' Any earlier export is deleted first, so the assertion reads the file this click writes.
        IO.File.Delete(Root & "/powerdialer/logs/listfrom.csv")
        main.ExportDataInGridToolStripMenuItem.PerformClick()
        Assert.StartsWith("1,,,ANN,LEE,", IO.File.ReadAllLines(Root & "/powerdialer/logs/listfrom.csv")(0))
    End Sub

    <Fact>
    Public Sub AResultPickedInSearchWithBecomesTheSearchText()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"}, {"BOB", "RAY", "555-222-3333", "SOLD"})
        ' searchwith appears only for LASTRESULT and must lie inside Panel4. Picking an item
        ' copies it into TextBox1, which Button1 then searches.
        main.searchfor.SelectedItem = "FIRSTNAME"
        Assert.False(main.searchwith.Visible)
        main.searchfor.SelectedItem = "LASTRESULT"
        Assert.True(main.searchwith.Visible)
        Assert.True(main.Panel4.ClientRectangle.Contains(main.searchwith.Bounds))
        main.searchwith.SelectedItem = "HOT"
        Assert.Equal("HOT", main.TextBox1.Text)
        main.Button1.PerformClick()
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
    End Sub

    <Fact>
    Public Sub ChoosingTheCallBackHourReadiesTheSave()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        ClickRow(main, 0)
        main.Button14.PerformClick()
        main.Button6.PerformClick()
        ' The save button stays disabled until an hour is picked. Picking one enables it and puts
        ' the chosen date, as MMdd, in MergeCode.
        Assert.False(main.Button8.Enabled)
        main.HR.SelectedItem = "3"
        Assert.True(main.Button8.Enabled)
        Assert.Equal(main.DateTimePicker1.Value.ToString("MMdd"), main.MergeCode.Text)
    End Sub

    <Fact>
    Public Sub PhoneBoxesFollowTheRecordAndTheAgent()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT"})
        ClickRow(main, 0)
        ' p1 takes PHONE1 from the record. Typing in p2 is copied to TextBox9, and clearing p1
        ' clears TextBox8.
        Assert.Equal("555-123-4567", main.p1.Text)
        main.p2.Text = "555-777-8888"
        Assert.Equal("555-777-8888", main.TextBox9.Text)
        main.p1.Text = ""
        Assert.Equal("", main.TextBox8.Text)
    End Sub

    <Fact>
    Public Sub CallBackReminderShowsCallBacksDueSoon()
        ' ANN is due in 5 minutes and BOB in 3 hours. With callbacktime "15 Min", only ANN falls
        ' inside the window.
        NewList({"ANN", "LEE", "555-123-4567", "HOT", Date.Now.AddMinutes(5).ToString("MMddHHmm")}, {"BOB", "RAY", "555-222-3333", "HOT", Date.Now.AddHours(3).ToString("MMddHHmm")})
        WriteINI("System", "callbacktime", "15 Min", Ini)
        Dim main As Form3 = ProgramForms().Form3
        main.Show()
        ' Pumps 5.6 s so the window's timers can run their check. The check must switch Timer15Min
        ' off and leave apptimer on.
        Pump(5600)
        Assert.True(main.CBPanel.Visible)
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
        Assert.False(main.Timer15Min.Enabled)
        Assert.True(main.apptimer.Enabled)
    End Sub

    <Fact>
    Public Sub SaveHideStoresThePhoneCaptions()
        Dim main As Form3 = StartMain()
        main.TextBox27.Text = "Mobile:"
        main.Panel5.Visible = True
        ' Button27 puts TextBox27's caption on Label5 and under phone2 in the ini, and hides
        ' Panel5. Label11 must keep its own caption.
        main.Button27.PerformClick()
        Assert.Equal("Mobile:", main.Label5.Text)
        Assert.Equal("Phone3:", main.Label11.Text)
        Assert.Equal("Mobile:", ReadINI("System", "phone2", Ini))
        Assert.False(main.Panel5.Visible)
    End Sub
End Class
