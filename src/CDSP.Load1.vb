Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from the saved setup picked in LoadSettings1, then replaces or extends
    ''' MapList1 from that setup's map file. Each of the five slots reads its own pair of files,
    ''' nsSettingsServer.CDSP and nsSettingsMaps.CDSP, where n is the slot number.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        'Make sure the loading file is correct
        If LoadSettings1.Text = "Server 1" Or LoadSettings1.Text = "Server 2" Or LoadSettings1.Text = "Server 3" Or LoadSettings1.Text = "Server 4" Or LoadSettings1.Text = "Server 5" Then

        Else
            ' Reached when the combo box text is anything other than the five exact slot names,
            ' including an empty or hand-typed value. Nothing on the form has changed yet.
            MsgBox("Error. Please select a correct value from the settings list.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            ' Without this exit the click would fall through five If blocks that each test the
            ' same text, none would match, and the user would get no sign that nothing was loaded.
            Exit Sub
        End If

        'Only load settings for this server
        If LoadSettings1.Text = "Server 1" Then
            'Check if the file exists
            If System.IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") = True Then

            Else
                ' No file has been opened on this path, so leaving here changes nothing on the
                ' form.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                ' Exists is checked first because the FileStream constructor with FileMode.Open
                ' throws FileNotFoundException for a missing file, and this handler has no Try
                ' block to catch it.
                Exit Sub
            End If

            ' The path is relative, so it resolves against the process's current working
            ' directory, not the folder of the executable.
            Dim File As New System.IO.FileStream("main\CDSP\1sSettingsServer.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' The reader decodes as UTF-8 unless the file starts with a byte order mark for
            ' another Unicode encoding.
            Dim SR As New System.IO.StreamReader(File)
            ' The reads below follow a fixed 24-line layout: the 1st line is the connection type,
            ' the 2nd to 10th are nine text fields, the 11th to 20th are ten on/off switches, and
            ' the 21st to 24th are four more text fields.
            With SR
                ' Only a first line of exactly "Internet: On" selects Internet1. "Internet: Off",
                ' a blank line, or an empty file, where ReadLine returns Nothing, all select Lan1.
                If SR.ReadLine = "Internet: On" Then
                    Internet1.Checked = True
                Else
                    Lan1.Checked = True
                End If
                ' SR.ReadLine and .ReadLine inside this With block are the same call on the same
                ' reader, and each one consumes the next line.
                IpNumber1.Text = .ReadLine
                ' Each field takes whatever line sits at its position. A file with one line
                ' missing or added shifts every later value into the wrong field: without the port
                ' line, for example, the query value ends up in PortNumber1.
                PortNumber1.Text = .ReadLine
                ' The 4th line is shown as read, with no range check, just like the port.
                QueryNumber1.Text = .ReadLine
                ' Text is copied as read with no number check, so a limit field can receive any
                ' text. A file that ends early leaves the remaining text fields empty.
                MaxClients1.Text = .ReadLine
                ' ReadLine does not trim, so a stored value such as "50 " with a trailing space
                ' reaches the text box with that space.
                DmKillLimit1.Text = .ReadLine
                TdmKillLimit1.Text = .ReadLine
                CtfScoreLimit1.Text = .ReadLine
                HqScoreLimit1.Text = .ReadLine
                ' The 10th line is the last text line before the switches. If the file has only
                ' ten lines, every switch below falls to its No button, because Nothing never
                ' equals a label.
                SdScoreLimit1.Text = .ReadLine
                ' Each switch is on only when its line is exactly its label followed by ": 1". A
                ' "0", any other text, or a line beyond the end of the file turns it off.
                If SR.ReadLine = "Allow Download: 1" Then
                    DownloadYes1.Checked = True
                Else
                    DownloadNo1.Checked = True
                End If
                ' The 12th line is stored under the label "Team Balance", not the AutoBalance name
                ' of the controls, so the file must carry this exact text for AutoBalanceYes1 to
                ' be chosen.
                If SR.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes1.Checked = True
                Else
                    AutoBalanceNo1.Checked = True
                End If
                ' On the 13th line, "Cheats: 1" checks CheatsYes1, while "Cheats: 0" or "Cheats: 1
                ' " with a trailing space checks CheatsNo1.
                If SR.ReadLine = "Cheats: 1" Then
                    CheatsYes1.Checked = True
                Else
                    CheatsNo1.Checked = True
                End If
                ' Each switch consumes its own line whether or not it matches, so a line with an
                ' unexpected label still keeps the later switches aligned with their lines.
                If SR.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes1.Checked = True
                Else
                    FriendlyNo1.Checked = True
                End If
                ' Every character of "Disable Client Consoles: 1" must match, spaces included, for
                ' DisableYes1 to be chosen.
                If SR.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes1.Checked = True
                Else
                    DisableNo1.Checked = True
                End If
                ' The 16th to 19th lines use the same rule, one label per line, in the order Force
                ' Respawn, Blood, Dead Chat, Kill Cam.
                If SR.ReadLine = "Force Respawn: 1" Then
                    ForceYes1.Checked = True
                Else
                    ForceNo1.Checked = True
                End If
                If SR.ReadLine = "Blood: 1" Then
                    BloodYes1.Checked = True
                Else
                    BloodNo1.Checked = True
                End If
                If SR.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes1.Checked = True
                Else
                    DeadChatNo1.Checked = True
                End If
                If SR.ReadLine = "Kill Cam: 1" Then
                    KillCamYes1.Checked = True
                Else
                    KillCamNo1.Checked = True
                End If
                ' The 20th line is the last switch, and after this test the reader stands at the
                ' 21st line.
                If SR.ReadLine = "Running: 1" Then
                    RunYes1.Checked = True
                Else
                    RunNo1.Checked = True
                End If
                ' The 21st line is copied into MapType1.Text with no check against any list of
                ' known types.
                MapType1.Text = .ReadLine
                ' Password and Rcon values come back exactly as stored in the file, in plain text,
                ' with no decoding step.
                Password1.Text = .ReadLine
                Rcon1.Text = .ReadLine
                ' The 24th line is the last one read. Any lines after it are left unread when the
                ' reader is closed.
                ServerName1.Text = .ReadLine
            End With
            ' Closing the reader also closes File, so the following Close has no further effect.
            SR.Close()
            File.Close()

            'Check if the maps file exists
            If System.IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") = True Then

            Else
                ' The server settings are already on the form at this point, so a missing map file
                ' leaves the newly loaded settings next to the old map list.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            ' The map file is opened only after the settings file has been closed, so at most one
            ' file is held open at a time.
            Dim File2 As New System.IO.FileStream("main\CDSP\1sSettingsMaps.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR2 As New System.IO.StreamReader(File2)
            ' When AddOrLoad1 is checked, the file's maps are appended after the existing entries
            ' with no check for duplicates. When it is unchecked, the list is replaced.
            If AddOrLoad1.Checked = False Then
                ' Because the list is cleared before the loop, an empty map file leaves MapList1
                ' empty rather than unchanged when AddOrLoad1 is unchecked.
                MapList1.Items.Clear()
            End If
            ' Peek returns -1 only at the end of the stream, so an empty file adds nothing. A
            ' blank line in the middle adds an empty entry, while a single final line break adds
            ' no extra entry.
            While SR2.Peek <> -1
                ' Items keep file order and go after any kept entries. With two maps already
                ' listed and a three-line file in add mode, MapList1 ends with five items.
                MapList1.Items.Add(SR2.ReadLine())
            End While
            ' SR2 is closed only after the loop has reached the end of the file, so the whole map
            ' list is read before the file is released.
            SR2.Close()
            File2.Close()
        End If
        ' Same steps as Server 1 with the "2" file pair. Any change to the file layout or map
        ' handling has to be repeated in all five blocks.
        If LoadSettings1.Text = "Server 2" Then
            'Check if the file exists
            If System.IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File As New System.IO.FileStream("main\CDSP\2sSettingsServer.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR As New System.IO.StreamReader(File)
            ' This block reads the same 24-line layout into the same controls as the Server 1
            ' block, with only the file name changed. Loading slot 2 therefore overwrites whatever
            ' slot was shown before.
            With SR
                If SR.ReadLine = "Internet: On" Then
                    Internet1.Checked = True
                Else
                    Lan1.Checked = True
                End If
                IpNumber1.Text = .ReadLine
                PortNumber1.Text = .ReadLine
                QueryNumber1.Text = .ReadLine
                MaxClients1.Text = .ReadLine
                DmKillLimit1.Text = .ReadLine
                TdmKillLimit1.Text = .ReadLine
                CtfScoreLimit1.Text = .ReadLine
                HqScoreLimit1.Text = .ReadLine
                SdScoreLimit1.Text = .ReadLine
                If SR.ReadLine = "Allow Download: 1" Then
                    DownloadYes1.Checked = True
                Else
                    DownloadNo1.Checked = True
                End If
                If SR.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes1.Checked = True
                Else
                    AutoBalanceNo1.Checked = True
                End If
                If SR.ReadLine = "Cheats: 1" Then
                    CheatsYes1.Checked = True
                Else
                    CheatsNo1.Checked = True
                End If
                If SR.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes1.Checked = True
                Else
                    FriendlyNo1.Checked = True
                End If
                If SR.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes1.Checked = True
                Else
                    DisableNo1.Checked = True
                End If
                If SR.ReadLine = "Force Respawn: 1" Then
                    ForceYes1.Checked = True
                Else
                    ForceNo1.Checked = True
                End If
                If SR.ReadLine = "Blood: 1" Then
                    BloodYes1.Checked = True
                Else
                    BloodNo1.Checked = True
                End If
                If SR.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes1.Checked = True
                Else
                    DeadChatNo1.Checked = True
                End If
                If SR.ReadLine = "Kill Cam: 1" Then
                    KillCamYes1.Checked = True
                Else
                    KillCamNo1.Checked = True
                End If
                If SR.ReadLine = "Running: 1" Then
                    RunYes1.Checked = True
                Else
                    RunNo1.Checked = True
                End If
                MapType1.Text = .ReadLine
                Password1.Text = .ReadLine
                Rcon1.Text = .ReadLine
                ServerName1.Text = .ReadLine
            End With
            SR.Close()
            File.Close()

            'Check if the maps file exists
            If System.IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                ' If 2sSettingsServer.CDSP is present but 2sSettingsMaps.CDSP is not, the form
                ' shows slot 2's settings beside the map list from before the click.
                Exit Sub
            End If

            Dim File2 As New System.IO.FileStream("main\CDSP\2sSettingsMaps.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR2 As New System.IO.StreamReader(File2)
            ' Every slot uses the same AddOrLoad1 checkbox, so its state at click time decides
            ' replace or append for whichever file is loaded.
            If AddOrLoad1.Checked = False Then
                MapList1.Items.Clear()
            End If
            ' Peek looks at the next character without consuming it, so the ReadLine inside the
            ' loop still receives the whole line.
            While SR2.Peek <> -1
                MapList1.Items.Add(SR2.ReadLine())
            End While
            SR2.Close()
            File2.Close()
        End If
        ' Same steps as Server 1 with the "3" file pair.
        If LoadSettings1.Text = "Server 3" Then
            'Check if the file exists
            If System.IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File As New System.IO.FileStream("main\CDSP\3sSettingsServer.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR As New System.IO.StreamReader(File)
            ' This is the third copy of the read sequence. A field added to the layout needs a
            ' matching ReadLine at the same position here and in the other four blocks.
            With SR
                If SR.ReadLine = "Internet: On" Then
                    Internet1.Checked = True
                Else
                    Lan1.Checked = True
                End If
                IpNumber1.Text = .ReadLine
                PortNumber1.Text = .ReadLine
                QueryNumber1.Text = .ReadLine
                MaxClients1.Text = .ReadLine
                DmKillLimit1.Text = .ReadLine
                TdmKillLimit1.Text = .ReadLine
                CtfScoreLimit1.Text = .ReadLine
                HqScoreLimit1.Text = .ReadLine
                SdScoreLimit1.Text = .ReadLine
                If SR.ReadLine = "Allow Download: 1" Then
                    DownloadYes1.Checked = True
                Else
                    DownloadNo1.Checked = True
                End If
                If SR.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes1.Checked = True
                Else
                    AutoBalanceNo1.Checked = True
                End If
                If SR.ReadLine = "Cheats: 1" Then
                    CheatsYes1.Checked = True
                Else
                    CheatsNo1.Checked = True
                End If
                If SR.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes1.Checked = True
                Else
                    FriendlyNo1.Checked = True
                End If
                If SR.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes1.Checked = True
                Else
                    DisableNo1.Checked = True
                End If
                If SR.ReadLine = "Force Respawn: 1" Then
                    ForceYes1.Checked = True
                Else
                    ForceNo1.Checked = True
                End If
                If SR.ReadLine = "Blood: 1" Then
                    BloodYes1.Checked = True
                Else
                    BloodNo1.Checked = True
                End If
                If SR.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes1.Checked = True
                Else
                    DeadChatNo1.Checked = True
                End If
                If SR.ReadLine = "Kill Cam: 1" Then
                    KillCamYes1.Checked = True
                Else
                    KillCamNo1.Checked = True
                End If
                If SR.ReadLine = "Running: 1" Then
                    RunYes1.Checked = True
                Else
                    RunNo1.Checked = True
                End If
                MapType1.Text = .ReadLine
                Password1.Text = .ReadLine
                Rcon1.Text = .ReadLine
                ' This is the last of the 24 reads for slot 3, and lines past it in
                ' 3sSettingsServer.CDSP are ignored.
                ServerName1.Text = .ReadLine
            End With
            SR.Close()
            File.Close()

            'Check if the maps file exists
            If System.IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File2 As New System.IO.FileStream("main\CDSP\3sSettingsMaps.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR2 As New System.IO.StreamReader(File2)
            ' With AddOrLoad1 checked, loading slot 1 and then slot 3 lists slot 1's maps followed
            ' by slot 3's, while the settings fields show only slot 3.
            If AddOrLoad1.Checked = False Then
                MapList1.Items.Clear()
            End If
            While SR2.Peek <> -1
                MapList1.Items.Add(SR2.ReadLine())
            End While
            SR2.Close()
            File2.Close()
        End If
        ' Same steps as Server 1 with the "4" file pair.
        If LoadSettings1.Text = "Server 4" Then
            'Check if the file exists
            If System.IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File As New System.IO.FileStream("main\CDSP\4sSettingsServer.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR As New System.IO.StreamReader(File)
            ' For slot 4 the order of the ReadLine calls alone decides which control each text
            ' line fills, since no label is read or checked for the text fields.
            With SR
                If SR.ReadLine = "Internet: On" Then
                    Internet1.Checked = True
                Else
                    Lan1.Checked = True
                End If
                IpNumber1.Text = .ReadLine
                PortNumber1.Text = .ReadLine
                QueryNumber1.Text = .ReadLine
                MaxClients1.Text = .ReadLine
                DmKillLimit1.Text = .ReadLine
                TdmKillLimit1.Text = .ReadLine
                CtfScoreLimit1.Text = .ReadLine
                HqScoreLimit1.Text = .ReadLine
                SdScoreLimit1.Text = .ReadLine
                If SR.ReadLine = "Allow Download: 1" Then
                    DownloadYes1.Checked = True
                Else
                    DownloadNo1.Checked = True
                End If
                If SR.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes1.Checked = True
                Else
                    AutoBalanceNo1.Checked = True
                End If
                If SR.ReadLine = "Cheats: 1" Then
                    CheatsYes1.Checked = True
                Else
                    CheatsNo1.Checked = True
                End If
                If SR.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes1.Checked = True
                Else
                    FriendlyNo1.Checked = True
                End If
                If SR.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes1.Checked = True
                Else
                    DisableNo1.Checked = True
                End If
                If SR.ReadLine = "Force Respawn: 1" Then
                    ForceYes1.Checked = True
                Else
                    ForceNo1.Checked = True
                End If
                If SR.ReadLine = "Blood: 1" Then
                    BloodYes1.Checked = True
                Else
                    BloodNo1.Checked = True
                End If
                If SR.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes1.Checked = True
                Else
                    DeadChatNo1.Checked = True
                End If
                If SR.ReadLine = "Kill Cam: 1" Then
                    KillCamYes1.Checked = True
                Else
                    KillCamNo1.Checked = True
                End If
                If SR.ReadLine = "Running: 1" Then
                    RunYes1.Checked = True
                Else
                    RunNo1.Checked = True
                End If
                MapType1.Text = .ReadLine
                Password1.Text = .ReadLine
                Rcon1.Text = .ReadLine
                ServerName1.Text = .ReadLine
            End With
            SR.Close()
            File.Close()

            'Check if the maps file exists
            If System.IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File2 As New System.IO.FileStream("main\CDSP\4sSettingsMaps.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR2 As New System.IO.StreamReader(File2)
            ' When AddOrLoad1 is unchecked, this Clear drops maps from any earlier load before
            ' slot 4's list is read.
            If AddOrLoad1.Checked = False Then
                MapList1.Items.Clear()
            End If
            While SR2.Peek <> -1
                ' Items are added one at a time, and MapList1 receives each line as a string
                ' exactly as read from the file.
                MapList1.Items.Add(SR2.ReadLine())
            End While
            SR2.Close()
            File2.Close()
        End If
        ' Same steps as Server 1 with the "5" file pair.
        If LoadSettings1.Text = "Server 5" Then
            'Check if the file exists
            If System.IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File As New System.IO.FileStream("main\CDSP\5sSettingsServer.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR As New System.IO.StreamReader(File)
            ' Slot 5 is the last branch, so by the time it runs the four earlier If tests on
            ' LoadSettings1.Text have already been evaluated and skipped.
            With SR
                If SR.ReadLine = "Internet: On" Then
                    Internet1.Checked = True
                Else
                    Lan1.Checked = True
                End If
                IpNumber1.Text = .ReadLine
                PortNumber1.Text = .ReadLine
                QueryNumber1.Text = .ReadLine
                MaxClients1.Text = .ReadLine
                DmKillLimit1.Text = .ReadLine
                TdmKillLimit1.Text = .ReadLine
                CtfScoreLimit1.Text = .ReadLine
                HqScoreLimit1.Text = .ReadLine
                SdScoreLimit1.Text = .ReadLine
                If SR.ReadLine = "Allow Download: 1" Then
                    DownloadYes1.Checked = True
                Else
                    DownloadNo1.Checked = True
                End If
                If SR.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes1.Checked = True
                Else
                    AutoBalanceNo1.Checked = True
                End If
                If SR.ReadLine = "Cheats: 1" Then
                    CheatsYes1.Checked = True
                Else
                    CheatsNo1.Checked = True
                End If
                If SR.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes1.Checked = True
                Else
                    FriendlyNo1.Checked = True
                End If
                If SR.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes1.Checked = True
                Else
                    DisableNo1.Checked = True
                End If
                If SR.ReadLine = "Force Respawn: 1" Then
                    ForceYes1.Checked = True
                Else
                    ForceNo1.Checked = True
                End If
                If SR.ReadLine = "Blood: 1" Then
                    BloodYes1.Checked = True
                Else
                    BloodNo1.Checked = True
                End If
                If SR.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes1.Checked = True
                Else
                    DeadChatNo1.Checked = True
                End If
                If SR.ReadLine = "Kill Cam: 1" Then
                    KillCamYes1.Checked = True
                Else
                    KillCamNo1.Checked = True
                End If
                If SR.ReadLine = "Running: 1" Then
                    RunYes1.Checked = True
                Else
                    RunNo1.Checked = True
                End If
                MapType1.Text = .ReadLine
                Password1.Text = .ReadLine
                Rcon1.Text = .ReadLine
                ' After this read, any remaining contents of 5sSettingsServer.CDSP are not looked
                ' at.
                ServerName1.Text = .ReadLine
            End With
            SR.Close()
            File.Close()

            'Check if the maps file exists
            If System.IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") = True Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If

            Dim File2 As New System.IO.FileStream("main\CDSP\5sSettingsMaps.CDSP", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim SR2 As New System.IO.StreamReader(File2)
            If AddOrLoad1.Checked = False Then
                MapList1.Items.Clear()
            End If
            While SR2.Peek <> -1
                ' ReadLine returns the line without its CR, LF or CR LF ending, so items never
                ' carry line break characters.
                MapList1.Items.Add(SR2.ReadLine())
            End While
            SR2.Close()
            ' Both streams of this branch are closed before the handler returns, so no handle on
            ' the slot 5 files stays open after the load.
            File2.Close()
        End If
    End Sub

    ''' <summary>
    ''' This handler runs whenever Internet2 changes state, including when Load2_Click sets
    ''' Internet2.Checked, and its body is empty, so it adds no work.
    ''' </summary>
    Private Sub Internet2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Internet2.CheckedChanged

    End Sub
End Class
