' Loads one of five saved server profiles into the controls whose names end in 3. The handler
' turns the selected "Server N" text into two files under main\CDSP. The first is N followed by
' "sSettingsServer.CDSP", whose lines are read in a fixed order into text boxes and paired Yes/No
' radio buttons. The second is N followed by "sSettingsMaps.CDSP", whose lines become entries in
' the map list. The five branches differ only in the digit in the file names and the suffix on
' their local variables, so any change to the line layout has to be repeated in all of them. The
' server file is read and closed before the map file is checked, so a missing map file still
' leaves the server fields updated.
Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in three stages: check the selection, read the server file, then read the map file.
    ''' The paths are relative, so they resolve against the process's current working directory
    ''' rather than the executable's folder.
    ''' </summary>
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        ' The empty Then branch turns this into a "none of the five" test. For example, typed text
        ' such as "Server 6" or an empty selection shows the message and leaves before any file is
        ' opened. Or evaluates all five comparisons, but they have no side effects.
        If LoadSettings3.Text = "Server 1" Or LoadSettings3.Text = "Server 2" Or LoadSettings3.Text = "Server 3" Or LoadSettings3.Text = "Server 4" Or LoadSettings3.Text = "Server 5" Then
        Else
            MsgBox("Error. Please select a correct value from the settings list.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If

        ' Nothing below changes LoadSettings3.Text, so at most one of these five separate If
        ' blocks runs, even though they are not chained with ElseIf.
        If LoadSettings3.Text = "Server 1" Then
            ' The existence check comes before opening, so the usual case of a missing file gets a
            ' message instead of an exception from the FileStream constructor.
            If System.IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream1 As New System.IO.FileStream("main\CDSP\1sSettingsServer.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader1 As New System.IO.StreamReader(Stream1)

            ' Only the exact text "Internet: On" selects Internet. Any other first line selects
            ' LAN, including "Internet: Off", a different case, or an empty file, where ReadLine
            ' returns Nothing and compares unequal.
            If reader1.ReadLine() = "Internet: On" Then
                Internet3.Checked = True
            Else
                Lan3.Checked = True
            End If

            With reader1
                IpNumber3.Text = .ReadLine()
                PortNumber3.Text = .ReadLine()
                QueryNumber3.Text = .ReadLine()
                MaxClients3.Text = .ReadLine()
                DmKillLimit3.Text = .ReadLine()
                TdmKillLimit3.Text = .ReadLine()
                CtfScoreLimit3.Text = .ReadLine()
                HqScoreLimit3.Text = .ReadLine()
                SdScoreLimit3.Text = .ReadLine()

                ' Each of the ten toggle lines must match its label followed by ": 1" exactly. For
                ' example, "Allow Download: 1" checks Yes, while "Allow Download: 0", "allow
                ' download: 1" or a missing line all check No.
                If reader1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes3.Checked = True
                Else
                    DownloadNo3.Checked = True
                End If

                ' The label text is part of the comparison, so swapping two toggle lines in the
                ' file does not swap their meanings. Both simply fall back to No.
                If reader1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes3.Checked = True
                Else
                    AutoBalanceNo3.Checked = True
                End If

                ' The toggles are consumed strictly in sequence. An extra or missing line earlier
                ' in the file shifts every later read by one position.
                If reader1.ReadLine() = "Cheats: 1" Then
                    CheatsYes3.Checked = True
                Else
                    CheatsNo3.Checked = True
                End If

                ' Each toggle sets only one button of its pair to checked. The opposite button is
                ' cleared only by any grouping the two share on the form.
                If reader1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes3.Checked = True
                Else
                    FriendlyNo3.Checked = True
                End If

                If reader1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes3.Checked = True
                Else
                    DisableNo3.Checked = True
                End If

                If reader1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes3.Checked = True
                Else
                    ForceNo3.Checked = True
                End If

                If reader1.ReadLine() = "Blood: 1" Then
                    BloodYes3.Checked = True
                Else
                    BloodNo3.Checked = True
                End If

                If reader1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes3.Checked = True
                Else
                    DeadChatNo3.Checked = True
                End If

                If reader1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes3.Checked = True
                Else
                    KillCamNo3.Checked = True
                End If

                If reader1.ReadLine() = "Running: 1" Then
                    RunYes3.Checked = True
                Else
                    RunNo3.Checked = True
                End If

                MapType3.Text = .ReadLine()
                Password3.Text = .ReadLine()
                Rcon3.Text = .ReadLine()
                ServerName3.Text = .ReadLine()
            End With

            ' The reader is closed before the stream. Closing a StreamReader also closes the
            ' FileStream beneath it, so the second Close has nothing left to release.
            reader1.Close()
            Stream1.Close()
            '################################

            If System.IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") Then
            Else
                ' Exiting here does not undo the server fields already loaded above. The form
                ' keeps the new profile values alongside whatever map list it had before.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            ' The map file has no fixed layout. Every line, in file order, is one list entry.
            Dim Stream2 As New System.IO.FileStream("main\CDSP\1sSettingsMaps.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader2 As New System.IO.StreamReader(Stream2)

            ' When AddOrLoad3 is checked, the file's maps are appended to the current items;
            ' otherwise the list is emptied first. For example, with 3 maps in the list and 2
            ' lines in the file, checked gives 5 items and unchecked gives 2. Duplicates are not
            ' filtered.
            If AddOrLoad3.Checked = True Then
            Else
                MapList3.Items.Clear()
            End If

            ' Peek returns -1 once no characters remain, which ends the loop. Blank lines in the
            ' file become empty list items, and an empty file adds nothing.
            Do While reader2.Peek <> -1
                MapList3.Items.Add(reader2.ReadLine)
            Loop

            ' Both map file objects are released before the branch ends, so another click can open
            ' the same file again.
            reader2.Close()
            Stream2.Close()
            '################################
        End If

        ' This branch repeats the Server 1 steps using the files that start with "2". The A suffix
        ' only keeps the local names distinct within the one method.
        If LoadSettings3.Text = "Server 2" Then
            If System.IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            ' Server 2 reads the same 24-line layout as Server 1, so a file saved for one slot
            ' loads correctly in any other slot.
            Dim Stream1A As New System.IO.FileStream("main\CDSP\2sSettingsServer.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader1A As New System.IO.StreamReader(Stream1A)

            ' As for Server 1, only "Internet: On" selects Internet, and everything else falls
            ' back to LAN.
            If reader1A.ReadLine() = "Internet: On" Then
                Internet3.Checked = True
            Else
                Lan3.Checked = True
            End If

            ' The nine free-text lines are copied directly, in the same order as the Server 1
            ' branch.
            With reader1A
                IpNumber3.Text = .ReadLine()
                PortNumber3.Text = .ReadLine()
                QueryNumber3.Text = .ReadLine()
                MaxClients3.Text = .ReadLine()
                DmKillLimit3.Text = .ReadLine()
                TdmKillLimit3.Text = .ReadLine()
                CtfScoreLimit3.Text = .ReadLine()
                HqScoreLimit3.Text = .ReadLine()
                SdScoreLimit3.Text = .ReadLine()

                ' The ten toggle reads follow the same exact-match rule, with No as the fallback
                ' for any other text.
                If reader1A.ReadLine() = "Allow Download: 1" Then
                    DownloadYes3.Checked = True
                Else
                    DownloadNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes3.Checked = True
                Else
                    AutoBalanceNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Cheats: 1" Then
                    CheatsYes3.Checked = True
                Else
                    CheatsNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes3.Checked = True
                Else
                    FriendlyNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes3.Checked = True
                Else
                    DisableNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Force Respawn: 1" Then
                    ForceYes3.Checked = True
                Else
                    ForceNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Blood: 1" Then
                    BloodYes3.Checked = True
                Else
                    BloodNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes3.Checked = True
                Else
                    DeadChatNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes3.Checked = True
                Else
                    KillCamNo3.Checked = True
                End If

                If reader1A.ReadLine() = "Running: 1" Then
                    RunYes3.Checked = True
                Else
                    RunNo3.Checked = True
                End If

                ' The trailing four text lines complete the fixed 24-line read for this slot.
                MapType3.Text = .ReadLine()
                Password3.Text = .ReadLine()
                Rcon3.Text = .ReadLine()
                ServerName3.Text = .ReadLine()
            End With

            reader1A.Close()
            Stream1A.Close()
            '################################

            If System.IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream2A As New System.IO.FileStream("main\CDSP\2sSettingsMaps.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader2A As New System.IO.StreamReader(Stream2A)

            ' The same append-or-replace choice applies here, based on AddOrLoad3 at the moment of
            ' the click.
            If AddOrLoad3.Checked = True Then
            Else
                MapList3.Items.Clear()
            End If

            ' Each remaining line is added as one item until Peek reports the end of the stream.
            Do While reader2A.Peek <> -1
                MapList3.Items.Add(reader2A.ReadLine)
            Loop

            reader2A.Close()
            Stream2A.Close()
            '################################
        End If

        ' This branch handles Server 3 and differs from the others only in its file digit and its
        ' B-suffixed locals.
        If LoadSettings3.Text = "Server 3" Then
            If System.IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream1B As New System.IO.FileStream("main\CDSP\3sSettingsServer.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader1B As New System.IO.StreamReader(Stream1B)

            ' The first line again decides between Internet and LAN.
            If reader1B.ReadLine() = "Internet: On" Then
                Internet3.Checked = True
            Else
                Lan3.Checked = True
            End If

            With reader1B
                IpNumber3.Text = .ReadLine()
                PortNumber3.Text = .ReadLine()
                QueryNumber3.Text = .ReadLine()
                MaxClients3.Text = .ReadLine()
                DmKillLimit3.Text = .ReadLine()
                TdmKillLimit3.Text = .ReadLine()
                CtfScoreLimit3.Text = .ReadLine()
                HqScoreLimit3.Text = .ReadLine()
                SdScoreLimit3.Text = .ReadLine()

                If reader1B.ReadLine() = "Allow Download: 1" Then
                    DownloadYes3.Checked = True
                Else
                    DownloadNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes3.Checked = True
                Else
                    AutoBalanceNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Cheats: 1" Then
                    CheatsYes3.Checked = True
                Else
                    CheatsNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes3.Checked = True
                Else
                    FriendlyNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes3.Checked = True
                Else
                    DisableNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Force Respawn: 1" Then
                    ForceYes3.Checked = True
                Else
                    ForceNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Blood: 1" Then
                    BloodYes3.Checked = True
                Else
                    BloodNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes3.Checked = True
                Else
                    DeadChatNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes3.Checked = True
                Else
                    KillCamNo3.Checked = True
                End If

                If reader1B.ReadLine() = "Running: 1" Then
                    RunYes3.Checked = True
                Else
                    RunNo3.Checked = True
                End If

                ' The final four reads fill the text boxes and leave any later lines untouched.
                MapType3.Text = .ReadLine()
                Password3.Text = .ReadLine()
                Rcon3.Text = .ReadLine()
                ServerName3.Text = .ReadLine()
            End With

            reader1B.Close()
            Stream1B.Close()
            '################################

            If System.IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream2B As New System.IO.FileStream("main\CDSP\3sSettingsMaps.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader2B As New System.IO.StreamReader(Stream2B)

            ' With AddOrLoad3 unchecked, loading slot 3 discards maps that came from any earlier
            ' load.
            If AddOrLoad3.Checked = True Then
            Else
                MapList3.Items.Clear()
            End If

            Do While reader2B.Peek <> -1
                MapList3.Items.Add(reader2B.ReadLine)
            Loop

            reader2B.Close()
            Stream2B.Close()
            '################################
        End If

        ' This branch handles Server 4, using the C suffix and files that start with "4".
        If LoadSettings3.Text = "Server 4" Then
            If System.IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream1C As New System.IO.FileStream("main\CDSP\4sSettingsServer.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader1C As New System.IO.StreamReader(Stream1C)

            ' The read order below must stay in step with the other four branches, since all of
            ' them share one layout.
            If reader1C.ReadLine() = "Internet: On" Then
                Internet3.Checked = True
            Else
                Lan3.Checked = True
            End If

            With reader1C
                IpNumber3.Text = .ReadLine()
                PortNumber3.Text = .ReadLine()
                QueryNumber3.Text = .ReadLine()
                MaxClients3.Text = .ReadLine()
                DmKillLimit3.Text = .ReadLine()
                TdmKillLimit3.Text = .ReadLine()
                CtfScoreLimit3.Text = .ReadLine()
                HqScoreLimit3.Text = .ReadLine()
                SdScoreLimit3.Text = .ReadLine()

                ' An exact ": 1" match checks Yes; anything else, including the end of the file,
                ' checks No.
                If reader1C.ReadLine() = "Allow Download: 1" Then
                    DownloadYes3.Checked = True
                Else
                    DownloadNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes3.Checked = True
                Else
                    AutoBalanceNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Cheats: 1" Then
                    CheatsYes3.Checked = True
                Else
                    CheatsNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes3.Checked = True
                Else
                    FriendlyNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes3.Checked = True
                Else
                    DisableNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Force Respawn: 1" Then
                    ForceYes3.Checked = True
                Else
                    ForceNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Blood: 1" Then
                    BloodYes3.Checked = True
                Else
                    BloodNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes3.Checked = True
                Else
                    DeadChatNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes3.Checked = True
                Else
                    KillCamNo3.Checked = True
                End If

                If reader1C.ReadLine() = "Running: 1" Then
                    RunYes3.Checked = True
                Else
                    RunNo3.Checked = True
                End If

                MapType3.Text = .ReadLine()
                Password3.Text = .ReadLine()
                Rcon3.Text = .ReadLine()
                ServerName3.Text = .ReadLine()
            End With

            reader1C.Close()
            Stream1C.Close()
            '################################

            If System.IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream2C As New System.IO.FileStream("main\CDSP\4sSettingsMaps.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader2C As New System.IO.StreamReader(Stream2C)

            ' The append-or-replace behaviour is the same for slot 4.
            If AddOrLoad3.Checked = True Then
            Else
                MapList3.Items.Clear()
            End If

            ' Map lines are added without trimming, so trailing spaces in the file stay part of
            ' the item text.
            Do While reader2C.Peek <> -1
                MapList3.Items.Add(reader2C.ReadLine)
            Loop

            reader2C.Close()
            Stream2C.Close()
            '################################
        End If

        ' This branch handles Server 5, the last accepted value in the guard at the top of the
        ' method.
        If LoadSettings3.Text = "Server 5" Then
            If System.IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim Stream1D As New System.IO.FileStream("main\CDSP\5sSettingsServer.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader1D As New System.IO.StreamReader(Stream1D)

            ' Slot 5 parses the network mode line in the same way as the other slots.
            If reader1D.ReadLine() = "Internet: On" Then
                Internet3.Checked = True
            Else
                Lan3.Checked = True
            End If

            With reader1D
                IpNumber3.Text = .ReadLine()
                PortNumber3.Text = .ReadLine()
                QueryNumber3.Text = .ReadLine()
                MaxClients3.Text = .ReadLine()
                DmKillLimit3.Text = .ReadLine()
                TdmKillLimit3.Text = .ReadLine()
                CtfScoreLimit3.Text = .ReadLine()
                HqScoreLimit3.Text = .ReadLine()
                SdScoreLimit3.Text = .ReadLine()

                ' The ten toggle lines are read and matched exactly as in the other slots.
                If reader1D.ReadLine() = "Allow Download: 1" Then
                    DownloadYes3.Checked = True
                Else
                    DownloadNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes3.Checked = True
                Else
                    AutoBalanceNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Cheats: 1" Then
                    CheatsYes3.Checked = True
                Else
                    CheatsNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes3.Checked = True
                Else
                    FriendlyNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes3.Checked = True
                Else
                    DisableNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Force Respawn: 1" Then
                    ForceYes3.Checked = True
                Else
                    ForceNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Blood: 1" Then
                    BloodYes3.Checked = True
                Else
                    BloodNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes3.Checked = True
                Else
                    DeadChatNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes3.Checked = True
                Else
                    KillCamNo3.Checked = True
                End If

                If reader1D.ReadLine() = "Running: 1" Then
                    RunYes3.Checked = True
                Else
                    RunNo3.Checked = True
                End If

                ' These four reads finish the slot 5 server file.
                MapType3.Text = .ReadLine()
                Password3.Text = .ReadLine()
                Rcon3.Text = .ReadLine()
                ServerName3.Text = .ReadLine()
            End With

            reader1D.Close()
            Stream1D.Close()
            '################################

            If System.IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            ' The map file for slot 5 is read only after its server file has been closed.
            Dim Stream2D As New System.IO.FileStream("main\CDSP\5sSettingsMaps.CDSP", IO.FileMode.Open, IO.FileAccess.Read)
            Dim reader2D As New System.IO.StreamReader(Stream2D)

            ' Checking AddOrLoad3 lets maps from several slots be combined by loading them one
            ' after another.
            If AddOrLoad3.Checked = True Then
            Else
                MapList3.Items.Clear()
            End If

            ' The loop stops at the end of the stream, leaving the map list as the last thing
            ' updated by the click.
            Do While reader2D.Peek <> -1
                MapList3.Items.Add(reader2D.ReadLine)
            Loop

            reader2D.Close()
            Stream2D.Close()
            '################################
        End If
    End Sub
End Class
