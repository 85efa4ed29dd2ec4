''' <summary>Links, documents and printing from the main window, with the stand-ins of stubs/Apps and the PDF printer.</summary>
Public Class DocumentTests
    Inherits OnMainWindow

    ''' <summary>
    ''' Waits up to 50 pumps of 100 ms (about 5 s) for the log the named program writes when it
    ''' starts. It then reads the log and deletes it, so a later call in the same test sees only
    ''' what came after. If the log never appears, ReadAllText throws and the test fails.
    ''' </summary>
    Private Function Opened(ByVal program As String) As String
        Dim file As String = Root & "/powerdialer/logs/" & program & ".log"
        For i As Integer = 1 To 50
            If IO.File.Exists(file) Then Exit For
            Pump(100)
        Next
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function

    ''' <summary>
    ''' Builds a one-contact list, sets the map site under [System] and starts the window. It
    ''' selects row 0 and fills the address boxes; tests that need no map pass "".
    ''' </summary>
    Private Function Contact(ByVal map As String) As Form3
        NewList({"ANN", "LEE", "555-123-4567", "HOT"})
        WriteINI("System", "map", map, Ini)
        Dim main As Form3 = Start()
        ClickRow(main, 0)
        main.TextBox13.Text = "12 Main St"
        main.TextBox14.Text = "Austin"
        main.TextBox15.Text = "TX"
        main.ZIP.Text = "78701"
        Return main
    End Function

    ''' <summary>
    ''' Each site must get "12 Main St Austin TX 78701", with every space sent as %20.
    ''' </summary>
    <Theory>
    <InlineData("Google Maps", "https://www.google.com/maps/search/?api=1&query=12%20Main%20St%20Austin%20TX%2078701")>
    <InlineData("Zillow Maps", "https://www.zillow.com/homes/12%20Main%20St%20Austin%20TX%2078701_rb/")>
    Public Sub MapShowsTheAddressOnTheChosenSite(ByVal map As String, ByVal page As String)
        Dim main As Form3 = Contact(map)
        CType(Find(main, "Button24"), Button).PerformClick()
        Assert.Contains("started " & page, Opened("explorer"))
    End Sub

    <Fact>
    Public Sub WebAndEmailOpenTheirAddresses()
        Dim main As Form3 = Contact("")
        main.TextBox7.Text = "www.example.com"
        main.TextBox12.Text = "ann@example.com"
        main.Button26.PerformClick()
        Assert.Contains("started http://www.example.com", Opened("explorer"))
        main.EmailPush.PerformClick()
        Assert.Contains("started mailto:ann@example.com", Opened("explorer"))
    End Sub

    <Fact>
    Public Sub AnEmptyWebsiteIsTold()
        Dim main As Form3 = Contact("")
        ' The expected array holds exactly one text, so the click must show one message box and no
        ' other.
        Assert.Equal({"There is no website to open."}, Answering("OK", Sub() main.Button26.PerformClick()))
    End Sub

    ''' <summary>
    ''' Each control reads its own key under [System]; two controls share the update key, so both
    ''' must open the same page.
    ''' </summary>
    <Theory>
    <InlineData("helpPush", "help")>
    <InlineData("getcricketPush", "getcricket")>
    <InlineData("updatelabel", "update")>
    <InlineData("UpdateYourSoftwareToolStripMenuItem", "update")>
    Public Sub PagesComeFromTheirSettings(ByVal control As String, ByVal key As String)
        NewList()
        WriteINI("System", key, "https://pages.example/" & key, Ini)
        Dim main As Form3 = Start()
        main.TabControl1.SelectTab(1)
        Dim target As Object = Find(main, control)
        ' A Label has no PerformClick, so its protected OnClick is invoked through reflection. The
        ' other controls are reached late-bound, since target is an Object.
        If TypeOf target Is Label Then
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
        Else
            target.PerformClick()
        End If
        Assert.Contains("started https://pages.example/" & key, Opened("explorer"))
    End Sub

    <Fact>
    Public Sub AMissingPageNamesItsSetting()
        ' With no contacts, the ini holds only activelist. So help= is absent, and the window
        ' names the setting instead of opening a page.
        Dim main As Form3 = StartMain()
        main.TabControl1.SelectTab(1)
        Dim shown = Answering("OK", Sub() main.helpPush.PerformClick())
        Assert.Equal({"The help page is not set: put its address as help= under [System] in c:\powerdialer\bin\csvcrm.ini."}, shown)
    End Sub

    <Fact>
    Public Sub ForHelpShowsTheHelpTab()
        Dim main As Form3 = StartMain()
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main.Label17, {EventArgs.Empty})
        Assert.Equal(1, main.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub EditedCustomResultsShowInTheLists()
        Dim main As Form3 = StartMain()
        ' The line is appended before the menu item runs. The lists must then hold it next to
        ' SOLD, so the item reloads them from the file.
        IO.File.AppendAllText(Root & "/powerdialer/bin/lastresult.txt", "CALL LATER" & vbLf)
        main.EditCustomLastResultsToolStripMenuItem.PerformClick()
        Assert.Contains("started", Opened("notepad"))
        Assert.Contains("CALL LATER", main.LASTRESULTCB.Items.Cast(Of String)())
        Assert.Contains("CALL LATER", main.searchwith.Items.Cast(Of String)())
        Assert.Contains("SOLD", main.searchwith.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ARenamedListKeepsItsContacts()
        Dim main As Form3 = StartMain({"ANN", "LEE"})
        ' The file dialog is answered with contacts.mdb. Inside it, the message box gets Yes and
        ' the InputBox gets "spring", so the list is renamed to spring.mdb in the same folder.
        Choosing(Root & "/powerdialer/datalists/contacts.mdb", Sub() Answering("Yes", Sub() main.RenameOrDeleteAListToolStripMenuItem.PerformClick(), "spring"))
        Assert.False(IO.File.Exists(Root & "/powerdialer/datalists/contacts.mdb"))
        Assert.True(IO.File.Exists(Root & "/powerdialer/datalists/spring.mdb"))
    End Sub

    <Theory>
    <InlineData("Yes", False)>
    <InlineData("No", True)>
    Public Sub AListIsDeletedOnlyAfterYes(ByVal answer As String, ByVal kept As Boolean)
        Dim main As Form3 = StartMain({"ANN", "LEE"})
        ' The first message box gets No and every later one gets the answer under test. The file
        ' is gone only when that answer is Yes.
        Choosing(Root & "/powerdialer/datalists/contacts.mdb", Sub() Answering("No," & answer, Sub() main.RenameOrDeleteAListToolStripMenuItem.PerformClick()))
        Assert.Equal(kept, IO.File.Exists(Root & "/powerdialer/datalists/contacts.mdb"))
    End Sub

    ''' <summary>
    ''' Counts the PDFs in /tmp/pdfout, prints, then waits up to 100 × 100 ms for a new file and 500
    ''' ms more. It takes the newest file by write time and returns its text, which pdftotext writes
    ''' to standard output ("-").
    ''' </summary>
    Private Function Printed(ByVal print As Action) As String
        Dim before As Integer = If(IO.Directory.Exists("/tmp/pdfout"), IO.Directory.GetFiles("/tmp/pdfout").Length, 0)
        print()
        For i As Integer = 1 To 100
            If IO.Directory.Exists("/tmp/pdfout") AndAlso IO.Directory.GetFiles("/tmp/pdfout").Length > before Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Threading.Thread.Sleep(500)
        Dim pdf As String = IO.Directory.GetFiles("/tmp/pdfout").OrderBy(Function(f) IO.File.GetLastWriteTimeUtc(f)).Last()
        Dim text As Process = Process.Start(New ProcessStartInfo("pdftotext", pdf & " -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return text.StandardOutput.ReadToEnd()
    End Function

    <Fact>
    Public Sub PrintThisContactPrintsItsFields()
        Dim main As Form3 = Contact("")
        Dim text As String = Printed(Sub() main.PrintThisContactToolStripMenuItem.PerformClick())
        Assert.Contains("First Name: ANN", text)
        Assert.Contains("City: Austin", text)
    End Sub

    <Fact>
    Public Sub PrintPrintsTheCallBackList()
        ' MERGECODES, LASTDATE and LASTTIME give the contact a call back, so it appears on the
        ' call back list.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", "01010900", "", "", "", "07/01/2026", "09:00 AM"})
        main.ViewAllCallBacksToolStripMenuItem.PerformClick()
        Dim text As String = Printed(Sub() CType(Find(main, "printapps"), Button).PerformClick())
        Assert.Contains("Call Back List", text)
        Assert.Contains("ANN LEE (555-123-4567) 1", text)
    End Sub
End Class
