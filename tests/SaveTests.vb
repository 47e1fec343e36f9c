Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class SaveTests

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub SaveWritesTheBatchFileTheConfigAndBothSettingsFiles(ByVal tab As Integer)
        Using form As Form = ShownForm()
            FillIn(form, tab)
            ' Saved over a setup with a longer name, the settings file keeps nothing of the old one.
            Find(Of Control)(form, "ServerName" & tab).Text = "My Server with a longer name"
            ' This first save writes the longer name, which the second save must replace entirely.
            Click(form, "Save" & tab)
            Find(Of Control)(form, "ServerName" & tab).Text = "My Server"

            ' No message box opened on the second save.
            Assert.Null(Click(form, "Save" & tab))

            ' The & in the IP is dropped from the batch line.
            Assert.Equal({"@ECHO OFF", "Cls", "echo Dedicated server started.", "echo.",
                "echo To shut down server, close this window and then type 'quit' into the server window.", "echo.",
                "echo All crash/close times are logged in:", "echo dedserver" & tab & ".Log", "echo.", ":Loop",
                "CoD2MP_s.exe +dedicated 2 +net_ip 127.0.0.1x +net_port 28960 +net_socksport 20710 +exec DedServer" & tab & "s.cfg",
                "echo. |time |find ""current"" >> dedserver" & tab & ".log", "echo Server restarting.", "echo. |time |find ""current""",
                "echo.", "GOTO LOOP"}, File.ReadAllLines("DedServer" & tab & ".bat"))
            ' Yes buttons are written as 1 and No as 0, text values in quotes, the rotation in
            ' list order, and the last line names mp_carentan, the second map FillIn adds.
            Assert.Equal({"sv_maxclients ""16""", "scr_dm_scorelimit ""50""", "scr_tdm_scorelimit ""100""", "scr_ctf_scorelimit ""5""",
                "scr_hq_scorelimit ""300""", "scr_sd_scorelimit ""10""", "sv_allowdownload 1", "scr_teambalance 0", "sv_cheats 1",
                "scr_friendlyfire 0", "sv_disableClientConsole 1", "scr_forcerespawn 0", "cg_blood 1", "g_deadChat 0", "scr_killcam 1",
                "sv_running 0", "password ""secret""", "rcon_password ""admin pass""", "sv_hostname ""My Server""", "g_gametype ""tdm""",
                "sv_maprotation map mp_toujane map mp_carentan", "Map mp_carentan"}, File.ReadAllLines("main/DedServer" & tab & "s.cfg"))
            ' Unlike the batch line, the settings file keeps the IP as typed, & included, and
            ' writes Internet as On.
            Assert.Equal({"Internet: On", "127.0.0.1&x", "28960", "20710", "16", "50", "100", "5", "300", "10",
                "Allow Download: 1", "Team Balance: 0", "Cheats: 1", "Friendly Fire: 0", "Disable Client Consoles: 1",
                "Force Respawn: 0", "Blood: 1", "Dead Chat: 0", "Kill Cam: 1", "Running: 0", "tdm", "secret", "admin pass", "My Server"},
                File.ReadAllLines("main/CDSP/" & tab & "sSettingsServer.CDSP"))
            ' One map per line, in rotation order.
            Assert.Equal({"mp_toujane", "mp_carentan"}, File.ReadAllLines("main/CDSP/" & tab & "sSettingsMaps.CDSP"))
        End Using
    End Sub

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub SaveWithNoMapsStopsBeforeAnyFileChanges(ByVal tab As Integer)
        Using form As Form = ShownForm()
            FillIn(form, tab)
            Find(Of ListBox)(form, "MapList" & tab).Items.Clear()

            ' The message comes from the empty map list alone, as every other field is filled in.
            Assert.Equal("Error. Cannot proceed, there are no maps for the server to run.", Click(form, "Save" & tab))
            AssertNothingWritten(tab)
        End Using
    End Sub

    ''' <summary>
    ''' Each tab loses a different one of its four files, so every file's check is reached; tab 5
    ''' repeats the config file.
    ''' </summary>
    <Theory>
    <InlineData(1, "DedServer1.bat")>
    <InlineData(2, "main/DedServer2s.cfg")>
    <InlineData(3, "main/CDSP/3sSettingsServer.CDSP")>
    <InlineData(4, "main/CDSP/4sSettingsMaps.CDSP")>
    <InlineData(5, "main/DedServer5s.cfg")>
    Sub SaveWithAnInstalledFileMissingStopsBeforeAnyFileChanges(ByVal tab As Integer, ByVal missing As String)
        Using form As Form = ShownForm()
            FillIn(form, tab)
            ' Gone under both of its installed names.
            File.Delete(missing)
            ' File.Delete does not throw when a file is absent, so both names can be deleted
            ' whichever one exists.
            File.Delete(missing.Replace("/", "\"))

            ' Only the file name in the message is fixed, so the test checks for it within the
            ' text.
            Assert.Contains("unable to find file '" & Path.GetFileName(missing) & "'", Click(form, "Save" & tab))
            AssertNothingWritten(tab)
        End Using
    End Sub

    Private Shared Sub AssertNothingWritten(ByVal tab As Integer)
        For Each installed As String In {"DedServer" & tab & ".bat", "main/DedServer" & tab & "s.cfg", "main/CDSP/" & tab & "sSettingsServer.CDSP", "main/CDSP/" & tab & "sSettingsMaps.CDSP"}
            ' A file passes when it is absent or has zero length.
            If File.Exists(installed) Then Assert.Equal(0L, New FileInfo(installed).Length)
        Next
    End Sub
End Class
