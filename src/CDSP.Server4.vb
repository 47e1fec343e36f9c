' Turns the fourth server's form settings into files on disk and starts the server from them.
' Save4_Click checks that MapList4 is not empty and that four existing files are present. It then
' overwrites a looping batch launcher, a game config that the launcher runs through +exec, and two
' plain-text settings files holding the raw control values and the map list. AddMap4 and
' RemoveMap4 edit MapList4, which Save4 reads for the rotation and the settings file. Run4 starts
' whatever launcher was last written, so Save must run first for new settings to take effect.
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a copy of value without any character from the set &amp; | &lt; &gt; ^ % " ( ) CR LF,
    ''' which cmd treats as operators, quoting or line breaks. The result lands on the generated
    ''' command line as plain arguments; for example "27960&amp;x" becomes "27960x". Only the IP and
    ''' the port fields pass through here.
    ''' </summary>
    Private Function BatchSafe4(ByVal value As String) As String
        Dim result As String = ""
        For Each ch As Char In value
            If ("&|<>^%""()" & vbCr & vbLf).IndexOf(ch) < 0 Then
                result &= ch
            End If
        Next
        Return result
    End Function

    Private Sub Save4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save4.Click
        ' An empty list is rejected first because the config writer below reads the last map with
        ' Count - 1, which would be index -1 here.
        If MapList4.Items.Count = 0 Then
            MsgBox("Error. Cannot proceed, there are no maps for the server to run.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        Else
            ' Every output file is opened later with FileMode.Truncate, which throws when the file
            ' does not exist. These checks stop early with a message instead, and they run before
            ' any file is touched, so a missing file leaves all four unchanged.
            If System.IO.File.Exists("DedServer4.bat") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file 'DedServer4.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            If System.IO.File.Exists("main\DedServer4s.cfg") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file 'DedServer4s.cfg' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            If System.IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            If System.IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' All paths are relative, so they resolve against the process's current directory, not
            ' necessarily the executable's folder.
            Dim fsB As New System.IO.FileStream("DedServer4.bat", IO.FileMode.Truncate) 'this empties the existing file.
            Dim sw3 As New System.IO.StreamWriter(fsB) 'this is the variable for writing to files, in this case, i named the variable 'sw3'!
            sw3.WriteLine("@ECHO OFF")
            sw3.WriteLine("Cls")
            sw3.WriteLine("echo Dedicated server started.")
            sw3.WriteLine("echo.")
            sw3.WriteLine("echo To shut down server, close this window and then type 'quit' into the server window.")
            sw3.WriteLine("echo.")
            sw3.WriteLine("echo All crash/close times are logged in:")
            sw3.WriteLine("echo dedserver4.Log")
            sw3.WriteLine("echo.")
            ' The launcher loops forever. When the server process exits, it appends a timestamp to
            ' dedserver4.log, echoes another to the window and jumps back here to start the server
            ' again.
            sw3.WriteLine(":Loop")
            ' The only difference between the two branches is +dedicated 2 when Internet4 is
            ' checked and +dedicated 1 otherwise. The ports and the IP come from the form after
            ' BatchSafe4 filtering.
            If Internet4.Checked Then
                sw3.WriteLine("CoD2MP_s.exe +dedicated 2 +net_ip " & BatchSafe4(IpNumber4.Text) & " +net_port " & BatchSafe4(PortNumber4.Text) & " +net_socksport " & BatchSafe4(QueryNumber4.Text) & " +exec DedServer4s.cfg")
            Else
                sw3.WriteLine("CoD2MP_s.exe +dedicated 1 +net_ip " & BatchSafe4(IpNumber4.Text) & " +net_port " & BatchSafe4(PortNumber4.Text) & " +net_socksport " & BatchSafe4(QueryNumber4.Text) & " +exec DedServer4s.cfg")
            End If
            ' Piping an empty line into time prints the prompt containing the current time, and
            ' find keeps only the line with "current". The timestamp is appended with >> so
            ' earlier log entries survive across restarts.
            sw3.WriteLine("echo. |time |find " & Chr(34) & "current" & Chr(34) & " >> dedserver4.log")
            sw3.WriteLine("echo Server restarting.")
            sw3.WriteLine("echo. |time |find " & Chr(34) & "current" & Chr(34))
            sw3.WriteLine("echo.")
            sw3.WriteLine("GOTO LOOP")
            sw3.Flush() 'When writing is finished, clean up with flush and close
            sw3.Close()
            fsB.Close()

            Dim fsC As New System.IO.FileStream("main\DedServer4s.cfg", IO.FileMode.Truncate) 'this empties the existing file.
            Dim sw2 As New System.IO.StreamWriter(fsC) 'this is the variable for writing to files, in this case, i named the variable 'sw2'!
            ' Each value is wrapped in quote characters, so text containing spaces stays one
            ' argument to the setting. These text fields are written exactly as typed.
            sw2.WriteLine("sv_maxclients " & Chr(34) & MaxClients4.Text & Chr(34))
            sw2.WriteLine("scr_dm_scorelimit " & Chr(34) & DmKillLimit4.Text & Chr(34))
            sw2.WriteLine("scr_tdm_scorelimit " & Chr(34) & TdmKillLimit4.Text & Chr(34))
            sw2.WriteLine("scr_ctf_scorelimit " & Chr(34) & CtfScoreLimit4.Text & Chr(34))
            sw2.WriteLine("scr_hq_scorelimit " & Chr(34) & HqScoreLimit4.Text & Chr(34))
            sw2.WriteLine("scr_sd_scorelimit " & Chr(34) & SdScoreLimit4.Text & Chr(34))
            ' Each Yes radio button maps to 1 and anything else to 0. This file is overwritten in
            ' full, so each setting below appears exactly once per save.
            If DownloadYes4.Checked Then
                sw2.WriteLine("sv_allowdownload 1")
            Else
                sw2.WriteLine("sv_allowdownload 0")
            End If
            If AutoBalanceYes4.Checked Then
                sw2.WriteLine("scr_teambalance 1")
            Else
                sw2.WriteLine("scr_teambalance 0")
            End If
            If CheatsYes4.Checked Then
                sw2.WriteLine("sv_cheats 1")
            Else
                sw2.WriteLine("sv_cheats 0")
            End If
            If FriendlyYes4.Checked Then
                sw2.WriteLine("scr_friendlyfire 1")
            Else
                sw2.WriteLine("scr_friendlyfire 0")
            End If
            If DisableYes4.Checked Then
                sw2.WriteLine("sv_disableClientConsole 1")
            Else
                sw2.WriteLine("sv_disableClientConsole 0")
            End If
            If ForceYes4.Checked Then
                sw2.WriteLine("scr_forcerespawn 1")
            Else
                sw2.WriteLine("scr_forcerespawn 0")
            End If
            If BloodYes4.Checked Then
                sw2.WriteLine("cg_blood 1")
            Else
                sw2.WriteLine("cg_blood 0")
            End If
            If DeadChatYes4.Checked Then
                sw2.WriteLine("g_deadChat 1")
            Else
                sw2.WriteLine("g_deadChat 0")
            End If
            If KillCamYes4.Checked Then
                sw2.WriteLine("scr_killcam 1")
            Else
                sw2.WriteLine("scr_killcam 0")
            End If
            If RunYes4.Checked Then
                sw2.WriteLine("sv_running 1")
            Else
                sw2.WriteLine("sv_running 0")
            End If
            sw2.WriteLine("password " & Chr(34) & Password4.Text & Chr(34))
            sw2.WriteLine("rcon_password " & Chr(34) & Rcon4.Text & Chr(34))
            sw2.WriteLine("sv_hostname " & Chr(34) & ServerName4.Text & Chr(34))
            sw2.WriteLine("g_gametype " & Chr(34) & MapType4.Text & Chr(34))
            Dim rotation As String
            ' Each map becomes a "map <name>" pair in list order. For example, mp_toujane and
            ' mp_carentan give "sv_maprotation map mp_toujane map mp_carentan".
            rotation = "sv_maprotation"
            For Each item As String In MapList4.Items
                rotation &= " map " & item
            Next
            sw2.WriteLine(rotation)
            ' The start map is the last entry in the list, not the first. For mp_toujane then
            ' mp_carentan, this writes "Map mp_carentan". The earlier empty-list check keeps the
            ' index valid.
            sw2.WriteLine("Map " & MapList4.Items(MapList4.Items.Count - 1))
            sw2.Flush() 'When writing is finished, clean up with flush and close
            sw2.Close()
            fsC.Close()

            ' The settings file is positional. Apart from the labelled on/off lines, each line is
            ' a bare value, so this write order is the file's layout. Adding or moving a line
            ' shifts every later field for anything that reads it back.
            Dim fs As System.IO.FileStream = New System.IO.FileStream("main\CDSP\4sSettingsServer.CDSP", System.IO.FileMode.Truncate)
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(fs)
            ' Unlike the launcher, this file stores the checkbox as the literal text "Internet:
            ' On" or "Internet: Off" rather than a number.
            If Internet4.Checked Then
                sw.WriteLine("Internet: On")
            Else
                sw.WriteLine("Internet: Off")
            End If
            ' The raw, unfiltered text is stored here, not the BatchSafe4 result, so the saved
            ' values can differ from what the launcher received.
            sw.WriteLine(IpNumber4.Text)
            sw.WriteLine(PortNumber4.Text)
            sw.WriteLine(QueryNumber4.Text)
            sw.WriteLine(MaxClients4.Text)
            sw.WriteLine(DmKillLimit4.Text)
            sw.WriteLine(TdmKillLimit4.Text)
            sw.WriteLine(CtfScoreLimit4.Text)
            sw.WriteLine(HqScoreLimit4.Text)
            sw.WriteLine(SdScoreLimit4.Text)
            If DownloadYes4.Checked Then
                sw.WriteLine("Allow Download: 1")
            Else
                sw.WriteLine("Allow Download: 0")
            End If
            If AutoBalanceYes4.Checked Then
                sw.WriteLine("Team Balance: 1")
            Else
                sw.WriteLine("Team Balance: 0")
            End If
            If CheatsYes4.Checked Then
                sw.WriteLine("Cheats: 1")
            Else
                sw.WriteLine("Cheats: 0")
            End If
            If FriendlyYes4.Checked Then
                sw.WriteLine("Friendly Fire: 1")
            Else
                sw.WriteLine("Friendly Fire: 0")
            End If
            If DisableYes4.Checked Then
                sw.WriteLine("Disable Client Consoles: 1")
            Else
                sw.WriteLine("Disable Client Consoles: 0")
            End If
            If ForceYes4.Checked Then
                sw.WriteLine("Force Respawn: 1")
            Else
                sw.WriteLine("Force Respawn: 0")
            End If
            If BloodYes4.Checked Then
                sw.WriteLine("Blood: 1")
            Else
                sw.WriteLine("Blood: 0")
            End If
            If DeadChatYes4.Checked Then
                sw.WriteLine("Dead Chat: 1")
            Else
                sw.WriteLine("Dead Chat: 0")
            End If
            If KillCamYes4.Checked Then
                sw.WriteLine("Kill Cam: 1")
            Else
                sw.WriteLine("Kill Cam: 0")
            End If
            If RunYes4.Checked Then
                sw.WriteLine("Running: 1")
            Else
                sw.WriteLine("Running: 0")
            End If
            sw.WriteLine(MapType4.Text)
            sw.WriteLine(Password4.Text)
            sw.WriteLine(Rcon4.Text)
            sw.WriteLine(ServerName4.Text)
            sw.Flush() 'When writing is finished, clean up with flush and close
            sw.Close()
            fs.Close()
            ' One map per line in list order, with no header. The rotation order and the start map
            ' can therefore be rebuilt from this file alone.
            Dim fs2 As System.IO.FileStream = New System.IO.FileStream("main\CDSP\4sSettingsMaps.CDSP", System.IO.FileMode.Truncate) '<-- Truncate empties the existing file so the list does not continue to repeat.
            Dim sw2a As System.IO.StreamWriter = New System.IO.StreamWriter(fs2)
            Dim i As Integer
            For i = 0 To MapList4.Items.Count - 1
                sw2a.WriteLine(MapList4.Items(i))
            Next i
            sw2a.Flush() 'When writing is finished, clean up with flush and close
            sw2a.Close()
            fs2.Close()
        End If
    End Sub

    ''' <summary>
    ''' The combo box text is added as typed. Nothing stops blank entries or repeats, and a repeated
    ''' map appears more than once in the rotation.
    ''' </summary>
    Private Sub AddMap4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMap4.Click
        MapList4.Items.Add(ChooseMap4.Text)
    End Sub

    Private Sub RemoveMap4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveMap4.Click
        ' Remove deletes the first entry equal to the selected value. When the list holds
        ' duplicates, the removed entry can be an earlier copy than the highlighted one. The
        ' rotation order is then what shifts.
        MapList4.Items.Remove(MapList4.SelectedItem)
    End Sub

    Private Sub Run4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run4.Click
        ' Only the launcher's existence is checked. Running it does not save, so it uses the
        ' settings from the last Save4_Click or the installed defaults.
        If System.IO.File.Exists("DedServer4.bat") Then
        Else
            MsgBox("Error. Cannot proceed, unable to find file 'DedServer4.bat'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' The batch file is started by name and runs in its own console. This method returns at
        ' once without waiting for the server or the loop to end.
        Dim psi As New System.Diagnostics.ProcessStartInfo("DedServer4.bat") '<-- This runs the batch file
        System.Diagnostics.Process.Start(psi)
    End Sub

End Class
