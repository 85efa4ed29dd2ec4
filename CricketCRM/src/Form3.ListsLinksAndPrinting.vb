Imports System.Data.OleDb

Partial Public Class Form3
    ''' <summary>
    ''' Saves the loaded record (RECORDID held in myid) back to Contact1, but only once a last
    ''' result is filled in. On success the search is rerun; on any failure the message is shown and
    ''' the method returns before the search.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If LASTRESULT.Text = "" Then
            MsgBox("You must choose a LASTRESULT to save this record.", MsgBoxStyle.Information, "Choose a LASTRESULT option")
            Exit Sub
        End If
        Dim oleConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase)
        Try
            ' The fields Button8 writes, but MERGECODES: the record keeps its call back as it is.
            Dim sqlcommand As New OleDbCommand("Update Contact1 set COMPANY=?, FIRSTNAME=?,LASTNAME=?,CONTACT=?,TITLE=?,WEBSITE=?,PHONE1=?,PHONE2=?,PHONE3=?,FAX=?,EMAIL=?,ADDRESS1=?,CITY=?,STATE=?,ZIP=?,ACCOUNTNO=?,LASTRESULT=?,NOTES=?,USER1=?,USER2=?,USER3=?,USER4=?,USER5=?,USER6=?,AGENT=?,USER7=?,USER8=?,USER9=?,USER10=?,CREATEAT=?,LASTDATE=?,LASTTIME=?,STATUS='A',CREATEBY=?,CREATEON=? where RECORDID=?", oleConnection)
            ' OleDb ignores parameter names and binds each ? by position, so this array must keep
            ' the exact order of the SET list. The 34 values fill the 34 placeholders: TextBox2 to
            ' TextBox7 go to COMPANY to WEBSITE, and CALLBACK goes to CREATEAT. STATUS takes the
            ' literal 'A' and has no placeholder.
            For Each fieldValue As String In New String() {TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text, TextBox11.Text, TextBox12.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, ZIP.Text, ACCNUM.Text, LASTRESULT.Text, Notes.Text, TextBox17.Text, TextBox18.Text, TextBox19.Text, TextBox20.Text, TextBox21.Text, TextBox22.Text, AgentTxT.Text, TextBox23.Text, TextBox24.Text, TextBox25.Text, TextBox26.Text, CALLBACK.Text, LastDatetxt.Text, LastTimetxt.Text, createby.Text, createon.Text}
                sqlcommand.Parameters.AddWithValue("?", fieldValue)
            Next
            ' The 35th value fills the WHERE placeholder. CInt throws when myid is not a number,
            ' and the Catch below turns that into a message with no update.
            sqlcommand.Parameters.AddWithValue("?", CInt(myid))
            oleConnection.Open()
            sqlcommand.ExecuteNonQuery()
            oleConnection.Close()
        Catch ex As Exception
            ' This runs whether or not Open was reached, and closing a connection that never
            ' opened does nothing.
            oleConnection.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' As after Button8, the search reruns so the grid shows the saved record.
        If TextBox1.Text > " " Then
            Button1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Lists the records whose call back (MERGECODES, MMddHHmm) lies from first to last, the way
    ''' Button20 lists one day's: the grid, the call back list, and the no-call-backs panel at zero.
    ''' </summary>
    Private Sub ListCallBacks(ByVal first As String, ByVal last As String, ByVal none As String)
        ' Any query failure is shown and ends the method, so the counts and panels below only
        ' follow a successful load.
        Try
            DataGridView1.DataSource = CallBacksBetween(first, last)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The count is kept as text, so the zero test below compares against the string "0".
        recCount.Text = DataGridView1.RowCount - 1
        recCount1.Text = "Record: 1 of " & recCount.Text
        Button5.PerformClick()
        Panel1.Visible = False
        If recCount.Text = "0" Then
            ' Timer15Min passes an empty none. It only calls this after finding rows, so the label
            ' is set to empty only if the rows vanish between the two queries.
            Label1.Text = none
            nocallbacktimer.Enabled = True
            NOcallsPanel.Visible = True
            Exit Sub
        End If
        ComboBox1.Items.Clear()
        ComboBox1.Text = ""
        ' Each entry ends with cell 0 after a space. ComboBox1_SelectedIndexChanged reads that
        ' last word back as the RECORDID, so cell 0 must stay at the end.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not row.IsNewRow Then
                ComboBox1.Items.Add(row.Cells(51).Value.ToString & " " & row.Cells(52).Value.ToString & " " & row.Cells(2).Value.ToString & " " & row.Cells(3).Value.ToString & " " & row.Cells(4).Value.ToString & " (" & row.Cells(6).Value.ToString & ") " & row.Cells(0).Value.ToString)
            End If
        Next
        ' The grid is sorted only after the combo is filled, so the combo keeps the query's order
        ' while the grid is ordered by column 44.
        DataGridView1.Sort(DataGridView1.Columns(44), System.ComponentModel.ListSortDirection.Ascending)
        CBPanel.Visible = True
        ComboBox1.Visible = True
        printapps.Visible = True
        Button23.Visible = True
    End Sub

    ''' <summary>The records whose MERGECODES lies from first to last.</summary>
    Private Function CallBacksBetween(ByVal first As String, ByVal last As String) As DataTable
        ' MERGECODES is compared as text, so the range works because every code is an eight-digit
        ' MMddHHmm string. For example, first "03000000" and last "03999999" take every code
        ' starting "03", on any day and at any time.
        Dim oleConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase)
        Dim oleDataAdapter As New OleDbDataAdapter("Select * from contact1 where MERGECODES >= ? and MERGECODES <= ?", oleConnection)
        oleDataAdapter.SelectCommand.Parameters.AddWithValue("?", first)
        oleDataAdapter.SelectCommand.Parameters.AddWithValue("?", last)
        Dim oleDataTable As New DataTable()
        ' Open sits outside the Try, so a failure to open reaches the caller. ListCallBacks shows
        ' it and Timer15Min ignores it. The Finally closes the connection even when Fill throws.
        oleConnection.Open()
        Try
            oleDataAdapter.Fill(oleDataTable)
        Finally
            oleConnection.Close()
        End Try
        Return oleDataTable
    End Function

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' In March mm is "03", so the range "03000000" to "03999999" covers the whole month
        ' whatever the day and time.
        Dim mm As String = Date.Now.ToString("MM")
        ListCallBacks(mm & "000000", mm & "999999", "You have NO CALL BACKS this month.")
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' AddMonths(1) wraps the year, so from December this gives "01" and lists January's call
        ' backs.
        Dim mm As String = Date.Now.AddMonths(1).ToString("MM")
        ListCallBacks(mm & "000000", mm & "999999", "You have NO CALL BACKS next month.")
    End Sub

    Private Sub ViewAllCallBacksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAllCallBacksToolStripMenuItem.Click
        ' "0" is a prefix of every code beginning with 0, so it sorts before all of them, and
        ' "99999999" is the highest eight-digit code. Together they take every eight-digit code
        ' but leave out empty ones.
        ListCallBacks("0", "99999999", "You have NO CALL BACKS.")
    End Sub

    ''' <summary>
    ''' Hides the controls ListCallBacks and Button20 show, leaving the grid as it is.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        CBPanel.Visible = False
        ComboBox1.Visible = False
        printapps.Visible = False
        Button23.Visible = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each entry ends with the record's RECORDID.
        Dim id As String = ComboBox1.Text.Substring(ComboBox1.Text.LastIndexOf(" ") + 1)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not row.IsNewRow AndAlso row.Cells("RECORDID").Value.ToString = id Then
                DataGridView1.CurrentCell = row.Cells(0)
                ' The row is selected and the cell-click handler is called directly, as if the
                ' user had clicked its first cell. The loop does not stop at a match, so if a
                ' RECORDID repeats, the last matching row is the one left loaded.
                DataGridView1_CellClick(DataGridView1, New DataGridViewCellEventArgs(0, row.Index))
            End If
        Next
    End Sub

    ''' <summary>searchwith, filled from the result lists, is shown to pick a result to search for in LASTRESULT.</summary>
    Private Sub searchfor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchfor.SelectedIndexChanged, searchfor.Click
        ' Trim lets a padded entry still match. The handler also runs on Click, so reopening the
        ' same choice keeps searchwith in step.
        searchwith.Visible = (Trim(searchfor.Text) = "LASTRESULT")
        ' searchwith lies just below Panel4 (its Top is the panel's height): the panel grows to show it.
        Panel4.Height = If(searchwith.Visible, searchwith.Bottom + 4, searchwith.Top)
    End Sub

    Private Sub searchwith_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchwith.SelectedIndexChanged
        ' The chosen result becomes the search text.
        TextBox1.Text = searchwith.Text
    End Sub

    ''' <summary>
    ''' p1 to p4 are the masked phone boxes on screen; TextBox8 to TextBox11 (PHONE1, PHONE2, PHONE3,
    ''' FAX), which the dial, save and search code read, follow them, and they show a loaded record's numbers.
    ''' </summary>
    Private Sub p1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.TextChanged, p2.TextChanged, p3.TextChanged, p4.TextChanged
        Dim boxes() As TextBox = {TextBox8, TextBox9, TextBox10, TextBox11}
        Dim masked() As MaskedTextBox = {p1, p2, p3, p4}
        ' All four masked boxes share this handler, so the sender's index in masked picks the
        ' plain box at the same index.
        Dim i As Integer = Array.IndexOf(masked, sender)
        ' A number typed halfway changes nothing: the plain box is updated only when the mask is
        ' full, or cleared when no digit is left.
        If masked(i).MaskCompleted Then
            boxes(i).Text = masked(i).Text
        ElseIf Not masked(i).Text.Any(AddressOf Char.IsDigit) Then
            boxes(i).Text = ""
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged, TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged
        Dim boxes() As TextBox = {TextBox8, TextBox9, TextBox10, TextBox11}
        Dim masked() As MaskedTextBox = {p1, p2, p3, p4}
        Dim i As Integer = Array.IndexOf(boxes, sender)
        ' Setting masked(i).Text raises p1_TextChanged, which may write back to this box. The
        ' inequality check stops the two handlers from echoing each other endlessly.
        If masked(i).Text <> boxes(i).Text Then masked(i).Text = boxes(i).Text
    End Sub

    ''' <summary>
    ''' The call back reminder, when csvcrm.ini's callbacktime is "15 Min": the call backs due in the
    ''' next 15 minutes come up in the Call Back List; after one shows, apptimer waits 300 s before
    ''' the next look.
    ''' </summary>
    Private Sub Timer15Min_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15Min.Tick
        If callbacktime <> "15 Min" Then Exit Sub
        ' The window runs from now to 15 minutes ahead in the MMddHHmm form of MERGECODES. For
        ' example, 10:50 on 3 March gives "03031050" to "03031105".
        Dim first As String = Date.Now.ToString("MMddHHmm")
        Dim last As String = Date.Now.AddMinutes(15).ToString("MMddHHmm")
        Try
            If CallBacksBetween(first, last).Rows.Count = 0 Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
        ' Timer15Min stays off while apptimer counts, and apptimer_Tick switches it back on. This
        ' keeps the same call backs from popping up on every tick.
        Timer15Min.Enabled = False
        apptimer.Enabled = True
        ListCallBacks(first, last, "")
    End Sub

    Private Sub apptimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles apptimer.Tick
        ' Disabling itself first makes apptimer fire once per Timer15Min pop-up.
        apptimer.Enabled = False
        Timer15Min.Enabled = True
    End Sub

    Private Sub StartCricketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartCricketToolStripMenuItem.Click
        On Error Resume Next
        ' The softphone lives beside the other helper programs.
        Process.Start("c:\powerdialer\apps\Softphone.exe")
    End Sub

    ''' <summary>Brings this window, with the record in hand, in front of the softphone.</summary>
    Private Sub poprecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles poprecord.Click
        ' Restoring the window before activating it brings a minimized window back up. Tab 0 is
        ' then selected so the record shows.
        Me.WindowState = FormWindowState.Normal
        TabControl1.SelectTab(0)
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Started by Settings (Form2) after a save: the main window takes the saved captions and options
    ''' as at load, and the list shows the custom columns under them. Once per save.
    ''' </summary>
    Private Sub refreshscreen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshscreen.Tick
        ' The timer is disabled first so the reload runs once each time Settings starts it.
        refreshscreen.Enabled = False
        ' The load handler and Timer1_Tick are called directly with the timer's sender and args,
        ' not raised by events.
        Form3_Load(sender, e)
        Timer1_Tick(sender, e)
    End Sub

    ''' <summary>
    ''' Opens a web page or starts an e-mail (a mailto: address) in the program Windows hands such
    ''' addresses to; missing is told when there is no address.
    ''' </summary>
    Private Sub OpenPage(ByVal address As String, ByVal missing As String)
        ' Trim makes an address of only spaces count as missing.
        If Trim(address) = "" Then
            MsgBox(missing, MsgBoxStyle.OkOnly, "Nothing to open.")
            Exit Sub
        End If
        Try
            ' The address goes to explorer.exe trimmed. A failure to start is shown, not thrown.
            Process.Start("explorer.exe", Trim(address))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' The four parts are joined with spaces and then trimmed again, so four empty fields give
        ' "" rather than three spaces.
        Dim address As String = Trim(Trim(TextBox13.Text) & " " & Trim(TextBox14.Text) & " " & Trim(TextBox15.Text) & " " & Trim(ZIP.Text))
        If address = "" Then
            OpenPage("", "There is no address to show.")
        ElseIf ReadINI("System", "map", "c:\powerdialer\bin\csvcrm.ini") = "Zillow Maps" Then
            ' The address is known to be non-empty here, so an empty missing text is never shown.
            ' EscapeDataString turns spaces into %20, so "1 Main St" becomes "1%20Main%20St".
            OpenPage("https://www.zillow.com/homes/" & Uri.EscapeDataString(address) & "_rb/", "")
        Else
            OpenPage("https://www.google.com/maps/search/?api=1&query=" & Uri.EscapeDataString(address), "")
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim site As String = Trim(TextBox7.Text)
        If site <> "" AndAlso Not site.Contains("://") Then site = "http://" & site
        OpenPage(site, "There is no website to open.")
    End Sub

    Private Sub EmailPush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailPush.Click
        ' mailto: is added only to a non-empty address, so a blank field still reaches OpenPage as
        ' "" and shows the missing message.
        OpenPage(If(Trim(TextBox12.Text) = "", "", "mailto:" & Trim(TextBox12.Text)), "There is no e-mail address to write to.")
    End Sub

    ''' <summary>The help, dialer and update pages: their addresses are settings in csvcrm.ini [System].</summary>
    Private Sub helpPush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpPush.Click
        ' Each of these reads its INI key at click time, so an edited address takes effect without
        ' a restart.
        OpenPage(ReadINI("System", "help", "c:\powerdialer\bin\csvcrm.ini"), "The help page is not set: put its address as help= under [System] in c:\powerdialer\bin\csvcrm.ini.")
    End Sub

    Private Sub getcricketPush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getcricketPush.Click
        OpenPage(ReadINI("System", "getcricket", "c:\powerdialer\bin\csvcrm.ini"), "The dialer's page is not set: put its address as getcricket= under [System] in c:\powerdialer\bin\csvcrm.ini.")
    End Sub

    Private Sub updatelabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updatelabel.Click, UpdateYourSoftwareToolStripMenuItem.Click
        OpenPage(ReadINI("System", "update", "c:\powerdialer\bin\csvcrm.ini"), "The update page is not set: put its address as update= under [System] in c:\powerdialer\bin\csvcrm.ini.")
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' Selects the second tab.
        TabControl1.SelectTab(1)
    End Sub

    ''' <summary>The custom results are edited in the text editor; the lists then show the edits.</summary>
    Private Sub EditCustomLastResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditCustomLastResultsToolStripMenuItem.Click
        Try
            ' WaitForExit holds this window until Notepad closes, so the lists below are reloaded
            ' only after the edits are saved.
            Process.Start("notepad.exe", "c:\powerdialer\bin\lastresult.txt").WaitForExit()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Both lists are cleared first so each reload starts from empty lists.
        LASTRESULTCB.Items.Clear()
        searchwith.Items.Clear()
        modLoadSave.LoadComboBox(LASTRESULTCB, "lastresult", (".txt"))
        ' searchwith gets the button results first, then the custom ones, in that order.
        modLoadSave.LoadComboBox(searchwith, "lastresultbuttons", (".txt"))
        modLoadSave.LoadComboBox(searchwith, "lastresult", (".txt"))
    End Sub

    Private Sub RenameOrDeleteAListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameOrDeleteAListToolStripMenuItem.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Title = "Rename or Delete a List"
        OpenFileDialog1.InitialDirectory = "C:\Powerdialer\datalists"
        OpenFileDialog1.Filter = "All files (*.mdb*)|*.mdb*"
        ' Cancelling the dialog leaves without asking anything.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Dim list As String = OpenFileDialog1.FileName
        ' Cancel matches neither case, so it does nothing.
        Select Case MsgBox("Do you want to RENAME " & IO.Path.GetFileName(list) & "? Yes renames it, No deletes it.", MsgBoxStyle.YesNoCancel, "Rename or Delete a List")
            Case MsgBoxResult.Yes
                ' The current name, without .mdb, is offered as the default. An empty or cancelled
                ' input comes back as "" and stops the rename.
                Dim newName As String = Trim(InputBox("New name for the list:", "Rename a List", IO.Path.GetFileNameWithoutExtension(list)))
                If newName = "" Then Exit Sub
                ' The check ignores case. For example, "Leads" becomes "Leads.mdb", while
                ' "Leads.MDB" is kept as it is.
                If Not newName.ToLower.EndsWith(".mdb") Then newName = newName & ".mdb"
                ' The list keeps its folder and only its file name changes.
                Rename(list, IO.Path.Combine(IO.Path.GetDirectoryName(list), newName))
            Case MsgBoxResult.No
                ' A delete needs a second Yes.
                If MsgBox("Are you sure you want to DELETE " & IO.Path.GetFileName(list) & "?", MsgBoxStyle.YesNo, "Delete a List") = MsgBoxResult.Yes Then Kill(list)
        End Select
    End Sub

    ''' <summary>Prints lines of text on the default printer.</summary>
    Private Sub PrintLines(ByVal lines As IEnumerable(Of String))
        Dim document As New Printing.PrintDocument()
        ' The handler captures lines and draws the whole text in one DrawString from the top-left
        ' margin. HasMorePages is never set, so the document is a single page.
        AddHandler document.PrintPage, Sub(s As Object, page As Printing.PrintPageEventArgs) page.Graphics.DrawString(String.Join(vbCrLf, lines), New Font("Arial", 10), Brushes.Black, page.MarginBounds.Left, page.MarginBounds.Top)
        Try
            ' Print goes to the default printer with no dialog, and printer errors are shown.
            document.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintThisContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintThisContactToolStripMenuItem.Click
        ' Phone2 and Phone3 are labelled with the captions in Label5 and Label11, which Button27
        ' can set, so the printout matches the screen.
        PrintLines({"Account: " & ACCNUM.Text, "Company: " & TextBox2.Text, "First Name: " & TextBox3.Text, "Last Name: " & TextBox4.Text, "Contact: " & TextBox5.Text, "Title: " & TextBox6.Text,
                    "Phone1: " & TextBox8.Text, Label5.Text & " " & TextBox9.Text, Label11.Text & " " & TextBox10.Text, "Fax: " & TextBox11.Text, "Email: " & TextBox12.Text, "Website: " & TextBox7.Text,
                    "Address: " & TextBox13.Text, "City: " & TextBox14.Text, "State: " & TextBox15.Text, "Zip: " & ZIP.Text, "LastResult: " & LASTRESULT.Text, "Notes: " & Notes.Text})
    End Sub

    Private Sub printapps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printapps.Click
        ' AppLabel's text heads the page, followed by the combo entries in combo order. The cast
        ' assumes every item is a string, as ListCallBacks and Button20 add them.
        PrintLines(New String() {AppLabel.Text}.Concat(ComboBox1.Items.Cast(Of String)()))
    End Sub

    ''' <summary>Panel5 edits the Phone2 and Phone3 captions that Form3_Load reads from csvcrm.ini.</summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim file As String = "c:\powerdialer\bin\csvcrm.ini"
        ' Trimmed captions are saved, and an empty one is saved as empty.
        WriteINI("System", "phone2", Trim(TextBox27.Text), file)
        WriteINI("System", "phone3", Trim(TextBox28.Text), file)
        ' An empty caption falls back to the default label on screen, while the INI keeps the
        ' empty value.
        Label5.Text = If(Trim(TextBox27.Text) = "", "Phone2:", Trim(TextBox27.Text))
        Label11.Text = If(Trim(TextBox28.Text) = "", "Phone3:", Trim(TextBox28.Text))
        Panel5.Visible = False
    End Sub

End Class
