' Stand-in for the programs the main window starts, ends or hands work to, which can't be had here:
' the softphone (c:\powerdialer\apps\Softphone.exe), the list manager (listmanager.exe) and the report
' builder (reportbuilder.exe) beside it, and Windows' own explorer.exe (which hands web pages and
' mailto: addresses to the browser and the e-mail program) and notepad.exe. One program plays each,
' by the name of the file it runs as, and records what it does in c:\powerdialer\logs\NAME.log.
Module Program

    ''' <summary>c:\powerdialer: through the working folder's "c:" link when there is one, else /powerdialer.</summary>
    ReadOnly PowerDialer As String = If(IO.Directory.Exists("c:"), "c:", "") & "/powerdialer/"
    ReadOnly Name As String = IO.Path.GetFileName(Diagnostics.Process.GetCurrentProcess().ProcessName)

    Sub Main(ByVal args() As String)
        If Name = "Softphone" AndAlso args.Length > 0 AndAlso args(0) = "hangup" Then
            ' The softphone asks the main window to hang up.
            IO.File.WriteAllText(PowerDialer & "clicktocall/hangup.txt", "[System]" & vbLf & "command=hangup" & vbLf)
            Record("asked for a hang-up")
            Exit Sub
        End If
        Record("started " & String.Join(" ", args))
        If Name = "listmanager" Or Name = "reportbuilder" Then
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End If
        ' explorer and notepad have recorded what they were asked to open: they are done.
        If Name <> "Softphone" Then Exit Sub
        ' The softphone takes each command the main window writes to callnumber.txt: a number to
        ' dial, #HANGUP or #PAM1 to #PAM5.
        Dim commandFile As String = PowerDialer & "clicktocall/callnumber.txt"
        Dim seen As String = ""
        Do
            Threading.Thread.Sleep(200)
            Try
                Dim command As String = IO.File.ReadAllText(commandFile).Trim()
                Dim stamp As String = IO.File.GetLastWriteTimeUtc(commandFile).Ticks & command
                If command <> "" AndAlso stamp <> seen Then
                    seen = stamp
                    Record(If(command.StartsWith("#"), command, "dial " & command))
                End If
            Catch ex As IO.IOException
            End Try
        Loop
    End Sub

    Sub Record(ByVal text As String)
        IO.File.AppendAllText(PowerDialer & "logs/" & Name & ".log", Date.Now.ToString("yyyy-MM-dd HH:mm:ss ") & text & vbLf)
    End Sub

End Module
