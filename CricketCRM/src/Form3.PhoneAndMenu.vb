' Runs the contact form's menus, its click-to-call buttons and its callback lookup by date.
' Dialing, hanging up and the PAM buttons all pass commands through one file,
' c:\powerdialer\clicktocall\callnumber.txt: each handler deletes it and writes one fresh line,
' either a phone number or a #-prefixed command. The call buttons lock each other until a hangup
' handler unlocks them. The Apprunning timer shows or hides the call controls depending on whether
' a Softphone process exists, and the softphonewatch timer turns a hangup request in hangup.txt
' into a Hangup click. Menu items stop the sibling list and report tools by process name before
' opening another, and the contact1 table in the Access file named by dataBase is read, filtered
' and deleted through Jet OLE DB.
Imports System.Data.OleDb

Partial Public Class Form3

    ''' <summary>
    ''' Deletes the contact whose RECORDID is held in myid, then calls load_data so the grid no
    ''' longer shows the removed row.
    ''' </summary>
    Private Sub DeleteRecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRecordToolStripMenuItem.Click
        Dim con As New OleDbConnection()
        Try
            Dim cmd As New OleDbCommand()
            Dim mydelete As MsgBoxResult
            mydelete = _
    MsgBox("Are your sure you want to DELETE the selected record?", MsgBoxStyle.YesNoCancel, _
    "DELETE the selected record?")
            ' The Yes case is empty, so it falls through to the delete below. No and Cancel both
            ' leave before any connection is opened.
            Select Case mydelete
                Case MsgBoxResult.Yes

                Case MsgBoxResult.No
                    Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
            con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dataBase
            cmd.Connection = con
            con.Open()
            ' myid is placed without quotes, so it must hold a numeric RECORDID. If it is empty
            ' the statement fails, nothing is deleted and the Catch shows the error.
            cmd.CommandText = "Delete * from contact1 where RECORDID=" & myid & ""
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            load_data()
            con.Close()
        Catch ex As Exception
            ' Closing here also covers a failure in Open or ExecuteNonQuery; Close on a connection
            ' that never opened does nothing.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both Call1 and Button25 and dials TextBox8. Under On Error Resume Next a failing
    ''' step is skipped rather than stopping the handler; for example, Kill on a missing file raises
    ''' an error, is passed over, and the file is then created anew.
    ''' </summary>
    Private Sub Call1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Call1.Click, Button25.Click

        On Error Resume Next
        ' With no number, the four call buttons are enabled again, so a retry is possible even if
        ' an earlier dial left them disabled.
        If (TextBox8.Text = "") Then
            MsgBox("There is no number to dial.", MsgBoxStyle.OkOnly, "No number to dial.")
            Call1.Enabled = True
            Call2.Enabled = True
            Call3.Enabled = True
            Call4.Enabled = True
        Else

            Kill("c:\powerdialer\clicktocall\callnumber.txt")
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter _
                ("c:\powerdialer\clicktocall\callnumber.txt", True)
            sw.WriteLine(TextBox8.Text)
            sw.Close()
            ' Every call button stays disabled until a hangup handler re-enables it, so a second
            ' dial cannot overwrite the number file mid-call.
            Call1.Enabled = False
            Call2.Enabled = False
            Call3.Enabled = False
            Call4.Enabled = False
            ' Stamps the moment of the call: the date as MM/dd/yyyy, and the time on a 12-hour
            ' clock, so 14:05 becomes "02:05 PM".
            LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
            LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
            ' Only the hangup button that belongs to the line just dialed is shown.
            hang1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves Hangup and hang1 to hang4. It replaces the number file's contents with
    ''' "#HANGUP", hides every per-line hangup button and re-enables all call buttons, including
    ''' Button25.
    ''' </summary>
    Private Sub Hangup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hangup.Click, hang1.Click, hang2.Click, hang3.Click, hang4.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        Hangup.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#HANGUP")
        ' The UI thread is held for half a second with the writer still open. The buffered
        ' "#HANGUP" line is written out no later than Close, which comes after this pause.
        System.Threading.Thread.Sleep(500)
        Hangup.Visible = True
        sw.Close()
        hang1.Visible = False
        hang2.Visible = False
        hang3.Visible = False
        hang4.Visible = False
        Call1.Enabled = True
        Call2.Enabled = True
        Call3.Enabled = True
        Call4.Enabled = True
        Button25.Enabled = True
    End Sub


    ''' <summary>
    ''' Same sequence as Call1_Click, but it reads TextBox9 and reveals hang2.
    ''' </summary>
    Private Sub Call2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Call2.Click

        On Error Resume Next
        If (TextBox9.Text = "") Then
            MsgBox("There is no number to dial.", MsgBoxStyle.OkOnly, "No number to dial.")
            Call1.Enabled = True
            Call2.Enabled = True
            Call3.Enabled = True
            Call4.Enabled = True
        Else

            Kill("c:\powerdialer\clicktocall\callnumber.txt")
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter _
                ("c:\powerdialer\clicktocall\callnumber.txt", True)
            sw.WriteLine(TextBox9.Text)
            sw.Close()
            Call1.Enabled = False
            Call2.Enabled = False
            Call3.Enabled = False
            Call4.Enabled = False
            LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
            LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
            hang2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as Call1_Click, for TextBox10 and hang3. It also hides Call3 itself; the
    ''' Apprunning timer shows Call3 again on its next tick while a Softphone process is running.
    ''' </summary>
    Private Sub Call3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Call3.Click

        On Error Resume Next
        If (TextBox10.Text = "") Then
            MsgBox("There is no number to dial.", MsgBoxStyle.OkOnly, "No number to dial.")
            Call1.Enabled = True
            Call2.Enabled = True
            Call3.Enabled = True
            Call4.Enabled = True
        Else

            Kill("c:\powerdialer\clicktocall\callnumber.txt")
            Call3.Visible = False
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter _
                ("c:\powerdialer\clicktocall\callnumber.txt", True)
            sw.WriteLine(TextBox10.Text)
            sw.Close()
            Call1.Enabled = False
            Call2.Enabled = False
            Call3.Enabled = False
            Call4.Enabled = False
            LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
            LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
            hang3.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Same sequence as Call3_Click, for TextBox11 and hang4, including hiding its own button until
    ''' the next Apprunning tick.
    ''' </summary>
    Private Sub Call4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Call4.Click
        On Error Resume Next
        If (TextBox11.Text = "") Then
            MsgBox("There is no number to dial.", MsgBoxStyle.OkOnly, "No number to dial.")
            Call1.Enabled = True
            Call2.Enabled = True
            Call3.Enabled = True
            Call4.Enabled = True
        Else
            Kill("c:\powerdialer\clicktocall\callnumber.txt")
            Call4.Visible = False
            Dim sw As System.IO.StreamWriter
            sw = My.Computer.FileSystem.OpenTextFileWriter _
                ("c:\powerdialer\clicktocall\callnumber.txt", True)
            sw.WriteLine(TextBox11.Text)
            sw.Close()
            Call1.Enabled = False
            Call2.Enabled = False
            Call3.Enabled = False
            Call4.Enabled = False
            LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
            LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
            hang4.Visible = True
        End If
    End Sub

''' <summary>
''' Before a list is chosen, any reportbuilder and listmanager processes are killed. The name match
''' ignores case because of the True argument to String.Compare. ListBox1 is filled with the names
''' of the processes scanned.
''' </summary>
Private Sub ChooseAListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseAListToolStripMenuItem.Click, ChooseaListPush.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        Dim process2 As Process
        Dim objProcess As Process
        Dim ini As String
        For Each process2 In Process.GetProcesses()
            ListBox1.Items.Add(process2.ProcessName.ToString())
            If String.Compare(process2.ProcessName, "reportbuilder", True) = 0 Then
                process2.Kill()
            End If
        Next process2
        ' Clearing between the two scans leaves ListBox1 with only the second scan's process
        ' names.
        ListBox1.Items.Clear()
        For Each objProcess In Process.GetProcesses()
            ListBox1.Items.Add(objProcess.ProcessName.ToString())
            If String.Compare(objProcess.ProcessName, "listmanager", True) = 0 Then
                objProcess.Kill()
            End If
        Next objProcess
        Dim OpenFileDialog1 As New OpenFileDialog

        With OpenFileDialog1
            .Title = "Open File Dialog"
            .InitialDirectory = "C:\Powerdialer\datalists"
            .Filter = "All files (*.mdb*)|*.mdb*|All files (*.mdb*)|*.mdb*"
            ' FilterIndex is 1-based, so 2 picks the second of the two identical *.mdb* entries.
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        ' Display the Dialog. 
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The chosen path goes to strFileName and to the activelist key under [System] in
            ' csvcrm.ini, and only then is Timer1 started. If the dialog is cancelled, none of
            ' these change.
            strFileName = OpenFileDialog1.FileName
            ini = "c:\powerdialer\bin\csvcrm.ini"
            WriteINI("System", "activelist", strFileName, ini)
            Timer1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Stops reportbuilder and listmanager the same way as choosing a list, then disposes this
    ''' form, which closes it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        Dim process2 As Process
        Dim objProcess As Process
        For Each process2 In Process.GetProcesses()
            ListBox1.Items.Add(process2.ProcessName.ToString())
            If String.Compare(process2.ProcessName, "reportbuilder", True) = 0 Then
                process2.Kill()
            End If
        Next process2
        ListBox1.Items.Clear()
        For Each objProcess In Process.GetProcesses()
            ListBox1.Items.Add(objProcess.ProcessName.ToString())
            If String.Compare(objProcess.ProcessName, "listmanager", True) = 0 Then
                objProcess.Kill()
            End If
        Next objProcess
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Kills only reportbuilder before starting listmanager.exe. Under Resume Next, a missing
    ''' executable fails without any message.
    ''' </summary>
    Private Sub ListManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListManagerToolStripMenuItem.Click, BuildListPush.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        Dim process2 As Process
        For Each process2 In Process.GetProcesses()
            ListBox1.Items.Add(process2.ProcessName.ToString())
            If String.Compare(process2.ProcessName, "reportbuilder", True) = 0 Then
                process2.Kill()
            End If
        Next process2
        Process.Start("c:\powerdialer\apps\listmanager.exe")
    End Sub



    ''' <summary>
    ''' Mirror of the list manager item: it kills listmanager, then starts reportbuilder.exe.
    ''' </summary>
    Private Sub ReportBuilderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportBuilderToolStripMenuItem.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        Dim process2 As Process
        For Each process2 In Process.GetProcesses()
            ListBox1.Items.Add(process2.ProcessName.ToString())
            If String.Compare(process2.ProcessName, "listmanager", True) = 0 Then
                process2.Kill()
            End If
        Next process2
        Process.Start("c:\PowerDialer\apps\reportbuilder.exe")
    End Sub


    ''' <summary>
    ''' Sends the "#PAM1" command through the same delete-then-write file as dialing. The button is
    ''' hidden for the 500 ms pause as visible feedback. The button's caption becomes LASTRESULT and
    ''' is stamped with the current date and time.
    ''' </summary>
    Private Sub PAM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAM1.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        PAM1.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#PAM1")
        System.Threading.Thread.Sleep(500)
        PAM1.Visible = True
        sw.Close()
        LASTRESULT.Text = PAM1.Text
        LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
        LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
        ' savepampush is compared as a string with "True"; a match runs Button2's click handlers
        ' right after the result is recorded.
        If savepampush = "True" Then Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Same as PAM1_Click, but it writes "#PAM2" and records PAM2's caption.
    ''' </summary>
    Private Sub PAM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAM2.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        PAM2.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#PAM2")
        System.Threading.Thread.Sleep(500)
        PAM2.Visible = True
        sw.Close()
        LASTRESULT.Text = PAM2.Text
        LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
        LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
        If savepampush = "True" Then Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Same as PAM1_Click, but it writes "#PAM3" and records PAM3's caption.
    ''' </summary>
    Private Sub PAM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAM3.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        PAM3.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#PAM3")
        System.Threading.Thread.Sleep(500)
        PAM3.Visible = True
        sw.Close()
        LASTRESULT.Text = PAM3.Text
        LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
        LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
        If savepampush = "True" Then Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Same as PAM1_Click, but it writes "#PAM4" and records PAM4's caption.
    ''' </summary>
    Private Sub PAM4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAM4.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        PAM4.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#PAM4")
        System.Threading.Thread.Sleep(500)
        PAM4.Visible = True
        sw.Close()
        LASTRESULT.Text = PAM4.Text
        LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
        LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
        If savepampush = "True" Then Button2.PerformClick()
    End Sub


    ''' <summary>
    ''' Same as PAM1_Click, but it writes "#PAM5" and records PAM5's caption.
    ''' </summary>
    Private Sub PAM5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAM5.Click
        On Error Resume Next
        Kill("c:\powerdialer\clicktocall\callnumber.txt")
        PAM5.Visible = False
        Dim sw As System.IO.StreamWriter
        sw = My.Computer.FileSystem.OpenTextFileWriter _
            ("c:\powerdialer\clicktocall\callnumber.txt", True)
        sw.WriteLine("#PAM5")
        System.Threading.Thread.Sleep(500)
        PAM5.Visible = True
        sw.Close()
        LASTRESULT.Text = PAM5.Text
        LastDatetxt.Text = DateTime.Now.ToString("MM/dd/yyyy")
        LastTimetxt.Text = DateTime.Now.ToString("hh:mm tt")
        If savepampush = "True" Then Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Polls for a process named Softphone; GetProcessesByName matches the name without its .exe
    ''' extension. The result is kept as YES or NO in lblstatus, and every tick reapplies the
    ''' visibility of Call1 to Call4 and PamPanel from that text, which undoes any hiding done by
    ''' the click handlers.
    ''' </summary>
    Private Sub Apprunning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Apprunning.Tick
        Dim processes() As Process = Process.GetProcessesByName("Softphone")

        lblstatus.Text = If(processes.Length > 0, "YES", "NO")
        If lblstatus.Text = "YES" Then Call1.Visible = True
        If lblstatus.Text = "NO" Then Call1.Visible = False
        If lblstatus.Text = "YES" Then Call2.Visible = True
        If lblstatus.Text = "NO" Then Call2.Visible = False
        If lblstatus.Text = "YES" Then Call3.Visible = True
        If lblstatus.Text = "NO" Then Call3.Visible = False
        If lblstatus.Text = "YES" Then Call4.Visible = True
        If lblstatus.Text = "NO" Then Call4.Visible = False
        If lblstatus.Text = "YES" Then PamPanel.Visible = True
        If lblstatus.Text = "NO" Then PamPanel.Visible = False
    End Sub


    ''' <summary>
    ''' Kills every Softphone process and lists all non-svchost process names in ListBox1. The next
    ''' Apprunning tick then reads NO and hides the call controls.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        ListBox1.Items.Clear()
        Dim process2 As Process
        For Each process2 In Process.GetProcesses()
            If String.Compare(process2.ProcessName, "svchost", True) = 0 Then
            Else

                ListBox1.Items.Add(process2.ProcessName.ToString())
                If String.Compare(process2.ProcessName, "Softphone", True) = 0 Then
                    process2.Kill()
                End If
            End If
        Next process2
    End Sub

    Private Sub AddARecordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddARecordToolStripMenuItem.Click
        Form1.Show()
    End Sub

    Private Sub EditSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditSettingsToolStripMenuItem.Click
        Form2.Show()

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click, ExportDataInGridToolStripMenuItem.Click
        ' Column names are collected here; the rows written below are data cells only.
        Dim columns() As String = DataGridView1.Columns.Cast(Of DataGridViewColumn)() _
    .Select(Function(column) column.Name).ToArray()

        ' A deferred query that skips the grid's new-row placeholder and maps each cell to text,
        ' with Nothing becoming an empty string. It runs only when the For Each enumerates it.
        Dim rows = From row As DataGridViewRow In DataGridView1.Rows _
                   Where Not row.IsNewRow _
                   Select Array.ConvertAll(row.Cells.Cast(Of DataGridViewCell)().ToArray(), _
                             Function(cell) If(cell.Value, String.Empty).ToString())

        ' The path is rewritten on each export, and cells are joined with commas. For example,
        ' cells "Ann", Nothing and 42 become the line Ann,,42.
        Using writer As New System.IO.StreamWriter("c:\powerdialer\logs\listfrom.csv")
            For Each row In rows
                writer.WriteLine(String.Join(",", row))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Reads the command key under [System] from hangup.txt and then deletes the file, so one
    ''' request triggers at most one Hangup click. Under Resume Next, a missing file leads to no
    ''' click.
    ''' </summary>
    Private Sub softphonewatch_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles softphonewatch.Tick
        On Error Resume Next
        Dim strINIFile As String = "c:\powerdialer\clicktocall\hangup.txt"
        Dim command As String

        command = ReadINI("System", "command", strINIFile)
        Kill("c:\powerdialer\clicktocall\hangup.txt")
        If command = "hangup" Then

            Hangup.PerformClick()
        End If
        ' command is cleared after use, but it is a local variable and is declared again on each
        ' tick.
        command = ""

    End Sub

    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        Dim toolTip1 As New ToolTip()
        toolTip1.IsBalloon = True
        ' The balloon is anchored at TextBox7's Location within this form and closes itself after
        ' 2000 ms.
        toolTip1.Show("TextBox7 can not be left blank!", Me, TextBox7.Location, 2000)
    End Sub


    ''' <summary>
    ''' Clicking the bare form surface dismisses the callback panel, the list and the print controls
    ''' that Button20 shows.
    ''' </summary>
    Private Sub Form3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Panel1.Visible = False
        printapps.Visible = False
        ComboBox1.Visible = False
        CBPanel.Visible = False
        Button23.Visible = False
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim FilterFld As String = "MERGECODES"
        ' Two-digit month then two-digit day; for example, month 3 and day 7 give "0307".
        Dim monthDay As String = DateTimePicker1.Value.ToString("MMdd")
        Dim ObjCon As New OleDbConnection
        Try
            Dim ds As New DataSet
            Dim dt As New DataTable
            Dim da As New OleDbDataAdapter
            ObjCon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0" + _
            ";Data Source=" & dataBase
            ObjCon.Open()
            ds.Tables.Add(dt)
            ' The LIKE pattern '0307%' matches every contact1 row whose MERGECODES text begins
            ' with those four characters.
            da = New OleDbDataAdapter("Select * from contact1 where " & FilterFld & _
            " like '" & monthDay & "%'", ObjCon)
            da.Fill(dt)
            DataGridView1.DataSource = dt
            ObjCon.Close()
        Catch ex As Exception
            ' The count below would come from the grid as it was, so nothing more is done.
            ObjCon.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' One is subtracted to discount the grid's blank new-record row when that row is present.
        ' For example, 5 matching records give RowCount 6 and a count of "5".
        recCount.Text = DataGridView1.RowCount - 1
        recCount1.Text = "Record: 1 of " & recCount.Text
        ' Button5's handler runs only after the grid holds the filtered rows and the count is set.
        Button5.PerformClick()
        ' Zero is checked as the text "0". With no matches, the no-callbacks timer and panel are
        ' switched on and the method leaves before the combo box is built.
        If recCount.Text = "0" Then nocallbacktimer.Enabled = True
        If recCount.Text = "0" Then NOcallsPanel.Visible = True
        Panel1.Visible = False
        If recCount.Text = "0" Then Exit Sub
        CBPanel.Visible = True
        ComboBox1.Visible = True
        ComboBox1.Items.Clear()
        ComboBox1.Text = ""
        Dim entry As String
        ' The same query is read a second time with a data reader, so that ComboBox1 gets one line
        ' per matching record.
        Dim connString As String = "Provider=Microsoft.Jet.OLEDB.4.0" & _
       ";Data Source=" & dataBase
        Dim conn As OleDbConnection = New OleDbConnection(connString)
        conn.Open()
        Dim Sqlstatement As String = "Select * from contact1 where " & FilterFld & " like '" & monthDay & "%'"
        Dim cmd As OleDbCommand = New OleDbCommand(Sqlstatement, conn)
        Dim dr As OleDbDataReader = cmd.ExecuteReader()
        While dr.Read()
            ' Fields are picked by position, so the layout depends on contact1's column order. The
            ' entry reads as columns 51, 52, 2, 3 and 4, then column 6 in parentheses, then column
            ' 0.
            entry = dr(51).ToString & " " & dr(52).ToString & " " & dr(2).ToString & " " & dr(3).ToString & " " & dr(4).ToString & " (" & dr(6).ToString & ") " & dr(0).ToString
            ComboBox1.Items.Add(entry)
        End While
        dr.Close()
        conn.Close()
        ' Only the grid is sorted on column 52; the combo box keeps the order in which the reader
        ' returned the rows.
        DataGridView1.Sort(DataGridView1.Columns(52), System.ComponentModel.ListSortDirection.Ascending)
        Panel1.Visible = False
        printapps.Visible = True
        Button23.Visible = True
    End Sub

    ''' <summary>
    ''' Resets the callback view to the date-entry state: Panel1 and Button20 are shown, and the
    ''' results list and print controls are hidden.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Panel1.Visible = False
        printapps.Visible = False
        ComboBox1.Visible = False
        CBPanel.Visible = False
        Button23.Visible = False
        printapps.Visible = False
        Panel1.Visible = True
        Panel3.Visible = False
        Button8.Visible = False
        Button20.Visible = True
        ' Focus must be on DateTimePicker1 first, because SendKeys sends F4 to the focused
        ' control, and F4 opens the picker's drop-down calendar.
        DateTimePicker1.Select()
        SendKeys.Send("{F4}")
    End Sub

End Class
