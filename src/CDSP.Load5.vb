Option Explicit On
Imports System
Imports System.IO
Imports System.IO.File
Imports System.Windows.Forms

Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the profile picked in LoadSettings5 into this tab's controls, then fills MapList5 from
    ''' the matching maps file. Profile N reads "main\CDSP\NsSettingsServer.CDSP" and
    ''' "main\CDSP\NsSettingsMaps.CDSP", so "Server 3" uses the two files prefixed 3. The paths are
    ''' relative, so they resolve against the process's current directory, not the folder of the
    ''' executable.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        ' Only the five exact list texts pass. Typed text, a different case or an empty box shows
        ' the message and leaves every control unchanged. Because of this check exactly one of the
        ' five blocks below runs.
        If LoadSettings5.Text = "Server 1" Or LoadSettings5.Text = "Server 2" Or LoadSettings5.Text = "Server 3" Or LoadSettings5.Text = "Server 4" Or LoadSettings5.Text = "Server 5" Then

        Else
            ' The message box is modal, so the handler waits here until it is dismissed. Exit Sub
            ' then returns before any file is opened and before any control on the tab changes.
            MsgBox("Error. Please select a correct value from the settings list.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' The five blocks below are copies that differ only in the file prefix. A change to the
        ' file layout or to the map loading has to be made in all five.
        If LoadSettings5.Text = "Server 1" Then
            ' Checking first turns the usual missing-file case into a message, since opening with
            ' FileMode.Open throws when the file is absent.
            If System.IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") Then

            Else
                ' Returning here happens before anything is read. When the server file is absent,
                ' the tab keeps the values it already showed and the map list is left as it was.
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' FileMode.Open needs an existing file and FileAccess.Read only reads it, so loading a
            ' profile never creates or alters any file under main\CDSP.
            Dim Stream1 As FileStream = New FileStream("main\CDSP\1sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ' The reader wraps the stream with default StreamReader settings. The text is
            ' therefore decoded as UTF-8, unless a byte order mark at the start of the file names
            ' another encoding.
            Dim Reading1 As StreamReader = New StreamReader(Stream1)
            ' Inside this With block, the bare .ReadLine calls and the Reading1.ReadLine calls
            ' advance the same reader. The statement order below is therefore the file format: one
            ' file line per control, twenty-four lines in all, read strictly top to bottom.
            ' Swapping any two statements swaps which line feeds which control.
            With Reading1
                ' Anything other than exactly "Internet: On", including a missing line, selects
                ' LAN.
                If Reading1.ReadLine = "Internet: On" Then
                    ' Only the matching button of each pair is assigned here. Nothing in this
                    ' handler sets the other button of the pair to False.
                    Internet5.Checked = True
                Else
                    Lan5.Checked = True
                End If
                ' Text fields take the line as it stands, with no validation, so the port and
                ' limit boxes can receive non-numeric text. Once the file runs out ReadLine
                ' returns Nothing, so a short file leaves the remaining boxes blank.
                IpNumber5.Text = .ReadLine
                ' PortNumber5 takes the third line, right after the IP on the second. If a file
                ' lacks its IP line, the port lands in IpNumber5 and every later value moves one
                ' control earlier.
                PortNumber5.Text = .ReadLine
                QueryNumber5.Text = .ReadLine
                MaxClients5.Text = .ReadLine
                DmKillLimit5.Text = .ReadLine
                TdmKillLimit5.Text = .ReadLine
                CtfScoreLimit5.Text = .ReadLine
                HqScoreLimit5.Text = .ReadLine
                ' SdScoreLimit5 takes the tenth line, the last of the nine plain text lines that
                ' began with the IP on the second line.
                SdScoreLimit5.Text = .ReadLine
                ' Each switch compares the whole line, label included and case-sensitive. Any
                ' other content, such as "Allow Download: 0" or a missing line, selects the No
                ' button.
                If Reading1.ReadLine = "Allow Download: 1" Then
                    ' Download is the eleventh line of the file. The nine switches after it take
                    ' the twelfth to twentieth lines in the order written below, ending with
                    ' Running.
                    DownloadYes5.Checked = True
                Else
                    DownloadNo5.Checked = True
                End If
                If Reading1.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes5.Checked = True
                Else
                    AutoBalanceNo5.Checked = True
                End If
                ' Cheats is the thirteenth line. The label is part of the comparison, so a line
                ' holding only "1" still leaves CheatsNo5 selected.
                If Reading1.ReadLine = "Cheats: 1" Then
                    CheatsYes5.Checked = True
                Else
                    CheatsNo5.Checked = True
                End If
                If Reading1.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes5.Checked = True
                Else
                    FriendlyNo5.Checked = True
                End If
                ' No trimming is done before the comparison. "Disable Client Consoles: 1" followed
                ' by a trailing space therefore counts as No.
                If Reading1.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes5.Checked = True
                Else
                    DisableNo5.Checked = True
                End If
                If Reading1.ReadLine = "Force Respawn: 1" Then
                    ForceYes5.Checked = True
                Else
                    ForceNo5.Checked = True
                End If
                If Reading1.ReadLine = "Blood: 1" Then
                    BloodYes5.Checked = True
                Else
                    BloodNo5.Checked = True
                End If
                If Reading1.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes5.Checked = True
                Else
                    DeadChatNo5.Checked = True
                End If
                ' The condition calls ReadLine whether or not it matches, so each switch always
                ' consumes exactly one line. A line that fails to match never shifts the lines
                ' that come after it.
                If Reading1.ReadLine = "Kill Cam: 1" Then
                    KillCamYes5.Checked = True
                Else
                    KillCamNo5.Checked = True
                End If
                If Reading1.ReadLine = "Running: 1" Then
                    RunYes5.Checked = True
                Else
                    RunNo5.Checked = True
                End If
                ' The last four lines are taken as plain text, so the password and rcon values
                ' appear in the form exactly as stored.
                MapType5.Text = .ReadLine
                Password5.Text = .ReadLine
                Rcon5.Text = .ReadLine
                ServerName5.Text = .ReadLine
            End With
            ' The server file is closed before the maps file is checked. By then the settings
            ' above are already on the form, so a missing maps file leaves them loaded and the map
            ' list untouched.
            Reading1.Close()
            ' Closing the StreamReader already closes the FileStream it wraps, so this second
            ' close has nothing left to release.
            Stream1.Close()
            ' The maps check runs only after the server file has been fully read and closed, so
            ' this handler never holds both files open together.
            If System.IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim Stream2 As FileStream = New FileStream("main\CDSP\1sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading2 As StreamReader = New StreamReader(Stream2)
            ' Checked means append, so entries go after what is already in MapList5 and duplicates
            ' are not filtered. Unchecked replaces the list.
            If AddOrLoad5.Checked = True Then
                ' Peek returns -1 at the end of the file, so every line, blank ones included,
                ' becomes an item. An empty file adds nothing.
                Do While Reading2.Peek <> -1
                    ' Each line is added as the exact string read. For a file holding "a", a line
                    ' break, "b" and a line break, Peek gives -1 after the second break, so two
                    ' items are added and no empty one. The result is the same when the last line
                    ' has no break.
                    MapList5.Items.Add(Reading2.ReadLine)
                Loop
            Else
                ' Clearing happens only after the maps file has been found and opened, so a
                ' missing maps file never empties the list.
                MapList5.Items.Clear()
                ' This loop is the same as in the append branch; the two branches differ only by
                ' the Clear before it. A change to how entries are added must be made in both
                ' branches.
                Do While Reading2.Peek <> -1
                    MapList5.Items.Add(Reading2.ReadLine)
                Loop
            End If
            Reading2.Close()
            ' After this block the handler still tests the Server 2 to Server 5 conditions,
            ' because they are separate Ifs rather than ElseIfs. None of the blocks changes
            ' LoadSettings5.Text, so none of the others matches once this one has run.
            Stream2.Close()
        End If
        ' Same steps and file layout as Server 1, using the files prefixed 2.
        If LoadSettings5.Text = "Server 2" Then
            If System.IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' Each block declares its own stream and reader inside its If. Stream3 and Reading3
            ' therefore exist only for the Server 2 load and are separate from the Server 1
            ' variables.
            Dim Stream3 As FileStream = New FileStream("main\CDSP\2sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading3 As StreamReader = New StreamReader(Stream3)
            With Reading3
                If Reading3.ReadLine = "Internet: On" Then
                    Internet5.Checked = True
                Else
                    Lan5.Checked = True
                End If
                ' The IP line is read whatever mode was chosen above, so a profile loaded as LAN
                ' still fills IpNumber5 from its second line.
                IpNumber5.Text = .ReadLine
                PortNumber5.Text = .ReadLine
                QueryNumber5.Text = .ReadLine
                MaxClients5.Text = .ReadLine
                DmKillLimit5.Text = .ReadLine
                TdmKillLimit5.Text = .ReadLine
                CtfScoreLimit5.Text = .ReadLine
                HqScoreLimit5.Text = .ReadLine
                SdScoreLimit5.Text = .ReadLine
                If Reading3.ReadLine = "Allow Download: 1" Then
                    DownloadYes5.Checked = True
                Else
                    DownloadNo5.Checked = True
                End If
                If Reading3.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes5.Checked = True
                Else
                    AutoBalanceNo5.Checked = True
                End If
                If Reading3.ReadLine = "Cheats: 1" Then
                    CheatsYes5.Checked = True
                Else
                    CheatsNo5.Checked = True
                End If
                If Reading3.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes5.Checked = True
                Else
                    FriendlyNo5.Checked = True
                End If
                If Reading3.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes5.Checked = True
                Else
                    DisableNo5.Checked = True
                End If
                If Reading3.ReadLine = "Force Respawn: 1" Then
                    ForceYes5.Checked = True
                Else
                    ForceNo5.Checked = True
                End If
                If Reading3.ReadLine = "Blood: 1" Then
                    BloodYes5.Checked = True
                Else
                    BloodNo5.Checked = True
                End If
                If Reading3.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes5.Checked = True
                Else
                    DeadChatNo5.Checked = True
                End If
                If Reading3.ReadLine = "Kill Cam: 1" Then
                    KillCamYes5.Checked = True
                Else
                    KillCamNo5.Checked = True
                End If
                If Reading3.ReadLine = "Running: 1" Then
                    RunYes5.Checked = True
                Else
                    RunNo5.Checked = True
                End If
                MapType5.Text = .ReadLine
                Password5.Text = .ReadLine
                Rcon5.Text = .ReadLine
                ServerName5.Text = .ReadLine
            End With
            Reading3.Close()
            Stream3.Close()
            If System.IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim Stream4 As FileStream = New FileStream("main\CDSP\2sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading4 As StreamReader = New StreamReader(Stream4)
            ' AddOrLoad5 is read at the moment of loading. Toggling it between two loads decides
            ' whether the second profile's maps join the first profile's list or replace it.
            If AddOrLoad5.Checked = True Then
                Do While Reading4.Peek <> -1
                    MapList5.Items.Add(Reading4.ReadLine)
                Loop
            Else
                ' Clear removes every item, including any added earlier by other means, not only
                ' the ones that came from a previous profile load.
                MapList5.Items.Clear()
                Do While Reading4.Peek <> -1
                    MapList5.Items.Add(Reading4.ReadLine)
                Loop
            End If
            Reading4.Close()
            Stream4.Close()
        End If
        ' Same steps and file layout as Server 1, using the files prefixed 3.
        If LoadSettings5.Text = "Server 3" Then
            If System.IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' Opening with no FileShare argument uses FileShare.Read. Another reader may have the
            ' file open at the same time, but if a writer already holds it open, this constructor
            ' throws.
            Dim Stream5 As FileStream = New FileStream("main\CDSP\3sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading5 As StreamReader = New StreamReader(Stream5)
            With Reading5
                ' The third profile is treated as LAN whenever this comparison fails, so a line
                ' reading "Internet: on" in lower case loads as LAN.
                If Reading5.ReadLine = "Internet: On" Then
                    Internet5.Checked = True
                Else
                    Lan5.Checked = True
                End If
                IpNumber5.Text = .ReadLine
                PortNumber5.Text = .ReadLine
                QueryNumber5.Text = .ReadLine
                MaxClients5.Text = .ReadLine
                DmKillLimit5.Text = .ReadLine
                TdmKillLimit5.Text = .ReadLine
                CtfScoreLimit5.Text = .ReadLine
                HqScoreLimit5.Text = .ReadLine
                SdScoreLimit5.Text = .ReadLine
                If Reading5.ReadLine = "Allow Download: 1" Then
                    DownloadYes5.Checked = True
                Else
                    DownloadNo5.Checked = True
                End If
                If Reading5.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes5.Checked = True
                Else
                    AutoBalanceNo5.Checked = True
                End If
                If Reading5.ReadLine = "Cheats: 1" Then
                    CheatsYes5.Checked = True
                Else
                    CheatsNo5.Checked = True
                End If
                If Reading5.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes5.Checked = True
                Else
                    FriendlyNo5.Checked = True
                End If
                If Reading5.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes5.Checked = True
                Else
                    DisableNo5.Checked = True
                End If
                If Reading5.ReadLine = "Force Respawn: 1" Then
                    ForceYes5.Checked = True
                Else
                    ForceNo5.Checked = True
                End If
                If Reading5.ReadLine = "Blood: 1" Then
                    BloodYes5.Checked = True
                Else
                    BloodNo5.Checked = True
                End If
                If Reading5.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes5.Checked = True
                Else
                    DeadChatNo5.Checked = True
                End If
                If Reading5.ReadLine = "Kill Cam: 1" Then
                    KillCamYes5.Checked = True
                Else
                    KillCamNo5.Checked = True
                End If
                If Reading5.ReadLine = "Running: 1" Then
                    RunYes5.Checked = True
                Else
                    RunNo5.Checked = True
                End If
                ' These four boxes are overwritten even when the file gives an empty line. Loading
                ' Server 3 can therefore blank a server name that was typed before the load.
                MapType5.Text = .ReadLine
                Password5.Text = .ReadLine
                Rcon5.Text = .ReadLine
                ServerName5.Text = .ReadLine
            End With
            Reading5.Close()
            Stream5.Close()
            If System.IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim Stream6 As FileStream = New FileStream("main\CDSP\3sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading6 As StreamReader = New StreamReader(Stream6)
            If AddOrLoad5.Checked = True Then
                Do While Reading6.Peek <> -1
                    MapList5.Items.Add(Reading6.ReadLine)
                Loop
            Else
                MapList5.Items.Clear()
                Do While Reading6.Peek <> -1
                    MapList5.Items.Add(Reading6.ReadLine)
                Loop
            End If
            ' Both files of the third profile are released here, before the handler moves on to
            ' the remaining two tests.
            Reading6.Close()
            Stream6.Close()
        End If
        ' Same steps and file layout as Server 1, using the files prefixed 4.
        If LoadSettings5.Text = "Server 4" Then
            If System.IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' The Exists check and this open are separate calls on the same relative path. Each is
            ' resolved against whatever the current directory is at that moment.
            Dim Stream7 As FileStream = New FileStream("main\CDSP\4sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading7 As StreamReader = New StreamReader(Stream7)
            With Reading7
                If Reading7.ReadLine = "Internet: On" Then
                    Internet5.Checked = True
                Else
                    Lan5.Checked = True
                End If
                ' Profile four fills the same controls as every other profile, and nothing in this
                ' handler records which profile filled the tab.
                IpNumber5.Text = .ReadLine
                PortNumber5.Text = .ReadLine
                QueryNumber5.Text = .ReadLine
                MaxClients5.Text = .ReadLine
                DmKillLimit5.Text = .ReadLine
                TdmKillLimit5.Text = .ReadLine
                CtfScoreLimit5.Text = .ReadLine
                HqScoreLimit5.Text = .ReadLine
                SdScoreLimit5.Text = .ReadLine
                If Reading7.ReadLine = "Allow Download: 1" Then
                    DownloadYes5.Checked = True
                Else
                    DownloadNo5.Checked = True
                End If
                If Reading7.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes5.Checked = True
                Else
                    AutoBalanceNo5.Checked = True
                End If
                If Reading7.ReadLine = "Cheats: 1" Then
                    CheatsYes5.Checked = True
                Else
                    CheatsNo5.Checked = True
                End If
                If Reading7.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes5.Checked = True
                Else
                    FriendlyNo5.Checked = True
                End If
                If Reading7.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes5.Checked = True
                Else
                    DisableNo5.Checked = True
                End If
                If Reading7.ReadLine = "Force Respawn: 1" Then
                    ForceYes5.Checked = True
                Else
                    ForceNo5.Checked = True
                End If
                If Reading7.ReadLine = "Blood: 1" Then
                    BloodYes5.Checked = True
                Else
                    BloodNo5.Checked = True
                End If
                If Reading7.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes5.Checked = True
                Else
                    DeadChatNo5.Checked = True
                End If
                If Reading7.ReadLine = "Kill Cam: 1" Then
                    KillCamYes5.Checked = True
                Else
                    KillCamNo5.Checked = True
                End If
                If Reading7.ReadLine = "Running: 1" Then
                    RunYes5.Checked = True
                Else
                    RunNo5.Checked = True
                End If
                MapType5.Text = .ReadLine
                Password5.Text = .ReadLine
                Rcon5.Text = .ReadLine
                ServerName5.Text = .ReadLine
            End With
            Reading7.Close()
            Stream7.Close()
            If System.IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim Stream8 As FileStream = New FileStream("main\CDSP\4sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading8 As StreamReader = New StreamReader(Stream8)
            ' With an empty maps file in append mode, MapList5 stays as it was. In replace mode
            ' the Clear still runs, so the list ends up empty.
            If AddOrLoad5.Checked = True Then
                Do While Reading8.Peek <> -1
                    MapList5.Items.Add(Reading8.ReadLine)
                Loop
            Else
                MapList5.Items.Clear()
                Do While Reading8.Peek <> -1
                    MapList5.Items.Add(Reading8.ReadLine)
                Loop
            End If
            ' Closing Reading8 also closes Stream8, so both handles of the fourth profile's maps
            ' file are gone before the final test.
            Reading8.Close()
            Stream8.Close()
        End If
        ' Same steps and file layout as Server 1, using the files prefixed 5.
        If LoadSettings5.Text = "Server 5" Then
            ' Server 5 is the last test in the handler; once this block finishes, the Sub simply
            ' ends.
            If System.IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") Then

            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            ' The fifth profile's server file is read with the same twenty-four-line layout,
            ' starting with the connection mode line.
            Dim Stream9 As FileStream = New FileStream("main\CDSP\5sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading9 As StreamReader = New StreamReader(Stream9)
            With Reading9
                If Reading9.ReadLine = "Internet: On" Then
                    Internet5.Checked = True
                Else
                    Lan5.Checked = True
                End If
                IpNumber5.Text = .ReadLine
                PortNumber5.Text = .ReadLine
                QueryNumber5.Text = .ReadLine
                MaxClients5.Text = .ReadLine
                DmKillLimit5.Text = .ReadLine
                TdmKillLimit5.Text = .ReadLine
                CtfScoreLimit5.Text = .ReadLine
                HqScoreLimit5.Text = .ReadLine
                SdScoreLimit5.Text = .ReadLine
                ' For the fifth profile, as for the others, each Yes or No pair is chosen from a
                ' single whole-line comparison. No other part of the line is parsed.
                If Reading9.ReadLine = "Allow Download: 1" Then
                    DownloadYes5.Checked = True
                Else
                    DownloadNo5.Checked = True
                End If
                If Reading9.ReadLine = "Team Balance: 1" Then
                    AutoBalanceYes5.Checked = True
                Else
                    AutoBalanceNo5.Checked = True
                End If
                If Reading9.ReadLine = "Cheats: 1" Then
                    CheatsYes5.Checked = True
                Else
                    CheatsNo5.Checked = True
                End If
                If Reading9.ReadLine = "Friendly Fire: 1" Then
                    FriendlyYes5.Checked = True
                Else
                    FriendlyNo5.Checked = True
                End If
                If Reading9.ReadLine = "Disable Client Consoles: 1" Then
                    DisableYes5.Checked = True
                Else
                    DisableNo5.Checked = True
                End If
                If Reading9.ReadLine = "Force Respawn: 1" Then
                    ForceYes5.Checked = True
                Else
                    ForceNo5.Checked = True
                End If
                If Reading9.ReadLine = "Blood: 1" Then
                    BloodYes5.Checked = True
                Else
                    BloodNo5.Checked = True
                End If
                If Reading9.ReadLine = "Dead Chat: 1" Then
                    DeadChatYes5.Checked = True
                Else
                    DeadChatNo5.Checked = True
                End If
                If Reading9.ReadLine = "Kill Cam: 1" Then
                    KillCamYes5.Checked = True
                Else
                    KillCamNo5.Checked = True
                End If
                If Reading9.ReadLine = "Running: 1" Then
                    RunYes5.Checked = True
                Else
                    RunNo5.Checked = True
                End If
                ' MapType5 receives the text of the twenty-first line unchanged, with no check
                ' against any list of known types.
                MapType5.Text = .ReadLine
                Password5.Text = .ReadLine
                Rcon5.Text = .ReadLine
                ServerName5.Text = .ReadLine
            End With
            Reading9.Close()
            Stream9.Close()
            If System.IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") Then

            Else
                ' The settings of the fifth profile are already on the tab when this message
                ' appears, and Exit Sub leaves them in place.
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim Stream10 As FileStream = New FileStream("main\CDSP\5sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            Dim Reading10 As StreamReader = New StreamReader(Stream10)
            ' The append-or-replace choice is made once, before any map line is read, so one load
            ' never mixes the two modes.
            If AddOrLoad5.Checked = True Then
                Do While Reading10.Peek <> -1
                    MapList5.Items.Add(Reading10.ReadLine)
                Loop
            Else
                MapList5.Items.Clear()
                Do While Reading10.Peek <> -1
                    MapList5.Items.Add(Reading10.ReadLine)
                Loop
            End If
            ' Reading10 is closed first, which also closes Stream10; the explicit stream close
            ' after it has no further effect.
            Reading10.Close()
            Stream10.Close()
        End If
    End Sub
End Class
