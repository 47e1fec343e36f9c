Imports System.IO

Partial Public Class CDSP
    Inherits System.Windows.Forms.Form


#Region "Menu Tab Button"

#Region "Save Load"

#Region "Load Settings Button"

    ''' <summary>
    ''' Restores one of five saved server setups into the form from two files: a fixed-layout
    ''' settings file and a maps file with one map per line. Both files are only read here.
    ''' </summary>
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click

        ' The selection must match one of the five labels exactly; text typed into the box, or a
        ' label with different case or spacing, is turned away before any file is opened. The Then
        ' branch is empty; only the Else acts.
        If LoadSettings2.Text = "Server 1" _
        Or LoadSettings2.Text = "Server 2" _
        Or LoadSettings2.Text = "Server 3" _
        Or LoadSettings2.Text = "Server 4" _
        Or LoadSettings2.Text = "Server 5" Then
        Else
            ' Exiting here leaves every field on the form unchanged.
            MsgBox("Error. Please select a correct value from the settings list.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
        End If

        ' Each of the five branches is the same code with a different leading digit in the file
        ' names; "Server 3" reads 3sSettingsServer.CDSP and 3sSettingsMaps.CDSP. A change to the
        ' file layout has to be made in all five. The paths are relative, so they resolve against
        ' the process's current directory, which need not be the folder holding the executable.
        If LoadSettings2.Text = "Server 1" Then

            'File Existence Check
            If IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") Then

            Else
                ' OkOnly has the value zero, so adding it to Exclamation gives the same dialog as
                ' Exclamation alone: a single OK button with a warning icon.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream2 As FileStream = New FileStream("main\CDSP\1sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ' The reader detects a byte order mark and otherwise decodes as UTF-8. Closing it also
            ' closes the FileStream beneath it, so the FileStream.Close that follows has no
            ' further effect.
            Dim MyStreamReader2 As StreamReader = New StreamReader(MyFileStream2)

            ' The reads in this block follow a fixed order of 24 lines. They are the connection
            ' type, four connection fields, five limits, ten Yes/No switches, and then map type,
            ' password, Rcon and server name.
            With MyStreamReader2
                'Connection - Restore
                If MyStreamReader2.ReadLine = "Internet: On" Then
                    ' Only a first line of exactly "Internet: On" picks Internet2. "Internet:
                    ' Off", a blank line, or Nothing from an empty file picks Lan2. Checking
                    ' Internet2 raises its CheckedChanged event, whose handler in this class has
                    ' an empty body.
                    Internet2.Checked = True
                Else
                    Lan2.Checked = True
                End If
                ' Once the file runs out, ReadLine returns Nothing, and a TextBox given Nothing
                ' shows an empty string, so a short file blanks the remaining text fields instead
                ' of keeping their old values.
                IpNumber2.Text = .ReadLine
                ' Values are copied as text with no number check, so a non-numeric port, client
                ' count or limit in the file appears in the form as stored.
                PortNumber2.Text = .ReadLine
                ' This is the 4th line. A file missing its 3rd line would put this value into
                ' PortNumber2 and shift every later line by one.
                QueryNumber2.Text = .ReadLine
                ' The 5th line is the last of the connection group, and the five limits follow it.
                MaxClients2.Text = .ReadLine
                'Limits - Restore
                DmKillLimit2.Text = .ReadLine
                ' The 7th to 10th lines fill the remaining limits in control order. ReadLine keeps
                ' leading and trailing spaces, so "25 " lands in the box with its space.
                TdmKillLimit2.Text = .ReadLine
                CtfScoreLimit2.Text = .ReadLine
                HqScoreLimit2.Text = .ReadLine
                ' The 10th line is the last text field before the switches. A file that ends here
                ' sets every switch below to No, since Nothing matches no label.
                SdScoreLimit2.Text = .ReadLine
                'Toggles - Restore
                If MyStreamReader2.ReadLine = "Allow Download: 1" Then
                    ' Only the exact text "Allow Download: 1" checks DownloadYes2. "Allow
                    ' Download: 0", "Allow Download: 1 " with a trailing space, or Nothing past
                    ' the end of the file all check DownloadNo2.
                    DownloadYes2.Checked = True
                Else
                    DownloadNo2.Checked = True
                End If
                ' The 12th line is stored under the label "Team Balance" even though the controls
                ' are named AutoBalance, so the file must carry that label.
                If MyStreamReader2.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes2.Checked = True
                Else
                    AutoBalanceNo2.Checked = True
                End If
                ' Each switch reads its own line whether or not it matches, so a wrong label still
                ' consumes the line and keeps later switches aligned with theirs.
                If MyStreamReader2.ReadLine = "Cheats: 1" Then
                    CheatsYes2.Checked = True
                Else
                    CheatsNo2.Checked = True
                End If
                ' The 14th to 19th lines repeat the same pattern, and each line is consumed by
                ' exactly one ReadLine inside the If test.
                If MyStreamReader2.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes2.Checked = True
                Else
                    FriendlyNo2.Checked = True
                End If
                ' The whole of "Disable Client Consoles: 1", spaces included, must match for
                ' DisableYes2 to be checked.
                If MyStreamReader2.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes2.Checked = True
                Else
                    DisableNo2.Checked = True
                End If
                If MyStreamReader2.ReadLine = "Force Respawn: 1" Then
                    ForceYes2.Checked = True
                Else
                    ForceNo2.Checked = True
                End If
                If MyStreamReader2.ReadLine = "Blood: 1" Then
                    BloodYes2.Checked = True
                Else
                    BloodNo2.Checked = True
                End If
                If MyStreamReader2.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes2.Checked = True
                Else
                    DeadChatNo2.Checked = True
                End If
                If MyStreamReader2.ReadLine = "Kill Cam: 1" Then
                    KillCamYes2.Checked = True
                Else
                    KillCamNo2.Checked = True
                End If
                ' The 20th line is the last switch, and after this test the reader stands at the
                ' 21st line.
                If MyStreamReader2.ReadLine = "Running: 1" Then
                    RunYes2.Checked = True
                Else
                    RunNo2.Checked = True
                End If
                'Others - Restore
                MapType2.Text = .ReadLine
                ' Password2 and Rcon2 get their values as stored, in plain text, with no decoding
                ' step.
                Password2.Text = .ReadLine
                Rcon2.Text = .ReadLine
                ' The 24th line is the final read. Anything after it in the file is left unread
                ' when the reader is closed.
                ServerName2.Text = .ReadLine

            End With

            'End
            MyStreamReader2.Close() : MyFileStream2.Close()

            'File Existence Check
            If IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") Then

            Else
                ' Reaching this exit after the settings above were applied leaves slot 1's
                ' settings on the form beside the map list that was there before the click.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream3 As FileStream = New FileStream("main\CDSP\1sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ' The maps file has no header and no fixed length; every line is taken as one map
            ' name.
            Dim MyStreamReader3 As StreamReader = New StreamReader(MyFileStream3)

            ' Inside this block, .ReadLine and MyStreamReader3.Peek refer to the same reader, so
            ' every Peek looks at the line the next ReadLine will return.
            With MyStreamReader3
                ' When AddOrLoad2 is checked the saved maps are appended to what is already
                ' listed, with no duplicate check, so loading the same server twice in this mode
                ' lists each map twice. When it is unchecked the list is cleared first.
                If AddOrLoad2.Checked = True Then
                Else
                    MapList2.Items.Clear()
                End If
                ' Peek returns -1 only at the end of the stream, so every remaining line becomes
                ' an item, blank lines in the middle included. A final line break does not add an
                ' empty item: a file holding "a", a line break, "b" and a line break adds two
                ' items. An empty file adds nothing, which after the Clear above leaves the list
                ' empty.
                While Not MyStreamReader3.Peek = -1
                    'Maps - Restore
                    MapList2.Items.Add(.ReadLine)
                End While
            End With

            'End
            MyStreamReader3.Close() : MyFileStream3.Close()

        End If

        ' Same layout as the Server 1 branch, reading 2sSettingsServer.CDSP and then
        ' 2sSettingsMaps.CDSP.
        If LoadSettings2.Text = "Server 2" Then

            'File Existence Check
            If IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream4 As FileStream = New FileStream("main\CDSP\2sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ' Slot 2 repeats the slot 1 steps with its own stream variables, and only the leading
            ' digit of the file names differs.
            Dim MyStreamReader4 As StreamReader = New StreamReader(MyFileStream4)

            ' The order is the same 24-line order as the first branch, writing into the same
            ' controls, so loading slot 2 replaces whatever any earlier load put there.
            With MyStreamReader4
                'Connection - Restore
                If MyStreamReader4.ReadLine = "Internet: On" Then
                    Internet2.Checked = True
                Else
                    Lan2.Checked = True
                End If
                IpNumber2.Text = .ReadLine
                PortNumber2.Text = .ReadLine
                QueryNumber2.Text = .ReadLine
                MaxClients2.Text = .ReadLine
                'Limits - Restore
                DmKillLimit2.Text = .ReadLine
                TdmKillLimit2.Text = .ReadLine
                CtfScoreLimit2.Text = .ReadLine
                HqScoreLimit2.Text = .ReadLine
                SdScoreLimit2.Text = .ReadLine
                'Toggles - Restore
                If MyStreamReader4.ReadLine = "Allow Download: 1" Then
                    DownloadYes2.Checked = True
                Else
                    DownloadNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes2.Checked = True
                Else
                    AutoBalanceNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Cheats: 1" Then
                    CheatsYes2.Checked = True
                Else
                    CheatsNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes2.Checked = True
                Else
                    FriendlyNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes2.Checked = True
                Else
                    DisableNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Force Respawn: 1" Then
                    ForceYes2.Checked = True
                Else
                    ForceNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Blood: 1" Then
                    BloodYes2.Checked = True
                Else
                    BloodNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes2.Checked = True
                Else
                    DeadChatNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Kill Cam: 1" Then
                    KillCamYes2.Checked = True
                Else
                    KillCamNo2.Checked = True
                End If
                If MyStreamReader4.ReadLine = "Running: 1" Then
                    RunYes2.Checked = True
                Else
                    RunNo2.Checked = True
                End If
                'Others - Restore
                MapType2.Text = .ReadLine
                Password2.Text = .ReadLine
                Rcon2.Text = .ReadLine
                ' This is the last of the 24 reads for slot 2.
                ServerName2.Text = .ReadLine

            End With

            'End
            MyStreamReader4.Close() : MyFileStream4.Close()

            'File Existence Check
            If IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") Then

            Else
                ' If 2sSettingsServer.CDSP exists but 2sSettingsMaps.CDSP does not, the form shows
                ' slot 2's settings with the maps listed before the click.
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream5 As FileStream = New FileStream("main\CDSP\2sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader5 As StreamReader = New StreamReader(MyFileStream5)

            With MyStreamReader5
                ' The same AddOrLoad2 state governs every slot. When it is checked, loading slot 1
                ' and then slot 2 lists slot 1's maps followed by slot 2's, while the settings
                ' fields show slot 2 only.
                If AddOrLoad2.Checked = True Then
                Else
                    MapList2.Items.Clear()
                End If
                ' Peek looks at the next character without consuming it, so the ReadLine in the
                ' loop still receives the whole line.
                While Not MyStreamReader5.Peek = -1
                    'Maps - Restore
                    MapList2.Items.Add(.ReadLine)
                End While
            End With

            'End
            MyStreamReader5.Close() : MyFileStream5.Close()

        End If

        ' Same layout as the Server 1 branch, reading 3sSettingsServer.CDSP and then
        ' 3sSettingsMaps.CDSP.
        If LoadSettings2.Text = "Server 3" Then

            'File Existence Check
            If IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream6 As FileStream = New FileStream("main\CDSP\3sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader6 As StreamReader = New StreamReader(MyFileStream6)

            ' This is the third copy of the sequence. A field added to the layout needs a ReadLine
            ' at the same position here and in the other four branches.
            With MyStreamReader6
                'Connection - Restore
                If MyStreamReader6.ReadLine = "Internet: On" Then
                    Internet2.Checked = True
                Else
                    Lan2.Checked = True
                End If
                IpNumber2.Text = .ReadLine
                PortNumber2.Text = .ReadLine
                QueryNumber2.Text = .ReadLine
                MaxClients2.Text = .ReadLine
                'Limits - Restore
                DmKillLimit2.Text = .ReadLine
                TdmKillLimit2.Text = .ReadLine
                CtfScoreLimit2.Text = .ReadLine
                HqScoreLimit2.Text = .ReadLine
                SdScoreLimit2.Text = .ReadLine
                'Toggles - Restore
                If MyStreamReader6.ReadLine = "Allow Download: 1" Then
                    DownloadYes2.Checked = True
                Else
                    DownloadNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes2.Checked = True
                Else
                    AutoBalanceNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Cheats: 1" Then
                    CheatsYes2.Checked = True
                Else
                    CheatsNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes2.Checked = True
                Else
                    FriendlyNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes2.Checked = True
                Else
                    DisableNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Force Respawn: 1" Then
                    ForceYes2.Checked = True
                Else
                    ForceNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Blood: 1" Then
                    BloodYes2.Checked = True
                Else
                    BloodNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes2.Checked = True
                Else
                    DeadChatNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Kill Cam: 1" Then
                    KillCamYes2.Checked = True
                Else
                    KillCamNo2.Checked = True
                End If
                If MyStreamReader6.ReadLine = "Running: 1" Then
                    RunYes2.Checked = True
                Else
                    RunNo2.Checked = True
                End If
                'Others - Restore
                MapType2.Text = .ReadLine
                Password2.Text = .ReadLine
                Rcon2.Text = .ReadLine
                ServerName2.Text = .ReadLine

            End With

            'End
            MyStreamReader6.Close() : MyFileStream6.Close()

            'File Existence Check
            If IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream7 As FileStream = New FileStream("main\CDSP\3sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader7 As StreamReader = New StreamReader(MyFileStream7)

            With MyStreamReader7
                ' When this box is unchecked, the Clear below drops maps from any earlier load
                ' before slot 3's list is read.
                If AddOrLoad2.Checked = True Then
                Else
                    MapList2.Items.Clear()
                End If
                ' Each item is the line without its line break characters, because ReadLine strips
                ' a CR, LF or CR LF ending.
                While Not MyStreamReader7.Peek = -1
                    'Maps - Restore
                    MapList2.Items.Add(.ReadLine)
                End While
            End With

            'End
            MyStreamReader7.Close() : MyFileStream7.Close()

        End If

        ' Same layout as the Server 1 branch, reading 4sSettingsServer.CDSP and then
        ' 4sSettingsMaps.CDSP.
        If LoadSettings2.Text = "Server 4" Then

            'File Existence Check
            If IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream8 As FileStream = New FileStream("main\CDSP\4sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader8 As StreamReader = New StreamReader(MyFileStream8)

            ' For slot 4 the order of the ReadLine calls alone decides which control each line
            ' fills, since no label is read for the text fields.
            With MyStreamReader8
                'Connection - Restore
                If MyStreamReader8.ReadLine = "Internet: On" Then
                    Internet2.Checked = True
                Else
                    Lan2.Checked = True
                End If
                IpNumber2.Text = .ReadLine
                PortNumber2.Text = .ReadLine
                QueryNumber2.Text = .ReadLine
                MaxClients2.Text = .ReadLine
                'Limits - Restore
                DmKillLimit2.Text = .ReadLine
                TdmKillLimit2.Text = .ReadLine
                CtfScoreLimit2.Text = .ReadLine
                HqScoreLimit2.Text = .ReadLine
                SdScoreLimit2.Text = .ReadLine
                'Toggles - Restore
                If MyStreamReader8.ReadLine = "Allow Download: 1" Then
                    DownloadYes2.Checked = True
                Else
                    DownloadNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes2.Checked = True
                Else
                    AutoBalanceNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Cheats: 1" Then
                    CheatsYes2.Checked = True
                Else
                    CheatsNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes2.Checked = True
                Else
                    FriendlyNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes2.Checked = True
                Else
                    DisableNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Force Respawn: 1" Then
                    ForceYes2.Checked = True
                Else
                    ForceNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Blood: 1" Then
                    BloodYes2.Checked = True
                Else
                    BloodNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes2.Checked = True
                Else
                    DeadChatNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Kill Cam: 1" Then
                    KillCamYes2.Checked = True
                Else
                    KillCamNo2.Checked = True
                End If
                If MyStreamReader8.ReadLine = "Running: 1" Then
                    RunYes2.Checked = True
                Else
                    RunNo2.Checked = True
                End If
                'Others - Restore
                MapType2.Text = .ReadLine
                Password2.Text = .ReadLine
                Rcon2.Text = .ReadLine
                ServerName2.Text = .ReadLine

            End With

            'End
            MyStreamReader8.Close() : MyFileStream8.Close()

            'File Existence Check
            If IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream9 As FileStream = New FileStream("main\CDSP\4sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ' This stream is opened only after the settings stream of this branch was closed, so
            ' one file is held at a time.
            Dim MyStreamReader9 As StreamReader = New StreamReader(MyFileStream9)

            With MyStreamReader9
                If AddOrLoad2.Checked = True Then
                Else
                    MapList2.Items.Clear()
                End If
                While Not MyStreamReader9.Peek = -1
                    'Maps - Restore
                    MapList2.Items.Add(.ReadLine)
                End While
            End With

            'End
            MyStreamReader9.Close() : MyFileStream9.Close()

        End If

        ' Same layout as the Server 1 branch, reading 5sSettingsServer.CDSP and then
        ' 5sSettingsMaps.CDSP.
        If LoadSettings2.Text = "Server 5" Then

            'File Existence Check
            If IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream10 As FileStream = New FileStream("main\CDSP\5sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader10 As StreamReader = New StreamReader(MyFileStream10)

            ' Slot 5 is the last branch, so when LoadSettings2 reads "Server 5" the four earlier
            ' tests have all been evaluated and skipped by this point.
            With MyStreamReader10
                'Connection - Restore
                If MyStreamReader10.ReadLine = "Internet: On" Then
                    Internet2.Checked = True
                Else
                    Lan2.Checked = True
                End If
                IpNumber2.Text = .ReadLine
                PortNumber2.Text = .ReadLine
                QueryNumber2.Text = .ReadLine
                MaxClients2.Text = .ReadLine
                'Limits - Restore
                DmKillLimit2.Text = .ReadLine
                TdmKillLimit2.Text = .ReadLine
                CtfScoreLimit2.Text = .ReadLine
                HqScoreLimit2.Text = .ReadLine
                SdScoreLimit2.Text = .ReadLine
                'Toggles - Restore
                If MyStreamReader10.ReadLine = "Allow Download: 1" Then
                    DownloadYes2.Checked = True
                Else
                    DownloadNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes2.Checked = True
                Else
                    AutoBalanceNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Cheats: 1" Then
                    CheatsYes2.Checked = True
                Else
                    CheatsNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes2.Checked = True
                Else
                    FriendlyNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes2.Checked = True
                Else
                    DisableNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Force Respawn: 1" Then
                    ForceYes2.Checked = True
                Else
                    ForceNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Blood: 1" Then
                    BloodYes2.Checked = True
                Else
                    BloodNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes2.Checked = True
                Else
                    DeadChatNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Kill Cam: 1" Then
                    KillCamYes2.Checked = True
                Else
                    KillCamNo2.Checked = True
                End If
                If MyStreamReader10.ReadLine = "Running: 1" Then
                    RunYes2.Checked = True
                Else
                    RunNo2.Checked = True
                End If
                'Others - Restore
                MapType2.Text = .ReadLine
                Password2.Text = .ReadLine
                Rcon2.Text = .ReadLine
                ' After this read, any remaining lines of 5sSettingsServer.CDSP are left unread.
                ServerName2.Text = .ReadLine

            End With

            'End
            MyStreamReader10.Close() : MyFileStream10.Close()

            'File Existence Check
            If IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner") : Exit Sub
            End If

            'Variables
            Dim MyFileStream11 As FileStream = New FileStream("main\CDSP\5sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim MyStreamReader11 As StreamReader = New StreamReader(MyFileStream11)

            With MyStreamReader11
                ' As in every branch, this test runs after the settings are already on the form,
                ' so only the map list depends on AddOrLoad2.
                If AddOrLoad2.Checked = True Then
                Else
                    MapList2.Items.Clear()
                End If
                ' The loop reads to the end of 5sSettingsMaps.CDSP, and the reader and its file
                ' are closed only after the last line has been added.
                While Not MyStreamReader11.Peek = -1
                    'Maps - Restore
                    MapList2.Items.Add(.ReadLine)
                End While
            End With

            'End
            MyStreamReader11.Close() : MyFileStream11.Close()

        End If

    End Sub

#End Region

#End Region

#End Region


End Class
