' Loads contact records from a Jet OLE DB database into a bound grid and copies the chosen grid
' row into the form's detail fields. Form3_Load reads an INI file for settings: the ten custom
' field labels, phone labels, search options and the version shown in the title. It hides every
' custom label and text box that still has its default name, and load_data reads that visibility
' to decide which grid columns 15–24 to show and how to title them. CellClick and Button5 each
' copy one row's named cells into the text boxes and update the "Record: n of m" label, and they
' share the current-record state in counter and myid. CellEnter and CellClick together deal with
' the grid's blank new-record row, and disposal resets a dialer INI flag and ends helper processes
' by name.
Partial Public Class Form3
    Sub load_data()
        Dim crmfile As String
        crmfile = "c:\powerdialer\bin\csvcrm.ini"
        ' The database path comes from the "activelist" key and is kept in both strFileName and
        ' dataBase, which other parts of the form can read.
        strFileName = ReadINI("System", "activelist", crmfile)
        dataBase = strFileName
        Dim cn As New OleDb.OleDbConnection
        Try
            Dim ds As New DataSet
            Dim tables As New DataTable
            Dim sql As String
            Dim adapter As New OleDb.OleDbDataAdapter

            ' The path goes straight into the Jet 4.0 connection string, so a blank or missing INI
            ' value makes Open fail and lands in the Catch below.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dataBase
            cn.Open()

            ds.Tables.Add(tables)


            ' SELECT * gives the table its columns in the database's own order, and the positional
            ' column indexes used below depend on that order.
            sql = "Select * from contact1"
            adapter = New OleDb.OleDbDataAdapter(sql, cn)
            adapter.Fill(tables)
            ' The grid is bound to the table itself, so edits in the grid change this in-memory
            ' table through its CurrencyManager, which CellClick and CellEnter look up.
            DataGridView1.DataSource = tables
            cn.Close()

        Catch ex As Exception
            cn.Close()
            StartPanel.Visible = True
            Exit Sub

        End Try
        StartPanel.Visible = False

        ' RowCount includes the grid's blank new-record row, so one is subtracted. For example,
        ' 250 records give RowCount 251 and a count of "250".
        recCount.Text = DataGridView1.RowCount - 1
        recCount1.Text = "Record: 1 of " & recCount.Text

        ' Columns are hidden by position: 12, 14–26, 30–50 and 52–58. Columns 0–11, 13, 27–29 and
        ' 51 stay visible. The table needs at least 59 columns, because Item throws for a missing
        ' index, and this code is outside the Try.
        DataGridView1.Columns.Item(12).Visible = False
        DataGridView1.Columns.Item(14).Visible = False
        DataGridView1.Columns.Item(15).Visible = False
        DataGridView1.Columns.Item(16).Visible = False
        DataGridView1.Columns.Item(17).Visible = False
        DataGridView1.Columns.Item(18).Visible = False
        DataGridView1.Columns.Item(19).Visible = False
        DataGridView1.Columns.Item(20).Visible = False
        DataGridView1.Columns.Item(21).Visible = False
        DataGridView1.Columns.Item(22).Visible = False
        DataGridView1.Columns.Item(23).Visible = False
        DataGridView1.Columns.Item(24).Visible = False
        DataGridView1.Columns.Item(25).Visible = False
        DataGridView1.Columns.Item(26).Visible = False
        DataGridView1.Columns.Item(30).Visible = False
        DataGridView1.Columns.Item(31).Visible = False
        DataGridView1.Columns.Item(32).Visible = False
        DataGridView1.Columns.Item(33).Visible = False
        DataGridView1.Columns.Item(34).Visible = False
        DataGridView1.Columns.Item(35).Visible = False
        DataGridView1.Columns.Item(36).Visible = False
        DataGridView1.Columns.Item(37).Visible = False
        DataGridView1.Columns.Item(38).Visible = False
        DataGridView1.Columns.Item(39).Visible = False
        DataGridView1.Columns.Item(40).Visible = False
        DataGridView1.Columns.Item(41).Visible = False
        DataGridView1.Columns.Item(42).Visible = False
        DataGridView1.Columns.Item(43).Visible = False
        DataGridView1.Columns.Item(44).Visible = False
        DataGridView1.Columns.Item(45).Visible = False
        DataGridView1.Columns.Item(46).Visible = False
        DataGridView1.Columns.Item(47).Visible = False
        DataGridView1.Columns.Item(48).Visible = False
        DataGridView1.Columns.Item(49).Visible = False
        DataGridView1.Columns.Item(50).Visible = False
        DataGridView1.Columns.Item(52).Visible = False
        DataGridView1.Columns.Item(53).Visible = False
        DataGridView1.Columns.Item(54).Visible = False
        DataGridView1.Columns.Item(55).Visible = False
        DataGridView1.Columns.Item(56).Visible = False
        DataGridView1.Columns.Item(57).Visible = False
        DataGridView1.Columns.Item(58).Visible = False


        ' This is the same defaulting as in Form3_Load, so a blank label reads "USERn:" before it
        ' becomes a column header.
        If user1.Text = "" Then
            user1.Text = "USER1:"
        End If
        If user2.Text = "" Then
            user2.Text = "USER2:"
        End If
        If user3.Text = "" Then
            user3.Text = "USER3:"
        End If
        If user4.Text = "" Then
            user4.Text = "USER4:"
        End If
        If user5.Text = "" Then
            user5.Text = "USER5:"
        End If
        If user6.Text = "" Then
            user6.Text = "USER6:"
        End If
        If user7.Text = "" Then
            user7.Text = "USER7:"
        End If
        If user8.Text = "" Then
            user8.Text = "USER8:"
        End If
        If user9.Text = "" Then
            user9.Text = "USER9:"
        End If
        If user10.Text = "" Then
            user10.Text = "USER10:"
        End If

        ' Each visible custom label shows its hidden column again and names it: user1 maps to
        ' column 15, and so on up to user10 at 24. A label is visible only when Form3_Load found a
        ' custom name for it. For example, user3 set to "Region" shows column 17 with the header
        ' "Region", while a default label keeps its column hidden.
        If user1.Visible = True Then
            DataGridView1.Columns.Item(15).Visible = True
        End If
        If user1.Visible = True Then
            DataGridView1.Columns.Item(15).HeaderText = user1.Text
        End If

        If user2.Visible = True Then
            DataGridView1.Columns.Item(16).Visible = True
        End If
        If user2.Visible = True Then
            DataGridView1.Columns.Item(16).HeaderText = user2.Text
        End If

        If user3.Visible = True Then
            DataGridView1.Columns.Item(17).Visible = True
        End If
        If user3.Visible = True Then
            DataGridView1.Columns.Item(17).HeaderText = user3.Text
        End If

        If user4.Visible = True Then
            DataGridView1.Columns.Item(18).Visible = True
        End If
        If user4.Visible = True Then
            DataGridView1.Columns.Item(18).HeaderText = user4.Text
        End If

        If user5.Visible = True Then
            DataGridView1.Columns.Item(19).Visible = True
        End If
        If user5.Visible = True Then
            DataGridView1.Columns.Item(19).HeaderText = user5.Text
        End If

        If user6.Visible = True Then
            DataGridView1.Columns.Item(20).Visible = True
        End If
        If user6.Visible = True Then
            DataGridView1.Columns.Item(20).HeaderText = user6.Text
        End If

        If user7.Visible = True Then
            DataGridView1.Columns.Item(21).Visible = True
        End If
        If user7.Visible = True Then
            DataGridView1.Columns.Item(21).HeaderText = user7.Text
        End If

        If user8.Visible = True Then
            DataGridView1.Columns.Item(22).Visible = True
        End If
        If user8.Visible = True Then
            DataGridView1.Columns.Item(22).HeaderText = user8.Text
        End If

        If user9.Visible = True Then
            DataGridView1.Columns.Item(23).Visible = True
        End If
        If user9.Visible = True Then
            DataGridView1.Columns.Item(23).HeaderText = user9.Text
        End If

        If user10.Visible = True Then
            DataGridView1.Columns.Item(24).Visible = True
        End If
        If user10.Visible = True Then
            DataGridView1.Columns.Item(24).HeaderText = user10.Text
        End If

    End Sub

    ''' <summary>
    ''' Runs when the form is disposed. It sets the dialer's "usetel" flag back to "0", undoing the
    ''' "1" written on load.
    ''' </summary>
    Private Sub Form3_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed

        ' Errors, such as a process that has already exited or one that cannot be killed, are
        ' skipped so that every scan still runs.
        On Error Resume Next
        Dim dialerfile As String
        dialerfile = "c:\powerdialer\bin\clickdialer.ini"
        WriteINI("System", "usetel", "0", dialerfile)


        ListBox1.Items.Clear()
        ' Each scan lists every running process name in ListBox1 and kills those whose name
        ' matches without regard to case. String.Compare with ignoreCase True returns 0 on a
        ' match.
        For Each MyProcess As Process In Process.GetProcesses
            ListBox1.Items.Add(MyProcess.ProcessName.ToString)
            If String.Compare(MyProcess.ProcessName, "CrmEmail", True) = 0 Then
                MyProcess.Kill()
            End If
        Next

        On Error Resume Next
        ListBox1.Items.Clear()

        ' This second scan repeats the pattern for "reportbuilder". The list box is cleared first,
        ' so it only ever holds the names from the latest scan.
        For Each MyProcess1 As Process In Process.GetProcesses
            ListBox1.Items.Add(MyProcess1.ProcessName.ToString)
            If String.Compare(MyProcess1.ProcessName, "reportbuilder", True) = 0 Then
                MyProcess1.Kill()
            End If


        Next

        ListBox1.Items.Clear()

        ' This third scan covers "listmanager". After it, ListBox1 holds the full process list
        ' from this pass.
        For Each MyProcess2 As Process In Process.GetProcesses
            ListBox1.Items.Add(MyProcess2.ProcessName.ToString)
            If String.Compare(MyProcess2.ProcessName, "listmanager", True) = 0 Then
                MyProcess2.Kill()
            End If


        Next

    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The height is fixed on load, and the callback panel, ComboBox1 and smallpic start
        ' hidden. Later code may show smallpic again.
        Me.Height = 735
        CBPanel.Visible = False
        ComboBox1.Visible = False
        smallpic.Visible = False

        ' From here on, each failing statement is skipped. For example, deleting a callnumber.txt
        ' that does not exist raises an error, which is passed over, and the load goes on.
        On Error Resume Next
        Dim crmfile As String


        crmfile = "c:\powerdialer\bin\csvcrm.ini"
        ' The version written here is read back into VerNum further down and placed in the window
        ' title.
        WriteINI("System", "version", "1.0.55", crmfile)

        Dim dialerfile As String = "c:\powerdialer\bin\clickdialer.ini"
        ' "usetel" stays "1" while the form is open, and the Disposed handler writes "0".
        WriteINI("System", "usetel", "1", dialerfile)

        Dim mapdocs As String = ReadINI("System", "map", crmfile)
        ' Button24 is shown only when the INI has a non-empty "map" value.
        If mapdocs = "" Then
            Button24.Visible = False
        End If

        Kill("c:\powerdialer\clicktocall\callnumber.txt")

        DataGridView1.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10)

        '=========================================================================
        'POPULATES THE COMBO BOXES ON LOAD

        LASTRESULTCB.Items.Clear()
        searchfor.Items.Clear()
        searchwith.Items.Clear()

        ' Each combo box is filled by modLoadSave.LoadComboBox from a list name and a ".txt"
        ' extension. searchwith is loaded twice, first from "lastresultbuttons" and then from
        ' "lastresult".
        modLoadSave.LoadComboBox(searchfor, "searchlist", (".txt"))
        modLoadSave.LoadComboBox(LASTRESULTCB, "lastresult", (".txt"))
        modLoadSave.LoadComboBox(searchwith, "lastresultbuttons", (".txt"))


        modLoadSave.LoadComboBox(searchwith, "lastresult", (".txt"))


        ' The search field defaults to "LASTRESULT" here, but the INI read of "searchfor" below
        ' sets searchfor.Text again.
        If searchfor.Text = "" Then
            searchfor.Text = "LASTRESULT"
        End If

        crmfile = "c:\powerdialer\bin\csvcrm.ini"
        ' savepampush, VerNum, usecustom and callbacktime are fields of the form that this load
        ' fills from the INI for use elsewhere.
        savepampush = ReadINI("System", "savepam", crmfile)

        TextBox1.Text = ReadINI("System", "search", crmfile)
        searchfor.Text = ReadINI("System", "searchfor", crmfile)
        VerNum = ReadINI("System", "version", crmfile)
        ' These are the ten custom field labels. A missing key gives an empty text, which the
        ' block below turns into the default.
        user1.Text = ReadINI("System", "user1", crmfile)
        user2.Text = ReadINI("System", "user2", crmfile)
        user3.Text = ReadINI("System", "user3", crmfile)
        user4.Text = ReadINI("System", "user4", crmfile)
        user5.Text = ReadINI("System", "user5", crmfile)
        user6.Text = ReadINI("System", "user6", crmfile)
        user7.Text = ReadINI("System", "user7", crmfile)
        user8.Text = ReadINI("System", "user8", crmfile)
        user9.Text = ReadINI("System", "user9", crmfile)
        user10.Text = ReadINI("System", "user10", crmfile)

        ' A blank label becomes "USERn:", so a missing key and a key set to exactly "USERn:" are
        ' treated the same from here on.
        If user1.Text = "" Then
            user1.Text = "USER1:"
        End If
        If user2.Text = "" Then
            user2.Text = "USER2:"
        End If
        If user3.Text = "" Then
            user3.Text = "USER3:"
        End If
        If user4.Text = "" Then
            user4.Text = "USER4:"
        End If
        If user5.Text = "" Then
            user5.Text = "USER5:"
        End If
        If user6.Text = "" Then
            user6.Text = "USER6:"
        End If
        If user7.Text = "" Then
            user7.Text = "USER7:"
        End If
        If user8.Text = "" Then
            user8.Text = "USER8:"
        End If
        If user9.Text = "" Then
            user9.Text = "USER9:"
        End If
        If user10.Text = "" Then
            user10.Text = "USER10:"
        End If

        ' Each label and its matching text box show only when the label has a custom name: user1
        ' pairs with TextBox17, and so on up to user10 with TextBox26. Those text boxes are the
        ' ones CellClick and Button5 fill from the USER1..USER10 cells, and load_data uses this
        ' visibility for grid columns 15–24.
        If user1.Text <> "USER1:" Then
            user1.Visible = True
        Else
            user1.Visible = False
        End If
        If user1.Text <> "USER1:" Then
            TextBox17.Visible = True
        Else
            TextBox17.Visible = False
        End If
        If user2.Text <> "USER2:" Then
            user2.Visible = True
        Else
            user2.Visible = False
        End If
        If user2.Text <> "USER2:" Then
            TextBox18.Visible = True
        Else
            TextBox18.Visible = False
        End If
        If user3.Text <> "USER3:" Then
            user3.Visible = True
        Else
            user3.Visible = False
        End If
        If user3.Text <> "USER3:" Then
            TextBox19.Visible = True
        Else
            TextBox19.Visible = False
        End If
        If user4.Text <> "USER4:" Then
            user4.Visible = True
        Else
            user4.Visible = False
        End If
        If user4.Text <> "USER4:" Then
            TextBox20.Visible = True
        Else
            TextBox20.Visible = False
        End If
        If user5.Text <> "USER5:" Then
            user5.Visible = True
        Else
            user5.Visible = False
        End If
        If user5.Text <> "USER5:" Then
            TextBox21.Visible = True
        Else
            TextBox21.Visible = False
        End If
        If user6.Text <> "USER6:" Then
            user6.Visible = True
        Else
            user6.Visible = False
        End If
        If user6.Text <> "USER6:" Then
            TextBox22.Visible = True
        Else
            TextBox22.Visible = False
        End If
        If user7.Text <> "USER7:" Then
            user7.Visible = True
        Else
            user7.Visible = False
        End If
        If user7.Text <> "USER7:" Then
            TextBox23.Visible = True
        Else
            TextBox23.Visible = False
        End If
        If user8.Text <> "USER8:" Then
            user8.Visible = True
        Else
            user8.Visible = False
        End If
        If user8.Text <> "USER8:" Then
            TextBox24.Visible = True
        Else
            TextBox24.Visible = False
        End If
        If user9.Text <> "USER9:" Then
            user9.Visible = True
        Else
            user9.Visible = False
        End If
        If user9.Text <> "USER9:" Then
            TextBox25.Visible = True
        Else
            TextBox25.Visible = False
        End If
        If user10.Text <> "USER10:" Then
            user10.Visible = True
        Else
            user10.Visible = False
        End If
        If user10.Text <> "USER10:" Then
            TextBox26.Visible = True
        Else
            TextBox26.Visible = False
        End If

        ' The second and third phone labels can be renamed through the INI and fall back to
        ' "Phone2:" and "Phone3:" when blank.
        Label5.Text = ReadINI("System", "phone2", crmfile)
        Label11.Text = ReadINI("System", "phone3", crmfile)

        If Label5.Text = "" Then
            Label5.Text = "Phone2:"
        End If
        If Label11.Text = "" Then
            Label11.Text = "Phone3:"
        End If
        usecustom = ReadINI("System", "showcustom", crmfile)
        callbacktime = ReadINI("System", "callbacktime", crmfile)

        ' Only user1 decides which picture is shown. With its default name bigpic is visible, and
        ' with a custom name smallpic is shown and bigpic hidden, whatever the other nine labels
        ' hold.
        If user1.Text = "USER1:" Then
            bigpic.Visible = True
        End If

        If user1.Text = "USER1:" Then

        Else
            smallpic.Visible = True
        End If
        If user1.Text <> "USER1:" Then
            bigpic.Visible = False
        End If

        ' The title pads the name with spaces before the version read from the INI.
        Me.Text = " CricketCRM                                                                                                                                          Ver. " & VerNum

    End Sub
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' In an empty list Mono's grid begins a new row in the bound table after the blank row is
        ' entered, whatever CellEnter does. It is cancelled here, after the grid's own work, and the
        ' form stays as it was.
        Dim rows = CType(BindingContext(DataGridView1.DataSource), CurrencyManager)
        ' The manager's count is larger than the table's row count only when a row has been begun
        ' in the bound view but not committed. For example, with an empty table the table has 0
        ' rows and the manager 1, so the pending row is cancelled and the binding refreshed.
        If rows.Count > CType(DataGridView1.DataSource, DataTable).Rows.Count Then
            rows.CancelCurrentEdit()
            rows.Refresh()
            Exit Sub
        End If
        ' counter takes the grid's current row even when that row is the blank one, and the next
        ' check returns without loading anything.
        counter = DataGridView1.CurrentRow.Index
        ' The grid's blank new-record row holds no record: the form stays on the record shown.
        If e.RowIndex = DataGridView1.NewRowIndex Then Exit Sub
        Dim i As Integer
        With DataGridView1
            ' A header click has RowIndex -1. It loads nothing, and i stays 0, so the label then
            ' reads "Record: 1 of n".
            If e.RowIndex >= 0 Then
                i = .CurrentRow.Index
                ' Cells are read by column name, so contact1 must have every column named here or
                ' the lookup throws. A database null turns into an empty string through ToString.
                myid = .Rows.Item(i).Cells("RECORDID").Value.ToString
                ACCNUM.Text = .Rows(i).Cells("ACCOUNTNO").Value.ToString
                TextBox2.Text = .Rows(i).Cells("COMPANY").Value.ToString
                TextBox3.Text = .Rows(i).Cells("FIRSTNAME").Value.ToString
                TextBox4.Text = .Rows(i).Cells("LASTNAME").Value.ToString
                TextBox5.Text = .Rows(i).Cells("CONTACT").Value.ToString
                TextBox6.Text = .Rows(i).Cells("TITLE").Value.ToString
                TextBox7.Text = .Rows(i).Cells("WEBSITE").Value.ToString
                TextBox8.Text = .Rows(i).Cells("PHONE1").Value.ToString
                TextBox9.Text = .Rows(i).Cells("PHONE2").Value.ToString
                TextBox10.Text = .Rows(i).Cells("PHONE3").Value.ToString
                TextBox11.Text = .Rows(i).Cells("FAX").Value.ToString
                TextBox12.Text = .Rows(i).Cells("EMAIL").Value.ToString
                TextBox13.Text = .Rows(i).Cells("ADDRESS1").Value.ToString
                TextBox14.Text = .Rows(i).Cells("CITY").Value.ToString
                TextBox15.Text = .Rows(i).Cells("STATE").Value.ToString
                Notes.Text = .Rows(i).Cells("NOTES").Value.ToString
                ZIP.Text = .Rows(i).Cells("ZIP").Value.ToString
                LASTRESULT.Text = .Rows(i).Cells("LASTRESULT").Value.ToString
                MergeCode.Text = .Rows(i).Cells("MERGECODES").Value.ToString
                TextBox17.Text = .Rows(i).Cells("USER1").Value.ToString
                TextBox18.Text = .Rows(i).Cells("USER2").Value.ToString
                TextBox19.Text = .Rows(i).Cells("USER3").Value.ToString
                TextBox20.Text = .Rows(i).Cells("USER4").Value.ToString
                TextBox21.Text = .Rows(i).Cells("USER5").Value.ToString
                TextBox22.Text = .Rows(i).Cells("USER6").Value.ToString
                TextBox23.Text = .Rows(i).Cells("USER7").Value.ToString
                TextBox24.Text = .Rows(i).Cells("USER8").Value.ToString
                TextBox25.Text = .Rows(i).Cells("USER9").Value.ToString
                TextBox26.Text = .Rows(i).Cells("USER10").Value.ToString
                ' CALLBACK is filled from the CREATEAT column and may be replaced below by a final
                ' call status.
                CALLBACK.Text = .Rows(i).Cells("CREATEAT").Value.ToString
                createby.Text = .Rows(i).Cells("CREATEBY").Value.ToString
                createon.Text = .Rows(i).Cells("CREATEON").Value.ToString

                recNum.Text = .Rows(i).Cells("RECORDID").Value.ToString
                If createby.Text = "" Then
                    createby.Text = DateTimePicker1.Value.ToString("MM") & "NOT CALLED"
                End If
                If createon.Text = "" Then
                    createon.Text = DateTimePicker1.Value.ToString("MMdd") & "NOT CALLED"
                End If

                ' SOLD is compared after trimming, while DO NOT CALL and DISCONNECTED must match
                ' exactly. Any of the three replaces the CALLBACK text with the status itself.
                If Trim(LASTRESULT.Text) = "SOLD" Then
                    CALLBACK.Text = "SOLD"
                End If

                If LASTRESULT.Text = "DO NOT CALL" Then
                    CALLBACK.Text = "DO NOT CALL"
                End If


                If LASTRESULT.Text = "DISCONNECTED" Then
                    CALLBACK.Text = "DISCONNECTED"

                End If

                ' Both created fields are rebuilt from the picker's date and the last result. "MM"
                ' gives the two-digit month and "MMdd" the month and day, so a result of "SOLD" in
                ' month 03 on day 07 gives "03SOLD" and "0307SOLD".
                createby.Text = DateTimePicker1.Value.ToString("MM") & LASTRESULT.Text

                createon.Text = DateTimePicker1.Value.ToString("MMdd") & LASTRESULT.Text

            End If
            ' The label shows the 1-based position, so row index 4 reads "Record: 5 of n".
            recCount1.Text = "Record: " & i + 1 & " of " & recCount.Text

        End With

    End Sub

    ''' <summary>
    ''' When the grid's blank row is entered, and the grid shows just the bound table's rows and
    ''' that one blank row, Mono's grid goes on to begin a new row in the bound table; leaving that
    ''' row then adds empty records, or, in a sorted list, ends the program. A refresh of the binding
    ''' first lays the grid's rows out anew, so no row is begun and the last record becomes the
    ''' current row. In an empty list the row is begun all the same, and the grid then has no blank
    ''' row: the refresh lays one out again, so no second row is begun and none is committed before
    ''' CellClick cancels it.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' With 5 records, the manager holds 5 rows and the grid 6, and entering the blank row
        ' (index 5) matches the first test. In an empty list the blank row has index 0 and fails
        ' that test, but once a row has been begun the grid and manager both count 1, and the
        ' second test matches.
        Dim rows = CType(BindingContext(DataGridView1.DataSource), CurrencyManager)
        If (e.RowIndex = DataGridView1.NewRowIndex AndAlso e.RowIndex > 0 AndAlso DataGridView1.RowCount = rows.Count + 1) OrElse DataGridView1.RowCount = rows.Count Then rows.Refresh()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' Errors are skipped here too, and the last-record branch below relies on that.
        On Error Resume Next
        Dim i As Integer
        Dim curRow As DataGridViewRow
        ' i is the index of the row after the current one. With 10 records the grid has RowCount
        ' 11, so from row 8 the code moves to row 9, and from row 9, i is 10, which is not below
        ' 10, so the code stays put.
        i = DataGridView1.CurrentRow.Index + 1
        ' When the current row is the last record (the grid's new-record row follows it), no record
        ' is loaded and the form stays on the record already shown.
        If i >= DataGridView1.RowCount - 1 Then
            ' Rows(-1) raises an error that On Error Resume Next passes over. curRow is left
            ' unset, and the branch ends without loading a record.
            curRow = DataGridView1.Rows(-1)

        Else
            curRow = DataGridView1.Rows(i)
            ' Setting CurrentCell moves the grid's current row, so CurrentRow.Index below equals
            ' i, and the grid raises its CellEnter handler.
            DataGridView1.CurrentCell = curRow.Cells(0)


            With DataGridView1
                Dim x As Integer
                x = .CurrentRow.Index
                ' The same cells are copied as in CellClick. Here CALLBACK, createby and createon
                ' keep the raw cell values, with no status or date rewriting.
                myid = .Rows.Item(x).Cells("RECORDID").Value.ToString
                ACCNUM.Text = .Rows(x).Cells("ACCOUNTNO").Value.ToString
                TextBox2.Text = .Rows(x).Cells("COMPANY").Value.ToString
                TextBox3.Text = .Rows(x).Cells("FIRSTNAME").Value.ToString
                TextBox4.Text = .Rows(x).Cells("LASTNAME").Value.ToString
                TextBox5.Text = .Rows(x).Cells("CONTACT").Value.ToString
                TextBox6.Text = .Rows(x).Cells("TITLE").Value.ToString
                TextBox7.Text = .Rows(x).Cells("WEBSITE").Value.ToString
                TextBox8.Text = .Rows(x).Cells("PHONE1").Value.ToString
                TextBox9.Text = .Rows(x).Cells("PHONE2").Value.ToString
                TextBox10.Text = .Rows(x).Cells("PHONE3").Value.ToString
                TextBox11.Text = .Rows(x).Cells("FAX").Value.ToString
                TextBox12.Text = .Rows(x).Cells("EMAIL").Value.ToString
                TextBox13.Text = .Rows(x).Cells("ADDRESS1").Value.ToString
                TextBox14.Text = .Rows(x).Cells("CITY").Value.ToString
                TextBox15.Text = .Rows(x).Cells("STATE").Value.ToString
                Notes.Text = .Rows(x).Cells("NOTES").Value.ToString
                ZIP.Text = .Rows(x).Cells("ZIP").Value.ToString
                LASTRESULT.Text = .Rows(x).Cells("LASTRESULT").Value.ToString
                MergeCode.Text = .Rows(x).Cells("MERGECODES").Value.ToString
                TextBox17.Text = .Rows(x).Cells("USER1").Value.ToString
                TextBox18.Text = .Rows(x).Cells("USER2").Value.ToString
                TextBox19.Text = .Rows(x).Cells("USER3").Value.ToString
                TextBox20.Text = .Rows(x).Cells("USER4").Value.ToString
                TextBox21.Text = .Rows(x).Cells("USER5").Value.ToString
                TextBox22.Text = .Rows(x).Cells("USER6").Value.ToString
                TextBox23.Text = .Rows(x).Cells("USER7").Value.ToString
                TextBox24.Text = .Rows(x).Cells("USER8").Value.ToString
                TextBox25.Text = .Rows(x).Cells("USER9").Value.ToString
                TextBox26.Text = .Rows(x).Cells("USER10").Value.ToString
                CALLBACK.Text = .Rows(x).Cells("CREATEAT").Value.ToString
                createby.Text = .Rows(x).Cells("CREATEBY").Value.ToString
                createon.Text = .Rows(x).Cells("CREATEON").Value.ToString

                recNum.Text = .Rows(x).Cells("RECORDID").Value.ToString

                ' The position label is updated only when a row was actually loaded, so on the
                ' last record it keeps its old text.
                recCount1.Text = "Record: " & x + 1 & " of " & recCount.Text
            End With


        End If
        ' The combo box and callback panel are hidden after every press, whether or not the record
        ' changed.
        ComboBox1.Visible = False
        CBPanel.Visible = False

    End Sub


End Class
