' Drives the contact search, call-back scheduling and call-result entry for the contact1 table in
' the Jet database whose path is in dataBase. Searches fill DataGridView1 and then count its rows.
' Choosing a result fills LASTRESULT, and that derives the CREATEBY/CREATEON codes. Saving takes
' Button6, then a touch on DateTimePicker1 that enables Button8, then Button8, which writes the
' month-day-hour-minute MERGECODES value. Button9 then finds today's call backs by that prefix.
' The search field and term are also written to csvcrm.ini so they persist between runs.
Imports System.Data.OleDb

Partial Public Class Form3
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The chosen search field is saved under System/searchfor before the query runs, so it is
        ' kept even if the query fails.
        Dim file As String = "c:\powerdialer\bin\csvcrm.ini"
        WriteINI("System", "searchfor", Trim(searchfor.Text), file)
        printapps.Visible = False
        Button23.Visible = False

        ' Unless overridden below, the text in searchfor is used directly as the column name to
        ' filter on.
        Dim FilterFld As String = Trim(searchfor.Text)


        Dim oleConnection As New OleDbConnection()
        Try
            Dim oleDataSet As New DataSet()
            Dim oleDataTable As New DataTable()
            Dim oleDataAdapter As New OleDbDataAdapter()
            oleConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase

            oleConnection.Open()
            'Add the table to the DataSet
            oleDataSet.Tables.Add(oleDataTable)

            'ADVANCED SEARCH
            If searchfor.Text = "ADVANCED SEARCH" Then

                ' There are 23 placeholders: 12 named columns, USER1 to USER10 and RECID. The loop
                ' below must add exactly that many values.
                oleDataAdapter = New OleDbDataAdapter("SELECT * FROM  contact1 WHERE (FIRSTNAME like ?) or (LASTNAME like ?)or (PHONE1 like ?) or " & "(ADDRESS1 like ?) or (ACCOUNTNO like ?) or (LASTRESULT like ?) or (COMPANY like ?)or (CITY like ?) or (STATE like ?) or (CONTACT like ?)  or (CREATEBY like ?) or " & "(CREATEON like ?)or (USER1 like ?) or (USER2 like ?) or (USER3 like ?) or (USER4 like ?)or (USER5 like ?) or (USER6 like ?) or (USER7 like ?) or (USER8 like ?)or (USER9 like ?) or (USER10 like ?) or (RECID like ?)", oleConnection)
                ' OleDb binds parameters by position, not by the "?" name, so each of the 23
                ' receives the same prefix pattern, e.g. "SMI%".
                For i As Integer = 1 To 23
                    oleDataAdapter.SelectCommand.Parameters.AddWithValue("?", TextBox1.Text & "%")
                Next

            End If
            If searchfor.Text = "ADVANCED SEARCH" Then
            Else
                ' MONTH and MONTH DAY map to the columns holding the codes that
                ' LASTRESULT_TextChanged builds. With the picker in June and result SOLD, "06SOLD"
                ' is found under MONTH and "0614SOLD" under MONTH DAY.
                If Trim(searchfor.Text) = "MONTH" Then
                    FilterFld = "CREATEBY"

                End If
                If Trim(searchfor.Text) = "MONTH DAY" Then

                    FilterFld = "CREATEON"
                End If

                ' Any "]" is removed from the field name so it cannot end the bracketed column
                ' name early. Only the search value goes in as a parameter.
                oleDataAdapter = New OleDbDataAdapter("Select * from contact1 where [" & FilterFld.Replace("]", "") & "] like ?", oleConnection)
                oleDataAdapter.SelectCommand.Parameters.AddWithValue("?", TextBox1.Text & "%")

            End If

            oleDataAdapter.Fill(oleDataTable)
            DataGridView1.DataSource = oleDataTable
            oleConnection.Close()
        Catch ex As Exception
            oleConnection.Close()
            MsgBox(ex.Message)
        End Try
        ' If the query threw, execution still reaches here, so the count and the Button5 click use
        ' whatever the grid already held. The count is the grid's RowCount minus one.
        recCount.Text = DataGridView1.RowCount - 1
        recCount1.Text = "Record: 1 of " & recCount.Text
        Button5.PerformClick()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer works as a one-shot: it disables itself first so the load runs once each time
        ' Button3 re-enables it.
        Timer1.Enabled = False
        Call load_data()

        Button5.PerformClick()
        datalistnow.Text = dataBase
        Button24.Visible = True

        Dim mapdocs As String
        Dim file As String = "c:\powerdialer\bin\csvcrm.ini"
        mapdocs = ReadINI("System", "map", file)

        ' Button24 is offered only when the System/map key in csvcrm.ini has a value.
        If mapdocs = "" Then
            Button24.Visible = False

        End If
        ' An empty field choice falls back to the LASTRESULT column, so the first search has a
        ' valid column name.
        If searchfor.Text = "" Then
            searchfor.Text = "LASTRESULT"
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs)

        ' Writes DateTimePicker1's date as six digits (month, day, two-digit year) into the search
        ' box.
        TextBox1.Text = DateTimePicker1.Value.ToString("MMddyy")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabControl1.SelectTab(0)
        ' Re-enabling Timer1 triggers a full reload on its next tick.
        Timer1.Enabled = True


    End Sub

    Private Sub DateTimePicker1_MouseDown(sender As Object, e As MouseEventArgs) Handles DateTimePicker1.MouseDown
        ' MergeCode is reset to just MMdd here, e.g. "0614", so Button8 can append the HHmm time
        ' once to form the full code.
        MergeCode.Text = DateTimePicker1.Value.ToString("MMdd")
        LastDatetxt.Text = DateTimePicker1.Value.ToString("MM/dd/yyyy")
        ' The call-back text is the six-digit date followed by the current result, e.g.
        ' "061424SOLD".
        CALLBACK.Text = DateTimePicker1.Value.ToString("MMddyy") & LASTRESULT.Text
        ' Button8 stays disabled after Button6 until the picker is touched here or in the two
        ' handlers below, which do the same work.
        Button8.Enabled = True
    End Sub

    Private Sub DateTimePicker1_MouseMove(sender As Object, e As MouseEventArgs) Handles DateTimePicker1.MouseMove
        MergeCode.Text = DateTimePicker1.Value.ToString("MMdd")
        LastDatetxt.Text = DateTimePicker1.Value.ToString("MM/dd/yyyy")
        CALLBACK.Text = DateTimePicker1.Value.ToString("MMddyy") & LASTRESULT.Text
        Button8.Enabled = True
    End Sub

    ''' <summary>
    ''' Also runs when the hour list changes, so choosing an hour enables saving too.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged, HR.SelectedIndexChanged
        MergeCode.Text = DateTimePicker1.Value.ToString("MMdd")
        LastDatetxt.Text = DateTimePicker1.Value.ToString("MM/dd/yyyy")
        CALLBACK.Text = DateTimePicker1.Value.ToString("MMddyy") & LASTRESULT.Text
        Button8.Enabled = True
    End Sub

    Private Sub timedate_Tick(sender As Object, e As EventArgs) Handles timedate.Tick
        timelab.Text = System.DateTime.Now.ToString("MMddyy")
        realtime.Text = System.DateTime.Now.ToString("MM/dd/yyyy hh:mm tt")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Panel1.Visible = False
        printapps.Visible = False
        ComboBox1.Visible = False
        CBPanel.Visible = False
        Button23.Visible = False
        printapps.Visible = False
        Button23.Visible = False
        If LASTRESULT.Text = "" Then

            ' The empty check is made twice: once to warn, once more to skip the rest.
            MsgBox("You must choose a LASTRESULT to save this record.", MsgBoxStyle.Information, "Choose a LASTRESULT option")

        End If

        If LASTRESULT.Text = "" Then
        Else
            If LASTRESULT.Text = "NOT CALLED" Then

                ' Only Yes goes on to open the call-back panel. No and Cancel both leave without
                ' saving.
                Select Case MsgBox("Do you want to keep LASTRESULT the way it is?.", vbYesNoCancel, "Save this anyway.")

                    Case vbCancel
                        Exit Sub
                    Case vbYes
                        ' This statement is executed when the user clicks the Yes button
                    Case vbNo
                        Exit Sub
                End Select

            End If

            Panel1.BringToFront()
            Panel1.Visible = True
            Panel3.Visible = True
            Button8.Enabled = False
            Button8.Visible = True
            ' Focus goes to the date picker because the agent has to pick a date there to enable
            ' Button8.
            DateTimePicker1.Select()
            Button20.Visible = False

        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Panel1.Visible = False

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        'test for hour
        If AMPM.Text = "AM" And HR.Text = "1" Then
            HR.Text = "01"
        End If
        If AMPM.Text = "AM" And HR.Text = "2" Then
            HR.Text = "02"
        End If
        If AMPM.Text = "AM" And HR.Text = "3" Then
            HR.Text = "03"
        End If
        If AMPM.Text = "AM" And HR.Text = "4" Then
            HR.Text = "04"
        End If
        If AMPM.Text = "AM" And HR.Text = "5" Then
            HR.Text = "05"
        End If
        If AMPM.Text = "AM" And HR.Text = "6" Then
            HR.Text = "06"
        End If
        If AMPM.Text = "AM" And HR.Text = "7" Then
            HR.Text = "07"
        End If
        If AMPM.Text = "AM" And HR.Text = "8" Then
            HR.Text = "08"
        End If
        If AMPM.Text = "AM" And HR.Text = "9" Then
            HR.Text = "09"
        End If
        If AMPM.Text = "AM" And HR.Text = "10" Then
            HR.Text = "10"
        End If
        If AMPM.Text = "AM" And HR.Text = "11" Then
            HR.Text = "11"
        End If
        If AMPM.Text = "AM" And HR.Text = "12" Then
            HR.Text = "12"
        End If

        LastTimetxt.Text = HR.Text & ":" & Min.Text & " " & AMPM.Text
        Dim timeText As String
        timeText = HR.Text & ":" & Min.Text & " " & AMPM.Text
        ' The 24-hour form is taken from the parsed time. "09:30 AM" gives "0930" and "3:30 PM"
        ' gives "1530", so MergeCode "0614" becomes "06141530".
        Dim callBackTime As Date = Convert.ToDateTime(timeText)
        MergeCode.Text = MergeCode.Text & callBackTime.ToString("HHmm")

        If LASTRESULT.Text = "" Then

            MsgBox("You must choose a LASTRESULT to save this record.", MsgBoxStyle.Information, "Choose a LASTRESULT option")

        End If

        If LASTRESULT.Text = "" Then

        Else


            'Call save data
            Dim oleConnection As New OleDbConnection
            Try

                Dim sqlcommand As New OleDbCommand()
                oleConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase
                sqlcommand.Connection = oleConnection

                oleConnection.Open()
                ' There are 35 placeholders, filled in order from the array below. CREATEAT takes
                ' the CALLBACK text, STATUS is always set to 'A', and the row is chosen by myid
                ' converted to an integer.
                sqlcommand.CommandText = "Update Contact1 set COMPANY=?, FIRSTNAME=?,LASTNAME=?,CONTACT=?,TITLE=?,WEBSITE=?,PHONE1=?,PHONE2=?,PHONE3=?,FAX=?,EMAIL=?,ADDRESS1=?,CITY=?,STATE=?,ZIP=?,ACCOUNTNO=?,LASTRESULT=?,NOTES=?,USER1=?,USER2=?,USER3=?,USER4=?,USER5=?,USER6=?,AGENT=?,MERGECODES=?,USER7=?,USER8=?,USER9=?,USER10=?,CREATEAT=?,LASTDATE=?,LASTTIME=?,STATUS='" & "A" & "',CREATEBY=?,CREATEON=?" & " where RECORDID=" & CInt(myid) & ""
                For Each fieldValue As String In New String() {TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text, TextBox11.Text, TextBox12.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, ZIP.Text, ACCNUM.Text, LASTRESULT.Text, Notes.Text, TextBox17.Text, TextBox18.Text, TextBox19.Text, TextBox20.Text, TextBox21.Text, TextBox22.Text, AgentTxT.Text, MergeCode.Text, TextBox23.Text, TextBox24.Text, TextBox25.Text, TextBox26.Text, CALLBACK.Text, LastDatetxt.Text, LastTimetxt.Text, createby.Text, createon.Text}
                    sqlcommand.Parameters.AddWithValue("?", fieldValue)
                Next
                sqlcommand.ExecuteNonQuery()
                sqlcommand.Dispose()
                MsgBox("Record successfully updated.", MsgBoxStyle.Information, "Message")
                oleConnection.Close()

                LastDatetxt.Text = ""
                LastTimetxt.Text = ""
                LASTRESULTCB.Text = ""
                MergeCode.Text = ""
                ' A string comparison: any text that sorts after a space, such as "SMITH", re-runs
                ' the current search. Empty or blank text does not.
                If TextBox1.Text > " " Then
                    Button1.PerformClick()
                End If

            Catch ex As Exception
                ' The chosen result and callback stay: the agent sets the call back again and saves.
                oleConnection.Close()
                MsgBox(ex.Message)
                Panel1.Visible = False
                Exit Sub
            End Try
            ' Runs once the update has succeeded.
            LASTRESULT.Text = ""
            CALLBACK.Text = ""
            Panel1.Visible = False

        End If
    End Sub

    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave

        ' Upper-casing changes the text, so TextChanged fires again and saves the upper-case term.
        TextBox1.Text = TextBox1.Text.ToUpper
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' INI write failures are ignored so typing is never interrupted.
        On Error Resume Next
        Dim file As String = "c:\powerdialer\bin\csvcrm.ini"
        WriteINI("System", "search", Trim(TextBox1.Text), file)

    End Sub


    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Panel1.Visible = False
        Dim FilterFld As String
        FilterFld = "MERGECODES"
        ' Setting the picker to now fires DateTimePicker1_ValueChanged, which rewrites MergeCode,
        ' LastDatetxt and CALLBACK and enables Button8.
        DateTimePicker1.Value = Now
        Dim monthDay As String = DateTimePicker1.Value.ToString("MMdd")

        Dim oleConnection As New OleDbConnection()
        Try
            Dim oleDataSet As New DataSet()
            Dim oleDataTable As New DataTable()
            Dim oleDataAdapter As New OleDbDataAdapter()
            oleConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase

            oleConnection.Open()
            'Add the table to the DataSet
            oleDataSet.Tables.Add(oleDataTable)


            ' Matches every MERGECODES value starting with today's month and day, e.g. "0614%"
            ' finds "06141530", whatever the year of the call back.
            oleDataAdapter = New OleDbDataAdapter("Select * from contact1 where " & FilterFld & " like '" & monthDay & "%'", oleConnection)
            oleDataAdapter.Fill(oleDataTable)
            DataGridView1.DataSource = oleDataTable
            oleConnection.Close()
        Catch ex As Exception
            ' The count below would come from the grid as it was, so nothing more is done.
            oleConnection.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        recCount.Text = DataGridView1.RowCount - 1
        recCount1.Text = "Record: 1 of " & recCount.Text
        Button5.PerformClick()


        ' When there are no call backs, the message panel is shown and nocallbacktimer is started,
        ' which later hides it and runs a normal search.
        If recCount.Text = "0" Then
            Label1.Text = "You have NO CALL BACKS today."

        End If
        If recCount.Text = "0" Then
            nocallbacktimer.Enabled = True
        End If
        If recCount.Text = "0" Then
            NOcallsPanel.Visible = True
        End If
        If recCount.Text = "0" Then
            printapps.Visible = False
        End If
        If recCount.Text = "0" Then
            Button23.Visible = False
        End If
        If recCount.Text = "0" Then
            Exit Sub
        End If
        CBPanel.Visible = True
        ComboBox1.Visible = True
        ComboBox1.Items.Clear()
        ComboBox1.Text = ""
        Dim entry As String

        Dim conn As OleDbConnection

        conn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + dataBase)
        conn.Open()

        ' The same query is read a second time to build the drop-down list of call backs, one line
        ' per record.
        Dim sqlcmd As New OleDbCommand("Select * from contact1 where " & FilterFld & " like '" & monthDay & "%'", conn)
        Dim dr As OleDbDataReader

        dr = sqlcmd.ExecuteReader

        Do While dr.Read
            ' Fields are read by column position, so this depends on the column order of contact1
            ' staying fixed.
            entry = dr.Item(51).ToString & " " & dr.Item(52).ToString + " " + dr.Item(2).ToString + " " + dr.Item(3).ToString + " " + dr.Item(4).ToString + " " + "(" + dr.Item(6).ToString + ")" + " " + dr.Item(0).ToString
            ComboBox1.Items.Add(entry)
        Loop
        dr.Close()
        conn.Close()
        ' The grid is ordered by its column at index 44, also by position.
        DataGridView1.Sort(DataGridView1.Columns(44), System.ComponentModel.ListSortDirection.Ascending)
        printapps.Visible = True
        Button23.Visible = True
    End Sub

    Private Sub nocallbacktimer_Tick(sender As Object, e As EventArgs) Handles nocallbacktimer.Tick
        ' One-shot: the timer stops itself before re-running the search with the saved field and
        ' term.
        nocallbacktimer.Enabled = False
        NOcallsPanel.Visible = False

        Button1.PerformClick()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        ' The button's caption becomes the result. That fires LASTRESULT_TextChanged, which
        ' derives createby/createon.
        LASTRESULT.Text = Button10.Text
        ' The date and time are filled only when blank, so a call back already chosen is kept.
        ' Time uses a 12-hour form such as "03:30 PM".
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        ' With CheckBox1 ticked, choosing a result also runs Button2's handler straight away.
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If

    End Sub


    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        LASTRESULT.Text = Button14.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        LASTRESULT.Text = Button11.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        LASTRESULT.Text = Button15.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        LASTRESULT.Text = Button12.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        LASTRESULT.Text = Button16.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        LASTRESULT.Text = Button13.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Same steps as Button10_Click, using this button's caption as the result.
        LASTRESULT.Text = Button17.Text
        If LastDatetxt.Text = "" Then
            LastDatetxt.Text = Date.Now.ToString("MM/dd/yyyy")
        End If
        If LastTimetxt.Text = "" Then
            LastTimetxt.Text = Date.Now.ToString("hh:mm tt")
        End If
        If CheckBox1.Checked Then
            Button2.PerformClick()
        End If
    End Sub

    Private Sub LASTRESULT_TextChanged(sender As Object, e As EventArgs) Handles LASTRESULT.TextChanged
        ' These final results make CALLBACK equal to the result itself, so no date is stored. Only
        ' the SOLD check ignores leading spaces.
        If LTrim(LASTRESULT.Text) = "SOLD" Then
            CALLBACK.Text = "SOLD"
        End If
        If LASTRESULT.Text = "DO NOT CALL" Then
            CALLBACK.Text = "DO NOT CALL"
        End If
        If LASTRESULT.Text = "DISCONNECTED" Then
            CALLBACK.Text = "DISCONNECTED"
        End If
        ' The codes use the picker's date, not today's. June 14 with result SOLD gives createby
        ' "06SOLD" and createon "0614SOLD", which the MONTH and MONTH DAY searches match.
        createby.Text = DateTimePicker1.Value.ToString("MM") & LASTRESULT.Text
        createon.Text = DateTimePicker1.Value.ToString("MMdd") & LASTRESULT.Text
    End Sub

End Class
