' Builds and launches a dedicated game server setup from the form's second server tab. Save2_Click
' first checks that four files already exist, then empties and rewrites each in order: a looping
' batch script, a config that the batch runs through +exec, and two data files holding the same
' settings as plain lines. AddMap2 and RemoveMap2 edit the map list, which Save2 requires to be
' non-empty. Run2 starts the batch file as it was last saved. Every path is relative, so each one
' resolves against the process's current directory.
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    Private Shared Function BatchSafe2(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Dim result As String = value
        For Each bad As Char In "&|<>^%""()"
            result = result.Replace(bad, "")
        Next
        Return result
    End Function

    Private Sub Save2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save2.Click
        ' This guard also protects the starting-map line further down, which indexes the last item
        ' and would throw on an empty list.
        If MapList2.Items.Count = 0 Then
            MsgBox("Error. Cannot proceed, there are no maps for the server to run.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' These existence checks are needed because every file below is opened with
        ' FileMode.Truncate, which throws on a missing file. This method never creates the files;
        ' it only empties and rewrites them.
        If System.IO.File.Exists("DedServer2.bat") = True Then

        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer2.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If System.IO.File.Exists("main\DedServer2s.cfg") = True Then

        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer2s.cfg' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If System.IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") = True Then

        Else
            MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If System.IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") = True Then

        Else
            MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        'Generate dedserver2.bat
        Dim fs1 As New System.IO.FileStream("DedServer2.bat", IO.FileMode.Truncate)
        Dim sw1 As New System.IO.StreamWriter(fs1)

        ' The script prints a banner, then loops the server forever.
        sw1.WriteLine("@ECHO OFF")
        sw1.WriteLine("Cls")
        sw1.WriteLine("echo Dedicated server started.")
        sw1.WriteLine("echo.")
        sw1.WriteLine("echo To shut down server, close this window and then type 'quit' into the server window.")
        sw1.WriteLine("echo.")
        sw1.WriteLine("echo All crash/close times are logged in:")
        sw1.WriteLine("echo dedserver2.Log")
        sw1.WriteLine("echo.")
        ' The server executable runs in the foreground, so the script reaches the log and restart
        ' lines only after the server exits. GOTO LOOP then jumps back here, because batch labels
        ' ignore case.
        sw1.WriteLine(":Loop")
        ' When Internet is checked the line gets +dedicated 2, otherwise 1. Only the IP, port and
        ' query port values pass through BatchSafe2, since only they land on the command line.
        If Internet2.Checked = True Then
            sw1.WriteLine("CoD2MP_s.exe +dedicated 2 +net_ip " & BatchSafe2(IpNumber2.Text) & " +net_port " & BatchSafe2(PortNumber2.Text) & " +net_socksport " & BatchSafe2(QueryNumber2.Text) & " +exec DedServer2s.cfg")
        Else
            sw1.WriteLine("CoD2MP_s.exe +dedicated 1 +net_ip " & BatchSafe2(IpNumber2.Text) & " +net_port " & BatchSafe2(PortNumber2.Text) & " +net_socksport " & BatchSafe2(QueryNumber2.Text) & " +exec DedServer2s.cfg")
        End If
        ' echo. feeds a blank line to time's prompt so it doesn't wait for input, and find keeps
        ' only the line containing "current". That timestamp is appended to the log on each exit.
        sw1.WriteLine("echo. |time |find ""current"" >> dedserver2.log")
        sw1.WriteLine("echo Server restarting.")
        sw1.WriteLine("echo. |time |find ""current""")
        sw1.WriteLine("echo.")
        sw1.WriteLine("GOTO LOOP")

        sw1.Flush()
        sw1.Close()
        fs1.Close()

        'Generate DedServer2s.cfg
        Dim fs3 As New System.IO.FileStream("main\DedServer2s.cfg", IO.FileMode.Truncate)
        Dim sw3 As New System.IO.StreamWriter(fs3)

        ' Text fields are written verbatim inside double quotes. The yes/no radio pairs below
        ' become 1 when the Yes option is checked and 0 otherwise.
        sw3.WriteLine("sv_maxclients " & Chr(34) & MaxClients2.Text & Chr(34))
        sw3.WriteLine("scr_dm_scorelimit " & Chr(34) & DmKillLimit2.Text & Chr(34))
        sw3.WriteLine("scr_tdm_scorelimit " & Chr(34) & TdmKillLimit2.Text & Chr(34))
        sw3.WriteLine("scr_ctf_scorelimit " & Chr(34) & CtfScoreLimit2.Text & Chr(34))
        sw3.WriteLine("scr_hq_scorelimit " & Chr(34) & HqScoreLimit2.Text & Chr(34))
        sw3.WriteLine("scr_sd_scorelimit " & Chr(34) & SdScoreLimit2.Text & Chr(34))

        If DownloadYes2.Checked = True Then
            sw3.WriteLine("sv_allowdownload 1")
        Else
            sw3.WriteLine("sv_allowdownload 0")
        End If
        If AutoBalanceYes2.Checked = True Then
            sw3.WriteLine("scr_teambalance 1")
        Else
            sw3.WriteLine("scr_teambalance 0")
        End If
        If CheatsYes2.Checked = True Then
            sw3.WriteLine("sv_cheats 1")
        Else
            sw3.WriteLine("sv_cheats 0")
        End If
        If FriendlyYes2.Checked = True Then
            sw3.WriteLine("scr_friendlyfire 1")
        Else
            sw3.WriteLine("scr_friendlyfire 0")
        End If
        If DisableYes2.Checked = True Then
            sw3.WriteLine("sv_disableClientConsole 1")
        Else
            sw3.WriteLine("sv_disableClientConsole 0")
        End If
        If ForceYes2.Checked = True Then
            sw3.WriteLine("scr_forcerespawn 1")
        Else
            sw3.WriteLine("scr_forcerespawn 0")
        End If
        If BloodYes2.Checked = True Then
            sw3.WriteLine("cg_blood 1")
        Else
            sw3.WriteLine("cg_blood 0")
        End If
        If DeadChatYes2.Checked = True Then
            sw3.WriteLine("g_deadChat 1")
        Else
            sw3.WriteLine("g_deadChat 0")
        End If
        If KillCamYes2.Checked = True Then
            sw3.WriteLine("scr_killcam 1")
        Else
            sw3.WriteLine("scr_killcam 0")
        End If
        If RunYes2.Checked = True Then
            sw3.WriteLine("sv_running 1")
        Else
            sw3.WriteLine("sv_running 0")
        End If

        sw3.WriteLine("password " & Chr(34) & Password2.Text & Chr(34))
        sw3.WriteLine("rcon_password " & Chr(34) & Rcon2.Text & Chr(34))
        sw3.WriteLine("sv_hostname " & Chr(34) & ServerName2.Text & Chr(34))
        sw3.WriteLine("g_gametype " & Chr(34) & MapType2.Text & Chr(34))
        ' Joins the list items in display order into one line; for example, items A and B give
        ' "sv_maprotation map A map B".
        Dim maps2 As String = "sv_maprotation"
        Dim map2 As String
        For Each map2 In MapList2.Items
            maps2 = maps2 + " map " + map2
        Next
        sw3.WriteLine(maps2)
        ' Sets the starting map to the last entry in the list. The empty-list guard at the top
        ' ensures that index is valid.
        sw3.WriteLine("Map " & MapList2.Items.Item(MapList2.Items.Count - 1))

        sw3.Flush()
        sw3.Close()
        fs3.Close()

        'Generate all data files
        Dim fs0 As New System.IO.FileStream("main\CDSP\2sSettingsServer.CDSP", IO.FileMode.Truncate)
        Dim sw0 As New System.IO.StreamWriter(fs0)

        ' The data file has no keys for the text values, so line position is its only structure.
        ' The order is: the Internet On/Off line, IP, port, query port, max clients, the five
        ' score limits, ten labelled 0/1 flags, game type, password, rcon password and server
        ' name.
        If Internet2.Checked = True Then
            sw0.WriteLine("Internet: On")
        Else
            sw0.WriteLine("Internet: Off")
        End If
        sw0.WriteLine(IpNumber2.Text)
        sw0.WriteLine(PortNumber2.Text)
        sw0.WriteLine(QueryNumber2.Text)
        sw0.WriteLine(MaxClients2.Text)
        sw0.WriteLine(DmKillLimit2.Text)
        sw0.WriteLine(TdmKillLimit2.Text)
        sw0.WriteLine(CtfScoreLimit2.Text)
        sw0.WriteLine(HqScoreLimit2.Text)
        sw0.WriteLine(SdScoreLimit2.Text)
        If DownloadYes2.Checked = True Then
            sw0.WriteLine("Allow Download: 1")
        Else
            sw0.WriteLine("Allow Download: 0")
        End If
        If AutoBalanceYes2.Checked = True Then
            sw0.WriteLine("Team Balance: 1")
        Else
            sw0.WriteLine("Team Balance: 0")
        End If
        If CheatsYes2.Checked = True Then
            sw0.WriteLine("Cheats: 1")
        Else
            sw0.WriteLine("Cheats: 0")
        End If
        If FriendlyYes2.Checked = True Then
            sw0.WriteLine("Friendly Fire: 1")
        Else
            sw0.WriteLine("Friendly Fire: 0")
        End If
        If DisableYes2.Checked = True Then
            sw0.WriteLine("Disable Client Consoles: 1")
        Else
            sw0.WriteLine("Disable Client Consoles: 0")
        End If
        If ForceYes2.Checked = True Then
            sw0.WriteLine("Force Respawn: 1")
        Else
            sw0.WriteLine("Force Respawn: 0")
        End If
        If BloodYes2.Checked = True Then
            sw0.WriteLine("Blood: 1")
        Else
            sw0.WriteLine("Blood: 0")
        End If
        If DeadChatYes2.Checked = True Then
            sw0.WriteLine("Dead Chat: 1")
        Else
            sw0.WriteLine("Dead Chat: 0")
        End If
        If KillCamYes2.Checked = True Then
            sw0.WriteLine("Kill Cam: 1")
        Else
            sw0.WriteLine("Kill Cam: 0")
        End If
        If RunYes2.Checked = True Then
            sw0.WriteLine("Running: 1")
        Else
            sw0.WriteLine("Running: 0")
        End If
        sw0.WriteLine(MapType2.Text)
        sw0.WriteLine(Password2.Text)
        sw0.WriteLine(Rcon2.Text)
        sw0.WriteLine(ServerName2.Text)

        sw0.Flush()
        sw0.Close()
        fs0.Close()

        ' Writes one map per line in list order, the same sequence that went into sv_maprotation.
        Dim fs2 As New System.IO.FileStream("main\CDSP\2sSettingsMaps.CDSP", IO.FileMode.Truncate)
        Dim sw2 As New System.IO.StreamWriter(fs2)

        Dim i As Integer
        For i = 0 To MapList2.Items.Count - 1
            sw2.WriteLine(MapList2.Items.Item(i))
        Next
        sw2.Flush()
        sw2.Close()
        fs2.Close()
    End Sub

    Private Sub AddMap2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMap2.Click
        ' Adds the combo box text as it stands. Empty text and repeats are accepted, and a
        ' repeated map appears twice in the rotation.
        MapList2.Items.Add(ChooseMap2.Text)
    End Sub
    Private Sub RemoveMap2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMap2.Click
        ' Remove deletes the first item equal to the selection. When a map name appears more than
        ' once, that can be an earlier row than the highlighted one.
        MapList2.Items.Remove(MapList2.SelectedItem)
    End Sub
    Private Sub Run2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run2.Click

        If System.IO.File.Exists("DedServer2.bat") = True Then

        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer2.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        ' Starts the batch file by relative path without saving first, so the server runs with
        ' whatever Save2 last wrote.
        Dim info As New ProcessStartInfo("DedServer2.bat")
        Process.Start(info)
    End Sub
End Class
