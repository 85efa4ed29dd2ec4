<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Inherits OnMainWindow

    <Fact>
    Public Sub StartShowsTheActiveList()
        ' Start is expected to load the active list and land on the last record, BOB.
        Dim main As Form3 = StartMain({"ANN", "LEE", "555-123-4567", "HOT", ""}, {"BOB", "RAY", "555-222-3333", "SOLD", ""})
        Assert.False(main.StartPanel.Visible)
        ' IsNewRow is excluded, so only the two stored records are counted, not the blank row.
        Assert.Equal(2, main.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Assert.Equal("LEE", main.DataGridView1.Rows(0).Cells("LASTNAME").Value)
        Assert.Equal("Record: 2 of 2", main.recCount1.Text)
        Assert.Equal("BOB", main.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub AddARecordSavesANewContact()
        Dim main As Form3 = StartMain()
        ' Form1 is expected to save the typed contact and add it to the grid after pumping.
        main.AddARecordToolStripMenuItem.PerformClick()
        Dim add As Form1 = ProgramForms().Form1
        add.TextBox3.Text = "CARL"
        add.TextBox4.Text = "DOE"
        add.TextBox8.Text = "555-999-0000"
        add.Button1.PerformClick()
        Pump()
        Assert.Equal("555-999-0000", Rows("Select PHONE1 from contact1 where LASTNAME = 'DOE'").Rows(0)(0))
        Assert.Contains(main.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Function(r) "CARL".Equals(r.Cells("FIRSTNAME").Value))
    End Sub

    ''' <summary>
    ''' With nothing typed, one message is expected and the table stays empty.
    ''' </summary>
    <Fact>
    Public Sub AddARecordWithNothingTypedSavesNothing()
        Dim main As Form3 = StartMain()
        main.AddARecordToolStripMenuItem.PerformClick()
        Dim shown = Answering("OK", Sub() ProgramForms().Form1.Button1.PerformClick())
        Assert.Equal({"Type the new contact's details before saving."}, shown)
        Assert.Equal(0, Rows("Select * from contact1").Rows.Count)
    End Sub

    ''' <summary>
    ''' Writes under Root are expected to be read through the c:\ path. A key changes only in its
    ''' own section, so Other keeps NO. A new key joins an existing section and a new section is
    ''' created when needed. A missing key, or a missing file, reads as empty.
    ''' </summary>
    <Fact>
    Public Sub IniKeepsValuesAndReadsMissingKeysAsEmpty()
        Dim file As String = "c:\powerdialer\bin\test.ini"
        IO.File.WriteAllText(Root & "/powerdialer/bin/test.ini", "[Other]" & vbLf & "user1=NO" & vbLf & "[System]" & vbLf & "user1=OLD" & vbLf)
        WriteINI("System", "user1", "NEW", file)
        WriteINI("System", "map", "Google Maps", file)
        WriteINI("Extra", "a", "1", file)
        Assert.Equal("NEW", ReadINI("System", "user1", file))
        Assert.Equal("NO", ReadINI("Other", "user1", file))
        Assert.Equal("Google Maps", ReadINI("System", "map", file))
        Assert.Equal("1", ReadINI("Extra", "a", file))
        Assert.Equal("", ReadINI("System", "missing", file))
        Assert.Equal("", ReadINI("System", "user1", "c:\powerdialer\bin\none.ini"))
    End Sub
End Class
