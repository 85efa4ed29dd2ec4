Imports Mono.Data.Sqlite

''' <summary>
''' C:\ for the tests: a fresh folder that "c:" in the working folder links to, laid out as the start
''' script lays out /powerdialer, with a contact list made from the shipped schema.
''' </summary>
Module Here
    Public ReadOnly Root As String = MakeRoot()
    Public Const Ini As String = "c:\powerdialer\bin\csvcrm.ini"
    Public Const List As String = "c:\powerdialer\datalists\contacts.mdb"
    Public Const Apps As String = "/powerdialer/apps/"

    Private Function MakeRoot() As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "crm-" & Guid.NewGuid().ToString("N"))
        Dim data As String = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "../../../../CricketCRM/data"))
        For Each folder As String In {"bin", "clicktocall", "datalists", "logs", "apps"}
            IO.Directory.CreateDirectory(dir & "/powerdialer/" & folder)
        Next
        For Each name As String In {"searchlist.txt", "lastresult.txt", "lastresultbuttons.txt", "contact1.sql"}
            IO.File.Copy(data & "/" & name, dir & "/powerdialer/bin/" & name)
        Next
        Process.Start("ln", "-sfn " & dir & " c:").WaitForExit()
        Return dir
    End Function

    ''' <summary>The columns, in order, that a contact given to NewList fills (as many as it has values).</summary>
    Private ReadOnly Columns() As String = {"FIRSTNAME", "LASTNAME", "PHONE1", "LASTRESULT", "MERGECODES", "CREATEAT", "CREATEBY", "CREATEON", "LASTDATE", "LASTTIME"}

    ''' <summary>A new list holding these contacts (see Columns), made the active list.</summary>
    Public Sub NewList(ParamArray contacts()() As String)
        Dim path As String = Root & "/powerdialer/datalists/contacts.mdb"
        IO.File.Delete(path)
        Using cn As New SqliteConnection("Data Source=" & path)
            cn.Open()
            Sql(cn, IO.File.ReadAllText(Root & "/powerdialer/bin/contact1.sql"))
            For Each c As String() In contacts
                Sql(cn, "Insert into contact1 (" & String.Join(",", Columns.Take(c.Length)) & ") values (" & String.Join(",", c.Select(Function(v) "?")) & ")", c)
            Next
        End Using
        IO.File.WriteAllText(Root & "/powerdialer/bin/csvcrm.ini", "[System]" & vbLf & "activelist=" & List & vbLf)
    End Sub

    ''' <summary>Rows of the active list for a query.</summary>
    Public Function Rows(ByVal query As String) As DataTable
        Dim table As New DataTable()
        Using cn As New SqliteConnection("Data Source=" & Root & "/powerdialer/datalists/contacts.mdb")
            cn.Open()
            Using cmd As New SqliteCommand(query, cn)
                table.Load(cmd.ExecuteReader())
            End Using
        End Using
        Return table
    End Function

    ''' <summary>Runs SQL on the active list, as another program would.</summary>
    Public Sub Sql(ByVal text As String)
        Using cn As New SqliteConnection("Data Source=" & Root & "/powerdialer/datalists/contacts.mdb")
            cn.Open()
            Sql(cn, text)
        End Using
    End Sub

    Private Sub Sql(ByVal cn As SqliteConnection, ByVal text As String, ParamArray values() As String)
        Using cmd As New SqliteCommand(text, cn)
            For Each v As String In values
                cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Runs the window's messages and timers for the given time.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 400)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Starts a helper, and waits until the main window's once-a-second look (Apprunning) has seen it.</summary>
    Public Function Helper(ByVal name As String) As Process
        Dim p As Process = Process.Start(Apps & name & ".exe")
        Pump(1500)
        Return p
    End Function

    ''' <summary>The main window as the program starts it (its default instance), shown on a new list.</summary>
    Public Function StartMain(ParamArray contacts()() As String) As Form3
        NewList(contacts)
        Return Start()
    End Function

    ''' <summary>The main window as the program starts it, shown on the active list.</summary>
    Public Function Start() As Form3
        Dim main As Form3 = ProgramForms().Form3
        main.Show()
        Pump(800)
        Return main
    End Function

    ''' <summary>The program's default form instances (My.Forms), as its own code reaches them.</summary>
    Public Function ProgramForms() As Global.CricketCRM.My.MyProject.MyForms
        Return Global.CricketCRM.My.MyProject.Forms
    End Function

    ''' <summary>A control of a form by its name, Private ones too.</summary>
    Public Function Find(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
    End Function

    ''' <summary>Runs an action while the file dialog it opens is answered with this file name.</summary>
    Public Sub Choosing(ByVal fileName As String, ByVal action As Action)
        Dim watch As New Timer() With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Its controls may not all be there on the first look.
                                       Dim name As ComboBox = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.StartsWith("All files"))
                                       Dim open As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open")
                                       If f.GetType().Name = "DialogForm" AndAlso name IsNot Nothing AndAlso open IsNot Nothing Then
                                           watch.Stop()
                                           name.Text = fileName
                                           open.PerformClick()
                                       End If
                                   Next
                               End Sub
        watch.Start()
        action()
    End Sub

    ''' <summary>Clicks a row of the grid as the agent does.</summary>
    Public Sub ClickRow(ByVal main As Form3, ByVal row As Integer)
        main.DataGridView1.CurrentCell = main.DataGridView1.Rows(row).Cells(0)
        main.GetType().GetMethod("DataGridView1_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, {main.DataGridView1, New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>The values of a column of the grid's rows.</summary>
    Public Function Shown(ByVal main As Form3, ByVal column As String) As List(Of String)
        Return main.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

    ''' <summary>
    ''' Runs an action while each message box it opens is answered with the button named (with a
    ''' comma-separated list, one each in turn, the last for the rest) and an InputBox with the text
    ''' typed, and returns the messages shown.
    ''' </summary>
    Public Function Answering(ByVal answer As String, ByVal action As Action, Optional ByVal typed As String = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim answers As New Queue(Of String)(answer.Split(","c))
        Dim answered As New HashSet(Of Form)
        Dim watch As New Timer() With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   ' A form answered is left to close: it is not answered again.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) Not answered.Contains(o)).ToList()
                                       ' A form's buttons may not all be there on the first look: it is answered on a later one.
                                       Dim reply As String = answers.Peek()
                                       Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = If(typed IsNot Nothing AndAlso f.GetType() Is GetType(Form), "OK", reply))
                                       If button Is Nothing Then
                                       ElseIf f.GetType().Name = "MessageBoxForm" Then
                                           shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                                           If answers.Count > 1 Then answers.Dequeue()
                                           answered.Add(f)
                                           button.PerformClick()
                                       ElseIf typed IsNot Nothing AndAlso f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox)().Any() Then
                                           ' An InputBox: the text is typed and OK pressed.
                                           f.Controls.OfType(Of TextBox)().First().Text = typed
                                           answered.Add(f)
                                           button.PerformClick()
                                       End If
                                   Next
                               End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Stop()
        End Try
        Return shown
    End Function
End Module

''' <summary>A test on the main window: every window it opened is closed after it.</summary>
Public MustInherit Class OnMainWindow
    Implements IDisposable

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ProgramForms().Form3.Dispose()
    End Sub
End Class
