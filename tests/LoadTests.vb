Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test shows the form in a fresh folder, saves a setup on one tab through its Save button,
''' then checks what the Load button on the same or another tab puts back.
''' </summary>
Public Class LoadTests

    ''' <summary>
    ''' Names of the text fields; the tab number 1 to 5 is appended to each to find that tab's
    ''' control, as IpNumber3 on tab 3.
    ''' </summary>
    Private Shared ReadOnly Texts As String() = {"IpNumber", "PortNumber", "QueryNumber", "MaxClients", "DmKillLimit", "TdmKillLimit",
        "CtfScoreLimit", "HqScoreLimit", "SdScoreLimit", "MapType", "Password", "Rcon", "ServerName"}
    ''' <summary>
    ''' Yes and No buttons are listed in pairs, so clearing both and comparing afterwards shows that
    ''' load sets every option, not only the ones left over.
    ''' </summary>
    Private Shared ReadOnly Radios As String() = {"Internet", "Lan", "DownloadYes", "DownloadNo", "AutoBalanceYes", "AutoBalanceNo",
        "CheatsYes", "CheatsNo", "FriendlyYes", "FriendlyNo", "DisableYes", "DisableNo", "ForceYes", "ForceNo", "BloodYes", "BloodNo",
        "DeadChatYes", "DeadChatNo", "KillCamYes", "KillCamNo", "RunYes", "RunNo"}

    Public Shared ReadOnly Property EveryTabAndSetup As IEnumerable(Of Object())
        Get
            ' Gives 25 cases, every saved setup loaded into every tab, its own included; the case
            ' {3, 1} saves on tab 3 and loads into tab 1.
            Return From tab In Enumerable.Range(1, 5) From saved In Enumerable.Range(1, 5) Select New Object() {saved, tab}
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(EveryTabAndSetup))>
    Sub LoadFillsTheTabWithTheSavedSetup(ByVal saved As Integer, ByVal tab As Integer)
        Using form As Form = ShownForm()
            FillIn(form, saved)
            Click(form, "Save" & saved)
            ' Expected values are read back from the saved tab after saving rather than restated;
            ' when saved equals tab the next steps blank that same tab, so they must be taken
            ' first.
            Dim savedTexts As String() = Texts.Select(Function(name) Find(Of Control)(form, name & saved).Text).ToArray()
            Dim savedRadios As Boolean() = Radios.Select(Function(name) Find(Of RadioButton)(form, name & saved).Checked).ToArray()
            For Each name As String In Texts
                ' Blanked fields stay empty if load skips one, and the comparison below then
                ' fails.
                Find(Of Control)(form, name & tab).Text = ""
            Next
            For Each name As String In Radios
                Find(Of RadioButton)(form, name & tab).Checked = False
            Next
            Dim maps As ListBox = Find(Of ListBox)(form, "MapList" & tab)
            maps.Items.Clear()
            ' With AddOrLoad unchecked, load must replace the rotation, so this extra map has to
            ' disappear.
            maps.Items.Add("mp_old")
            ' The setup is chosen by its name in the combo box, "Server " followed by its number.
            Find(Of ComboBox)(form, "LoadSettings" & tab).Text = "Server " & saved

            ' Load only reads, so it reads a setup that not even root may write to.
            SetImmutable(saved, True)
            Dim message As String
            Try
                message = Click(form, "Load" & tab)
            Finally
                ' Clearing the attribute in Finally keeps the files writable even when the click
                ' throws.
                SetImmutable(saved, False)
            End Try
            ' No message box opened, so the load reported no error.
            Assert.Null(message)
            Assert.Equal(savedTexts, Texts.Select(Function(name) Find(Of Control)(form, name & tab).Text))
            Assert.Equal(savedRadios, Radios.Select(Function(name) Find(Of RadioButton)(form, name & tab).Checked))
            Assert.Equal({"mp_toujane", "mp_carentan"}, maps.Items.Cast(Of String)())

            Find(Of CheckBox)(form, "AddOrLoad" & tab).Checked = True
            Click(form, "Load" & tab)
            ' With AddOrLoad checked, the saved maps come after the ones already listed, so each
            ' appears twice.
            Assert.Equal({"mp_toujane", "mp_carentan", "mp_toujane", "mp_carentan"}, maps.Items.Cast(Of String)())
        End Using
    End Sub

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub LoadWithANameOutsideTheListChangesNothing(ByVal tab As Integer)
        Using form As Form = ShownForm()
            FillIn(form, tab)
            ' Setups are numbered 1 to 5, so "Server 6" names none of them.
            Find(Of ComboBox)(form, "LoadSettings" & tab).Text = "Server 6"

            Assert.Equal("Error. Please select a correct value from the settings list.", Click(form, "Load" & tab))
            ' The tab still holds what FillIn put there, the & in the IP included.
            Assert.Equal("127.0.0.1&x", Find(Of TextBox)(form, "IpNumber" & tab).Text)
            Assert.True(Find(Of RadioButton)(form, "Internet" & tab).Checked)
            Assert.Equal({"mp_toujane", "mp_carentan"}, Find(Of ListBox)(form, "MapList" & tab).Items.Cast(Of String)())
        End Using
    End Sub

    ''' <summary>Sets or clears the immutable attribute of a saved setup's two settings files.</summary>
    Private Shared Sub SetImmutable(ByVal saved As Integer, ByVal immutable As Boolean)
        ' The leading space separates the flag from the paths, which are relative to the current
        ' folder; for setup 2 the arguments read "+i main/CDSP/2sSettingsServer.CDSP
        ' main/CDSP/2sSettingsMaps.CDSP".
        Dim files As String = " main/CDSP/" & saved & "sSettingsServer.CDSP main/CDSP/" & saved & "sSettingsMaps.CDSP"
        Using chattr As Process = Process.Start(New ProcessStartInfo("chattr", If(immutable, "+i", "-i") & files) With {.UseShellExecute = False})
            chattr.WaitForExit()
            ' A failed chattr fails the test, since the immutable check would otherwise prove
            ' nothing.
            Assert.Equal(0, chattr.ExitCode)
        End Using
    End Sub
End Class
