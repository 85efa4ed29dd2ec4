''' <summary>The contact list jobs of the main window, run through Form3 as the agent runs them.</summary>
Public Class ListTests
    Inherits OnMainWindow

    ''' <summary>
    ''' Month and day of the run as four digits, so 0704 on July 4; the call-back tests put it
    ''' before an HHmm time to make a call back fall due today.
    ''' </summary>
    Private ReadOnly Today As String = Date.Now.ToString("MMdd")

    ''' <summary>
    ''' Two records, ANN LEE and BOB RAY, whose fields differ everywhere, so each search, click and
    ''' count below can tell which record it reached. Field 1 is FIRSTNAME and field 2 is LASTNAME,
    ''' as the asserts on both columns show.
    ''' </summary>
    Private Function TwoContacts() As Form3
        Return StartMain({"ANN", "LEE", "555-123-4567", "HOT", "", "031524", "03HOT", "0315HOT"},
                         {"BOB", "RAY", "555-222-3333", "SOLD", "", "041524", "04SOLD", "0415SOLD"})
    End Function

    ''' <summary>Presses and lets go the mouse on a cell of the grid, as the agent does.</summary>
    Private Sub MouseOn(ByVal main As Form3, ByVal row As Integer)
        ' Targets column 3 of the given row; the point 4 pixels in from the cell's top-left corner
        ' falls inside the cell.
        Dim cell = main.DataGridView1.GetCellDisplayRectangle(3, row, False)
        For Each name As String In {"OnMouseDown", "OnMouseUp"}
            ' OnMouseDown and OnMouseUp are protected members of DataGridView, so they are reached
            ' by reflection with NonPublic. The grid then gets a left press and release at that
            ' point, as from a real mouse, without the window needing focus.
            GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main.DataGridView1, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 4, cell.Y + 4, 0)})
        Next
    End Sub

    ''' <summary>
    ''' Expects choosing a list to store its path as activelist, hide the start panel and fill the
    ''' grid. The user1 caption REGION is expected to show custom column 15 under that header, while
    ''' column 16, which has no caption, stays hidden.
    ''' </summary>
    <Fact>
    Public Sub ChooseAListFillsTheGridWithItsCustomColumns()
        NewList({"ANN", "LEE"}, {"BOB", "RAY"})
        ' After the move, the grid can only show LEE and RAY by reading the file that the dialog
        ' answered with.
        IO.File.Move(Root & "/powerdialer/datalists/contacts.mdb", Root & "/powerdialer/datalists/other.mdb")
        WriteINI("System", "user1", "REGION", Ini)
        Dim main As Form3 = ProgramForms().Form3
        main.Show()
        Pump()
        Assert.True(main.StartPanel.Visible)

        Choosing(Root & "/powerdialer/datalists/other.mdb", Sub() main.ChooseAListToolStripMenuItem.PerformClick())
        Pump()
        Assert.EndsWith("other.mdb", ReadINI("System", "activelist", Ini))
        Assert.False(main.StartPanel.Visible)
        Assert.Equal({"LEE", "RAY"}, Shown(main, "LASTNAME"))
        ' After loading, the form sits on the last record, so the counter reads 2 of 2.
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)
        Assert.True(main.DataGridView1.Columns(15).Visible)
        Assert.Equal("REGION", main.DataGridView1.Columns(15).HeaderText)
        Assert.False(main.DataGridView1.Columns(16).Visible)
    End Sub

    ''' <summary>
    ''' Covers row clicks, the Button5 step, and the grid's blank new-record row. That row makes
    ''' RowCount one more than the number of records.
    ''' </summary>
    <Fact>
    Public Sub ClickingARowShowsItsRecordAndFirstRecordStepsToTheLast()
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        Assert.Equal("ANN", main.TextBox3.Text)
        Assert.Equal("031524", main.CALLBACK.Text)
        ' CREATEBY and CREATEON are expected to be rebuilt from the date picker plus the result,
        ' not read from the stored 03HOT and 0315HOT. With the picker on July 4 they read 07HOT
        ' and 0704HOT.
        Assert.Equal(main.DateTimePicker1.Value.ToString("MM") & "HOT", main.createby.Text)
        Assert.Equal(main.DateTimePicker1.Value.ToString("MMdd") & "HOT", main.createon.Text)
        Assert.Equal("Record: 1 of 2", main.recCount1.Text)
        ClickRow(main, 1)
        ' BOB's callback box is expected to read SOLD, not his stored 041524.
        Assert.Equal("SOLD", main.CALLBACK.Text)

        ClickRow(main, 0)
        ' From the first of two records, Button5 lands on the last. A second press leaves the form
        ' on record 2 of 2, so the step never runs past the end.
        main.Button5.PerformClick()
        Assert.Equal("BOB", main.TextBox3.Text)
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)
        main.Button5.PerformClick()
        Assert.Equal("BOB", main.TextBox3.Text)
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)

        ' The blank new-record row below the last record holds none: the form stays as it was.
        MouseOn(main, 0)
        Assert.Equal("ANN", main.TextBox3.Text)
        ' Row 2 is the blank new-record row, since two records give a RowCount of 3.
        MouseOn(main, 2)
        Assert.Equal("ANN", main.TextBox3.Text)
        Assert.Equal("Record: 1 of 2", main.recCount1.Text)
        ' A record clicked next is shown, and no empty record is added to the table.
        MouseOn(main, 1)
        Assert.Equal("BOB", main.TextBox3.Text)
        ' The bound DataTable keeps its two rows; the third grid row is only the blank new-record
        ' row.
        Assert.Equal(2, CType(main.DataGridView1.DataSource, DataTable).Rows.Count)
        Assert.Equal(3, main.DataGridView1.RowCount)

        ' A later search still shows and counts every record it finds.
        main.searchfor.Text = "LASTNAME"
        main.TextBox1.Text = ""
        main.Button1.PerformClick()
        Assert.Equal({"LEE", "RAY"}, Shown(main, "LASTNAME"))
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)
    End Sub

    ''' <summary>
    ''' Expects a search on LASTRESULT for "ho" to find only ANN's HOT. The search text and column
    ''' are expected to be stored in the INI, the text upper-cased to HO.
    ''' </summary>
    <Fact>
    Public Sub SearchFindsByTheChosenColumnAndKeepsTheSearch()
        Dim main As Form3 = TwoContacts()
        main.searchfor.Text = "LASTRESULT"
        main.TextBox1.Text = "ho"
        ' TextBox1_Leave is private, and a leave event does not fire without real focus changes,
        ' so the handler is invoked directly with TextBox1 as sender.
        main.GetType().GetMethod("TextBox1_Leave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, {main.TextBox1, EventArgs.Empty})
        main.Button1.PerformClick()
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
        Assert.Equal("HO", ReadINI("System", "search", Ini))
        Assert.Equal("LASTRESULT", ReadINI("System", "searchfor", Ini))
        Assert.Equal("Record: 1 of 1", main.recCount1.Text)

        ' A click on the blank row of a search that finds nothing adds no row, and later searches
        ' still show and count every record they find.
        main.TextBox1.Text = "ZZZ"
        main.Button1.PerformClick()
        MouseOn(main, 0)
        Assert.Equal(1, main.DataGridView1.RowCount)
        main.TextBox1.Text = ""
        main.Button1.PerformClick()
        Assert.Equal({"ANN", "BOB"}, Shown(main, "FIRSTNAME"))
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)
    End Sub

    ''' <summary>
    ''' "04" appears only in BOB's stored fields and "0315" only in ANN's, so each case finds
    ''' exactly one record. ADVANCED SEARCH for "RAY" is expected to find BOB by his last name.
    ''' </summary>
    <Theory>
    <InlineData("MONTH", "04", "BOB")>
    <InlineData("MONTH DAY", "0315", "ANN")>
    <InlineData("ADVANCED SEARCH", "RAY", "BOB")>
    Public Sub SearchByMonthDayAndAdvanced(ByVal column As String, ByVal text As String, ByVal found As String)
        Dim main As Form3 = TwoContacts()
        main.searchfor.Text = column
        main.TextBox1.Text = text
        main.Button1.PerformClick()
        Assert.Equal({found}, Shown(main, "FIRSTNAME"))
    End Sub

    ''' <summary>
    ''' A column the table lacks is expected to raise exactly one message box, answered OK, naming
    ''' that column.
    ''' </summary>
    <Fact>
    Public Sub SearchInABadColumnShowsTheError()
        Dim main As Form3 = TwoContacts()
        main.searchfor.Text = "NOSUCH"
        main.TextBox1.Text = "A"
        Dim shown = Answering("OK", Sub() main.Button1.PerformClick())
        Assert.Single(shown)
        Assert.Contains("NOSUCH", shown(0))
    End Sub

    ''' <summary>
    ''' The two date and time boxes are blanked first, so the asserts prove Button13 fills them. The
    ''' date is expected as MM/dd/yyyy. CREATEON and CREATEBY are expected to follow each new
    ''' result, as in 07SOLD with the picker in July.
    ''' </summary>
    <Fact>
    Public Sub AResultButtonSetsResultDateTimeAndDerivedFields()
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        main.LastDatetxt.Text = ""
        main.LastTimetxt.Text = ""
        main.Button13.PerformClick()
        Assert.Equal("SOLD", main.LASTRESULT.Text)
        Assert.Equal("SOLD", main.CALLBACK.Text)
        Assert.Equal(Date.Now.ToString("MM/dd/yyyy"), main.LastDatetxt.Text)
        Assert.NotEqual("", main.LastTimetxt.Text)
        Assert.Equal(main.DateTimePicker1.Value.ToString("MMdd") & "SOLD", main.createon.Text)
        main.Button10.PerformClick()
        Assert.Equal("ANS MACHINE", main.LASTRESULT.Text)
        Assert.Equal(main.DateTimePicker1.Value.ToString("MM") & "ANS MACHINE", main.createby.Text)
    End Sub

    ''' <summary>
    ''' ANN's result is expected to become NO ANSWER before Panel1 opens. Button8 stays disabled
    ''' until a date is picked. The merge code joins the picked month and day with the 24-hour time:
    ''' July 4 at 2:30 PM gives 07 04 14 30, that is 07041430. CREATEBY is expected to take the
    ''' current month, not the picked July.
    ''' </summary>
    <Fact>
    Public Sub SetACallBackSavesTheRecordWithItsMergeCode()
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        main.Button14.PerformClick()
        main.TextBox5.Text = "MR LEE"
        main.Button6.PerformClick()
        Assert.True(main.Panel1.Visible)
        Assert.False(main.Button8.Enabled)
        main.DateTimePicker1.Value = New Date(2026, 7, 4)
        Assert.True(main.Button8.Enabled)
        main.HR.Text = "2"
        main.Min.Text = "30"
        main.AMPM.Text = "PM"
        Dim shown = Answering("OK", Sub() main.Button8.PerformClick())
        Assert.Equal({"Record successfully updated."}, shown)
        Dim row As DataRow = Rows("Select * from contact1 where FIRSTNAME = 'ANN'").Rows(0)
        Assert.Equal("07041430", row("MERGECODES"))
        Assert.Equal("NO ANSWER", row("LASTRESULT"))
        Assert.Equal("MR LEE", row("CONTACT"))
        Assert.Equal("07/04/2026", row("LASTDATE"))
        Assert.Equal("2:30 PM", row("LASTTIME"))
        Assert.Equal(Date.Now.ToString("MM") & "NO ANSWER", row("CREATEBY"))
        Assert.False(main.Panel1.Visible)
    End Sub

    ''' <summary>
    ''' With contact1 renamed the update cannot be saved. Exactly one message naming the table is
    ''' expected, and LASTRESULT keeps NO ANSWER.
    ''' </summary>
    <Fact>
    Public Sub ACallBackThatCannotBeSavedIsToldAndKeepsTheResult()
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        main.Button14.PerformClick()
        main.Button6.PerformClick()
        main.DateTimePicker1.Value = New Date(2026, 7, 4)
        Sql("Alter table contact1 rename to away")
        Dim shown = Answering("OK", Sub() main.Button8.PerformClick())
        Assert.Single(shown)
        Assert.Contains("contact1", shown(0), StringComparison.OrdinalIgnoreCase)
        Assert.Equal("NO ANSWER", main.LASTRESULT.Text)

        ' Once the list is back, the call back is set again and saved as it should be.
        Sql("Alter table away rename to contact1")
        main.Button6.PerformClick()
        ' No hour or minute is set in this test, so July 5 is expected to give 0705 followed by
        ' 0900.
        main.DateTimePicker1.Value = New Date(2026, 7, 5)
        Answering("OK", Sub() main.Button8.PerformClick())
        Dim row As DataRow = Rows("Select * from contact1 where FIRSTNAME = 'ANN'").Rows(0)
        Assert.Equal("NO ANSWER", row("LASTRESULT"))
        Assert.Equal("07050900", row("MERGECODES"))
    End Sub

    ''' <summary>
    ''' With no result the form demands one, answered OK. With NOT CALLED it asks whether to keep
    ''' the result, answered No. Either way the call-back panel must stay closed.
    ''' </summary>
    <Theory>
    <InlineData("", "You must choose a LASTRESULT to save this record.", "OK")>
    <InlineData("NOT CALLED", "Do you want to keep LASTRESULT the way it is?.", "No")>
    Public Sub SetACallBackNeedsAResult(ByVal result As String, ByVal message As String, ByVal answer As String)
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        main.LASTRESULT.Text = result
        Dim shown = Answering(answer, Sub() main.Button6.PerformClick())
        Assert.Equal({message}, shown)
        Assert.False(main.Panel1.Visible)
    End Sub

    ''' <summary>
    ''' The fifth field holds each call back as MMddHHmm. ANN and BOB are due today at 1500 and
    ''' 0900, while CY's 01010900 is not today's date. The grid is expected in time order, BOB
    ''' before ANN. The combo lists ANN first, numbered 1, using the stored date and time of fields
    ''' 9 and 10.
    ''' </summary>
    <Fact>
    Public Sub CallBacksTodayListsTodaysCallBacksSorted()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", Today & "1500", "", "", "", "07/01/2026", "03:00 PM"},
                                      {"BOB", "RAY", "555-222-3333", "WARM", Today & "0900", "", "", "", "07/01/2026", "09:00 AM"},
                                      {"CY", "NG", "555-333-4444", "HOT", "01010900"})
        main.Button9.PerformClick()
        Assert.Equal({"BOB", "ANN"}, Shown(main, "FIRSTNAME"))
        Assert.Equal({"07/01/2026 03:00 PM  ANN LEE (555-123-4567) 1", "07/01/2026 09:00 AM  BOB RAY (555-222-3333) 2"}, main.ComboBox1.Items.Cast(Of String)())
        Assert.True(main.CBPanel.Visible)

        ' A click on the blank row below the last record leaves the form on its record, and Show
        ' All still shows and counts every record.
        MouseOn(main, 2)
        Assert.Equal("BOB", main.TextBox3.Text)
        ' The next click on a record shows it.
        MouseOn(main, 1)
        Assert.Equal("ANN", main.TextBox3.Text)
        CType(Find(main, "Button3"), Button).PerformClick()
        Pump()
        Assert.Equal({"ANN", "BOB", "CY"}, Shown(main, "FIRSTNAME"))
        ' Show All is expected to bring CY back and count all three records.
        Assert.Equal("Record: 2 of 3", main.recCount1.Text)
    End Sub

    ''' <summary>
    ''' The only call back falls outside today, so the no-call-backs panel shows. After about 1500
    ''' ms of pumping it is expected to close by itself, and the grid is expected to fall back to
    ''' the search.
    ''' </summary>
    <Fact>
    Public Sub NoCallBacksTodaySaysSoAndTheSearchComesBack()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", "01010900"})
        main.searchfor.Text = "LASTRESULT"
        main.Button9.PerformClick()
        Assert.Equal("You have NO CALL BACKS today.", main.Label1.Text)
        Assert.True(main.NOcallsPanel.Visible)
        Pump(1500)
        Assert.False(main.NOcallsPanel.Visible)
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
    End Sub

    ''' <summary>
    ''' Button19 opens the date panel and Button20 lists call backs of the picked day. ANN's
    ''' 07041500 starts with 0704, the picked July 4, while BOB's 07050900 does not.
    ''' </summary>
    <Fact>
    Public Sub CallsByDateListsThePickedDatesCallBacks()
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", "07041500", "", "", "", "07/01/2026", "03:00 PM"},
                                      {"BOB", "RAY", "555-222-3333", "WARM", "07050900"})
        CType(Find(main, "Button19"), Button).PerformClick()
        Assert.True(main.Panel1.Visible)
        main.DateTimePicker1.Value = New Date(2026, 7, 4)
        main.Button20.PerformClick()
        Assert.Equal({"ANN"}, Shown(main, "FIRSTNAME"))
        Assert.Equal({"07/01/2026 03:00 PM  ANN LEE (555-123-4567) 1"}, main.ComboBox1.Items.Cast(Of String)())
    End Sub

    ''' <summary>
    ''' Each call-back list button, run on a renamed table, must show exactly one message and leave
    ''' CBPanel hidden.
    ''' </summary>
    <Theory>
    <InlineData("Button9")>
    <InlineData("Button20")>
    <InlineData("Button21")>
    Public Sub CallBackListsOfAListThatCannotBeReadTellAndStop(ByVal name As String)
        Dim main As Form3 = TwoContacts()
        CType(Find(main, "Button19"), Button).PerformClick()
        Sql("Alter table contact1 rename to away")
        Dim shown = Answering("OK", Sub() CType(Find(main, name), Button).PerformClick())
        Assert.Single(shown)
        Assert.False(main.CBPanel.Visible)
    End Sub

    ''' <summary>
    ''' Yes removes ANN, leaving 1 record, while No keeps both. Both the table and the grid are
    ''' checked.
    ''' </summary>
    <Theory>
    <InlineData("Yes", 1)>
    <InlineData("No", 2)>
    Public Sub DeleteRecordOnlyAfterYes(ByVal answer As String, ByVal left As Integer)
        Dim main As Form3 = TwoContacts()
        ClickRow(main, 0)
        Answering(answer, Sub() main.DeleteRecordToolStripMenuItem.PerformClick())
        Assert.Equal(left, Rows("Select * from contact1").Rows.Count)
        Assert.Equal(left, Shown(main, "FIRSTNAME").Count)
    End Sub

    ''' <summary>
    ''' Button18 is expected to write one line per record and no header line to logs/listfrom.csv,
    ''' with ANN's line first.
    ''' </summary>
    <Fact>
    Public Sub TestExportWritesTheGridsRows()
        Dim main As Form3 = TwoContacts()
        main.Button18.PerformClick()
        Dim lines() As String = IO.File.ReadAllLines(Root & "/powerdialer/logs/listfrom.csv")
        Assert.Equal(2, lines.Length)
        Assert.StartsWith("1,,,ANN,LEE,,555-123-4567,", lines(0))
    End Sub
End Class
