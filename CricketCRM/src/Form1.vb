''' <summary>
''' Add A Record: a new contact typed here is saved as a new row of contact1 in the active list.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim values() As String = {TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox9.Text, TextBox10.Text, TextBox11.Text, TextBox12.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, ZIP.Text, Notes.Text}
        If Trim(String.Join("", values)) = "" Then
            MsgBox("Type the new contact's details before saving.", MsgBoxStyle.Information, "Nothing to save")
            Exit Sub
        End If
        Dim oleConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ReadINI("System", "activelist", "c:\powerdialer\bin\csvcrm.ini"))
        Try
            Dim sqlcommand As New OleDb.OleDbCommand("Insert into contact1 (COMPANY,FIRSTNAME,LASTNAME,CONTACT,TITLE,WEBSITE,PHONE1,PHONE2,PHONE3,FAX,EMAIL,ADDRESS1,CITY,STATE,ZIP,NOTES) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", oleConnection)
            For Each fieldValue As String In values
                sqlcommand.Parameters.AddWithValue("?", fieldValue)
            Next
            oleConnection.Open()
            sqlcommand.ExecuteNonQuery()
            oleConnection.Close()
        Catch ex As Exception
            oleConnection.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' The main window reloads the list, so it shows the new contact.
        Form3.Timer1.Enabled = True
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

End Class
