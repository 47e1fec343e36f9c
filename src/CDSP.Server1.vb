' A Windows form that lets the user build a map list and server options, then on Save rewrites a
' launcher batch file, a server config file and two settings files, and on Run starts the batch
' file. AddMap1 and RemoveMap1 edit MapList1, which Save1 reads for both the rotation line and the
' saved map list. Save1 checks that the list is non-empty and that all four target files exist,
' then empties and rewrites each file in turn. The generated batch file restarts the server
' executable in an endless loop and appends a time line to a log after every exit. BatchSafe1
' filters only the address and port fields that go onto the batch command line.
Imports System.io
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    Private Sub AddMap1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMap1.Click
        ' Adds whatever text ChooseMap1 holds, even a name already in the list; a repeated name
        ' later becomes a repeated step in the rotation.
        MapList1.Items.Add(ChooseMap1.Text)
    End Sub

    Private Sub RemoveMap1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMap1.Click
        ' ListBox Remove deletes the first item equal to the selection, so with duplicate names an
        ' earlier copy goes, which leaves the same list contents.
        MapList1.Items.Remove(MapList1.SelectedItem)
    End Sub

    Private Sub Run1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run1.Click
        ' The path is relative, so it resolves against the process's current directory, the same
        ' place Save1 writes it.
        If IO.File.Exists("DedServer1.bat") = False Then
            ' Only a message is shown; nothing is created, so the file must come from installation
            ' or an earlier copy.
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer1.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
        Else
            ' Process starting and treatment
            Dim psi As New ProcessStartInfo("DedServer1.bat")
            ' Start the process.
            Process.Start(psi)
        End If
    End Sub

    ' Removes characters that the command interpreter treats as special.
    Private Shared Function BatchSafe1(ByVal value As String) As String
        ' A Nothing input is returned unchanged rather than turned into an empty string.
        If value Is Nothing Then Return value
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            If ("&|<>^%""" & vbCr & vbLf).IndexOf(ch) < 0 Then sb.Append(ch)
        Next
        Return sb.ToString()
    End Function

    Private Sub Save1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save1.Click

        ' Rejecting an empty list here also protects the later line that indexes the last item,
        ' which would fail with no items.
        If MapList1.Items.Count = 0 Then
            MsgBox("Error. Cannot proceed, there are no maps for the server to run.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        ' All four existence checks run before anything is written. FileMode.Truncate throws on a
        ' missing file, and checking first means a missing later file does not leave earlier files
        ' already rewritten.
        If IO.File.Exists("DedServer1.bat") = False Then
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer1.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        If IO.File.Exists("main\DedServer1s.cfg") = False Then
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer1s.cfg' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        If IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") = False Then
            MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        If IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") = False Then
            MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If


        ' Truncate empties the existing file, so the new contents fully replace the old script.
        Dim DedServer1batStream As New FileStream("DedServer1.bat", FileMode.Truncate)
        Dim DedServer1batWriter As New StreamWriter(DedServer1batStream)

        DedServer1batWriter.WriteLine("@ECHO OFF")
        DedServer1batWriter.WriteLine("Cls")
        DedServer1batWriter.WriteLine("echo Dedicated server started.")
        DedServer1batWriter.WriteLine("echo.")
        DedServer1batWriter.WriteLine("echo To shut down server, close this window and then type 'quit' into the server window.")
        DedServer1batWriter.WriteLine("echo.")
        DedServer1batWriter.WriteLine("echo All crash/close times are logged in:")
        DedServer1batWriter.WriteLine("echo dedserver1.Log")
        DedServer1batWriter.WriteLine("echo.")
        ' Together with GOTO LOOP at the end, this label makes the script restart the server each
        ' time the executable exits.
        DedServer1batWriter.WriteLine(":Loop")
        ' The Internet choice changes only the +dedicated value, 2 when checked and 1 otherwise.
        ' The address, port and query arguments are the same in both branches.
        If Internet1.Checked = True Then
            DedServer1batWriter.WriteLine("CoD2MP_s.exe +dedicated 2 +net_ip " & BatchSafe1(IpNumber1.Text) & " +net_port " & BatchSafe1(PortNumber1.Text) & " +net_socksport " & BatchSafe1(QueryNumber1.Text) & " +exec DedServer1s.cfg")
        Else 'Internet is local
            DedServer1batWriter.WriteLine("CoD2MP_s.exe +dedicated 1 +net_ip " & BatchSafe1(IpNumber1.Text) & " +net_port " & BatchSafe1(PortNumber1.Text) & " +net_socksport " & BatchSafe1(QueryNumber1.Text) & " +exec DedServer1s.cfg")
        End If
        ' Piping an empty line into time keeps it from waiting for input. find keeps the line
        ' containing "current", which is appended to dedserver1.log to record when the server
        ' stopped.
        DedServer1batWriter.WriteLine("echo. |time |find ""current"" >> dedserver1.log")
        DedServer1batWriter.WriteLine("echo Server restarting.")
        ' Same time line as above, shown in the console instead of logged.
        DedServer1batWriter.WriteLine("echo. |time |find ""current""")
        DedServer1batWriter.WriteLine("echo.")
        DedServer1batWriter.WriteLine("GOTO LOOP")
        ' The writer is flushed and closed before the next file is opened, so each file is
        ' complete before the next step starts.
        DedServer1batWriter.Flush()
        DedServer1batWriter.Close()
        DedServer1batStream.Close()

        ' Command file part of code.
        ' Open file, create stream. Use the truncate command to delete file contents and write to file afresh.
        Dim cfgStream As New FileStream("main\DedServer1s.cfg", FileMode.Truncate)
        Dim cfgWriter As New StreamWriter(cfgStream)

        ' Text values are wrapped in double quotes with Chr(34) and written exactly as typed.
        cfgWriter.WriteLine("sv_maxclients " & Chr(34) & MaxClients1.Text & Chr(34))
        cfgWriter.WriteLine("scr_dm_scorelimit " & Chr(34) & DmKillLimit1.Text & Chr(34))
        cfgWriter.WriteLine("scr_tdm_scorelimit " & Chr(34) & TdmKillLimit1.Text & Chr(34))
        cfgWriter.WriteLine("scr_ctf_scorelimit " & Chr(34) & CtfScoreLimit1.Text & Chr(34))
        cfgWriter.WriteLine("scr_hq_scorelimit " & Chr(34) & HqScoreLimit1.Text & Chr(34))
        cfgWriter.WriteLine("scr_sd_scorelimit " & Chr(34) & SdScoreLimit1.Text & Chr(34))
        ' Each Yes option writes 1 when checked and 0 otherwise. The same pattern repeats for
        ' every flag below.
        If DownloadYes1.Checked = True Then
            cfgWriter.WriteLine("sv_allowdownload 1")
        Else
            cfgWriter.WriteLine("sv_allowdownload 0")
        End If
        If AutoBalanceYes1.Checked = True Then
            cfgWriter.WriteLine("scr_teambalance 1")
        Else
            cfgWriter.WriteLine("scr_teambalance 0")
        End If
        If CheatsYes1.Checked = True Then
            cfgWriter.WriteLine("sv_cheats 1")
        Else
            cfgWriter.WriteLine("sv_cheats 0")
        End If
        If FriendlyYes1.Checked = True Then
            cfgWriter.WriteLine("scr_friendlyfire 1")
        Else
            cfgWriter.WriteLine("scr_friendlyfire 0")
        End If
        If DisableYes1.Checked = True Then
            cfgWriter.WriteLine("sv_disableClientConsole 1")
        Else
            cfgWriter.WriteLine("sv_disableClientConsole 0")
        End If
        If ForceYes1.Checked = True Then
            cfgWriter.WriteLine("scr_forcerespawn 1")
        Else
            cfgWriter.WriteLine("scr_forcerespawn 0")
        End If
        If BloodYes1.Checked = True Then
            cfgWriter.WriteLine("cg_blood 1")
        Else
            cfgWriter.WriteLine("cg_blood 0")
        End If
        If DeadChatYes1.Checked = True Then
            cfgWriter.WriteLine("g_deadChat 1")
        Else
            cfgWriter.WriteLine("g_deadChat 0")
        End If
        If KillCamYes1.Checked = True Then
            cfgWriter.WriteLine("scr_killcam 1")
        Else
            cfgWriter.WriteLine("scr_killcam 0")
        End If
        If RunYes1.Checked = True Then
            cfgWriter.WriteLine("sv_running 1")
        Else
            cfgWriter.WriteLine("sv_running 0")
        End If
        cfgWriter.WriteLine("password " & Chr(34) & Password1.Text & Chr(34))
        cfgWriter.WriteLine("rcon_password " & Chr(34) & Rcon1.Text & Chr(34))
        cfgWriter.WriteLine("sv_hostname " & Chr(34) & ServerName1.Text & Chr(34))
        ' The game type comes straight from MapType1's text.
        cfgWriter.WriteLine("g_gametype " & Chr(34) & MapType1.Text & Chr(34))

        Dim strLine As String
        Dim i As Integer
        Dim sMapRotation As String
        sMapRotation = "sv_maprotation"
        ' All maps go on one line in list order. For example, items "A" and "B" give
        ' "sv_maprotation map A map B", and duplicates appear as separate steps.
        For Each strLine In MapList1.Items
            sMapRotation = sMapRotation & " " & "map" & " " & strLine
        Next
        cfgWriter.WriteLine(sMapRotation)

        ' The last list entry becomes the starting map. For example, items A and B write "Map B"
        ' after the rotation line. The list is non-empty because of the earlier check.
        cfgWriter.WriteLine("Map " & MapList1.Items(MapList1.Items.Count - 1))

        cfgWriter.Flush()
        cfgWriter.Close()
        cfgStream.Close()

        ' Values are stored one per line with no keys for the text fields, so the order of these
        ' writes defines the file's layout.
        Dim IpPortTypeStream As New FileStream("main\CDSP\1sSettingsServer.CDSP", FileMode.Truncate)
        Dim IpPortTypeWriter As New StreamWriter(IpPortTypeStream)
        ' The Internet choice is stored as the words On or Off rather than 1 or 0.
        If Internet1.Checked = True Then
            IpPortTypeWriter.WriteLine("Internet: " & "On")
        Else
            IpPortTypeWriter.WriteLine("Internet: " & "Off")
        End If
        IpPortTypeWriter.WriteLine(IpNumber1.Text)
        IpPortTypeWriter.WriteLine(PortNumber1.Text)
        IpPortTypeWriter.WriteLine(QueryNumber1.Text)
        IpPortTypeWriter.WriteLine(MaxClients1.Text) 'Start of cfg code
        IpPortTypeWriter.WriteLine(DmKillLimit1.Text)
        IpPortTypeWriter.WriteLine(TdmKillLimit1.Text)
        IpPortTypeWriter.WriteLine(CtfScoreLimit1.Text)
        IpPortTypeWriter.WriteLine(HqScoreLimit1.Text)
        IpPortTypeWriter.WriteLine(SdScoreLimit1.Text)
        ' Flags are stored with a label and a colon, for example "Cheats: 1", unlike the bare cvar
        ' lines in the config file.
        If DownloadYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Allow Download: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Allow Download: " & "0")
        End If
        If AutoBalanceYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Team Balance: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Team Balance: " & "0")
        End If
        If CheatsYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Cheats: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Cheats: " & "0")
        End If
        If FriendlyYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Friendly Fire: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Friendly Fire: " & "0")
        End If
        If DisableYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Disable Client Consoles: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Disable Client Consoles: " & "0")
        End If
        If ForceYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Force Respawn: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Force Respawn: " & "0")
        End If
        If BloodYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Blood: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Blood: " & "0")
        End If
        If DeadChatYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Dead Chat: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Dead Chat: " & "0")
        End If
        If KillCamYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Kill Cam: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Kill Cam: " & "0")
        End If
        If RunYes1.Checked = True Then
            IpPortTypeWriter.WriteLine("Running: " & "1")
        Else
            IpPortTypeWriter.WriteLine("Running: " & "0")
        End If
        ' The game type follows the flags here, while in the config file it comes after the
        ' passwords and server name.
        IpPortTypeWriter.WriteLine(MapType1.Text)  ' Ending of .cfg code
        IpPortTypeWriter.WriteLine(Password1.Text)
        IpPortTypeWriter.WriteLine(Rcon1.Text)
        IpPortTypeWriter.WriteLine(ServerName1.Text)
        IpPortTypeWriter.Flush()
        IpPortTypeWriter.Close()
        IpPortTypeStream.Close()

        ' Holds the map list one name per line, in list order and with duplicates kept.
        Dim MapDatabaseStream As New FileStream("main\CDSP\1sSettingsMaps.CDSP", FileMode.Truncate)
        Dim MapDatabaseWriter As New StreamWriter(MapDatabaseStream)
        ' Count is at least one here, so the loop always writes at least one line.
        For i = 0 To MapList1.Items.Count - 1
            MapDatabaseWriter.WriteLine(MapList1.Items(i))
        Next
        MapDatabaseWriter.Flush()
        MapDatabaseWriter.Close()
        MapDatabaseStream.Close()

    End Sub

End Class
