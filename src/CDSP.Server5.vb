' Turns the server 5 settings on the form into four existing files: a looping batch launcher, the
' game config that the launcher runs with +exec, and two settings files that record the form's
' values and map list. Save5_Click first checks that the map list is not empty and that every
' target file already exists, then overwrites each file in turn from the same controls. Run5_Click
' only starts the batch file, so changes reach the server only after Save5_Click has written them.
' AddMap5_Click and RemoveMap5_Click edit MapList5, which is the list Save5_Click reads. All paths
' are relative, so they resolve against the process's current directory.
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

#Region " Server5"

#End Region

#Region "Server 5"

    ''' <summary>
    ''' Each guard below stops before anything is written, so a failed check leaves all four files
    ''' unchanged. Once writing starts, the four files are replaced one after another with no
    ''' rollback.
    ''' </summary>
    Private Sub Save5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save5.Click
        'If Maplist doesn't have any maps
        If MapList5.Items.Count = 0 Then
            MsgBox("Error. Cannot proceed, there are no maps for the server to run.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
            'If DedServer5.bat doesn't exist
        ElseIf IO.File.Exists("DedServer5.bat") = False Then
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer5.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
            'If DedServer5s.cfg or 5ssettingsserver.CDSP don't exist
        ElseIf IO.File.Exists("main\DedServer5s.cfg") = False Then
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer5s.cfg' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        ElseIf IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") = False Then
            MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        ElseIf IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") = False Then
            MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        Else
        End If

        ' Open "DedServer5.bat" and write to it
        Dim f As New System.IO.FileStream("DedServer5.bat", IO.FileMode.Truncate)
        ' The file is opened with FileMode.Truncate, which throws when the file is missing rather
        ' than creating it. That is why the existence checks above must run first.
        Dim w As New System.IO.StreamWriter(f)

        w.WriteLine("@ECHO OFF")
        w.WriteLine("Cls")
        w.WriteLine("echo Dedicated server started.")
        w.WriteLine("echo.")
        w.WriteLine("echo To shut down server, close this window and then type 'quit' into the server window.")
        w.WriteLine("echo.")
        w.WriteLine("echo All crash/close times are logged in:")
        w.WriteLine("echo dedserver5.Log")
        w.WriteLine("echo.")
        ' The label and the GOTO at the end form an endless loop. Each time CoD2MP_s.exe exits,
        ' the script logs the time and starts the server again. Batch labels ignore case, so
        ' "LOOP" matches ":Loop".
        w.WriteLine(":Loop")
        'If the server is to show up in the Internet
        If Internet5.Checked = True Then
            'Write the server to be connected to internet with required options
            w.WriteLine("CoD2MP_s.exe +dedicated 2 +net_ip " & BatchSafe5(IpNumber5.Text) & " +net_port " & BatchSafe5(PortNumber5.Text) & " +net_socksport " & BatchSafe5(QueryNumber5.Text) & " +exec " & "DedServer5s.cfg")
        Else
            'Write the server to be LAN with required options
            w.WriteLine("CoD2MP_s.exe +dedicated 1 +net_ip " & BatchSafe5(IpNumber5.Text) & " +net_port " & BatchSafe5(PortNumber5.Text) & " +net_socksport " & BatchSafe5(QueryNumber5.Text) & " +exec " & "DedServer5s.cfg")
        End If
        ' Feeding an empty line to "time" answers its prompt. "find" then keeps only the output
        ' line that contains "current", and that line is appended to dedserver5.log as the crash
        ' or close record.
        w.WriteLine("echo. |time |find " & Chr(34) & "current" & Chr(34) & " >> dedserver5.log")
        w.WriteLine("echo Server restarting.")
        ' This is the same time line as above, shown in the console instead of the log.
        w.WriteLine("echo. |time |find " & Chr(34) & "current" & Chr(34))
        w.WriteLine("echo.")
        w.WriteLine("GOTO LOOP")
        'Flush and close the streamwriter and the file.
        w.Flush()
        w.Close()
        f.Close()
        ' Open "DedServer5s.cfg" and write to it
        Dim fcfg As New System.IO.FileStream("main\DedServer5s.cfg", IO.FileMode.Truncate)
        Dim wcfg As New System.IO.StreamWriter(fcfg)

        ' The config values are wrapped in double quotes and written as typed. They are not passed
        ' through BatchSafe5, because they go into the cfg file and not onto the batch command
        ' line.
        wcfg.WriteLine("sv_maxclients " & Chr(34) & MaxClients5.Text & Chr(34))
        wcfg.WriteLine("scr_dm_scorelimit " & Chr(34) & DmKillLimit5.Text & Chr(34))
        wcfg.WriteLine("scr_tdm_scorelimit " & Chr(34) & TdmKillLimit5.Text & Chr(34))
        wcfg.WriteLine("scr_ctf_scorelimit " & Chr(34) & CtfScoreLimit5.Text & Chr(34))
        wcfg.WriteLine("scr_hq_scorelimit " & Chr(34) & HqScoreLimit5.Text & Chr(34))
        wcfg.WriteLine("scr_sd_scorelimit " & Chr(34) & SdScoreLimit5.Text & Chr(34))

        ' Each option is a Yes control. When it is checked the option is written as 1, and
        ' otherwise as 0. The same mapping is repeated in the settings file below with different
        ' labels.
        If DownloadYes5.Checked = True Then
            wcfg.WriteLine("sv_allowdownload 1")
        Else
            wcfg.WriteLine("sv_allowdownload 0")
        End If
        If AutoBalanceYes5.Checked = True Then
            wcfg.WriteLine("scr_teambalance 1")
        Else
            wcfg.WriteLine("scr_teambalance 0")
        End If
        If CheatsYes5.Checked = True Then
            wcfg.WriteLine("sv_cheats 1")
        Else
            wcfg.WriteLine("sv_cheats 0")
        End If
        If FriendlyYes5.Checked = True Then
            wcfg.WriteLine("scr_friendlyfire 1")
        Else
            wcfg.WriteLine("scr_friendlyfire 0")
        End If
        If DisableYes5.Checked = True Then
            wcfg.WriteLine("sv_disableClientConsole 1")
        Else
            wcfg.WriteLine("sv_disableClientConsole 0")
        End If
        If ForceYes5.Checked = True Then
            wcfg.WriteLine("scr_forcerespawn 1")
        Else
            wcfg.WriteLine("scr_forcerespawn 0")
        End If
        If BloodYes5.Checked = True Then
            wcfg.WriteLine("cg_blood 1")
        Else
            wcfg.WriteLine("cg_blood 0")
        End If
        If DeadChatYes5.Checked = True Then
            wcfg.WriteLine("g_deadChat 1")
        Else
            wcfg.WriteLine("g_deadChat 0")
        End If
        If KillCamYes5.Checked = True Then
            wcfg.WriteLine("scr_killcam 1")
        Else
            wcfg.WriteLine("scr_killcam 0")
        End If
        If RunYes5.Checked = True Then
            wcfg.WriteLine("sv_running 1")
        Else
            wcfg.WriteLine("sv_running 0")
        End If

        wcfg.WriteLine("password " & Chr(34) & Password5.Text & Chr(34))
        wcfg.WriteLine("rcon_password " & Chr(34) & Rcon5.Text & Chr(34))
        wcfg.WriteLine("sv_hostname " & Chr(34) & ServerName5.Text & Chr(34))
        wcfg.WriteLine("g_gametype " & Chr(34) & MapType5.Text & Chr(34))

        Dim maplist As String
        maplist = "sv_maprotation"

        ' The rotation is one line in list order. For example, items mp_a and mp_b give
        ' "sv_maprotation map mp_a map mp_b".
        For Each item As String In MapList5.Items
            maplist = maplist & " map " & item
        Next
        wcfg.WriteLine(maplist)

        ' The server starts on the last map in the list. For example, items mp_a and mp_b give
        ' "Map mp_b". The empty-list check at the top keeps the Count - 1 index valid.
        wcfg.WriteLine("Map " & MapList5.Items(MapList5.Items.Count - 1))

        'Flush and close the streamwriter and the file.
        wcfg.Flush()
        wcfg.Close()
        fcfg.Close()

        'Create stream for writing
        Dim F1 As New System.IO.FileStream("main\CDSP\5sSettingsServer.CDSP", System.IO.FileMode.Truncate)
        ' This file is a fixed line layout: the internet flag, IP, port, query port, max clients,
        ' five score limits, ten labelled flags, game type, password, rcon password and host name.
        ' Inserting or moving a line shifts every line after it.
        Dim W1 As New System.IO.StreamWriter(F1)
        'Output settings for the server
        If Internet5.Checked = True Then
            W1.WriteLine("Internet: On")
        Else
            W1.WriteLine("Internet: Off")
        End If
        ' The raw textbox text is stored here, not the filtered text that BatchSafe5 puts into the
        ' batch file.
        W1.WriteLine(IpNumber5.Text)
        W1.WriteLine(PortNumber5.Text)
        W1.WriteLine(QueryNumber5.Text)
        W1.WriteLine(MaxClients5.Text)
        W1.WriteLine(DmKillLimit5.Text)
        W1.WriteLine(TdmKillLimit5.Text)
        W1.WriteLine(CtfScoreLimit5.Text)
        W1.WriteLine(HqScoreLimit5.Text)
        W1.WriteLine(SdScoreLimit5.Text)
        If DownloadYes5.Checked = True Then
            W1.WriteLine("Allow Download: 1")
        Else
            W1.WriteLine("Allow Download: 0")
        End If
        If AutoBalanceYes5.Checked = True Then
            W1.WriteLine("Team Balance: 1")
        Else
            W1.WriteLine("Team Balance: 0")
        End If
        If CheatsYes5.Checked = True Then
            W1.WriteLine("Cheats: 1")
        Else
            W1.WriteLine("Cheats: 0")
        End If
        If FriendlyYes5.Checked = True Then
            W1.WriteLine("Friendly Fire: 1")
        Else
            W1.WriteLine("Friendly Fire: 0")
        End If
        If DisableYes5.Checked = True Then
            W1.WriteLine("Disable Client Consoles: 1")
        Else
            W1.WriteLine("Disable Client Consoles: 0")
        End If
        If ForceYes5.Checked = True Then
            W1.WriteLine("Force Respawn: 1")
        Else
            W1.WriteLine("Force Respawn: 0")
        End If
        If BloodYes5.Checked = True Then
            W1.WriteLine("Blood: 1")
        Else
            W1.WriteLine("Blood: 0")
        End If
        If DeadChatYes5.Checked = True Then
            W1.WriteLine("Dead Chat: 1")
        Else
            W1.WriteLine("Dead Chat: 0")
        End If
        If KillCamYes5.Checked = True Then
            W1.WriteLine("Kill Cam: 1")
        Else
            W1.WriteLine("Kill Cam: 0")
        End If
        If RunYes5.Checked = True Then
            W1.WriteLine("Running: 1")
        Else
            W1.WriteLine("Running: 0")
        End If

        W1.WriteLine(MapType5.Text)
        W1.WriteLine(Password5.Text)
        W1.WriteLine(Rcon5.Text)
        W1.WriteLine(ServerName5.Text)
        'Flush and close the streamwriter and the file.
        W1.Flush()
        W1.Close()
        F1.Close()

        'Create stream for writing
        Dim FMaps As New System.IO.FileStream("main\CDSP\5sSettingsMaps.CDSP", System.IO.FileMode.Truncate)
        Dim WMaps As New System.IO.StreamWriter(FMaps)
        'Output settings for the maps
        For I As Integer = 0 To MapList5.Items.Count - 1
            ' Maps are written one per line, in list order, including any duplicates.
            WMaps.WriteLine(MapList5.Items.Item(I))
        Next
        'Flush and close the streamwriter and the file.
        WMaps.Flush()
        WMaps.Close()
        FMaps.Close()


    End Sub

    'Keeps only characters that are safe on a batch command line
    Private Function BatchSafe5(ByVal value As String) As String
        ' A missing value becomes an empty string, which leaves an empty argument after that
        ' option on the batch line.
        If value Is Nothing Then Return ""
        Dim result As New System.Text.StringBuilder()
        For Each ch As Char In value
            If Char.IsLetterOrDigit(ch) OrElse ch = "."c OrElse ch = ":"c OrElse ch = "-"c OrElse ch = "_"c Then
                result.Append(ch)
            End If
        Next
        Return result.ToString()
    End Function

    ''' <summary>
    ''' The existing batch file is run without saving first, so unsaved edits on the form have no
    ''' effect on the server.
    ''' </summary>
    Private Sub Run5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run5.Click
        If IO.File.Exists("DedServer5.bat") = False Then
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer5.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        Else
            Dim psi As New ProcessStartInfo("DedServer5.bat")
            Process.Start(psi)
        End If
    End Sub

    Private Sub AddMap5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMap5.Click
        ' The combo box text is added as typed. Nothing prevents duplicates or an empty entry, and
        ' Save5_Click writes either one into the rotation.
        MapList5.Items.Add(ChooseMap5.Text)
    End Sub

    Private Sub RemoveMap5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMap5.Click
        ' Items.Remove deletes the first item equal to the selected value. With duplicate map
        ' names, that can be an earlier copy than the one the user selected.
        MapList5.Items.Remove(MapList5.SelectedItem)
    End Sub

#End Region
End Class
