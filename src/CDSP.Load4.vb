' Fills the fourth server page of the planner form from one of five saved slots on disk when its
' Load button is clicked. The slot picked in LoadSettings4 selects two files under main\CDSP: a
' server settings file, read strictly line by line into the page's text fields and Yes/No
' controls, and a maps file whose lines go into MapList4. Each slot branch repeats the same steps,
' and only the leading digit of the file names changes. Because fields are matched to lines purely
' by position, a file whose lines are out of order fills the wrong controls. The AddOrLoad4
' control decides whether the map list is replaced or appended to.
Imports System.IO

Partial Public Class CDSP
    Inherits System.Windows.Forms.Form

#Region "Server 4"

    ''' <summary>
    ''' Runs at most one slot branch, settings file first and maps file second, and stops with a
    ''' message box at the first file it cannot find; earlier steps are not rolled back.
    ''' </summary>
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        ' The Then part is empty, so only these five exact strings pass; blank or hand-typed text
        ' ends the handler before any file is opened. Because the text can equal only one of them,
        ' exactly one of the five If blocks below does any work.
        If LoadSettings4.Text = "Server 1" Or LoadSettings4.Text = "Server 2" Or LoadSettings4.Text = "Server 3" Or LoadSettings4.Text = "Server 4" Or LoadSettings4.Text = "Server 5" Then
        Else
            MsgBox("Error. Please select a correct value from the settings list.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
            Exit Sub
        End If
        ' Slot 1 reads 1sSettingsServer.CDSP and then 1sSettingsMaps.CDSP.
        If LoadSettings4.Text = "Server 1" Then
            ' The path is relative, so it resolves against the process's current directory rather
            ' than the executable's folder.
            If IO.File.Exists("main\CDSP\1sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsServer.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile1 As FileStream
            Dim ReadStream1 As StreamReader
            ' The file is opened read-only, and the handler never writes to it.
            LoadFile1 = New FileStream("main\CDSP\1sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream1 = New StreamReader(LoadFile1)
            With ReadStream1
                If ReadStream1.ReadLine() = "Internet: On" Then
                    Internet4.Checked = True
                Else
                    Lan4.Checked = True
                End If
                IpNumber4.Text = .ReadLine()
                PortNumber4.Text = .ReadLine()
                QueryNumber4.Text = .ReadLine()
                MaxClients4.Text = .ReadLine()
                DmKillLimit4.Text = .ReadLine()
                TdmKillLimit4.Text = .ReadLine()
                CtfScoreLimit4.Text = .ReadLine()
                HqScoreLimit4.Text = .ReadLine()
                SdScoreLimit4.Text = .ReadLine()
                If ReadStream1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes4.Checked = True
                Else
                    DownloadNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes4.Checked = True
                Else
                    AutoBalanceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Cheats: 1" Then
                    CheatsYes4.Checked = True
                Else
                    CheatsNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes4.Checked = True
                Else
                    FriendlyNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes4.Checked = True
                Else
                    DisableNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes4.Checked = True
                Else
                    ForceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Blood: 1" Then
                    BloodYes4.Checked = True
                Else
                    BloodNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes4.Checked = True
                Else
                    DeadChatNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes4.Checked = True
                Else
                    KillCamNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Running: 1" Then
                    RunYes4.Checked = True
                Else
                    RunNo4.Checked = True
                End If
                MapType4.Text = .ReadLine()
                Password4.Text = .ReadLine()
                Rcon4.Text = .ReadLine()
                ServerName4.Text = .ReadLine()
            End With
            ' Closing the StreamReader also closes the FileStream it wraps, so the second Close
            ' has no further effect.
            ReadStream1.Close()
            LoadFile1.Close()

            ' By this point the page already shows slot 1's settings. A missing maps file exits
            ' here, leaving those settings in place and the map list unchanged.
            If IO.File.Exists("main\CDSP\1sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '1sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile2 As FileStream
            Dim ReadStream2 As StreamReader
            LoadFile2 = New FileStream("main\CDSP\1sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream2 = New StreamReader(LoadFile2)
            ' When AddOrLoad4 is checked, the file's maps are appended with no duplicate check.
            ' For example, a list of 3 maps plus a file of 2 gives 5 items, even when the names
            ' repeat. Otherwise the list is cleared first.
            If AddOrLoad4.Checked = True Then
            Else
                MapList4.Items.Clear()
            End If
            ' Peek returns -1 only at the end of the stream, so every line becomes an item, blank
            ' ones included. An empty file adds nothing, which leaves an empty list when the list
            ' was cleared above.
            Do While ReadStream2.Peek <> -1
                MapList4.Items.Add(ReadStream2.ReadLine())
            Loop
            ReadStream2.Close()
            LoadFile2.Close()
        End If

        ' Slot 2 repeats the slot 1 steps on the files whose names start with 2. Any change to the
        ' line layout has to be made in all five branches to keep them reading the same format.
        If LoadSettings4.Text = "Server 2" Then
            If IO.File.Exists("main\CDSP\2sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile1 As FileStream
            Dim ReadStream1 As StreamReader
            ' This reader is scoped to the slot 2 If block, so it does not conflict with the
            ' same-named variables in the other branches.
            LoadFile1 = New FileStream("main\CDSP\2sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream1 = New StreamReader(LoadFile1)
            With ReadStream1
                If ReadStream1.ReadLine() = "Internet: On" Then
                    Internet4.Checked = True
                Else
                    Lan4.Checked = True
                End If
                IpNumber4.Text = .ReadLine()
                PortNumber4.Text = .ReadLine()
                QueryNumber4.Text = .ReadLine()
                MaxClients4.Text = .ReadLine()
                DmKillLimit4.Text = .ReadLine()
                TdmKillLimit4.Text = .ReadLine()
                CtfScoreLimit4.Text = .ReadLine()
                HqScoreLimit4.Text = .ReadLine()
                SdScoreLimit4.Text = .ReadLine()
                ' The flag comparisons are exact and case-sensitive against the full label. "allow
                ' download: 1" would select DownloadNo4.
                If ReadStream1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes4.Checked = True
                Else
                    DownloadNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes4.Checked = True
                Else
                    AutoBalanceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Cheats: 1" Then
                    CheatsYes4.Checked = True
                Else
                    CheatsNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes4.Checked = True
                Else
                    FriendlyNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes4.Checked = True
                Else
                    DisableNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes4.Checked = True
                Else
                    ForceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Blood: 1" Then
                    BloodYes4.Checked = True
                Else
                    BloodNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes4.Checked = True
                Else
                    DeadChatNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes4.Checked = True
                Else
                    KillCamNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Running: 1" Then
                    RunYes4.Checked = True
                Else
                    RunNo4.Checked = True
                End If
                MapType4.Text = .ReadLine()
                Password4.Text = .ReadLine()
                Rcon4.Text = .ReadLine()
                ServerName4.Text = .ReadLine()
            End With
            ReadStream1.Close()
            ' Both the reader and the stream are closed before the maps file is opened, so only
            ' one file is open at a time.
            LoadFile1.Close()

            ' If slot 2's maps file is missing, the page keeps slot 2's settings but the previous
            ' contents of MapList4.
            If IO.File.Exists("main\CDSP\2sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '2sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile2 As FileStream
            Dim ReadStream2 As StreamReader
            LoadFile2 = New FileStream("main\CDSP\2sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream2 = New StreamReader(LoadFile2)
            ' The choice to clear or append is read at this moment, so the state of AddOrLoad4 at
            ' click time decides it.
            If AddOrLoad4.Checked = True Then
            Else
                MapList4.Items.Clear()
            End If
            ' Items are added in file order, one per line, and the same text is stored as the list
            ' entry.
            Do While ReadStream2.Peek <> -1
                MapList4.Items.Add(ReadStream2.ReadLine())
            Loop
            ReadStream2.Close()
            LoadFile2.Close()
        End If

        ' Slot 3 uses the files starting with 3, with the same 24-line settings layout and one map
        ' per line.
        If LoadSettings4.Text = "Server 3" Then
            If IO.File.Exists("main\CDSP\3sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile1 As FileStream
            Dim ReadStream1 As StreamReader
            ' FileMode.Open requires the file to exist. The File.Exists check above is what turns
            ' a missing file into a message instead of an exception.
            LoadFile1 = New FileStream("main\CDSP\3sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream1 = New StreamReader(LoadFile1)
            With ReadStream1
                If ReadStream1.ReadLine() = "Internet: On" Then
                    Internet4.Checked = True
                Else
                    Lan4.Checked = True
                End If
                IpNumber4.Text = .ReadLine()
                PortNumber4.Text = .ReadLine()
                QueryNumber4.Text = .ReadLine()
                MaxClients4.Text = .ReadLine()
                DmKillLimit4.Text = .ReadLine()
                TdmKillLimit4.Text = .ReadLine()
                CtfScoreLimit4.Text = .ReadLine()
                HqScoreLimit4.Text = .ReadLine()
                SdScoreLimit4.Text = .ReadLine()
                ' From here on, each flag line is compared once and consumed whether or not it
                ' matches. A wrong line therefore shifts nothing; it only resolves that one flag
                ' to No.
                If ReadStream1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes4.Checked = True
                Else
                    DownloadNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes4.Checked = True
                Else
                    AutoBalanceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Cheats: 1" Then
                    CheatsYes4.Checked = True
                Else
                    CheatsNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes4.Checked = True
                Else
                    FriendlyNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes4.Checked = True
                Else
                    DisableNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes4.Checked = True
                Else
                    ForceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Blood: 1" Then
                    BloodYes4.Checked = True
                Else
                    BloodNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes4.Checked = True
                Else
                    DeadChatNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes4.Checked = True
                Else
                    KillCamNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Running: 1" Then
                    RunYes4.Checked = True
                Else
                    RunNo4.Checked = True
                End If
                MapType4.Text = .ReadLine()
                Password4.Text = .ReadLine()
                Rcon4.Text = .ReadLine()
                ServerName4.Text = .ReadLine()
            End With
            ReadStream1.Close()
            LoadFile1.Close()

            ' Slot 3's maps file is checked only after its settings have been applied to the page.
            If IO.File.Exists("main\CDSP\3sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '3sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile2 As FileStream
            Dim ReadStream2 As StreamReader
            LoadFile2 = New FileStream("main\CDSP\3sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream2 = New StreamReader(LoadFile2)
            ' When AddOrLoad4 is unchecked, the list holds only slot 3's maps once the loop
            ' finishes.
            If AddOrLoad4.Checked = True Then
            Else
                MapList4.Items.Clear()
            End If
            Do While ReadStream2.Peek <> -1
                MapList4.Items.Add(ReadStream2.ReadLine())
            Loop
            ReadStream2.Close()
            LoadFile2.Close()
        End If

        ' Slot 4 uses the files starting with 4. It fills the same controls as every other slot,
        ' because all five slots load into this one page.
        If LoadSettings4.Text = "Server 4" Then
            If IO.File.Exists("main\CDSP\4sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile1 As FileStream
            Dim ReadStream1 As StreamReader
            LoadFile1 = New FileStream("main\CDSP\4sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream1 = New StreamReader(LoadFile1)
            With ReadStream1
                If ReadStream1.ReadLine() = "Internet: On" Then
                    Internet4.Checked = True
                Else
                    Lan4.Checked = True
                End If
                IpNumber4.Text = .ReadLine()
                PortNumber4.Text = .ReadLine()
                QueryNumber4.Text = .ReadLine()
                MaxClients4.Text = .ReadLine()
                DmKillLimit4.Text = .ReadLine()
                TdmKillLimit4.Text = .ReadLine()
                CtfScoreLimit4.Text = .ReadLine()
                HqScoreLimit4.Text = .ReadLine()
                SdScoreLimit4.Text = .ReadLine()
                If ReadStream1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes4.Checked = True
                Else
                    DownloadNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes4.Checked = True
                Else
                    AutoBalanceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Cheats: 1" Then
                    CheatsYes4.Checked = True
                Else
                    CheatsNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes4.Checked = True
                Else
                    FriendlyNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes4.Checked = True
                Else
                    DisableNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes4.Checked = True
                Else
                    ForceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Blood: 1" Then
                    BloodYes4.Checked = True
                Else
                    BloodNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes4.Checked = True
                Else
                    DeadChatNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes4.Checked = True
                Else
                    KillCamNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Running: 1" Then
                    RunYes4.Checked = True
                Else
                    RunNo4.Checked = True
                End If
                MapType4.Text = .ReadLine()
                Password4.Text = .ReadLine()
                Rcon4.Text = .ReadLine()
                ServerName4.Text = .ReadLine()
            End With
            ReadStream1.Close()
            LoadFile1.Close()

            ' Slot 4's maps file is looked up separately from its settings file, so either file
            ' can be missing on its own.
            If IO.File.Exists("main\CDSP\4sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '4sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile2 As FileStream
            Dim ReadStream2 As StreamReader
            LoadFile2 = New FileStream("main\CDSP\4sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream2 = New StreamReader(LoadFile2)
            ' Appending keeps whatever maps the list already held, including maps loaded from a
            ' different slot earlier.
            If AddOrLoad4.Checked = True Then
            Else
                MapList4.Items.Clear()
            End If
            Do While ReadStream2.Peek <> -1
                MapList4.Items.Add(ReadStream2.ReadLine())
            Loop
            ReadStream2.Close()
            LoadFile2.Close()
        End If

        ' Slot 5 is the last accepted value. Any other text was already rejected by the check at
        ' the top, so no branch after this one is needed.
        If LoadSettings4.Text = "Server 5" Then
            If IO.File.Exists("main\CDSP\5sSettingsServer.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsServer.CDSP' in folder 'main'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile1 As FileStream
            Dim ReadStream1 As StreamReader
            LoadFile1 = New FileStream("main\CDSP\5sSettingsServer.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream1 = New StreamReader(LoadFile1)
            ' The reads below follow the same order as in slot 1. A settings file with fewer than
            ' 24 lines still loads, and the remaining text fields come out empty while the
            ' remaining flags fall to No.
            With ReadStream1
                If ReadStream1.ReadLine() = "Internet: On" Then
                    Internet4.Checked = True
                Else
                    Lan4.Checked = True
                End If
                IpNumber4.Text = .ReadLine()
                PortNumber4.Text = .ReadLine()
                QueryNumber4.Text = .ReadLine()
                MaxClients4.Text = .ReadLine()
                DmKillLimit4.Text = .ReadLine()
                TdmKillLimit4.Text = .ReadLine()
                CtfScoreLimit4.Text = .ReadLine()
                HqScoreLimit4.Text = .ReadLine()
                SdScoreLimit4.Text = .ReadLine()
                If ReadStream1.ReadLine() = "Allow Download: 1" Then
                    DownloadYes4.Checked = True
                Else
                    DownloadNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Team Balance: 1" Then
                    AutoBalanceYes4.Checked = True
                Else
                    AutoBalanceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Cheats: 1" Then
                    CheatsYes4.Checked = True
                Else
                    CheatsNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Friendly Fire: 1" Then
                    FriendlyYes4.Checked = True
                Else
                    FriendlyNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Disable Client Consoles: 1" Then
                    DisableYes4.Checked = True
                Else
                    DisableNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Force Respawn: 1" Then
                    ForceYes4.Checked = True
                Else
                    ForceNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Blood: 1" Then
                    BloodYes4.Checked = True
                Else
                    BloodNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Dead Chat: 1" Then
                    DeadChatYes4.Checked = True
                Else
                    DeadChatNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Kill Cam: 1" Then
                    KillCamYes4.Checked = True
                Else
                    KillCamNo4.Checked = True
                End If
                If ReadStream1.ReadLine() = "Running: 1" Then
                    RunYes4.Checked = True
                Else
                    RunNo4.Checked = True
                End If
                MapType4.Text = .ReadLine()
                Password4.Text = .ReadLine()
                Rcon4.Text = .ReadLine()
                ServerName4.Text = .ReadLine()
            End With
            ReadStream1.Close()
            LoadFile1.Close()
            ' Slot 5's maps file is checked last. Its absence still leaves slot 5's settings
            ' already applied to the page.
            If IO.File.Exists("main\CDSP\5sSettingsMaps.CDSP") Then
            Else
                MsgBox("Error. Cannot proceed, unable to find file '5sSettingsMaps.CDSP' in folder 'main\CDSP'. Please reinstall the program and try again.", MsgBoxStyle.Exclamation, "Custom Dedicated Server Planner")
                Exit Sub
            End If
            Dim LoadFile2 As FileStream
            Dim ReadStream2 As StreamReader
            LoadFile2 = New FileStream("main\CDSP\5sSettingsMaps.CDSP", FileMode.Open, FileAccess.Read)
            ReadStream2 = New StreamReader(LoadFile2)
            ' With AddOrLoad4 checked, slot 5's maps follow any existing entries, so loading the
            ' same slot twice doubles its maps in the list.
            If AddOrLoad4.Checked = True Then
            Else
                MapList4.Items.Clear()
            End If
            ' The loop ends when Peek reports the end of the stream. A final line without a
            ' trailing newline is still read and added.
            Do While ReadStream2.Peek <> -1
                MapList4.Items.Add(ReadStream2.ReadLine())
            Loop
            ReadStream2.Close()
            LoadFile2.Close()
        End If
    End Sub

#End Region
End Class
