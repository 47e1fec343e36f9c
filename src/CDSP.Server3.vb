' Turns the controls of the form's third server tab into four files and starts that server.
' Save3_Click first checks that the map list is not empty and that all four files already exist.
' It then rewrites each file in place: a looping batch launcher, the game config, a settings
' snapshot and a map list. Run3_Click only runs the batch file as it was last saved, so Save3 must
' be clicked before a run picks up changes. AddMap3 and RemoveMap3 edit MapList3, which feeds both
' the config's map rotation and the map list file.
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    Private Function BatchSafe3(ByVal value As String) As String
        If value Is Nothing Then Return value
        ' The doubled quote inside the literal stands for one double-quote character, so it is one
        ' of the nine characters removed.
        For Each c As Char In "&|<>^%""" & vbCr & vbLf
            value = value.Replace(c, "")
        Next
        Return value
    End Function

    Private Sub Save3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save3.Click
        ' With no maps, the rotation line would be empty and the later last-item index would be
        ' -1, so the method stops before writing anything.
        If MapList3.Items.Count = 0 Then
            MsgBox("Error. Cannot proceed, there are no maps for the server to run.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' Every path here is relative, so it resolves against the current working directory. All
        ' four files are checked before any is opened, so a missing file aborts the save before
        ' anything is written. The files must already exist because FileMode.Truncate cannot
        ' create them.
        If IO.File.Exists("DedServer3.bat") = True Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer3.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If IO.File.Exists("main\DedServer3s.cfg") = True Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer3s.cfg' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") = True Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        If IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") = True Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' Truncate empties the existing file, so the old launcher is fully replaced rather than
        ' appended to.
        Dim batfs As New IO.FileStream("DedServer3.bat", IO.FileMode.Truncate)
        Dim batf As New IO.StreamWriter(batfs)
        batf.WriteLine("@ECHO OFF")
        batf.WriteLine("Cls")
        batf.WriteLine("echo Dedicated server started.")
        batf.WriteLine("echo.")
        batf.WriteLine("echo To shut down server, close this window and then type 'quit' into the server window.")
        batf.WriteLine("echo.")
        batf.WriteLine("echo All crash/close times are logged in:")
        batf.WriteLine("echo dedserver3.Log")
        batf.WriteLine("echo.")
        ' Control returns here through GOTO LOOP; batch labels ignore case. Each time the server
        ' process exits, the script logs the time and starts the server again.
        batf.WriteLine(":Loop")
        ' The checkbox only switches the dedicated mode between 2 and 1. The address, port and
        ' query port are the same in both branches.
        If Internet3.Checked = True Then
            batf.WriteLine("CoD2MP_s.exe +dedicated 2 +net_ip " + BatchSafe3(IpNumber3.Text) + " +net_port " + BatchSafe3(PortNumber3.Text) + " +net_socksport " + BatchSafe3(QueryNumber3.Text) + " +exec DedServer3s.cfg")
        Else
            batf.WriteLine("CoD2MP_s.exe +dedicated 1 +net_ip " + BatchSafe3(IpNumber3.Text) + " +net_port " + BatchSafe3(PortNumber3.Text) + " +net_socksport " + BatchSafe3(QueryNumber3.Text) + " +exec DedServer3s.cfg")
        End If
        ' Piping an empty line into time answers its prompt without changing the clock. find keeps
        ' only the line with the current time, which is appended to the log each time the server
        ' exits.
        batf.WriteLine("echo. |time |find ""current"" >> dedserver3.log")
        batf.WriteLine("echo Server restarting.")
        batf.WriteLine("echo. |time |find ""current""")
        batf.WriteLine("echo.")
        batf.WriteLine("GOTO LOOP")
        batf.Flush()
        batf.Close()
        batfs.Close()
        Dim cfgfs As New IO.FileStream("main\DedServer3s.cfg", IO.FileMode.Truncate)
        Dim cfgf As New IO.StreamWriter(cfgfs)
        ' Each text value is written between Chr(34) quotes exactly as typed. Unlike the batch
        ' arguments, these values are not filtered.
        cfgf.WriteLine("sv_maxclients " + Chr(34) + MaxClients3.Text + Chr(34))
        cfgf.WriteLine("scr_dm_scorelimit " + Chr(34) + DmKillLimit3.Text + Chr(34))
        cfgf.WriteLine("scr_tdm_scorelimit " + Chr(34) + TdmKillLimit3.Text + Chr(34))
        cfgf.WriteLine("scr_ctf_scorelimit " + Chr(34) + CtfScoreLimit3.Text + Chr(34))
        cfgf.WriteLine("scr_hq_scorelimit " + Chr(34) + HqScoreLimit3.Text + Chr(34))
        cfgf.WriteLine("scr_sd_scorelimit " + Chr(34) + SdScoreLimit3.Text + Chr(34))
        ' Each Yes option writes 1 when checked and 0 otherwise. The same ten options are written
        ' again below to the settings file, with labels.
        If DownloadYes3.Checked = True Then
            cfgf.WriteLine("sv_allowdownload 1")
        Else
            cfgf.WriteLine("sv_allowdownload 0")
        End If
        If AutoBalanceYes3.Checked = True Then
            cfgf.WriteLine("scr_teambalance 1")
        Else
            cfgf.WriteLine("scr_teambalance 0")
        End If
        If CheatsYes3.Checked = True Then
            cfgf.WriteLine("sv_cheats 1")
        Else
            cfgf.WriteLine("sv_cheats 0")
        End If
        If FriendlyYes3.Checked = True Then
            cfgf.WriteLine("scr_friendlyfire 1")
        Else
            cfgf.WriteLine("scr_friendlyfire 0")
        End If
        If DisableYes3.Checked = True Then
            cfgf.WriteLine("sv_disableClientConsole 1")
        Else
            cfgf.WriteLine("sv_disableClientConsole 0")
        End If
        If ForceYes3.Checked = True Then
            cfgf.WriteLine("scr_forcerespawn 1")
        Else
            cfgf.WriteLine("scr_forcerespawn 0")
        End If
        If BloodYes3.Checked = True Then
            cfgf.WriteLine("cg_blood 1")
        Else
            cfgf.WriteLine("cg_blood 0")
        End If
        If DeadChatYes3.Checked = True Then
            cfgf.WriteLine("g_deadChat 1")
        Else
            cfgf.WriteLine("g_deadChat 0")
        End If
        If KillCamYes3.Checked = True Then
            cfgf.WriteLine("scr_killcam 1")
        Else
            cfgf.WriteLine("scr_killcam 0")
        End If
        If RunYes3.Checked = True Then
            cfgf.WriteLine("sv_running 1")
        Else
            cfgf.WriteLine("sv_running 0")
        End If
        ' The password and rcon password are written in plain text, here and again in the settings
        ' file.
        cfgf.WriteLine("password " + Chr(34) + Password3.Text + Chr(34))
        cfgf.WriteLine("rcon_password " + Chr(34) + Rcon3.Text + Chr(34))
        cfgf.WriteLine("sv_hostname " + Chr(34) + ServerName3.Text + Chr(34))
        cfgf.WriteLine("g_gametype " + Chr(34) + MapType3.Text + Chr(34))
        ' Each list entry adds " map name" in list order, and a map listed twice appears twice.
        Dim rotation As String = "sv_maprotation"
        For Each map3 As String In MapList3.Items
            rotation = rotation + " map " + map3
        Next
        cfgf.WriteLine(rotation)
        ' The Count check at the top guarantees at least one map, so this index is never -1. For
        ' maps a and b, the lines are "sv_maprotation map a map b" and then "Map b", so the last
        ' listed map loads first.
        cfgf.WriteLine("Map " & MapList3.Items(MapList3.Items.Count - 1))
        cfgf.Flush()
        cfgf.Close()
        cfgfs.Close()
        ' The first and flag lines carry labels, but the text fields do not. Line position is
        ' therefore the file's format: the Internet flag, address, port, query port, max clients,
        ' five limits, ten flags, game type, password, rcon password and server name.
        Dim cdspfs As New IO.FileStream("main\CDSP\3sSettingsServer.CDSP", IO.FileMode.Truncate)
        Dim cdspf As New IO.StreamWriter(cdspfs)
        If Internet3.Checked = True Then
            cdspf.WriteLine("Internet: On")
        Else
            cdspf.WriteLine("Internet: Off")
        End If
        cdspf.WriteLine(IpNumber3.Text)
        cdspf.WriteLine(PortNumber3.Text)
        cdspf.WriteLine(QueryNumber3.Text)
        cdspf.WriteLine(MaxClients3.Text)
        cdspf.WriteLine(DmKillLimit3.Text)
        cdspf.WriteLine(TdmKillLimit3.Text)
        cdspf.WriteLine(CtfScoreLimit3.Text)
        cdspf.WriteLine(HqScoreLimit3.Text)
        cdspf.WriteLine(SdScoreLimit3.Text)
        If DownloadYes3.Checked = True Then
            cdspf.WriteLine("Allow Download: 1")
        Else
            cdspf.WriteLine("Allow Download: 0")
        End If
        If AutoBalanceYes3.Checked = True Then
            cdspf.WriteLine("Team Balance: 1")
        Else
            cdspf.WriteLine("Team Balance: 0")
        End If
        If CheatsYes3.Checked = True Then
            cdspf.WriteLine("Cheats: 1")
        Else
            cdspf.WriteLine("Cheats: 0")
        End If
        If FriendlyYes3.Checked = True Then
            cdspf.WriteLine("Friendly Fire: 1")
        Else
            cdspf.WriteLine("Friendly Fire: 0")
        End If
        If DisableYes3.Checked = True Then
            cdspf.WriteLine("Disable Client Consoles: 1")
        Else
            cdspf.WriteLine("Disable Client Consoles: 0")
        End If
        If ForceYes3.Checked = True Then
            cdspf.WriteLine("Force Respawn: 1")
        Else
            cdspf.WriteLine("Force Respawn: 0")
        End If
        If BloodYes3.Checked = True Then
            cdspf.WriteLine("Blood: 1")
        Else
            cdspf.WriteLine("Blood: 0")
        End If
        If DeadChatYes3.Checked = True Then
            cdspf.WriteLine("Dead Chat: 1")
        Else
            cdspf.WriteLine("Dead Chat: 0")
        End If
        If KillCamYes3.Checked = True Then
            cdspf.WriteLine("Kill Cam: 1")
        Else
            cdspf.WriteLine("Kill Cam: 0")
        End If
        If RunYes3.Checked = True Then
            cdspf.WriteLine("Running: 1")
        Else
            cdspf.WriteLine("Running: 0")
        End If
        cdspf.WriteLine(MapType3.Text)
        cdspf.WriteLine(Password3.Text)
        cdspf.WriteLine(Rcon3.Text)
        cdspf.WriteLine(ServerName3.Text)
        cdspf.Flush()
        cdspf.Close()
        cdspfs.Close()
        ' Holds one map per line, in list order. The check at the top guarantees at least one
        ' line.
        Dim mapsfs As New IO.FileStream("main\CDSP\3sSettingsMaps.CDSP", IO.FileMode.Truncate)
        Dim mapsf As New IO.StreamWriter(mapsfs)
        Dim i As Integer
        For i = 0 To MapList3.Items.Count - 1
            mapsf.WriteLine(MapList3.Items(i))
        Next
        mapsf.Flush()
        mapsf.Close()
        mapsfs.Close()
    End Sub

    Private Sub Run3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run3.Click
        ' Only the batch file is checked here. Its contents reflect the last save, not the current
        ' state of the controls.
        If IO.File.Exists("DedServer3.bat") = True Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer3.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' The relative name is resolved against the working directory, as in Save3_Click.
        Dim psi As New ProcessStartInfo("DedServer3.bat")
        Process.Start(psi)
    End Sub

    Private Sub AddMap3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMap3.Click
        ' The combo box text is added as is, so an empty or duplicate entry is accepted.
        MapList3.Items.Add(ChooseMap3.Text)
    End Sub

    Private Sub RemoveMap3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMap3.Click
        ' Items.Remove deletes the first item equal to the selection. With duplicate names, an
        ' earlier copy may go instead of the highlighted one, though the rotation text comes out
        ' the same.
        MapList3.Items.Remove(MapList3.SelectedItem)
    End Sub
End Class
