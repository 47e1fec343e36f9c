Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh copy of the installed program as the current folder, the
''' program's form shown on it, and clicks on the form's buttons that close the message boxes
''' they open.
''' </summary>
Friend Module Installed

    ''' <summary>Copies CDSP.exe and its installed files, links included, into a new folder and makes it current.</summary>
    Function FreshFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "cdsp-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim copyInstall As New ProcessStartInfo("sh", "-c ""cp -a CDSP.exe DedServer*.bat main* '" & folder & "'""") With {
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False}
        Using copy As Process = Process.Start(copyInstall)
            copy.WaitForExit()
            Assert.Equal(0, copy.ExitCode)
        End Using
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>The program's main form, shown in a fresh folder.</summary>
    Function ShownForm() As Form
        FreshFolder()
        Dim form As New Global.CDSP.CDSP()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Fills in every field of the tab, Yes and No in turn, with Internet on and two maps.</summary>
    Sub FillIn(ByVal form As Form, ByVal tab As Integer)
        Dim texts As String() = {"IpNumber", "127.0.0.1&x", "PortNumber", "28960", "QueryNumber", "20710", "MaxClients", "16",
            "DmKillLimit", "50", "TdmKillLimit", "100", "CtfScoreLimit", "5", "HqScoreLimit", "300", "SdScoreLimit", "10",
            "MapType", "tdm", "Password", "secret", "Rcon", "admin pass", "ServerName", "My Server"}
        For i As Integer = 0 To texts.Length - 1 Step 2
            Find(Of Control)(form, texts(i) & tab).Text = texts(i + 1)
        Next
        For Each checkedButton As String In {"Internet", "DownloadYes", "AutoBalanceNo", "CheatsYes", "FriendlyNo", "DisableYes", "ForceNo", "BloodYes", "DeadChatNo", "KillCamYes", "RunNo"}
            Find(Of RadioButton)(form, checkedButton & tab).Checked = True
        Next
        Find(Of ListBox)(form, "MapList" & tab).Items.AddRange({"mp_toujane", "mp_carentan"})
    End Sub

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Brings the button's tab to the front and clicks it. A message box that the click opens is
    ''' closed, and its text returned; Nothing when none opened.
    ''' </summary>
    Function Click(ByVal form As Form, ByVal name As String) As String
        Dim button As Button = Find(Of Button)(form, name)
        Dim page As Control = button.Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        DirectCast(page.Parent, TabControl).SelectedTab = DirectCast(page, TabPage)
        Dim message As String = Nothing
        Using closer As New Timer() With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text IsNot Nothing Then
                            message = CStr(text.GetValue(open))
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
            closer.Stop()
        End Using
        Return message
    End Function
End Module
