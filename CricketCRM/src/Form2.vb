''' <summary>
''' Lets the user edit ten user labels plus the showcustom, map and savepam settings, keeping them
''' in the "System" section of a fixed INI file through WriteINI and ReadINI. Form2_Load fills both
''' the user1–user10 labels and the TextBox17–TextBox26 editors from that file. Button3_Click
''' uppercases the editors, writes everything, then reloads the labels from the file. Empty labels
''' fall back to "USER1:" through "USER10:", and whether user1 still holds its placeholder decides
''' which of Form3's pictures show. Each exit path then enables a Form3 control: refreshscreen after
''' saving, Timer1 on closing.
''' </summary>
Public Class Form2
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Values are uppercased before saving, so the file always receives uppercase user names.
        TextBox17.Text = TextBox17.Text.ToUpper
        TextBox18.Text = TextBox18.Text.ToUpper
        TextBox19.Text = TextBox19.Text.ToUpper
        TextBox20.Text = TextBox20.Text.ToUpper
        TextBox21.Text = TextBox21.Text.ToUpper
        TextBox22.Text = TextBox22.Text.ToUpper
        TextBox23.Text = TextBox23.Text.ToUpper
        TextBox24.Text = TextBox24.Text.ToUpper
        TextBox25.Text = TextBox25.Text.ToUpper
        TextBox26.Text = TextBox26.Text.ToUpper
        ' From here any failing INI call or Form3 access is skipped and the next line runs, so a
        ' save can be partial; a failed write is shown once all have been tried.
        On Error Resume Next
        Dim crmfile As String
        crmfile = "c:\powerdialer\bin\csvcrm.ini"
        ' Each value is trimmed as it is written, so " bob " in TextBox17 is stored as "BOB".
        WriteINI("System", "user1", Trim(TextBox17.Text), crmfile)
        WriteINI("System", "user2", Trim(TextBox18.Text), crmfile)
        WriteINI("System", "user3", Trim(TextBox19.Text), crmfile)
        WriteINI("System", "user4", Trim(TextBox20.Text), crmfile)
        WriteINI("System", "user5", Trim(TextBox21.Text), crmfile)
        WriteINI("System", "user6", Trim(TextBox22.Text), crmfile)
        WriteINI("System", "user7", Trim(TextBox23.Text), crmfile)
        WriteINI("System", "user8", Trim(TextBox24.Text), crmfile)
        WriteINI("System", "user9", Trim(TextBox25.Text), crmfile)
        WriteINI("System", "user10", Trim(TextBox26.Text), crmfile)
        WriteINI("System", "showcustom", customCheck.Checked, crmfile)
        WriteINI("System", "map", Trim(MapSearch.Text), crmfile)
        WriteINI("System", "savepam", savepam.Checked, crmfile)
        ' Only one message box appears, even if several writes failed.
        If Err.Number <> 0 Then MsgBox(Err.Description)
        ' The labels are refreshed from the file, not from the text boxes, so they show what was
        ' actually stored.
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
        ' A blank stored value gets a placeholder. For example, an empty TextBox17 saves "" and
        ' user1 then shows "USER1:".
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
        ' Net effect: with user1 set to a real name, only smallpic is visible; with user1 still
        ' "USER1:", both pictures are visible.
        Form3.bigpic.Visible = True
        Form3.smallpic.Visible = True
        If user1.Text <> "USER1:" Then
            Form3.smallpic.Visible = True
        End If
        If user1.Text <> "USER1:" Then
            Form3.bigpic.Visible = False
        End If
        ' Enabled last, after the labels and Form3's pictures have been updated.
        Form3.refreshscreen.Enabled = True
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim crmfile As String
        crmfile = "c:\powerdialer\bin\csvcrm.ini"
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
        ' If this assignment fails, On Error Resume Next skips it and the box keeps its previous
        ' state.
        customCheck.Checked = ReadINI("System", "showcustom", crmfile)
        MapSearch.Text = ReadINI("System", "map", crmfile)
        ' Setting Checked here fires savepam_CheckedChanged whenever the value changes, which
        ' writes the value straight back to the file.
        savepam.Checked = ReadINI("System", "savepam", crmfile)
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
        ' The editors are read from the file again rather than copied from the labels, so they
        ' stay empty where a label got a placeholder. Filling TextBox17 also fires its TextChanged
        ' handler, which overrides the showcustom value loaded above.
        TextBox17.Text = ReadINI("System", "user1", crmfile)
        TextBox18.Text = ReadINI("System", "user2", crmfile)
        TextBox19.Text = ReadINI("System", "user3", crmfile)
        TextBox20.Text = ReadINI("System", "user4", crmfile)
        TextBox21.Text = ReadINI("System", "user5", crmfile)
        TextBox22.Text = ReadINI("System", "user6", crmfile)
        TextBox23.Text = ReadINI("System", "user7", crmfile)
        TextBox24.Text = ReadINI("System", "user8", crmfile)
        TextBox25.Text = ReadINI("System", "user9", crmfile)
        TextBox26.Text = ReadINI("System", "user10", crmfile)
        ' Uppercased on load so that values edited directly in the file also display in uppercase.
        TextBox17.Text = TextBox17.Text.ToUpper
        TextBox18.Text = TextBox18.Text.ToUpper
        TextBox19.Text = TextBox19.Text.ToUpper
        TextBox20.Text = TextBox20.Text.ToUpper
        TextBox21.Text = TextBox21.Text.ToUpper
        TextBox22.Text = TextBox22.Text.ToUpper
        TextBox23.Text = TextBox23.Text.ToUpper
        TextBox24.Text = TextBox24.Text.ToUpper
        TextBox25.Text = TextBox25.Text.ToUpper
        TextBox26.Text = TextBox26.Text.ToUpper
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing this way saves nothing from the editors; only Form3.Timer1 is switched on before
        ' the form disposes itself.
        Form3.Timer1.Enabled = True
        Me.Dispose()

    End Sub

    Private Sub customCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customCheck.CheckedChanged

    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        ' Any non-empty text compares greater than "", so typing a first user name ticks
        ' customCheck and clearing it unticks the box.
        If TextBox17.Text > "" Then
            customCheck.CheckState = CheckState.Checked
        End If
        If TextBox17.Text = "" Then
            customCheck.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub callbackopt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles callbackopt.SelectedIndexChanged

    End Sub

    Private Sub MapSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapSearch.SelectedIndexChanged

    End Sub

    Private Sub savepam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savepam.CheckedChanged
        Dim crmfile As String
        crmfile = "c:\powerdialer\bin\csvcrm.ini"
        ' Written at once on every toggle, without waiting for Button3, so this setting persists
        ' even if the form is closed with Button1.
        WriteINI("System", "savepam", savepam.Checked, crmfile)
    End Sub
End Class
