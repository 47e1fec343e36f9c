<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CDSP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBox82 = New System.Windows.Forms.GroupBox()
        Me.RunNo1 = New System.Windows.Forms.RadioButton()
        Me.RunYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox83 = New System.Windows.Forms.GroupBox()
        Me.KillCamNo1 = New System.Windows.Forms.RadioButton()
        Me.KillCamYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox84 = New System.Windows.Forms.GroupBox()
        Me.DeadChatYes1 = New System.Windows.Forms.RadioButton()
        Me.DeadChatNo1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox85 = New System.Windows.Forms.GroupBox()
        Me.BloodNo1 = New System.Windows.Forms.RadioButton()
        Me.BloodYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox86 = New System.Windows.Forms.GroupBox()
        Me.ForceNo1 = New System.Windows.Forms.RadioButton()
        Me.ForceYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox87 = New System.Windows.Forms.GroupBox()
        Me.DisableYes1 = New System.Windows.Forms.RadioButton()
        Me.DisableNo1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox88 = New System.Windows.Forms.GroupBox()
        Me.FriendlyNo1 = New System.Windows.Forms.RadioButton()
        Me.FriendlyYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox89 = New System.Windows.Forms.GroupBox()
        Me.CheatsNo1 = New System.Windows.Forms.RadioButton()
        Me.CheatsYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox90 = New System.Windows.Forms.GroupBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.HqScoreLimit1 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.MaxClients1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.DmKillLimit1 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TdmKillLimit1 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.CtfScoreLimit1 = New System.Windows.Forms.TextBox()
        Me.ServerName1 = New System.Windows.Forms.TextBox()
        Me.Rcon1 = New System.Windows.Forms.TextBox()
        Me.SdScoreLimit1 = New System.Windows.Forms.TextBox()
        Me.Password1 = New System.Windows.Forms.TextBox()
        Me.GroupBox91 = New System.Windows.Forms.GroupBox()
        Me.Run1 = New System.Windows.Forms.Button()
        Me.GroupBox92 = New System.Windows.Forms.GroupBox()
        Me.Load1 = New System.Windows.Forms.Button()
        Me.LoadSettings1 = New System.Windows.Forms.ComboBox()
        Me.Save1 = New System.Windows.Forms.Button()
        Me.GroupBox93 = New System.Windows.Forms.GroupBox()
        Me.QueryNumber1 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.IpNumber1 = New System.Windows.Forms.TextBox()
        Me.PortNumber1 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GroupBox94 = New System.Windows.Forms.GroupBox()
        Me.GroupBox95 = New System.Windows.Forms.GroupBox()
        Me.AddOrLoad1 = New System.Windows.Forms.CheckBox()
        Me.MapList1 = New System.Windows.Forms.ListBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.ChooseMap1 = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.AddMap1 = New System.Windows.Forms.Button()
        Me.RemoveMap1 = New System.Windows.Forms.Button()
        Me.GroupBox96 = New System.Windows.Forms.GroupBox()
        Me.MapType1 = New System.Windows.Forms.ComboBox()
        Me.GameType1 = New System.Windows.Forms.GroupBox()
        Me.Lan1 = New System.Windows.Forms.RadioButton()
        Me.Internet1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox98 = New System.Windows.Forms.GroupBox()
        Me.DownloadNo1 = New System.Windows.Forms.RadioButton()
        Me.DownloadYes1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox99 = New System.Windows.Forms.GroupBox()
        Me.AutoBalanceNo1 = New System.Windows.Forms.RadioButton()
        Me.AutoBalanceYes1 = New System.Windows.Forms.RadioButton()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GroupBox97 = New System.Windows.Forms.GroupBox()
        Me.RunNo2 = New System.Windows.Forms.RadioButton()
        Me.RunYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox100 = New System.Windows.Forms.GroupBox()
        Me.KillCamNo2 = New System.Windows.Forms.RadioButton()
        Me.KillCamYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox101 = New System.Windows.Forms.GroupBox()
        Me.DeadChatYes2 = New System.Windows.Forms.RadioButton()
        Me.DeadChatNo2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox102 = New System.Windows.Forms.GroupBox()
        Me.BloodNo2 = New System.Windows.Forms.RadioButton()
        Me.BloodYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox103 = New System.Windows.Forms.GroupBox()
        Me.ForceNo2 = New System.Windows.Forms.RadioButton()
        Me.ForceYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox104 = New System.Windows.Forms.GroupBox()
        Me.DisableYes2 = New System.Windows.Forms.RadioButton()
        Me.DisableNo2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox105 = New System.Windows.Forms.GroupBox()
        Me.FriendlyNo2 = New System.Windows.Forms.RadioButton()
        Me.FriendlyYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox106 = New System.Windows.Forms.GroupBox()
        Me.CheatsNo2 = New System.Windows.Forms.RadioButton()
        Me.CheatsYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox107 = New System.Windows.Forms.GroupBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.HqScoreLimit2 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.MaxClients2 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.DmKillLimit2 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TdmKillLimit2 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.CtfScoreLimit2 = New System.Windows.Forms.TextBox()
        Me.ServerName2 = New System.Windows.Forms.TextBox()
        Me.Rcon2 = New System.Windows.Forms.TextBox()
        Me.SdScoreLimit2 = New System.Windows.Forms.TextBox()
        Me.Password2 = New System.Windows.Forms.TextBox()
        Me.GroupBox108 = New System.Windows.Forms.GroupBox()
        Me.Run2 = New System.Windows.Forms.Button()
        Me.GroupBox109 = New System.Windows.Forms.GroupBox()
        Me.Load2 = New System.Windows.Forms.Button()
        Me.LoadSettings2 = New System.Windows.Forms.ComboBox()
        Me.Save2 = New System.Windows.Forms.Button()
        Me.GroupBox110 = New System.Windows.Forms.GroupBox()
        Me.QueryNumber2 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.IpNumber2 = New System.Windows.Forms.TextBox()
        Me.PortNumber2 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox111 = New System.Windows.Forms.GroupBox()
        Me.GroupBox112 = New System.Windows.Forms.GroupBox()
        Me.AddOrLoad2 = New System.Windows.Forms.CheckBox()
        Me.MapList2 = New System.Windows.Forms.ListBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ChooseMap2 = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.AddMap2 = New System.Windows.Forms.Button()
        Me.RemoveMap2 = New System.Windows.Forms.Button()
        Me.GroupBox113 = New System.Windows.Forms.GroupBox()
        Me.MapType2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox114 = New System.Windows.Forms.GroupBox()
        Me.Lan2 = New System.Windows.Forms.RadioButton()
        Me.Internet2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox115 = New System.Windows.Forms.GroupBox()
        Me.DownloadNo2 = New System.Windows.Forms.RadioButton()
        Me.DownloadYes2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox116 = New System.Windows.Forms.GroupBox()
        Me.AutoBalanceNo2 = New System.Windows.Forms.RadioButton()
        Me.AutoBalanceYes2 = New System.Windows.Forms.RadioButton()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.GroupBox117 = New System.Windows.Forms.GroupBox()
        Me.RunNo3 = New System.Windows.Forms.RadioButton()
        Me.RunYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox118 = New System.Windows.Forms.GroupBox()
        Me.KillCamNo3 = New System.Windows.Forms.RadioButton()
        Me.KillCamYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox119 = New System.Windows.Forms.GroupBox()
        Me.DeadChatYes3 = New System.Windows.Forms.RadioButton()
        Me.DeadChatNo3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox120 = New System.Windows.Forms.GroupBox()
        Me.BloodNo3 = New System.Windows.Forms.RadioButton()
        Me.BloodYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox121 = New System.Windows.Forms.GroupBox()
        Me.ForceNo3 = New System.Windows.Forms.RadioButton()
        Me.ForceYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox122 = New System.Windows.Forms.GroupBox()
        Me.DisableYes3 = New System.Windows.Forms.RadioButton()
        Me.DisableNo3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox123 = New System.Windows.Forms.GroupBox()
        Me.FriendlyNo3 = New System.Windows.Forms.RadioButton()
        Me.FriendlyYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox124 = New System.Windows.Forms.GroupBox()
        Me.CheatsNo3 = New System.Windows.Forms.RadioButton()
        Me.CheatsYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox125 = New System.Windows.Forms.GroupBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.HqScoreLimit3 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.MaxClients3 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.DmKillLimit3 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TdmKillLimit3 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.CtfScoreLimit3 = New System.Windows.Forms.TextBox()
        Me.ServerName3 = New System.Windows.Forms.TextBox()
        Me.Rcon3 = New System.Windows.Forms.TextBox()
        Me.SdScoreLimit3 = New System.Windows.Forms.TextBox()
        Me.Password3 = New System.Windows.Forms.TextBox()
        Me.GroupBox126 = New System.Windows.Forms.GroupBox()
        Me.Run3 = New System.Windows.Forms.Button()
        Me.GroupBox127 = New System.Windows.Forms.GroupBox()
        Me.Load3 = New System.Windows.Forms.Button()
        Me.LoadSettings3 = New System.Windows.Forms.ComboBox()
        Me.Save3 = New System.Windows.Forms.Button()
        Me.GroupBox128 = New System.Windows.Forms.GroupBox()
        Me.QueryNumber3 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.IpNumber3 = New System.Windows.Forms.TextBox()
        Me.PortNumber3 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GroupBox129 = New System.Windows.Forms.GroupBox()
        Me.GroupBox130 = New System.Windows.Forms.GroupBox()
        Me.AddOrLoad3 = New System.Windows.Forms.CheckBox()
        Me.MapList3 = New System.Windows.Forms.ListBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.ChooseMap3 = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.AddMap3 = New System.Windows.Forms.Button()
        Me.RemoveMap3 = New System.Windows.Forms.Button()
        Me.GroupBox131 = New System.Windows.Forms.GroupBox()
        Me.MapType3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox132 = New System.Windows.Forms.GroupBox()
        Me.Lan3 = New System.Windows.Forms.RadioButton()
        Me.Internet3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox133 = New System.Windows.Forms.GroupBox()
        Me.DownloadNo3 = New System.Windows.Forms.RadioButton()
        Me.DownloadYes3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox134 = New System.Windows.Forms.GroupBox()
        Me.AutoBalanceNo3 = New System.Windows.Forms.RadioButton()
        Me.AutoBalanceYes3 = New System.Windows.Forms.RadioButton()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox153 = New System.Windows.Forms.GroupBox()
        Me.RunNo4 = New System.Windows.Forms.RadioButton()
        Me.RunYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox154 = New System.Windows.Forms.GroupBox()
        Me.KillCamNo4 = New System.Windows.Forms.RadioButton()
        Me.KillCamYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox155 = New System.Windows.Forms.GroupBox()
        Me.DeadChatYes4 = New System.Windows.Forms.RadioButton()
        Me.DeadChatNo4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox156 = New System.Windows.Forms.GroupBox()
        Me.BloodNo4 = New System.Windows.Forms.RadioButton()
        Me.BloodYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox157 = New System.Windows.Forms.GroupBox()
        Me.ForceNo4 = New System.Windows.Forms.RadioButton()
        Me.ForceYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox158 = New System.Windows.Forms.GroupBox()
        Me.DisableYes4 = New System.Windows.Forms.RadioButton()
        Me.DisableNo4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox159 = New System.Windows.Forms.GroupBox()
        Me.FriendlyNo4 = New System.Windows.Forms.RadioButton()
        Me.FriendlyYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox160 = New System.Windows.Forms.GroupBox()
        Me.CheatsNo4 = New System.Windows.Forms.RadioButton()
        Me.CheatsYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox161 = New System.Windows.Forms.GroupBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.HqScoreLimit4 = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.MaxClients4 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.DmKillLimit4 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TdmKillLimit4 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.CtfScoreLimit4 = New System.Windows.Forms.TextBox()
        Me.ServerName4 = New System.Windows.Forms.TextBox()
        Me.Rcon4 = New System.Windows.Forms.TextBox()
        Me.SdScoreLimit4 = New System.Windows.Forms.TextBox()
        Me.Password4 = New System.Windows.Forms.TextBox()
        Me.GroupBox162 = New System.Windows.Forms.GroupBox()
        Me.Run4 = New System.Windows.Forms.Button()
        Me.GroupBox163 = New System.Windows.Forms.GroupBox()
        Me.Load4 = New System.Windows.Forms.Button()
        Me.LoadSettings4 = New System.Windows.Forms.ComboBox()
        Me.Save4 = New System.Windows.Forms.Button()
        Me.GroupBox164 = New System.Windows.Forms.GroupBox()
        Me.QueryNumber4 = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.IpNumber4 = New System.Windows.Forms.TextBox()
        Me.PortNumber4 = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.GroupBox165 = New System.Windows.Forms.GroupBox()
        Me.GroupBox166 = New System.Windows.Forms.GroupBox()
        Me.AddOrLoad4 = New System.Windows.Forms.CheckBox()
        Me.MapList4 = New System.Windows.Forms.ListBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.ChooseMap4 = New System.Windows.Forms.ComboBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.AddMap4 = New System.Windows.Forms.Button()
        Me.RemoveMap4 = New System.Windows.Forms.Button()
        Me.GroupBox167 = New System.Windows.Forms.GroupBox()
        Me.MapType4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox168 = New System.Windows.Forms.GroupBox()
        Me.Lan4 = New System.Windows.Forms.RadioButton()
        Me.Internet4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox169 = New System.Windows.Forms.GroupBox()
        Me.DownloadNo4 = New System.Windows.Forms.RadioButton()
        Me.DownloadYes4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox170 = New System.Windows.Forms.GroupBox()
        Me.AutoBalanceNo4 = New System.Windows.Forms.RadioButton()
        Me.AutoBalanceYes4 = New System.Windows.Forms.RadioButton()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox171 = New System.Windows.Forms.GroupBox()
        Me.RunNo5 = New System.Windows.Forms.RadioButton()
        Me.RunYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox172 = New System.Windows.Forms.GroupBox()
        Me.KillCamNo5 = New System.Windows.Forms.RadioButton()
        Me.KillCamYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox173 = New System.Windows.Forms.GroupBox()
        Me.DeadChatYes5 = New System.Windows.Forms.RadioButton()
        Me.DeadChatNo5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox174 = New System.Windows.Forms.GroupBox()
        Me.BloodNo5 = New System.Windows.Forms.RadioButton()
        Me.BloodYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox175 = New System.Windows.Forms.GroupBox()
        Me.ForceNo5 = New System.Windows.Forms.RadioButton()
        Me.ForceYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox176 = New System.Windows.Forms.GroupBox()
        Me.DisableYes5 = New System.Windows.Forms.RadioButton()
        Me.DisableNo5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox177 = New System.Windows.Forms.GroupBox()
        Me.FriendlyNo5 = New System.Windows.Forms.RadioButton()
        Me.FriendlyYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox178 = New System.Windows.Forms.GroupBox()
        Me.CheatsNo5 = New System.Windows.Forms.RadioButton()
        Me.CheatsYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox179 = New System.Windows.Forms.GroupBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.HqScoreLimit5 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.MaxClients5 = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.DmKillLimit5 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TdmKillLimit5 = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.CtfScoreLimit5 = New System.Windows.Forms.TextBox()
        Me.ServerName5 = New System.Windows.Forms.TextBox()
        Me.Rcon5 = New System.Windows.Forms.TextBox()
        Me.SdScoreLimit5 = New System.Windows.Forms.TextBox()
        Me.Password5 = New System.Windows.Forms.TextBox()
        Me.GroupBox180 = New System.Windows.Forms.GroupBox()
        Me.Run5 = New System.Windows.Forms.Button()
        Me.GroupBox181 = New System.Windows.Forms.GroupBox()
        Me.Load5 = New System.Windows.Forms.Button()
        Me.LoadSettings5 = New System.Windows.Forms.ComboBox()
        Me.Save5 = New System.Windows.Forms.Button()
        Me.GroupBox182 = New System.Windows.Forms.GroupBox()
        Me.QueryNumber5 = New System.Windows.Forms.TextBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.IpNumber5 = New System.Windows.Forms.TextBox()
        Me.PortNumber5 = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.GroupBox183 = New System.Windows.Forms.GroupBox()
        Me.GroupBox184 = New System.Windows.Forms.GroupBox()
        Me.AddOrLoad5 = New System.Windows.Forms.CheckBox()
        Me.MapList5 = New System.Windows.Forms.ListBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.ChooseMap5 = New System.Windows.Forms.ComboBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.AddMap5 = New System.Windows.Forms.Button()
        Me.RemoveMap5 = New System.Windows.Forms.Button()
        Me.GroupBox185 = New System.Windows.Forms.GroupBox()
        Me.MapType5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox186 = New System.Windows.Forms.GroupBox()
        Me.Lan5 = New System.Windows.Forms.RadioButton()
        Me.Internet5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox187 = New System.Windows.Forms.GroupBox()
        Me.DownloadNo5 = New System.Windows.Forms.RadioButton()
        Me.DownloadYes5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox188 = New System.Windows.Forms.GroupBox()
        Me.AutoBalanceNo5 = New System.Windows.Forms.RadioButton()
        Me.AutoBalanceYes5 = New System.Windows.Forms.RadioButton()
        Me.TabControl2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        Me.GroupBox84.SuspendLayout()
        Me.GroupBox85.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        Me.GroupBox89.SuspendLayout()
        Me.GroupBox90.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.GroupBox93.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.GameType1.SuspendLayout()
        Me.GroupBox98.SuspendLayout()
        Me.GroupBox99.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox97.SuspendLayout()
        Me.GroupBox100.SuspendLayout()
        Me.GroupBox101.SuspendLayout()
        Me.GroupBox102.SuspendLayout()
        Me.GroupBox103.SuspendLayout()
        Me.GroupBox104.SuspendLayout()
        Me.GroupBox105.SuspendLayout()
        Me.GroupBox106.SuspendLayout()
        Me.GroupBox107.SuspendLayout()
        Me.GroupBox108.SuspendLayout()
        Me.GroupBox109.SuspendLayout()
        Me.GroupBox110.SuspendLayout()
        Me.GroupBox111.SuspendLayout()
        Me.GroupBox112.SuspendLayout()
        Me.GroupBox113.SuspendLayout()
        Me.GroupBox114.SuspendLayout()
        Me.GroupBox115.SuspendLayout()
        Me.GroupBox116.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox117.SuspendLayout()
        Me.GroupBox118.SuspendLayout()
        Me.GroupBox119.SuspendLayout()
        Me.GroupBox120.SuspendLayout()
        Me.GroupBox121.SuspendLayout()
        Me.GroupBox122.SuspendLayout()
        Me.GroupBox123.SuspendLayout()
        Me.GroupBox124.SuspendLayout()
        Me.GroupBox125.SuspendLayout()
        Me.GroupBox126.SuspendLayout()
        Me.GroupBox127.SuspendLayout()
        Me.GroupBox128.SuspendLayout()
        Me.GroupBox129.SuspendLayout()
        Me.GroupBox130.SuspendLayout()
        Me.GroupBox131.SuspendLayout()
        Me.GroupBox132.SuspendLayout()
        Me.GroupBox133.SuspendLayout()
        Me.GroupBox134.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox153.SuspendLayout()
        Me.GroupBox154.SuspendLayout()
        Me.GroupBox155.SuspendLayout()
        Me.GroupBox156.SuspendLayout()
        Me.GroupBox157.SuspendLayout()
        Me.GroupBox158.SuspendLayout()
        Me.GroupBox159.SuspendLayout()
        Me.GroupBox160.SuspendLayout()
        Me.GroupBox161.SuspendLayout()
        Me.GroupBox162.SuspendLayout()
        Me.GroupBox163.SuspendLayout()
        Me.GroupBox164.SuspendLayout()
        Me.GroupBox165.SuspendLayout()
        Me.GroupBox166.SuspendLayout()
        Me.GroupBox167.SuspendLayout()
        Me.GroupBox168.SuspendLayout()
        Me.GroupBox169.SuspendLayout()
        Me.GroupBox170.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox171.SuspendLayout()
        Me.GroupBox172.SuspendLayout()
        Me.GroupBox173.SuspendLayout()
        Me.GroupBox174.SuspendLayout()
        Me.GroupBox175.SuspendLayout()
        Me.GroupBox176.SuspendLayout()
        Me.GroupBox177.SuspendLayout()
        Me.GroupBox178.SuspendLayout()
        Me.GroupBox179.SuspendLayout()
        Me.GroupBox180.SuspendLayout()
        Me.GroupBox181.SuspendLayout()
        Me.GroupBox182.SuspendLayout()
        Me.GroupBox183.SuspendLayout()
        Me.GroupBox184.SuspendLayout()
        Me.GroupBox185.SuspendLayout()
        Me.GroupBox186.SuspendLayout()
        Me.GroupBox187.SuspendLayout()
        Me.GroupBox188.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage14)
        Me.TabControl2.Controls.Add(Me.TabPage15)
        Me.TabControl2.Location = New System.Drawing.Point(12, 12)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(760, 515)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox82)
        Me.TabPage11.Controls.Add(Me.GroupBox83)
        Me.TabPage11.Controls.Add(Me.GroupBox84)
        Me.TabPage11.Controls.Add(Me.GroupBox85)
        Me.TabPage11.Controls.Add(Me.GroupBox86)
        Me.TabPage11.Controls.Add(Me.GroupBox87)
        Me.TabPage11.Controls.Add(Me.GroupBox88)
        Me.TabPage11.Controls.Add(Me.GroupBox89)
        Me.TabPage11.Controls.Add(Me.GroupBox90)
        Me.TabPage11.Controls.Add(Me.GroupBox91)
        Me.TabPage11.Controls.Add(Me.GroupBox92)
        Me.TabPage11.Controls.Add(Me.GroupBox93)
        Me.TabPage11.Controls.Add(Me.GroupBox94)
        Me.TabPage11.Controls.Add(Me.GroupBox96)
        Me.TabPage11.Controls.Add(Me.GameType1)
        Me.TabPage11.Controls.Add(Me.GroupBox98)
        Me.TabPage11.Controls.Add(Me.GroupBox99)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(752, 489)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Server 1"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.RunNo1)
        Me.GroupBox82.Controls.Add(Me.RunYes1)
        Me.GroupBox82.Location = New System.Drawing.Point(248, 429)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox82.TabIndex = 0
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "Running"
        '
        'RunNo1
        '
        Me.RunNo1.AutoSize = True
        Me.RunNo1.Location = New System.Drawing.Point(100, 17)
        Me.RunNo1.Name = "RunNo1"
        Me.RunNo1.Size = New System.Drawing.Size(32, 17)
        Me.RunNo1.TabIndex = 1
        Me.RunNo1.TabStop = True
        Me.RunNo1.Text = "No"
        Me.RunNo1.UseVisualStyleBackColor = True
        '
        'RunYes1
        '
        Me.RunYes1.AutoSize = True
        Me.RunYes1.Location = New System.Drawing.Point(6, 17)
        Me.RunYes1.Name = "RunYes1"
        Me.RunYes1.Size = New System.Drawing.Size(38, 17)
        Me.RunYes1.TabIndex = 0
        Me.RunYes1.TabStop = True
        Me.RunYes1.Text = "Yes"
        Me.RunYes1.UseVisualStyleBackColor = True
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.KillCamNo1)
        Me.GroupBox83.Controls.Add(Me.KillCamYes1)
        Me.GroupBox83.Location = New System.Drawing.Point(248, 382)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox83.TabIndex = 1
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "Kill Cam"
        '
        'KillCamNo1
        '
        Me.KillCamNo1.AutoSize = True
        Me.KillCamNo1.Location = New System.Drawing.Point(100, 17)
        Me.KillCamNo1.Name = "KillCamNo1"
        Me.KillCamNo1.Size = New System.Drawing.Size(32, 17)
        Me.KillCamNo1.TabIndex = 1
        Me.KillCamNo1.TabStop = True
        Me.KillCamNo1.Text = "No"
        Me.KillCamNo1.UseVisualStyleBackColor = True
        '
        'KillCamYes1
        '
        Me.KillCamYes1.AutoSize = True
        Me.KillCamYes1.Location = New System.Drawing.Point(6, 17)
        Me.KillCamYes1.Name = "KillCamYes1"
        Me.KillCamYes1.Size = New System.Drawing.Size(38, 17)
        Me.KillCamYes1.TabIndex = 0
        Me.KillCamYes1.TabStop = True
        Me.KillCamYes1.Text = "Yes"
        Me.KillCamYes1.UseVisualStyleBackColor = True
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.DeadChatYes1)
        Me.GroupBox84.Controls.Add(Me.DeadChatNo1)
        Me.GroupBox84.Location = New System.Drawing.Point(248, 335)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox84.TabIndex = 2
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Dead Chat"
        '
        'DeadChatYes1
        '
        Me.DeadChatYes1.AutoSize = True
        Me.DeadChatYes1.Location = New System.Drawing.Point(6, 17)
        Me.DeadChatYes1.Name = "DeadChatYes1"
        Me.DeadChatYes1.Size = New System.Drawing.Size(38, 17)
        Me.DeadChatYes1.TabIndex = 0
        Me.DeadChatYes1.TabStop = True
        Me.DeadChatYes1.Text = "Yes"
        Me.DeadChatYes1.UseVisualStyleBackColor = True
        '
        'DeadChatNo1
        '
        Me.DeadChatNo1.AutoSize = True
        Me.DeadChatNo1.Location = New System.Drawing.Point(100, 17)
        Me.DeadChatNo1.Name = "DeadChatNo1"
        Me.DeadChatNo1.Size = New System.Drawing.Size(32, 17)
        Me.DeadChatNo1.TabIndex = 1
        Me.DeadChatNo1.TabStop = True
        Me.DeadChatNo1.Text = "No"
        Me.DeadChatNo1.UseVisualStyleBackColor = True
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.BloodNo1)
        Me.GroupBox85.Controls.Add(Me.BloodYes1)
        Me.GroupBox85.Location = New System.Drawing.Point(248, 288)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox85.TabIndex = 3
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "Blood"
        '
        'BloodNo1
        '
        Me.BloodNo1.AutoSize = True
        Me.BloodNo1.Location = New System.Drawing.Point(100, 17)
        Me.BloodNo1.Name = "BloodNo1"
        Me.BloodNo1.Size = New System.Drawing.Size(32, 17)
        Me.BloodNo1.TabIndex = 1
        Me.BloodNo1.TabStop = True
        Me.BloodNo1.Text = "No"
        Me.BloodNo1.UseVisualStyleBackColor = True
        '
        'BloodYes1
        '
        Me.BloodYes1.AutoSize = True
        Me.BloodYes1.Location = New System.Drawing.Point(6, 17)
        Me.BloodYes1.Name = "BloodYes1"
        Me.BloodYes1.Size = New System.Drawing.Size(38, 17)
        Me.BloodYes1.TabIndex = 0
        Me.BloodYes1.TabStop = True
        Me.BloodYes1.Text = "Yes"
        Me.BloodYes1.UseVisualStyleBackColor = True
        '
        'GroupBox86
        '
        Me.GroupBox86.Controls.Add(Me.ForceNo1)
        Me.GroupBox86.Controls.Add(Me.ForceYes1)
        Me.GroupBox86.Location = New System.Drawing.Point(248, 241)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox86.TabIndex = 4
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "Force Respawn"
        '
        'ForceNo1
        '
        Me.ForceNo1.AutoSize = True
        Me.ForceNo1.Location = New System.Drawing.Point(100, 17)
        Me.ForceNo1.Name = "ForceNo1"
        Me.ForceNo1.Size = New System.Drawing.Size(32, 17)
        Me.ForceNo1.TabIndex = 1
        Me.ForceNo1.TabStop = True
        Me.ForceNo1.Text = "No"
        Me.ForceNo1.UseVisualStyleBackColor = True
        '
        'ForceYes1
        '
        Me.ForceYes1.AutoSize = True
        Me.ForceYes1.Location = New System.Drawing.Point(6, 17)
        Me.ForceYes1.Name = "ForceYes1"
        Me.ForceYes1.Size = New System.Drawing.Size(38, 17)
        Me.ForceYes1.TabIndex = 0
        Me.ForceYes1.TabStop = True
        Me.ForceYes1.Text = "Yes"
        Me.ForceYes1.UseVisualStyleBackColor = True
        '
        'GroupBox87
        '
        Me.GroupBox87.Controls.Add(Me.DisableYes1)
        Me.GroupBox87.Controls.Add(Me.DisableNo1)
        Me.GroupBox87.Location = New System.Drawing.Point(248, 194)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox87.TabIndex = 5
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "Disable Client Consoles"
        '
        'DisableYes1
        '
        Me.DisableYes1.AutoSize = True
        Me.DisableYes1.Location = New System.Drawing.Point(6, 17)
        Me.DisableYes1.Name = "DisableYes1"
        Me.DisableYes1.Size = New System.Drawing.Size(38, 17)
        Me.DisableYes1.TabIndex = 0
        Me.DisableYes1.TabStop = True
        Me.DisableYes1.Text = "Yes"
        Me.DisableYes1.UseVisualStyleBackColor = True
        '
        'DisableNo1
        '
        Me.DisableNo1.AutoSize = True
        Me.DisableNo1.Location = New System.Drawing.Point(100, 17)
        Me.DisableNo1.Name = "DisableNo1"
        Me.DisableNo1.Size = New System.Drawing.Size(32, 17)
        Me.DisableNo1.TabIndex = 1
        Me.DisableNo1.TabStop = True
        Me.DisableNo1.Text = "No"
        Me.DisableNo1.UseVisualStyleBackColor = True
        '
        'GroupBox88
        '
        Me.GroupBox88.Controls.Add(Me.FriendlyNo1)
        Me.GroupBox88.Controls.Add(Me.FriendlyYes1)
        Me.GroupBox88.Location = New System.Drawing.Point(248, 147)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox88.TabIndex = 6
        Me.GroupBox88.TabStop = False
        Me.GroupBox88.Text = "Friendly Fire"
        '
        'FriendlyNo1
        '
        Me.FriendlyNo1.AutoSize = True
        Me.FriendlyNo1.Location = New System.Drawing.Point(100, 17)
        Me.FriendlyNo1.Name = "FriendlyNo1"
        Me.FriendlyNo1.Size = New System.Drawing.Size(32, 17)
        Me.FriendlyNo1.TabIndex = 1
        Me.FriendlyNo1.TabStop = True
        Me.FriendlyNo1.Text = "No"
        Me.FriendlyNo1.UseVisualStyleBackColor = True
        '
        'FriendlyYes1
        '
        Me.FriendlyYes1.AutoSize = True
        Me.FriendlyYes1.Location = New System.Drawing.Point(6, 17)
        Me.FriendlyYes1.Name = "FriendlyYes1"
        Me.FriendlyYes1.Size = New System.Drawing.Size(38, 17)
        Me.FriendlyYes1.TabIndex = 0
        Me.FriendlyYes1.TabStop = True
        Me.FriendlyYes1.Text = "Yes"
        Me.FriendlyYes1.UseVisualStyleBackColor = True
        '
        'GroupBox89
        '
        Me.GroupBox89.Controls.Add(Me.CheatsNo1)
        Me.GroupBox89.Controls.Add(Me.CheatsYes1)
        Me.GroupBox89.Location = New System.Drawing.Point(248, 100)
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox89.TabIndex = 7
        Me.GroupBox89.TabStop = False
        Me.GroupBox89.Text = "Cheats"
        '
        'CheatsNo1
        '
        Me.CheatsNo1.AutoSize = True
        Me.CheatsNo1.Location = New System.Drawing.Point(100, 17)
        Me.CheatsNo1.Name = "CheatsNo1"
        Me.CheatsNo1.Size = New System.Drawing.Size(32, 17)
        Me.CheatsNo1.TabIndex = 1
        Me.CheatsNo1.TabStop = True
        Me.CheatsNo1.Text = "No"
        Me.CheatsNo1.UseVisualStyleBackColor = True
        '
        'CheatsYes1
        '
        Me.CheatsYes1.AutoSize = True
        Me.CheatsYes1.Location = New System.Drawing.Point(6, 17)
        Me.CheatsYes1.Name = "CheatsYes1"
        Me.CheatsYes1.Size = New System.Drawing.Size(38, 17)
        Me.CheatsYes1.TabIndex = 0
        Me.CheatsYes1.TabStop = True
        Me.CheatsYes1.Text = "Yes"
        Me.CheatsYes1.UseVisualStyleBackColor = True
        '
        'GroupBox90
        '
        Me.GroupBox90.Controls.Add(Me.Label154)
        Me.GroupBox90.Controls.Add(Me.HqScoreLimit1)
        Me.GroupBox90.Controls.Add(Me.Label74)
        Me.GroupBox90.Controls.Add(Me.Label75)
        Me.GroupBox90.Controls.Add(Me.Label76)
        Me.GroupBox90.Controls.Add(Me.Label77)
        Me.GroupBox90.Controls.Add(Me.Label79)
        Me.GroupBox90.Controls.Add(Me.MaxClients1)
        Me.GroupBox90.Controls.Add(Me.Label80)
        Me.GroupBox90.Controls.Add(Me.DmKillLimit1)
        Me.GroupBox90.Controls.Add(Me.Label81)
        Me.GroupBox90.Controls.Add(Me.TdmKillLimit1)
        Me.GroupBox90.Controls.Add(Me.Label82)
        Me.GroupBox90.Controls.Add(Me.CtfScoreLimit1)
        Me.GroupBox90.Controls.Add(Me.ServerName1)
        Me.GroupBox90.Controls.Add(Me.Rcon1)
        Me.GroupBox90.Controls.Add(Me.SdScoreLimit1)
        Me.GroupBox90.Controls.Add(Me.Password1)
        Me.GroupBox90.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.Size = New System.Drawing.Size(236, 257)
        Me.GroupBox90.TabIndex = 8
        Me.GroupBox90.TabStop = False
        Me.GroupBox90.Text = "Server Settings"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(6, 126)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(88, 13)
        Me.Label154.TabIndex = 8
        Me.Label154.Text = "HQ Score Limit"
        '
        'HqScoreLimit1
        '
        Me.HqScoreLimit1.Location = New System.Drawing.Point(110, 123)
        Me.HqScoreLimit1.Name = "HqScoreLimit1"
        Me.HqScoreLimit1.Size = New System.Drawing.Size(120, 20)
        Me.HqScoreLimit1.TabIndex = 9
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 152)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 13)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "SD Score Limit"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 178)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(52, 13)
        Me.Label75.TabIndex = 12
        Me.Label75.Text = "Password"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 204)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(82, 13)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "Rcon Password"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 230)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(70, 13)
        Me.Label77.TabIndex = 16
        Me.Label77.Text = "Server Name"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 22)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(70, 13)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "Max Clients"
        '
        'MaxClients1
        '
        Me.MaxClients1.Location = New System.Drawing.Point(110, 19)
        Me.MaxClients1.Name = "MaxClients1"
        Me.MaxClients1.Size = New System.Drawing.Size(120, 20)
        Me.MaxClients1.TabIndex = 1
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 48)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(82, 13)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "DM Kill Limit"
        '
        'DmKillLimit1
        '
        Me.DmKillLimit1.Location = New System.Drawing.Point(110, 45)
        Me.DmKillLimit1.Name = "DmKillLimit1"
        Me.DmKillLimit1.Size = New System.Drawing.Size(120, 20)
        Me.DmKillLimit1.TabIndex = 3
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 74)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(88, 13)
        Me.Label81.TabIndex = 4
        Me.Label81.Text = "TDM Kill Limit"
        '
        'TdmKillLimit1
        '
        Me.TdmKillLimit1.Location = New System.Drawing.Point(110, 71)
        Me.TdmKillLimit1.Name = "TdmKillLimit1"
        Me.TdmKillLimit1.Size = New System.Drawing.Size(120, 20)
        Me.TdmKillLimit1.TabIndex = 5
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 100)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(94, 13)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "CTF Score Limit"
        '
        'CtfScoreLimit1
        '
        Me.CtfScoreLimit1.Location = New System.Drawing.Point(110, 97)
        Me.CtfScoreLimit1.Name = "CtfScoreLimit1"
        Me.CtfScoreLimit1.Size = New System.Drawing.Size(120, 20)
        Me.CtfScoreLimit1.TabIndex = 7
        '
        'ServerName1
        '
        Me.ServerName1.Location = New System.Drawing.Point(110, 227)
        Me.ServerName1.Name = "ServerName1"
        Me.ServerName1.Size = New System.Drawing.Size(120, 20)
        Me.ServerName1.TabIndex = 17
        '
        'Rcon1
        '
        Me.Rcon1.Location = New System.Drawing.Point(110, 201)
        Me.Rcon1.Name = "Rcon1"
        Me.Rcon1.Size = New System.Drawing.Size(120, 20)
        Me.Rcon1.TabIndex = 15
        '
        'SdScoreLimit1
        '
        Me.SdScoreLimit1.Location = New System.Drawing.Point(110, 149)
        Me.SdScoreLimit1.Name = "SdScoreLimit1"
        Me.SdScoreLimit1.Size = New System.Drawing.Size(120, 20)
        Me.SdScoreLimit1.TabIndex = 11
        '
        'Password1
        '
        Me.Password1.Location = New System.Drawing.Point(110, 175)
        Me.Password1.Name = "Password1"
        Me.Password1.Size = New System.Drawing.Size(120, 20)
        Me.Password1.TabIndex = 13
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.Run1)
        Me.GroupBox91.Location = New System.Drawing.Point(454, 370)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox91.TabIndex = 9
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "Server"
        '
        'Run1
        '
        Me.Run1.Location = New System.Drawing.Point(6, 19)
        Me.Run1.Name = "Run1"
        Me.Run1.Size = New System.Drawing.Size(278, 23)
        Me.Run1.TabIndex = 0
        Me.Run1.Text = "Run"
        Me.Run1.UseVisualStyleBackColor = True
        '
        'GroupBox92
        '
        Me.GroupBox92.Controls.Add(Me.Load1)
        Me.GroupBox92.Controls.Add(Me.LoadSettings1)
        Me.GroupBox92.Controls.Add(Me.Save1)
        Me.GroupBox92.Location = New System.Drawing.Point(454, 312)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox92.TabIndex = 10
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "Saved Setups"
        '
        'Load1
        '
        Me.Load1.Location = New System.Drawing.Point(138, 19)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(70, 23)
        Me.Load1.TabIndex = 1
        Me.Load1.Text = "Load"
        Me.Load1.UseVisualStyleBackColor = True
        '
        'LoadSettings1
        '
        Me.LoadSettings1.FormattingEnabled = True
        Me.LoadSettings1.Items.AddRange(New Object() {"Server 1", "Server 2", "Server 3", "Server 4", "Server 5"})
        Me.LoadSettings1.Location = New System.Drawing.Point(6, 21)
        Me.LoadSettings1.Name = "LoadSettings1"
        Me.LoadSettings1.Size = New System.Drawing.Size(126, 21)
        Me.LoadSettings1.TabIndex = 0
        '
        'Save1
        '
        Me.Save1.Location = New System.Drawing.Point(214, 19)
        Me.Save1.Name = "Save1"
        Me.Save1.Size = New System.Drawing.Size(70, 23)
        Me.Save1.TabIndex = 2
        Me.Save1.Text = "Save"
        Me.Save1.UseVisualStyleBackColor = True
        '
        'GroupBox93
        '
        Me.GroupBox93.Controls.Add(Me.QueryNumber1)
        Me.GroupBox93.Controls.Add(Me.Label83)
        Me.GroupBox93.Controls.Add(Me.IpNumber1)
        Me.GroupBox93.Controls.Add(Me.PortNumber1)
        Me.GroupBox93.Controls.Add(Me.Label84)
        Me.GroupBox93.Controls.Add(Me.Label85)
        Me.GroupBox93.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox93.Name = "GroupBox93"
        Me.GroupBox93.Size = New System.Drawing.Size(236, 100)
        Me.GroupBox93.TabIndex = 11
        Me.GroupBox93.TabStop = False
        Me.GroupBox93.Text = "Connection"
        '
        'QueryNumber1
        '
        Me.QueryNumber1.Location = New System.Drawing.Point(90, 71)
        Me.QueryNumber1.Name = "QueryNumber1"
        Me.QueryNumber1.Size = New System.Drawing.Size(140, 20)
        Me.QueryNumber1.TabIndex = 5
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 74)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 13)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "Query Port"
        '
        'IpNumber1
        '
        Me.IpNumber1.Location = New System.Drawing.Point(90, 19)
        Me.IpNumber1.Name = "IpNumber1"
        Me.IpNumber1.Size = New System.Drawing.Size(140, 20)
        Me.IpNumber1.TabIndex = 1
        '
        'PortNumber1
        '
        Me.PortNumber1.Location = New System.Drawing.Point(90, 45)
        Me.PortNumber1.Name = "PortNumber1"
        Me.PortNumber1.Size = New System.Drawing.Size(140, 20)
        Me.PortNumber1.TabIndex = 3
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 22)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 13)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "IP"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 48)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 13)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Port"
        '
        'GroupBox94
        '
        Me.GroupBox94.Controls.Add(Me.GroupBox95)
        Me.GroupBox94.Location = New System.Drawing.Point(454, 6)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Size = New System.Drawing.Size(290, 300)
        Me.GroupBox94.TabIndex = 12
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "Maps"
        '
        'GroupBox95
        '
        Me.GroupBox95.Controls.Add(Me.AddOrLoad1)
        Me.GroupBox95.Controls.Add(Me.MapList1)
        Me.GroupBox95.Controls.Add(Me.Label86)
        Me.GroupBox95.Controls.Add(Me.ChooseMap1)
        Me.GroupBox95.Controls.Add(Me.Label87)
        Me.GroupBox95.Controls.Add(Me.AddMap1)
        Me.GroupBox95.Controls.Add(Me.RemoveMap1)
        Me.GroupBox95.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Size = New System.Drawing.Size(278, 275)
        Me.GroupBox95.TabIndex = 0
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = ""
        '
        'AddOrLoad1
        '
        Me.AddOrLoad1.AutoSize = True
        Me.AddOrLoad1.Location = New System.Drawing.Point(6, 250)
        Me.AddOrLoad1.Name = "AddOrLoad1"
        Me.AddOrLoad1.Size = New System.Drawing.Size(188, 17)
        Me.AddOrLoad1.TabIndex = 6
        Me.AddOrLoad1.Text = "Load adds to the maps listed"
        Me.AddOrLoad1.UseVisualStyleBackColor = True
        '
        'MapList1
        '
        Me.MapList1.FormattingEnabled = True
        Me.MapList1.Location = New System.Drawing.Point(6, 32)
        Me.MapList1.Name = "MapList1"
        Me.MapList1.Size = New System.Drawing.Size(170, 160)
        Me.MapList1.TabIndex = 1
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(76, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Map rotation"
        '
        'ChooseMap1
        '
        Me.ChooseMap1.FormattingEnabled = True
        Me.ChooseMap1.Items.AddRange(New Object() {"mp_breakout", "mp_brecourt", "mp_burgundy", "mp_carentan", "mp_dawnville", "mp_decoy", "mp_downtown", "mp_farmhouse", "mp_harbor", "mp_leningrad", "mp_matmata", "mp_railyard", "mp_rhine", "mp_toujane", "mp_trainstation"})
        Me.ChooseMap1.Location = New System.Drawing.Point(6, 220)
        Me.ChooseMap1.Name = "ChooseMap1"
        Me.ChooseMap1.Size = New System.Drawing.Size(170, 21)
        Me.ChooseMap1.TabIndex = 4
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 204)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(22, 13)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Map"
        '
        'AddMap1
        '
        Me.AddMap1.Location = New System.Drawing.Point(182, 218)
        Me.AddMap1.Name = "AddMap1"
        Me.AddMap1.Size = New System.Drawing.Size(90, 23)
        Me.AddMap1.TabIndex = 5
        Me.AddMap1.Text = "Add Map"
        Me.AddMap1.UseVisualStyleBackColor = True
        '
        'RemoveMap1
        '
        Me.RemoveMap1.Location = New System.Drawing.Point(182, 32)
        Me.RemoveMap1.Name = "RemoveMap1"
        Me.RemoveMap1.Size = New System.Drawing.Size(90, 23)
        Me.RemoveMap1.TabIndex = 2
        Me.RemoveMap1.Text = "Remove Map"
        Me.RemoveMap1.UseVisualStyleBackColor = True
        '
        'GroupBox96
        '
        Me.GroupBox96.Controls.Add(Me.MapType1)
        Me.GroupBox96.Location = New System.Drawing.Point(6, 425)
        Me.GroupBox96.Name = "GroupBox96"
        Me.GroupBox96.Size = New System.Drawing.Size(236, 48)
        Me.GroupBox96.TabIndex = 14
        Me.GroupBox96.TabStop = False
        Me.GroupBox96.Text = "Game Type"
        '
        'MapType1
        '
        Me.MapType1.FormattingEnabled = True
        Me.MapType1.Items.AddRange(New Object() {"dm", "tdm", "ctf", "hq", "sd"})
        Me.MapType1.Location = New System.Drawing.Point(6, 19)
        Me.MapType1.Name = "MapType1"
        Me.MapType1.Size = New System.Drawing.Size(224, 21)
        Me.MapType1.TabIndex = 0
        '
        'GameType1
        '
        Me.GameType1.Controls.Add(Me.Lan1)
        Me.GameType1.Controls.Add(Me.Internet1)
        Me.GameType1.Location = New System.Drawing.Point(6, 112)
        Me.GameType1.Name = "GameType1"
        Me.GameType1.Size = New System.Drawing.Size(236, 44)
        Me.GameType1.TabIndex = 15
        Me.GameType1.TabStop = False
        Me.GameType1.Text = "Internet / LAN"
        '
        'Lan1
        '
        Me.Lan1.AutoSize = True
        Me.Lan1.Location = New System.Drawing.Point(100, 17)
        Me.Lan1.Name = "Lan1"
        Me.Lan1.Size = New System.Drawing.Size(38, 17)
        Me.Lan1.TabIndex = 1
        Me.Lan1.TabStop = True
        Me.Lan1.Text = "LAN"
        Me.Lan1.UseVisualStyleBackColor = True
        '
        'Internet1
        '
        Me.Internet1.AutoSize = True
        Me.Internet1.Location = New System.Drawing.Point(6, 17)
        Me.Internet1.Name = "Internet1"
        Me.Internet1.Size = New System.Drawing.Size(68, 17)
        Me.Internet1.TabIndex = 0
        Me.Internet1.TabStop = True
        Me.Internet1.Text = "Internet"
        Me.Internet1.UseVisualStyleBackColor = True
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.DownloadNo1)
        Me.GroupBox98.Controls.Add(Me.DownloadYes1)
        Me.GroupBox98.Location = New System.Drawing.Point(248, 6)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox98.TabIndex = 16
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "Allow Download"
        '
        'DownloadNo1
        '
        Me.DownloadNo1.AutoSize = True
        Me.DownloadNo1.Location = New System.Drawing.Point(100, 17)
        Me.DownloadNo1.Name = "DownloadNo1"
        Me.DownloadNo1.Size = New System.Drawing.Size(32, 17)
        Me.DownloadNo1.TabIndex = 1
        Me.DownloadNo1.TabStop = True
        Me.DownloadNo1.Text = "No"
        Me.DownloadNo1.UseVisualStyleBackColor = True
        '
        'DownloadYes1
        '
        Me.DownloadYes1.AutoSize = True
        Me.DownloadYes1.Location = New System.Drawing.Point(6, 17)
        Me.DownloadYes1.Name = "DownloadYes1"
        Me.DownloadYes1.Size = New System.Drawing.Size(38, 17)
        Me.DownloadYes1.TabIndex = 0
        Me.DownloadYes1.TabStop = True
        Me.DownloadYes1.Text = "Yes"
        Me.DownloadYes1.UseVisualStyleBackColor = True
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.AutoBalanceNo1)
        Me.GroupBox99.Controls.Add(Me.AutoBalanceYes1)
        Me.GroupBox99.Location = New System.Drawing.Point(248, 53)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox99.TabIndex = 17
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "Team Balance"
        '
        'AutoBalanceNo1
        '
        Me.AutoBalanceNo1.AutoSize = True
        Me.AutoBalanceNo1.Location = New System.Drawing.Point(100, 17)
        Me.AutoBalanceNo1.Name = "AutoBalanceNo1"
        Me.AutoBalanceNo1.Size = New System.Drawing.Size(32, 17)
        Me.AutoBalanceNo1.TabIndex = 1
        Me.AutoBalanceNo1.TabStop = True
        Me.AutoBalanceNo1.Text = "No"
        Me.AutoBalanceNo1.UseVisualStyleBackColor = True
        '
        'AutoBalanceYes1
        '
        Me.AutoBalanceYes1.AutoSize = True
        Me.AutoBalanceYes1.Location = New System.Drawing.Point(6, 17)
        Me.AutoBalanceYes1.Name = "AutoBalanceYes1"
        Me.AutoBalanceYes1.Size = New System.Drawing.Size(38, 17)
        Me.AutoBalanceYes1.TabIndex = 0
        Me.AutoBalanceYes1.TabStop = True
        Me.AutoBalanceYes1.Text = "Yes"
        Me.AutoBalanceYes1.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox97)
        Me.TabPage12.Controls.Add(Me.GroupBox100)
        Me.TabPage12.Controls.Add(Me.GroupBox101)
        Me.TabPage12.Controls.Add(Me.GroupBox102)
        Me.TabPage12.Controls.Add(Me.GroupBox103)
        Me.TabPage12.Controls.Add(Me.GroupBox104)
        Me.TabPage12.Controls.Add(Me.GroupBox105)
        Me.TabPage12.Controls.Add(Me.GroupBox106)
        Me.TabPage12.Controls.Add(Me.GroupBox107)
        Me.TabPage12.Controls.Add(Me.GroupBox108)
        Me.TabPage12.Controls.Add(Me.GroupBox109)
        Me.TabPage12.Controls.Add(Me.GroupBox110)
        Me.TabPage12.Controls.Add(Me.GroupBox111)
        Me.TabPage12.Controls.Add(Me.GroupBox113)
        Me.TabPage12.Controls.Add(Me.GroupBox114)
        Me.TabPage12.Controls.Add(Me.GroupBox115)
        Me.TabPage12.Controls.Add(Me.GroupBox116)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(752, 489)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Server 2"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.RunNo2)
        Me.GroupBox97.Controls.Add(Me.RunYes2)
        Me.GroupBox97.Location = New System.Drawing.Point(248, 429)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox97.TabIndex = 0
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "Running"
        '
        'RunNo2
        '
        Me.RunNo2.AutoSize = True
        Me.RunNo2.Location = New System.Drawing.Point(100, 17)
        Me.RunNo2.Name = "RunNo2"
        Me.RunNo2.Size = New System.Drawing.Size(32, 17)
        Me.RunNo2.TabIndex = 1
        Me.RunNo2.TabStop = True
        Me.RunNo2.Text = "No"
        Me.RunNo2.UseVisualStyleBackColor = True
        '
        'RunYes2
        '
        Me.RunYes2.AutoSize = True
        Me.RunYes2.Location = New System.Drawing.Point(6, 17)
        Me.RunYes2.Name = "RunYes2"
        Me.RunYes2.Size = New System.Drawing.Size(38, 17)
        Me.RunYes2.TabIndex = 0
        Me.RunYes2.TabStop = True
        Me.RunYes2.Text = "Yes"
        Me.RunYes2.UseVisualStyleBackColor = True
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.KillCamNo2)
        Me.GroupBox100.Controls.Add(Me.KillCamYes2)
        Me.GroupBox100.Location = New System.Drawing.Point(248, 382)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox100.TabIndex = 1
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "Kill Cam"
        '
        'KillCamNo2
        '
        Me.KillCamNo2.AutoSize = True
        Me.KillCamNo2.Location = New System.Drawing.Point(100, 17)
        Me.KillCamNo2.Name = "KillCamNo2"
        Me.KillCamNo2.Size = New System.Drawing.Size(32, 17)
        Me.KillCamNo2.TabIndex = 1
        Me.KillCamNo2.TabStop = True
        Me.KillCamNo2.Text = "No"
        Me.KillCamNo2.UseVisualStyleBackColor = True
        '
        'KillCamYes2
        '
        Me.KillCamYes2.AutoSize = True
        Me.KillCamYes2.Location = New System.Drawing.Point(6, 17)
        Me.KillCamYes2.Name = "KillCamYes2"
        Me.KillCamYes2.Size = New System.Drawing.Size(38, 17)
        Me.KillCamYes2.TabIndex = 0
        Me.KillCamYes2.TabStop = True
        Me.KillCamYes2.Text = "Yes"
        Me.KillCamYes2.UseVisualStyleBackColor = True
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.DeadChatYes2)
        Me.GroupBox101.Controls.Add(Me.DeadChatNo2)
        Me.GroupBox101.Location = New System.Drawing.Point(248, 335)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox101.TabIndex = 2
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "Dead Chat"
        '
        'DeadChatYes2
        '
        Me.DeadChatYes2.AutoSize = True
        Me.DeadChatYes2.Location = New System.Drawing.Point(6, 17)
        Me.DeadChatYes2.Name = "DeadChatYes2"
        Me.DeadChatYes2.Size = New System.Drawing.Size(38, 17)
        Me.DeadChatYes2.TabIndex = 0
        Me.DeadChatYes2.TabStop = True
        Me.DeadChatYes2.Text = "Yes"
        Me.DeadChatYes2.UseVisualStyleBackColor = True
        '
        'DeadChatNo2
        '
        Me.DeadChatNo2.AutoSize = True
        Me.DeadChatNo2.Location = New System.Drawing.Point(100, 17)
        Me.DeadChatNo2.Name = "DeadChatNo2"
        Me.DeadChatNo2.Size = New System.Drawing.Size(32, 17)
        Me.DeadChatNo2.TabIndex = 1
        Me.DeadChatNo2.TabStop = True
        Me.DeadChatNo2.Text = "No"
        Me.DeadChatNo2.UseVisualStyleBackColor = True
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.BloodNo2)
        Me.GroupBox102.Controls.Add(Me.BloodYes2)
        Me.GroupBox102.Location = New System.Drawing.Point(248, 288)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox102.TabIndex = 3
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "Blood"
        '
        'BloodNo2
        '
        Me.BloodNo2.AutoSize = True
        Me.BloodNo2.Location = New System.Drawing.Point(100, 17)
        Me.BloodNo2.Name = "BloodNo2"
        Me.BloodNo2.Size = New System.Drawing.Size(32, 17)
        Me.BloodNo2.TabIndex = 1
        Me.BloodNo2.TabStop = True
        Me.BloodNo2.Text = "No"
        Me.BloodNo2.UseVisualStyleBackColor = True
        '
        'BloodYes2
        '
        Me.BloodYes2.AutoSize = True
        Me.BloodYes2.Location = New System.Drawing.Point(6, 17)
        Me.BloodYes2.Name = "BloodYes2"
        Me.BloodYes2.Size = New System.Drawing.Size(38, 17)
        Me.BloodYes2.TabIndex = 0
        Me.BloodYes2.TabStop = True
        Me.BloodYes2.Text = "Yes"
        Me.BloodYes2.UseVisualStyleBackColor = True
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.ForceNo2)
        Me.GroupBox103.Controls.Add(Me.ForceYes2)
        Me.GroupBox103.Location = New System.Drawing.Point(248, 241)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox103.TabIndex = 4
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "Force Respawn"
        '
        'ForceNo2
        '
        Me.ForceNo2.AutoSize = True
        Me.ForceNo2.Location = New System.Drawing.Point(100, 17)
        Me.ForceNo2.Name = "ForceNo2"
        Me.ForceNo2.Size = New System.Drawing.Size(32, 17)
        Me.ForceNo2.TabIndex = 1
        Me.ForceNo2.TabStop = True
        Me.ForceNo2.Text = "No"
        Me.ForceNo2.UseVisualStyleBackColor = True
        '
        'ForceYes2
        '
        Me.ForceYes2.AutoSize = True
        Me.ForceYes2.Location = New System.Drawing.Point(6, 17)
        Me.ForceYes2.Name = "ForceYes2"
        Me.ForceYes2.Size = New System.Drawing.Size(38, 17)
        Me.ForceYes2.TabIndex = 0
        Me.ForceYes2.TabStop = True
        Me.ForceYes2.Text = "Yes"
        Me.ForceYes2.UseVisualStyleBackColor = True
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.DisableYes2)
        Me.GroupBox104.Controls.Add(Me.DisableNo2)
        Me.GroupBox104.Location = New System.Drawing.Point(248, 194)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox104.TabIndex = 5
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "Disable Client Consoles"
        '
        'DisableYes2
        '
        Me.DisableYes2.AutoSize = True
        Me.DisableYes2.Location = New System.Drawing.Point(6, 17)
        Me.DisableYes2.Name = "DisableYes2"
        Me.DisableYes2.Size = New System.Drawing.Size(38, 17)
        Me.DisableYes2.TabIndex = 0
        Me.DisableYes2.TabStop = True
        Me.DisableYes2.Text = "Yes"
        Me.DisableYes2.UseVisualStyleBackColor = True
        '
        'DisableNo2
        '
        Me.DisableNo2.AutoSize = True
        Me.DisableNo2.Location = New System.Drawing.Point(100, 17)
        Me.DisableNo2.Name = "DisableNo2"
        Me.DisableNo2.Size = New System.Drawing.Size(32, 17)
        Me.DisableNo2.TabIndex = 1
        Me.DisableNo2.TabStop = True
        Me.DisableNo2.Text = "No"
        Me.DisableNo2.UseVisualStyleBackColor = True
        '
        'GroupBox105
        '
        Me.GroupBox105.Controls.Add(Me.FriendlyNo2)
        Me.GroupBox105.Controls.Add(Me.FriendlyYes2)
        Me.GroupBox105.Location = New System.Drawing.Point(248, 147)
        Me.GroupBox105.Name = "GroupBox105"
        Me.GroupBox105.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox105.TabIndex = 6
        Me.GroupBox105.TabStop = False
        Me.GroupBox105.Text = "Friendly Fire"
        '
        'FriendlyNo2
        '
        Me.FriendlyNo2.AutoSize = True
        Me.FriendlyNo2.Location = New System.Drawing.Point(100, 17)
        Me.FriendlyNo2.Name = "FriendlyNo2"
        Me.FriendlyNo2.Size = New System.Drawing.Size(32, 17)
        Me.FriendlyNo2.TabIndex = 1
        Me.FriendlyNo2.TabStop = True
        Me.FriendlyNo2.Text = "No"
        Me.FriendlyNo2.UseVisualStyleBackColor = True
        '
        'FriendlyYes2
        '
        Me.FriendlyYes2.AutoSize = True
        Me.FriendlyYes2.Location = New System.Drawing.Point(6, 17)
        Me.FriendlyYes2.Name = "FriendlyYes2"
        Me.FriendlyYes2.Size = New System.Drawing.Size(38, 17)
        Me.FriendlyYes2.TabIndex = 0
        Me.FriendlyYes2.TabStop = True
        Me.FriendlyYes2.Text = "Yes"
        Me.FriendlyYes2.UseVisualStyleBackColor = True
        '
        'GroupBox106
        '
        Me.GroupBox106.Controls.Add(Me.CheatsNo2)
        Me.GroupBox106.Controls.Add(Me.CheatsYes2)
        Me.GroupBox106.Location = New System.Drawing.Point(248, 100)
        Me.GroupBox106.Name = "GroupBox106"
        Me.GroupBox106.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox106.TabIndex = 7
        Me.GroupBox106.TabStop = False
        Me.GroupBox106.Text = "Cheats"
        '
        'CheatsNo2
        '
        Me.CheatsNo2.AutoSize = True
        Me.CheatsNo2.Location = New System.Drawing.Point(100, 17)
        Me.CheatsNo2.Name = "CheatsNo2"
        Me.CheatsNo2.Size = New System.Drawing.Size(32, 17)
        Me.CheatsNo2.TabIndex = 1
        Me.CheatsNo2.TabStop = True
        Me.CheatsNo2.Text = "No"
        Me.CheatsNo2.UseVisualStyleBackColor = True
        '
        'CheatsYes2
        '
        Me.CheatsYes2.AutoSize = True
        Me.CheatsYes2.Location = New System.Drawing.Point(6, 17)
        Me.CheatsYes2.Name = "CheatsYes2"
        Me.CheatsYes2.Size = New System.Drawing.Size(38, 17)
        Me.CheatsYes2.TabIndex = 0
        Me.CheatsYes2.TabStop = True
        Me.CheatsYes2.Text = "Yes"
        Me.CheatsYes2.UseVisualStyleBackColor = True
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.Label90)
        Me.GroupBox107.Controls.Add(Me.HqScoreLimit2)
        Me.GroupBox107.Controls.Add(Me.Label91)
        Me.GroupBox107.Controls.Add(Me.Label92)
        Me.GroupBox107.Controls.Add(Me.Label93)
        Me.GroupBox107.Controls.Add(Me.Label94)
        Me.GroupBox107.Controls.Add(Me.Label96)
        Me.GroupBox107.Controls.Add(Me.MaxClients2)
        Me.GroupBox107.Controls.Add(Me.Label97)
        Me.GroupBox107.Controls.Add(Me.DmKillLimit2)
        Me.GroupBox107.Controls.Add(Me.Label98)
        Me.GroupBox107.Controls.Add(Me.TdmKillLimit2)
        Me.GroupBox107.Controls.Add(Me.Label99)
        Me.GroupBox107.Controls.Add(Me.CtfScoreLimit2)
        Me.GroupBox107.Controls.Add(Me.ServerName2)
        Me.GroupBox107.Controls.Add(Me.Rcon2)
        Me.GroupBox107.Controls.Add(Me.SdScoreLimit2)
        Me.GroupBox107.Controls.Add(Me.Password2)
        Me.GroupBox107.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Size = New System.Drawing.Size(236, 257)
        Me.GroupBox107.TabIndex = 8
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "Server Settings"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 126)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(88, 13)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "HQ Score Limit"
        '
        'HqScoreLimit2
        '
        Me.HqScoreLimit2.Location = New System.Drawing.Point(110, 123)
        Me.HqScoreLimit2.Name = "HqScoreLimit2"
        Me.HqScoreLimit2.Size = New System.Drawing.Size(120, 20)
        Me.HqScoreLimit2.TabIndex = 9
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 152)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(88, 13)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "SD Score Limit"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 178)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(52, 13)
        Me.Label92.TabIndex = 12
        Me.Label92.Text = "Password"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 204)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(82, 13)
        Me.Label93.TabIndex = 14
        Me.Label93.Text = "Rcon Password"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 230)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(70, 13)
        Me.Label94.TabIndex = 16
        Me.Label94.Text = "Server Name"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(70, 13)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Max Clients"
        '
        'MaxClients2
        '
        Me.MaxClients2.Location = New System.Drawing.Point(110, 19)
        Me.MaxClients2.Name = "MaxClients2"
        Me.MaxClients2.Size = New System.Drawing.Size(120, 20)
        Me.MaxClients2.TabIndex = 1
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 48)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(82, 13)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "DM Kill Limit"
        '
        'DmKillLimit2
        '
        Me.DmKillLimit2.Location = New System.Drawing.Point(110, 45)
        Me.DmKillLimit2.Name = "DmKillLimit2"
        Me.DmKillLimit2.Size = New System.Drawing.Size(120, 20)
        Me.DmKillLimit2.TabIndex = 3
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 74)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 13)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "TDM Kill Limit"
        '
        'TdmKillLimit2
        '
        Me.TdmKillLimit2.Location = New System.Drawing.Point(110, 71)
        Me.TdmKillLimit2.Name = "TdmKillLimit2"
        Me.TdmKillLimit2.Size = New System.Drawing.Size(120, 20)
        Me.TdmKillLimit2.TabIndex = 5
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 100)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(94, 13)
        Me.Label99.TabIndex = 6
        Me.Label99.Text = "CTF Score Limit"
        '
        'CtfScoreLimit2
        '
        Me.CtfScoreLimit2.Location = New System.Drawing.Point(110, 97)
        Me.CtfScoreLimit2.Name = "CtfScoreLimit2"
        Me.CtfScoreLimit2.Size = New System.Drawing.Size(120, 20)
        Me.CtfScoreLimit2.TabIndex = 7
        '
        'ServerName2
        '
        Me.ServerName2.Location = New System.Drawing.Point(110, 227)
        Me.ServerName2.Name = "ServerName2"
        Me.ServerName2.Size = New System.Drawing.Size(120, 20)
        Me.ServerName2.TabIndex = 17
        '
        'Rcon2
        '
        Me.Rcon2.Location = New System.Drawing.Point(110, 201)
        Me.Rcon2.Name = "Rcon2"
        Me.Rcon2.Size = New System.Drawing.Size(120, 20)
        Me.Rcon2.TabIndex = 15
        '
        'SdScoreLimit2
        '
        Me.SdScoreLimit2.Location = New System.Drawing.Point(110, 149)
        Me.SdScoreLimit2.Name = "SdScoreLimit2"
        Me.SdScoreLimit2.Size = New System.Drawing.Size(120, 20)
        Me.SdScoreLimit2.TabIndex = 11
        '
        'Password2
        '
        Me.Password2.Location = New System.Drawing.Point(110, 175)
        Me.Password2.Name = "Password2"
        Me.Password2.Size = New System.Drawing.Size(120, 20)
        Me.Password2.TabIndex = 13
        '
        'GroupBox108
        '
        Me.GroupBox108.Controls.Add(Me.Run2)
        Me.GroupBox108.Location = New System.Drawing.Point(454, 370)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox108.TabIndex = 9
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "Server"
        '
        'Run2
        '
        Me.Run2.Location = New System.Drawing.Point(6, 19)
        Me.Run2.Name = "Run2"
        Me.Run2.Size = New System.Drawing.Size(278, 23)
        Me.Run2.TabIndex = 0
        Me.Run2.Text = "Run"
        Me.Run2.UseVisualStyleBackColor = True
        '
        'GroupBox109
        '
        Me.GroupBox109.Controls.Add(Me.Load2)
        Me.GroupBox109.Controls.Add(Me.LoadSettings2)
        Me.GroupBox109.Controls.Add(Me.Save2)
        Me.GroupBox109.Location = New System.Drawing.Point(454, 312)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox109.TabIndex = 10
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "Saved Setups"
        '
        'Load2
        '
        Me.Load2.Location = New System.Drawing.Point(138, 19)
        Me.Load2.Name = "Load2"
        Me.Load2.Size = New System.Drawing.Size(70, 23)
        Me.Load2.TabIndex = 1
        Me.Load2.Text = "Load"
        Me.Load2.UseVisualStyleBackColor = True
        '
        'LoadSettings2
        '
        Me.LoadSettings2.FormattingEnabled = True
        Me.LoadSettings2.Items.AddRange(New Object() {"Server 1", "Server 2", "Server 3", "Server 4", "Server 5"})
        Me.LoadSettings2.Location = New System.Drawing.Point(6, 21)
        Me.LoadSettings2.Name = "LoadSettings2"
        Me.LoadSettings2.Size = New System.Drawing.Size(126, 21)
        Me.LoadSettings2.TabIndex = 0
        '
        'Save2
        '
        Me.Save2.Location = New System.Drawing.Point(214, 19)
        Me.Save2.Name = "Save2"
        Me.Save2.Size = New System.Drawing.Size(70, 23)
        Me.Save2.TabIndex = 2
        Me.Save2.Text = "Save"
        Me.Save2.UseVisualStyleBackColor = True
        '
        'GroupBox110
        '
        Me.GroupBox110.Controls.Add(Me.QueryNumber2)
        Me.GroupBox110.Controls.Add(Me.Label100)
        Me.GroupBox110.Controls.Add(Me.IpNumber2)
        Me.GroupBox110.Controls.Add(Me.PortNumber2)
        Me.GroupBox110.Controls.Add(Me.Label101)
        Me.GroupBox110.Controls.Add(Me.Label102)
        Me.GroupBox110.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(236, 100)
        Me.GroupBox110.TabIndex = 11
        Me.GroupBox110.TabStop = False
        Me.GroupBox110.Text = "Connection"
        '
        'QueryNumber2
        '
        Me.QueryNumber2.Location = New System.Drawing.Point(90, 71)
        Me.QueryNumber2.Name = "QueryNumber2"
        Me.QueryNumber2.Size = New System.Drawing.Size(140, 20)
        Me.QueryNumber2.TabIndex = 5
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 74)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 13)
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "Query Port"
        '
        'IpNumber2
        '
        Me.IpNumber2.Location = New System.Drawing.Point(90, 19)
        Me.IpNumber2.Name = "IpNumber2"
        Me.IpNumber2.Size = New System.Drawing.Size(140, 20)
        Me.IpNumber2.TabIndex = 1
        '
        'PortNumber2
        '
        Me.PortNumber2.Location = New System.Drawing.Point(90, 45)
        Me.PortNumber2.Name = "PortNumber2"
        Me.PortNumber2.Size = New System.Drawing.Size(140, 20)
        Me.PortNumber2.TabIndex = 3
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 22)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 13)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "IP"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 48)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(28, 13)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "Port"
        '
        'GroupBox111
        '
        Me.GroupBox111.Controls.Add(Me.GroupBox112)
        Me.GroupBox111.Location = New System.Drawing.Point(454, 6)
        Me.GroupBox111.Name = "GroupBox111"
        Me.GroupBox111.Size = New System.Drawing.Size(290, 300)
        Me.GroupBox111.TabIndex = 12
        Me.GroupBox111.TabStop = False
        Me.GroupBox111.Text = "Maps"
        '
        'GroupBox112
        '
        Me.GroupBox112.Controls.Add(Me.AddOrLoad2)
        Me.GroupBox112.Controls.Add(Me.MapList2)
        Me.GroupBox112.Controls.Add(Me.Label103)
        Me.GroupBox112.Controls.Add(Me.ChooseMap2)
        Me.GroupBox112.Controls.Add(Me.Label104)
        Me.GroupBox112.Controls.Add(Me.AddMap2)
        Me.GroupBox112.Controls.Add(Me.RemoveMap2)
        Me.GroupBox112.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(278, 275)
        Me.GroupBox112.TabIndex = 0
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = ""
        '
        'AddOrLoad2
        '
        Me.AddOrLoad2.AutoSize = True
        Me.AddOrLoad2.Location = New System.Drawing.Point(6, 250)
        Me.AddOrLoad2.Name = "AddOrLoad2"
        Me.AddOrLoad2.Size = New System.Drawing.Size(188, 17)
        Me.AddOrLoad2.TabIndex = 6
        Me.AddOrLoad2.Text = "Load adds to the maps listed"
        Me.AddOrLoad2.UseVisualStyleBackColor = True
        '
        'MapList2
        '
        Me.MapList2.FormattingEnabled = True
        Me.MapList2.Location = New System.Drawing.Point(6, 32)
        Me.MapList2.Name = "MapList2"
        Me.MapList2.Size = New System.Drawing.Size(170, 160)
        Me.MapList2.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(76, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "Map rotation"
        '
        'ChooseMap2
        '
        Me.ChooseMap2.FormattingEnabled = True
        Me.ChooseMap2.Items.AddRange(New Object() {"mp_breakout", "mp_brecourt", "mp_burgundy", "mp_carentan", "mp_dawnville", "mp_decoy", "mp_downtown", "mp_farmhouse", "mp_harbor", "mp_leningrad", "mp_matmata", "mp_railyard", "mp_rhine", "mp_toujane", "mp_trainstation"})
        Me.ChooseMap2.Location = New System.Drawing.Point(6, 220)
        Me.ChooseMap2.Name = "ChooseMap2"
        Me.ChooseMap2.Size = New System.Drawing.Size(170, 21)
        Me.ChooseMap2.TabIndex = 4
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 204)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(22, 13)
        Me.Label104.TabIndex = 3
        Me.Label104.Text = "Map"
        '
        'AddMap2
        '
        Me.AddMap2.Location = New System.Drawing.Point(182, 218)
        Me.AddMap2.Name = "AddMap2"
        Me.AddMap2.Size = New System.Drawing.Size(90, 23)
        Me.AddMap2.TabIndex = 5
        Me.AddMap2.Text = "Add Map"
        Me.AddMap2.UseVisualStyleBackColor = True
        '
        'RemoveMap2
        '
        Me.RemoveMap2.Location = New System.Drawing.Point(182, 32)
        Me.RemoveMap2.Name = "RemoveMap2"
        Me.RemoveMap2.Size = New System.Drawing.Size(90, 23)
        Me.RemoveMap2.TabIndex = 2
        Me.RemoveMap2.Text = "Remove Map"
        Me.RemoveMap2.UseVisualStyleBackColor = True
        '
        'GroupBox113
        '
        Me.GroupBox113.Controls.Add(Me.MapType2)
        Me.GroupBox113.Location = New System.Drawing.Point(6, 425)
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.Size = New System.Drawing.Size(236, 48)
        Me.GroupBox113.TabIndex = 14
        Me.GroupBox113.TabStop = False
        Me.GroupBox113.Text = "Game Type"
        '
        'MapType2
        '
        Me.MapType2.FormattingEnabled = True
        Me.MapType2.Items.AddRange(New Object() {"dm", "tdm", "ctf", "hq", "sd"})
        Me.MapType2.Location = New System.Drawing.Point(6, 19)
        Me.MapType2.Name = "MapType2"
        Me.MapType2.Size = New System.Drawing.Size(224, 21)
        Me.MapType2.TabIndex = 0
        '
        'GroupBox114
        '
        Me.GroupBox114.Controls.Add(Me.Lan2)
        Me.GroupBox114.Controls.Add(Me.Internet2)
        Me.GroupBox114.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox114.Name = "GroupBox114"
        Me.GroupBox114.Size = New System.Drawing.Size(236, 44)
        Me.GroupBox114.TabIndex = 15
        Me.GroupBox114.TabStop = False
        Me.GroupBox114.Text = "Internet / LAN"
        '
        'Lan2
        '
        Me.Lan2.AutoSize = True
        Me.Lan2.Location = New System.Drawing.Point(100, 17)
        Me.Lan2.Name = "Lan2"
        Me.Lan2.Size = New System.Drawing.Size(38, 17)
        Me.Lan2.TabIndex = 1
        Me.Lan2.TabStop = True
        Me.Lan2.Text = "LAN"
        Me.Lan2.UseVisualStyleBackColor = True
        '
        'Internet2
        '
        Me.Internet2.AutoSize = True
        Me.Internet2.Location = New System.Drawing.Point(6, 17)
        Me.Internet2.Name = "Internet2"
        Me.Internet2.Size = New System.Drawing.Size(68, 17)
        Me.Internet2.TabIndex = 0
        Me.Internet2.TabStop = True
        Me.Internet2.Text = "Internet"
        Me.Internet2.UseVisualStyleBackColor = True
        '
        'GroupBox115
        '
        Me.GroupBox115.Controls.Add(Me.DownloadNo2)
        Me.GroupBox115.Controls.Add(Me.DownloadYes2)
        Me.GroupBox115.Location = New System.Drawing.Point(248, 6)
        Me.GroupBox115.Name = "GroupBox115"
        Me.GroupBox115.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox115.TabIndex = 16
        Me.GroupBox115.TabStop = False
        Me.GroupBox115.Text = "Allow Download"
        '
        'DownloadNo2
        '
        Me.DownloadNo2.AutoSize = True
        Me.DownloadNo2.Location = New System.Drawing.Point(100, 17)
        Me.DownloadNo2.Name = "DownloadNo2"
        Me.DownloadNo2.Size = New System.Drawing.Size(32, 17)
        Me.DownloadNo2.TabIndex = 1
        Me.DownloadNo2.TabStop = True
        Me.DownloadNo2.Text = "No"
        Me.DownloadNo2.UseVisualStyleBackColor = True
        '
        'DownloadYes2
        '
        Me.DownloadYes2.AutoSize = True
        Me.DownloadYes2.Location = New System.Drawing.Point(6, 17)
        Me.DownloadYes2.Name = "DownloadYes2"
        Me.DownloadYes2.Size = New System.Drawing.Size(38, 17)
        Me.DownloadYes2.TabIndex = 0
        Me.DownloadYes2.TabStop = True
        Me.DownloadYes2.Text = "Yes"
        Me.DownloadYes2.UseVisualStyleBackColor = True
        '
        'GroupBox116
        '
        Me.GroupBox116.Controls.Add(Me.AutoBalanceNo2)
        Me.GroupBox116.Controls.Add(Me.AutoBalanceYes2)
        Me.GroupBox116.Location = New System.Drawing.Point(248, 53)
        Me.GroupBox116.Name = "GroupBox116"
        Me.GroupBox116.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox116.TabIndex = 17
        Me.GroupBox116.TabStop = False
        Me.GroupBox116.Text = "Team Balance"
        '
        'AutoBalanceNo2
        '
        Me.AutoBalanceNo2.AutoSize = True
        Me.AutoBalanceNo2.Location = New System.Drawing.Point(100, 17)
        Me.AutoBalanceNo2.Name = "AutoBalanceNo2"
        Me.AutoBalanceNo2.Size = New System.Drawing.Size(32, 17)
        Me.AutoBalanceNo2.TabIndex = 1
        Me.AutoBalanceNo2.TabStop = True
        Me.AutoBalanceNo2.Text = "No"
        Me.AutoBalanceNo2.UseVisualStyleBackColor = True
        '
        'AutoBalanceYes2
        '
        Me.AutoBalanceYes2.AutoSize = True
        Me.AutoBalanceYes2.Location = New System.Drawing.Point(6, 17)
        Me.AutoBalanceYes2.Name = "AutoBalanceYes2"
        Me.AutoBalanceYes2.Size = New System.Drawing.Size(38, 17)
        Me.AutoBalanceYes2.TabIndex = 0
        Me.AutoBalanceYes2.TabStop = True
        Me.AutoBalanceYes2.Text = "Yes"
        Me.AutoBalanceYes2.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox117)
        Me.TabPage13.Controls.Add(Me.GroupBox118)
        Me.TabPage13.Controls.Add(Me.GroupBox119)
        Me.TabPage13.Controls.Add(Me.GroupBox120)
        Me.TabPage13.Controls.Add(Me.GroupBox121)
        Me.TabPage13.Controls.Add(Me.GroupBox122)
        Me.TabPage13.Controls.Add(Me.GroupBox123)
        Me.TabPage13.Controls.Add(Me.GroupBox124)
        Me.TabPage13.Controls.Add(Me.GroupBox125)
        Me.TabPage13.Controls.Add(Me.GroupBox126)
        Me.TabPage13.Controls.Add(Me.GroupBox127)
        Me.TabPage13.Controls.Add(Me.GroupBox128)
        Me.TabPage13.Controls.Add(Me.GroupBox129)
        Me.TabPage13.Controls.Add(Me.GroupBox131)
        Me.TabPage13.Controls.Add(Me.GroupBox132)
        Me.TabPage13.Controls.Add(Me.GroupBox133)
        Me.TabPage13.Controls.Add(Me.GroupBox134)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(752, 489)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Server 3"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox117
        '
        Me.GroupBox117.Controls.Add(Me.RunNo3)
        Me.GroupBox117.Controls.Add(Me.RunYes3)
        Me.GroupBox117.Location = New System.Drawing.Point(248, 429)
        Me.GroupBox117.Name = "GroupBox117"
        Me.GroupBox117.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox117.TabIndex = 0
        Me.GroupBox117.TabStop = False
        Me.GroupBox117.Text = "Running"
        '
        'RunNo3
        '
        Me.RunNo3.AutoSize = True
        Me.RunNo3.Location = New System.Drawing.Point(100, 17)
        Me.RunNo3.Name = "RunNo3"
        Me.RunNo3.Size = New System.Drawing.Size(32, 17)
        Me.RunNo3.TabIndex = 1
        Me.RunNo3.TabStop = True
        Me.RunNo3.Text = "No"
        Me.RunNo3.UseVisualStyleBackColor = True
        '
        'RunYes3
        '
        Me.RunYes3.AutoSize = True
        Me.RunYes3.Location = New System.Drawing.Point(6, 17)
        Me.RunYes3.Name = "RunYes3"
        Me.RunYes3.Size = New System.Drawing.Size(38, 17)
        Me.RunYes3.TabIndex = 0
        Me.RunYes3.TabStop = True
        Me.RunYes3.Text = "Yes"
        Me.RunYes3.UseVisualStyleBackColor = True
        '
        'GroupBox118
        '
        Me.GroupBox118.Controls.Add(Me.KillCamNo3)
        Me.GroupBox118.Controls.Add(Me.KillCamYes3)
        Me.GroupBox118.Location = New System.Drawing.Point(248, 382)
        Me.GroupBox118.Name = "GroupBox118"
        Me.GroupBox118.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox118.TabIndex = 1
        Me.GroupBox118.TabStop = False
        Me.GroupBox118.Text = "Kill Cam"
        '
        'KillCamNo3
        '
        Me.KillCamNo3.AutoSize = True
        Me.KillCamNo3.Location = New System.Drawing.Point(100, 17)
        Me.KillCamNo3.Name = "KillCamNo3"
        Me.KillCamNo3.Size = New System.Drawing.Size(32, 17)
        Me.KillCamNo3.TabIndex = 1
        Me.KillCamNo3.TabStop = True
        Me.KillCamNo3.Text = "No"
        Me.KillCamNo3.UseVisualStyleBackColor = True
        '
        'KillCamYes3
        '
        Me.KillCamYes3.AutoSize = True
        Me.KillCamYes3.Location = New System.Drawing.Point(6, 17)
        Me.KillCamYes3.Name = "KillCamYes3"
        Me.KillCamYes3.Size = New System.Drawing.Size(38, 17)
        Me.KillCamYes3.TabIndex = 0
        Me.KillCamYes3.TabStop = True
        Me.KillCamYes3.Text = "Yes"
        Me.KillCamYes3.UseVisualStyleBackColor = True
        '
        'GroupBox119
        '
        Me.GroupBox119.Controls.Add(Me.DeadChatYes3)
        Me.GroupBox119.Controls.Add(Me.DeadChatNo3)
        Me.GroupBox119.Location = New System.Drawing.Point(248, 335)
        Me.GroupBox119.Name = "GroupBox119"
        Me.GroupBox119.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox119.TabIndex = 2
        Me.GroupBox119.TabStop = False
        Me.GroupBox119.Text = "Dead Chat"
        '
        'DeadChatYes3
        '
        Me.DeadChatYes3.AutoSize = True
        Me.DeadChatYes3.Location = New System.Drawing.Point(6, 17)
        Me.DeadChatYes3.Name = "DeadChatYes3"
        Me.DeadChatYes3.Size = New System.Drawing.Size(38, 17)
        Me.DeadChatYes3.TabIndex = 0
        Me.DeadChatYes3.TabStop = True
        Me.DeadChatYes3.Text = "Yes"
        Me.DeadChatYes3.UseVisualStyleBackColor = True
        '
        'DeadChatNo3
        '
        Me.DeadChatNo3.AutoSize = True
        Me.DeadChatNo3.Location = New System.Drawing.Point(100, 17)
        Me.DeadChatNo3.Name = "DeadChatNo3"
        Me.DeadChatNo3.Size = New System.Drawing.Size(32, 17)
        Me.DeadChatNo3.TabIndex = 1
        Me.DeadChatNo3.TabStop = True
        Me.DeadChatNo3.Text = "No"
        Me.DeadChatNo3.UseVisualStyleBackColor = True
        '
        'GroupBox120
        '
        Me.GroupBox120.Controls.Add(Me.BloodNo3)
        Me.GroupBox120.Controls.Add(Me.BloodYes3)
        Me.GroupBox120.Location = New System.Drawing.Point(248, 288)
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox120.TabIndex = 3
        Me.GroupBox120.TabStop = False
        Me.GroupBox120.Text = "Blood"
        '
        'BloodNo3
        '
        Me.BloodNo3.AutoSize = True
        Me.BloodNo3.Location = New System.Drawing.Point(100, 17)
        Me.BloodNo3.Name = "BloodNo3"
        Me.BloodNo3.Size = New System.Drawing.Size(32, 17)
        Me.BloodNo3.TabIndex = 1
        Me.BloodNo3.TabStop = True
        Me.BloodNo3.Text = "No"
        Me.BloodNo3.UseVisualStyleBackColor = True
        '
        'BloodYes3
        '
        Me.BloodYes3.AutoSize = True
        Me.BloodYes3.Location = New System.Drawing.Point(6, 17)
        Me.BloodYes3.Name = "BloodYes3"
        Me.BloodYes3.Size = New System.Drawing.Size(38, 17)
        Me.BloodYes3.TabIndex = 0
        Me.BloodYes3.TabStop = True
        Me.BloodYes3.Text = "Yes"
        Me.BloodYes3.UseVisualStyleBackColor = True
        '
        'GroupBox121
        '
        Me.GroupBox121.Controls.Add(Me.ForceNo3)
        Me.GroupBox121.Controls.Add(Me.ForceYes3)
        Me.GroupBox121.Location = New System.Drawing.Point(248, 241)
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox121.TabIndex = 4
        Me.GroupBox121.TabStop = False
        Me.GroupBox121.Text = "Force Respawn"
        '
        'ForceNo3
        '
        Me.ForceNo3.AutoSize = True
        Me.ForceNo3.Location = New System.Drawing.Point(100, 17)
        Me.ForceNo3.Name = "ForceNo3"
        Me.ForceNo3.Size = New System.Drawing.Size(32, 17)
        Me.ForceNo3.TabIndex = 1
        Me.ForceNo3.TabStop = True
        Me.ForceNo3.Text = "No"
        Me.ForceNo3.UseVisualStyleBackColor = True
        '
        'ForceYes3
        '
        Me.ForceYes3.AutoSize = True
        Me.ForceYes3.Location = New System.Drawing.Point(6, 17)
        Me.ForceYes3.Name = "ForceYes3"
        Me.ForceYes3.Size = New System.Drawing.Size(38, 17)
        Me.ForceYes3.TabIndex = 0
        Me.ForceYes3.TabStop = True
        Me.ForceYes3.Text = "Yes"
        Me.ForceYes3.UseVisualStyleBackColor = True
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.DisableYes3)
        Me.GroupBox122.Controls.Add(Me.DisableNo3)
        Me.GroupBox122.Location = New System.Drawing.Point(248, 194)
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox122.TabIndex = 5
        Me.GroupBox122.TabStop = False
        Me.GroupBox122.Text = "Disable Client Consoles"
        '
        'DisableYes3
        '
        Me.DisableYes3.AutoSize = True
        Me.DisableYes3.Location = New System.Drawing.Point(6, 17)
        Me.DisableYes3.Name = "DisableYes3"
        Me.DisableYes3.Size = New System.Drawing.Size(38, 17)
        Me.DisableYes3.TabIndex = 0
        Me.DisableYes3.TabStop = True
        Me.DisableYes3.Text = "Yes"
        Me.DisableYes3.UseVisualStyleBackColor = True
        '
        'DisableNo3
        '
        Me.DisableNo3.AutoSize = True
        Me.DisableNo3.Location = New System.Drawing.Point(100, 17)
        Me.DisableNo3.Name = "DisableNo3"
        Me.DisableNo3.Size = New System.Drawing.Size(32, 17)
        Me.DisableNo3.TabIndex = 1
        Me.DisableNo3.TabStop = True
        Me.DisableNo3.Text = "No"
        Me.DisableNo3.UseVisualStyleBackColor = True
        '
        'GroupBox123
        '
        Me.GroupBox123.Controls.Add(Me.FriendlyNo3)
        Me.GroupBox123.Controls.Add(Me.FriendlyYes3)
        Me.GroupBox123.Location = New System.Drawing.Point(248, 147)
        Me.GroupBox123.Name = "GroupBox123"
        Me.GroupBox123.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox123.TabIndex = 6
        Me.GroupBox123.TabStop = False
        Me.GroupBox123.Text = "Friendly Fire"
        '
        'FriendlyNo3
        '
        Me.FriendlyNo3.AutoSize = True
        Me.FriendlyNo3.Location = New System.Drawing.Point(100, 17)
        Me.FriendlyNo3.Name = "FriendlyNo3"
        Me.FriendlyNo3.Size = New System.Drawing.Size(32, 17)
        Me.FriendlyNo3.TabIndex = 1
        Me.FriendlyNo3.TabStop = True
        Me.FriendlyNo3.Text = "No"
        Me.FriendlyNo3.UseVisualStyleBackColor = True
        '
        'FriendlyYes3
        '
        Me.FriendlyYes3.AutoSize = True
        Me.FriendlyYes3.Location = New System.Drawing.Point(6, 17)
        Me.FriendlyYes3.Name = "FriendlyYes3"
        Me.FriendlyYes3.Size = New System.Drawing.Size(38, 17)
        Me.FriendlyYes3.TabIndex = 0
        Me.FriendlyYes3.TabStop = True
        Me.FriendlyYes3.Text = "Yes"
        Me.FriendlyYes3.UseVisualStyleBackColor = True
        '
        'GroupBox124
        '
        Me.GroupBox124.Controls.Add(Me.CheatsNo3)
        Me.GroupBox124.Controls.Add(Me.CheatsYes3)
        Me.GroupBox124.Location = New System.Drawing.Point(248, 100)
        Me.GroupBox124.Name = "GroupBox124"
        Me.GroupBox124.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox124.TabIndex = 7
        Me.GroupBox124.TabStop = False
        Me.GroupBox124.Text = "Cheats"
        '
        'CheatsNo3
        '
        Me.CheatsNo3.AutoSize = True
        Me.CheatsNo3.Location = New System.Drawing.Point(100, 17)
        Me.CheatsNo3.Name = "CheatsNo3"
        Me.CheatsNo3.Size = New System.Drawing.Size(32, 17)
        Me.CheatsNo3.TabIndex = 1
        Me.CheatsNo3.TabStop = True
        Me.CheatsNo3.Text = "No"
        Me.CheatsNo3.UseVisualStyleBackColor = True
        '
        'CheatsYes3
        '
        Me.CheatsYes3.AutoSize = True
        Me.CheatsYes3.Location = New System.Drawing.Point(6, 17)
        Me.CheatsYes3.Name = "CheatsYes3"
        Me.CheatsYes3.Size = New System.Drawing.Size(38, 17)
        Me.CheatsYes3.TabIndex = 0
        Me.CheatsYes3.TabStop = True
        Me.CheatsYes3.Text = "Yes"
        Me.CheatsYes3.UseVisualStyleBackColor = True
        '
        'GroupBox125
        '
        Me.GroupBox125.Controls.Add(Me.Label107)
        Me.GroupBox125.Controls.Add(Me.HqScoreLimit3)
        Me.GroupBox125.Controls.Add(Me.Label108)
        Me.GroupBox125.Controls.Add(Me.Label109)
        Me.GroupBox125.Controls.Add(Me.Label110)
        Me.GroupBox125.Controls.Add(Me.Label111)
        Me.GroupBox125.Controls.Add(Me.Label113)
        Me.GroupBox125.Controls.Add(Me.MaxClients3)
        Me.GroupBox125.Controls.Add(Me.Label114)
        Me.GroupBox125.Controls.Add(Me.DmKillLimit3)
        Me.GroupBox125.Controls.Add(Me.Label115)
        Me.GroupBox125.Controls.Add(Me.TdmKillLimit3)
        Me.GroupBox125.Controls.Add(Me.Label116)
        Me.GroupBox125.Controls.Add(Me.CtfScoreLimit3)
        Me.GroupBox125.Controls.Add(Me.ServerName3)
        Me.GroupBox125.Controls.Add(Me.Rcon3)
        Me.GroupBox125.Controls.Add(Me.SdScoreLimit3)
        Me.GroupBox125.Controls.Add(Me.Password3)
        Me.GroupBox125.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox125.Name = "GroupBox125"
        Me.GroupBox125.Size = New System.Drawing.Size(236, 257)
        Me.GroupBox125.TabIndex = 8
        Me.GroupBox125.TabStop = False
        Me.GroupBox125.Text = "Server Settings"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 126)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(88, 13)
        Me.Label107.TabIndex = 8
        Me.Label107.Text = "HQ Score Limit"
        '
        'HqScoreLimit3
        '
        Me.HqScoreLimit3.Location = New System.Drawing.Point(110, 123)
        Me.HqScoreLimit3.Name = "HqScoreLimit3"
        Me.HqScoreLimit3.Size = New System.Drawing.Size(120, 20)
        Me.HqScoreLimit3.TabIndex = 9
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 152)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(88, 13)
        Me.Label108.TabIndex = 10
        Me.Label108.Text = "SD Score Limit"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 178)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(52, 13)
        Me.Label109.TabIndex = 12
        Me.Label109.Text = "Password"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 204)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(82, 13)
        Me.Label110.TabIndex = 14
        Me.Label110.Text = "Rcon Password"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 230)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(70, 13)
        Me.Label111.TabIndex = 16
        Me.Label111.Text = "Server Name"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 22)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(70, 13)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "Max Clients"
        '
        'MaxClients3
        '
        Me.MaxClients3.Location = New System.Drawing.Point(110, 19)
        Me.MaxClients3.Name = "MaxClients3"
        Me.MaxClients3.Size = New System.Drawing.Size(120, 20)
        Me.MaxClients3.TabIndex = 1
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 48)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(82, 13)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "DM Kill Limit"
        '
        'DmKillLimit3
        '
        Me.DmKillLimit3.Location = New System.Drawing.Point(110, 45)
        Me.DmKillLimit3.Name = "DmKillLimit3"
        Me.DmKillLimit3.Size = New System.Drawing.Size(120, 20)
        Me.DmKillLimit3.TabIndex = 3
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 74)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(88, 13)
        Me.Label115.TabIndex = 4
        Me.Label115.Text = "TDM Kill Limit"
        '
        'TdmKillLimit3
        '
        Me.TdmKillLimit3.Location = New System.Drawing.Point(110, 71)
        Me.TdmKillLimit3.Name = "TdmKillLimit3"
        Me.TdmKillLimit3.Size = New System.Drawing.Size(120, 20)
        Me.TdmKillLimit3.TabIndex = 5
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 100)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(94, 13)
        Me.Label116.TabIndex = 6
        Me.Label116.Text = "CTF Score Limit"
        '
        'CtfScoreLimit3
        '
        Me.CtfScoreLimit3.Location = New System.Drawing.Point(110, 97)
        Me.CtfScoreLimit3.Name = "CtfScoreLimit3"
        Me.CtfScoreLimit3.Size = New System.Drawing.Size(120, 20)
        Me.CtfScoreLimit3.TabIndex = 7
        '
        'ServerName3
        '
        Me.ServerName3.Location = New System.Drawing.Point(110, 227)
        Me.ServerName3.Name = "ServerName3"
        Me.ServerName3.Size = New System.Drawing.Size(120, 20)
        Me.ServerName3.TabIndex = 17
        '
        'Rcon3
        '
        Me.Rcon3.Location = New System.Drawing.Point(110, 201)
        Me.Rcon3.Name = "Rcon3"
        Me.Rcon3.Size = New System.Drawing.Size(120, 20)
        Me.Rcon3.TabIndex = 15
        '
        'SdScoreLimit3
        '
        Me.SdScoreLimit3.Location = New System.Drawing.Point(110, 149)
        Me.SdScoreLimit3.Name = "SdScoreLimit3"
        Me.SdScoreLimit3.Size = New System.Drawing.Size(120, 20)
        Me.SdScoreLimit3.TabIndex = 11
        '
        'Password3
        '
        Me.Password3.Location = New System.Drawing.Point(110, 175)
        Me.Password3.Name = "Password3"
        Me.Password3.Size = New System.Drawing.Size(120, 20)
        Me.Password3.TabIndex = 13
        '
        'GroupBox126
        '
        Me.GroupBox126.Controls.Add(Me.Run3)
        Me.GroupBox126.Location = New System.Drawing.Point(454, 370)
        Me.GroupBox126.Name = "GroupBox126"
        Me.GroupBox126.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox126.TabIndex = 9
        Me.GroupBox126.TabStop = False
        Me.GroupBox126.Text = "Server"
        '
        'Run3
        '
        Me.Run3.Location = New System.Drawing.Point(6, 19)
        Me.Run3.Name = "Run3"
        Me.Run3.Size = New System.Drawing.Size(278, 23)
        Me.Run3.TabIndex = 0
        Me.Run3.Text = "Run"
        Me.Run3.UseVisualStyleBackColor = True
        '
        'GroupBox127
        '
        Me.GroupBox127.Controls.Add(Me.Load3)
        Me.GroupBox127.Controls.Add(Me.LoadSettings3)
        Me.GroupBox127.Controls.Add(Me.Save3)
        Me.GroupBox127.Location = New System.Drawing.Point(454, 312)
        Me.GroupBox127.Name = "GroupBox127"
        Me.GroupBox127.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox127.TabIndex = 10
        Me.GroupBox127.TabStop = False
        Me.GroupBox127.Text = "Saved Setups"
        '
        'Load3
        '
        Me.Load3.Location = New System.Drawing.Point(138, 19)
        Me.Load3.Name = "Load3"
        Me.Load3.Size = New System.Drawing.Size(70, 23)
        Me.Load3.TabIndex = 1
        Me.Load3.Text = "Load"
        Me.Load3.UseVisualStyleBackColor = True
        '
        'LoadSettings3
        '
        Me.LoadSettings3.FormattingEnabled = True
        Me.LoadSettings3.Items.AddRange(New Object() {"Server 1", "Server 2", "Server 3", "Server 4", "Server 5"})
        Me.LoadSettings3.Location = New System.Drawing.Point(6, 21)
        Me.LoadSettings3.Name = "LoadSettings3"
        Me.LoadSettings3.Size = New System.Drawing.Size(126, 21)
        Me.LoadSettings3.TabIndex = 0
        '
        'Save3
        '
        Me.Save3.Location = New System.Drawing.Point(214, 19)
        Me.Save3.Name = "Save3"
        Me.Save3.Size = New System.Drawing.Size(70, 23)
        Me.Save3.TabIndex = 2
        Me.Save3.Text = "Save"
        Me.Save3.UseVisualStyleBackColor = True
        '
        'GroupBox128
        '
        Me.GroupBox128.Controls.Add(Me.QueryNumber3)
        Me.GroupBox128.Controls.Add(Me.Label117)
        Me.GroupBox128.Controls.Add(Me.IpNumber3)
        Me.GroupBox128.Controls.Add(Me.PortNumber3)
        Me.GroupBox128.Controls.Add(Me.Label118)
        Me.GroupBox128.Controls.Add(Me.Label119)
        Me.GroupBox128.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox128.Name = "GroupBox128"
        Me.GroupBox128.Size = New System.Drawing.Size(236, 100)
        Me.GroupBox128.TabIndex = 11
        Me.GroupBox128.TabStop = False
        Me.GroupBox128.Text = "Connection"
        '
        'QueryNumber3
        '
        Me.QueryNumber3.Location = New System.Drawing.Point(90, 71)
        Me.QueryNumber3.Name = "QueryNumber3"
        Me.QueryNumber3.Size = New System.Drawing.Size(140, 20)
        Me.QueryNumber3.TabIndex = 5
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 74)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 13)
        Me.Label117.TabIndex = 4
        Me.Label117.Text = "Query Port"
        '
        'IpNumber3
        '
        Me.IpNumber3.Location = New System.Drawing.Point(90, 19)
        Me.IpNumber3.Name = "IpNumber3"
        Me.IpNumber3.Size = New System.Drawing.Size(140, 20)
        Me.IpNumber3.TabIndex = 1
        '
        'PortNumber3
        '
        Me.PortNumber3.Location = New System.Drawing.Point(90, 45)
        Me.PortNumber3.Name = "PortNumber3"
        Me.PortNumber3.Size = New System.Drawing.Size(140, 20)
        Me.PortNumber3.TabIndex = 3
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 22)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(16, 13)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "IP"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 48)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(28, 13)
        Me.Label119.TabIndex = 2
        Me.Label119.Text = "Port"
        '
        'GroupBox129
        '
        Me.GroupBox129.Controls.Add(Me.GroupBox130)
        Me.GroupBox129.Location = New System.Drawing.Point(454, 6)
        Me.GroupBox129.Name = "GroupBox129"
        Me.GroupBox129.Size = New System.Drawing.Size(290, 300)
        Me.GroupBox129.TabIndex = 12
        Me.GroupBox129.TabStop = False
        Me.GroupBox129.Text = "Maps"
        '
        'GroupBox130
        '
        Me.GroupBox130.Controls.Add(Me.AddOrLoad3)
        Me.GroupBox130.Controls.Add(Me.MapList3)
        Me.GroupBox130.Controls.Add(Me.Label120)
        Me.GroupBox130.Controls.Add(Me.ChooseMap3)
        Me.GroupBox130.Controls.Add(Me.Label121)
        Me.GroupBox130.Controls.Add(Me.AddMap3)
        Me.GroupBox130.Controls.Add(Me.RemoveMap3)
        Me.GroupBox130.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox130.Name = "GroupBox130"
        Me.GroupBox130.Size = New System.Drawing.Size(278, 275)
        Me.GroupBox130.TabIndex = 0
        Me.GroupBox130.TabStop = False
        Me.GroupBox130.Text = ""
        '
        'AddOrLoad3
        '
        Me.AddOrLoad3.AutoSize = True
        Me.AddOrLoad3.Location = New System.Drawing.Point(6, 250)
        Me.AddOrLoad3.Name = "AddOrLoad3"
        Me.AddOrLoad3.Size = New System.Drawing.Size(188, 17)
        Me.AddOrLoad3.TabIndex = 6
        Me.AddOrLoad3.Text = "Load adds to the maps listed"
        Me.AddOrLoad3.UseVisualStyleBackColor = True
        '
        'MapList3
        '
        Me.MapList3.FormattingEnabled = True
        Me.MapList3.Location = New System.Drawing.Point(6, 32)
        Me.MapList3.Name = "MapList3"
        Me.MapList3.Size = New System.Drawing.Size(170, 160)
        Me.MapList3.TabIndex = 1
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(76, 13)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "Map rotation"
        '
        'ChooseMap3
        '
        Me.ChooseMap3.FormattingEnabled = True
        Me.ChooseMap3.Items.AddRange(New Object() {"mp_breakout", "mp_brecourt", "mp_burgundy", "mp_carentan", "mp_dawnville", "mp_decoy", "mp_downtown", "mp_farmhouse", "mp_harbor", "mp_leningrad", "mp_matmata", "mp_railyard", "mp_rhine", "mp_toujane", "mp_trainstation"})
        Me.ChooseMap3.Location = New System.Drawing.Point(6, 220)
        Me.ChooseMap3.Name = "ChooseMap3"
        Me.ChooseMap3.Size = New System.Drawing.Size(170, 21)
        Me.ChooseMap3.TabIndex = 4
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 204)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(22, 13)
        Me.Label121.TabIndex = 3
        Me.Label121.Text = "Map"
        '
        'AddMap3
        '
        Me.AddMap3.Location = New System.Drawing.Point(182, 218)
        Me.AddMap3.Name = "AddMap3"
        Me.AddMap3.Size = New System.Drawing.Size(90, 23)
        Me.AddMap3.TabIndex = 5
        Me.AddMap3.Text = "Add Map"
        Me.AddMap3.UseVisualStyleBackColor = True
        '
        'RemoveMap3
        '
        Me.RemoveMap3.Location = New System.Drawing.Point(182, 32)
        Me.RemoveMap3.Name = "RemoveMap3"
        Me.RemoveMap3.Size = New System.Drawing.Size(90, 23)
        Me.RemoveMap3.TabIndex = 2
        Me.RemoveMap3.Text = "Remove Map"
        Me.RemoveMap3.UseVisualStyleBackColor = True
        '
        'GroupBox131
        '
        Me.GroupBox131.Controls.Add(Me.MapType3)
        Me.GroupBox131.Location = New System.Drawing.Point(6, 425)
        Me.GroupBox131.Name = "GroupBox131"
        Me.GroupBox131.Size = New System.Drawing.Size(236, 48)
        Me.GroupBox131.TabIndex = 14
        Me.GroupBox131.TabStop = False
        Me.GroupBox131.Text = "Game Type"
        '
        'MapType3
        '
        Me.MapType3.FormattingEnabled = True
        Me.MapType3.Items.AddRange(New Object() {"dm", "tdm", "ctf", "hq", "sd"})
        Me.MapType3.Location = New System.Drawing.Point(6, 19)
        Me.MapType3.Name = "MapType3"
        Me.MapType3.Size = New System.Drawing.Size(224, 21)
        Me.MapType3.TabIndex = 0
        '
        'GroupBox132
        '
        Me.GroupBox132.Controls.Add(Me.Lan3)
        Me.GroupBox132.Controls.Add(Me.Internet3)
        Me.GroupBox132.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox132.Name = "GroupBox132"
        Me.GroupBox132.Size = New System.Drawing.Size(236, 44)
        Me.GroupBox132.TabIndex = 15
        Me.GroupBox132.TabStop = False
        Me.GroupBox132.Text = "Internet / LAN"
        '
        'Lan3
        '
        Me.Lan3.AutoSize = True
        Me.Lan3.Location = New System.Drawing.Point(100, 17)
        Me.Lan3.Name = "Lan3"
        Me.Lan3.Size = New System.Drawing.Size(38, 17)
        Me.Lan3.TabIndex = 1
        Me.Lan3.TabStop = True
        Me.Lan3.Text = "LAN"
        Me.Lan3.UseVisualStyleBackColor = True
        '
        'Internet3
        '
        Me.Internet3.AutoSize = True
        Me.Internet3.Location = New System.Drawing.Point(6, 17)
        Me.Internet3.Name = "Internet3"
        Me.Internet3.Size = New System.Drawing.Size(68, 17)
        Me.Internet3.TabIndex = 0
        Me.Internet3.TabStop = True
        Me.Internet3.Text = "Internet"
        Me.Internet3.UseVisualStyleBackColor = True
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.DownloadNo3)
        Me.GroupBox133.Controls.Add(Me.DownloadYes3)
        Me.GroupBox133.Location = New System.Drawing.Point(248, 6)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox133.TabIndex = 16
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "Allow Download"
        '
        'DownloadNo3
        '
        Me.DownloadNo3.AutoSize = True
        Me.DownloadNo3.Location = New System.Drawing.Point(100, 17)
        Me.DownloadNo3.Name = "DownloadNo3"
        Me.DownloadNo3.Size = New System.Drawing.Size(32, 17)
        Me.DownloadNo3.TabIndex = 1
        Me.DownloadNo3.TabStop = True
        Me.DownloadNo3.Text = "No"
        Me.DownloadNo3.UseVisualStyleBackColor = True
        '
        'DownloadYes3
        '
        Me.DownloadYes3.AutoSize = True
        Me.DownloadYes3.Location = New System.Drawing.Point(6, 17)
        Me.DownloadYes3.Name = "DownloadYes3"
        Me.DownloadYes3.Size = New System.Drawing.Size(38, 17)
        Me.DownloadYes3.TabIndex = 0
        Me.DownloadYes3.TabStop = True
        Me.DownloadYes3.Text = "Yes"
        Me.DownloadYes3.UseVisualStyleBackColor = True
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.AutoBalanceNo3)
        Me.GroupBox134.Controls.Add(Me.AutoBalanceYes3)
        Me.GroupBox134.Location = New System.Drawing.Point(248, 53)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox134.TabIndex = 17
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "Team Balance"
        '
        'AutoBalanceNo3
        '
        Me.AutoBalanceNo3.AutoSize = True
        Me.AutoBalanceNo3.Location = New System.Drawing.Point(100, 17)
        Me.AutoBalanceNo3.Name = "AutoBalanceNo3"
        Me.AutoBalanceNo3.Size = New System.Drawing.Size(32, 17)
        Me.AutoBalanceNo3.TabIndex = 1
        Me.AutoBalanceNo3.TabStop = True
        Me.AutoBalanceNo3.Text = "No"
        Me.AutoBalanceNo3.UseVisualStyleBackColor = True
        '
        'AutoBalanceYes3
        '
        Me.AutoBalanceYes3.AutoSize = True
        Me.AutoBalanceYes3.Location = New System.Drawing.Point(6, 17)
        Me.AutoBalanceYes3.Name = "AutoBalanceYes3"
        Me.AutoBalanceYes3.Size = New System.Drawing.Size(38, 17)
        Me.AutoBalanceYes3.TabIndex = 0
        Me.AutoBalanceYes3.TabStop = True
        Me.AutoBalanceYes3.Text = "Yes"
        Me.AutoBalanceYes3.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox153)
        Me.TabPage14.Controls.Add(Me.GroupBox154)
        Me.TabPage14.Controls.Add(Me.GroupBox155)
        Me.TabPage14.Controls.Add(Me.GroupBox156)
        Me.TabPage14.Controls.Add(Me.GroupBox157)
        Me.TabPage14.Controls.Add(Me.GroupBox158)
        Me.TabPage14.Controls.Add(Me.GroupBox159)
        Me.TabPage14.Controls.Add(Me.GroupBox160)
        Me.TabPage14.Controls.Add(Me.GroupBox161)
        Me.TabPage14.Controls.Add(Me.GroupBox162)
        Me.TabPage14.Controls.Add(Me.GroupBox163)
        Me.TabPage14.Controls.Add(Me.GroupBox164)
        Me.TabPage14.Controls.Add(Me.GroupBox165)
        Me.TabPage14.Controls.Add(Me.GroupBox167)
        Me.TabPage14.Controls.Add(Me.GroupBox168)
        Me.TabPage14.Controls.Add(Me.GroupBox169)
        Me.TabPage14.Controls.Add(Me.GroupBox170)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(752, 489)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Server 4"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox153
        '
        Me.GroupBox153.Controls.Add(Me.RunNo4)
        Me.GroupBox153.Controls.Add(Me.RunYes4)
        Me.GroupBox153.Location = New System.Drawing.Point(248, 429)
        Me.GroupBox153.Name = "GroupBox153"
        Me.GroupBox153.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox153.TabIndex = 0
        Me.GroupBox153.TabStop = False
        Me.GroupBox153.Text = "Running"
        '
        'RunNo4
        '
        Me.RunNo4.AutoSize = True
        Me.RunNo4.Location = New System.Drawing.Point(100, 17)
        Me.RunNo4.Name = "RunNo4"
        Me.RunNo4.Size = New System.Drawing.Size(32, 17)
        Me.RunNo4.TabIndex = 1
        Me.RunNo4.TabStop = True
        Me.RunNo4.Text = "No"
        Me.RunNo4.UseVisualStyleBackColor = True
        '
        'RunYes4
        '
        Me.RunYes4.AutoSize = True
        Me.RunYes4.Location = New System.Drawing.Point(6, 17)
        Me.RunYes4.Name = "RunYes4"
        Me.RunYes4.Size = New System.Drawing.Size(38, 17)
        Me.RunYes4.TabIndex = 0
        Me.RunYes4.TabStop = True
        Me.RunYes4.Text = "Yes"
        Me.RunYes4.UseVisualStyleBackColor = True
        '
        'GroupBox154
        '
        Me.GroupBox154.Controls.Add(Me.KillCamNo4)
        Me.GroupBox154.Controls.Add(Me.KillCamYes4)
        Me.GroupBox154.Location = New System.Drawing.Point(248, 382)
        Me.GroupBox154.Name = "GroupBox154"
        Me.GroupBox154.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox154.TabIndex = 1
        Me.GroupBox154.TabStop = False
        Me.GroupBox154.Text = "Kill Cam"
        '
        'KillCamNo4
        '
        Me.KillCamNo4.AutoSize = True
        Me.KillCamNo4.Location = New System.Drawing.Point(100, 17)
        Me.KillCamNo4.Name = "KillCamNo4"
        Me.KillCamNo4.Size = New System.Drawing.Size(32, 17)
        Me.KillCamNo4.TabIndex = 1
        Me.KillCamNo4.TabStop = True
        Me.KillCamNo4.Text = "No"
        Me.KillCamNo4.UseVisualStyleBackColor = True
        '
        'KillCamYes4
        '
        Me.KillCamYes4.AutoSize = True
        Me.KillCamYes4.Location = New System.Drawing.Point(6, 17)
        Me.KillCamYes4.Name = "KillCamYes4"
        Me.KillCamYes4.Size = New System.Drawing.Size(38, 17)
        Me.KillCamYes4.TabIndex = 0
        Me.KillCamYes4.TabStop = True
        Me.KillCamYes4.Text = "Yes"
        Me.KillCamYes4.UseVisualStyleBackColor = True
        '
        'GroupBox155
        '
        Me.GroupBox155.Controls.Add(Me.DeadChatYes4)
        Me.GroupBox155.Controls.Add(Me.DeadChatNo4)
        Me.GroupBox155.Location = New System.Drawing.Point(248, 335)
        Me.GroupBox155.Name = "GroupBox155"
        Me.GroupBox155.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox155.TabIndex = 2
        Me.GroupBox155.TabStop = False
        Me.GroupBox155.Text = "Dead Chat"
        '
        'DeadChatYes4
        '
        Me.DeadChatYes4.AutoSize = True
        Me.DeadChatYes4.Location = New System.Drawing.Point(6, 17)
        Me.DeadChatYes4.Name = "DeadChatYes4"
        Me.DeadChatYes4.Size = New System.Drawing.Size(38, 17)
        Me.DeadChatYes4.TabIndex = 0
        Me.DeadChatYes4.TabStop = True
        Me.DeadChatYes4.Text = "Yes"
        Me.DeadChatYes4.UseVisualStyleBackColor = True
        '
        'DeadChatNo4
        '
        Me.DeadChatNo4.AutoSize = True
        Me.DeadChatNo4.Location = New System.Drawing.Point(100, 17)
        Me.DeadChatNo4.Name = "DeadChatNo4"
        Me.DeadChatNo4.Size = New System.Drawing.Size(32, 17)
        Me.DeadChatNo4.TabIndex = 1
        Me.DeadChatNo4.TabStop = True
        Me.DeadChatNo4.Text = "No"
        Me.DeadChatNo4.UseVisualStyleBackColor = True
        '
        'GroupBox156
        '
        Me.GroupBox156.Controls.Add(Me.BloodNo4)
        Me.GroupBox156.Controls.Add(Me.BloodYes4)
        Me.GroupBox156.Location = New System.Drawing.Point(248, 288)
        Me.GroupBox156.Name = "GroupBox156"
        Me.GroupBox156.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox156.TabIndex = 3
        Me.GroupBox156.TabStop = False
        Me.GroupBox156.Text = "Blood"
        '
        'BloodNo4
        '
        Me.BloodNo4.AutoSize = True
        Me.BloodNo4.Location = New System.Drawing.Point(100, 17)
        Me.BloodNo4.Name = "BloodNo4"
        Me.BloodNo4.Size = New System.Drawing.Size(32, 17)
        Me.BloodNo4.TabIndex = 1
        Me.BloodNo4.TabStop = True
        Me.BloodNo4.Text = "No"
        Me.BloodNo4.UseVisualStyleBackColor = True
        '
        'BloodYes4
        '
        Me.BloodYes4.AutoSize = True
        Me.BloodYes4.Location = New System.Drawing.Point(6, 17)
        Me.BloodYes4.Name = "BloodYes4"
        Me.BloodYes4.Size = New System.Drawing.Size(38, 17)
        Me.BloodYes4.TabIndex = 0
        Me.BloodYes4.TabStop = True
        Me.BloodYes4.Text = "Yes"
        Me.BloodYes4.UseVisualStyleBackColor = True
        '
        'GroupBox157
        '
        Me.GroupBox157.Controls.Add(Me.ForceNo4)
        Me.GroupBox157.Controls.Add(Me.ForceYes4)
        Me.GroupBox157.Location = New System.Drawing.Point(248, 241)
        Me.GroupBox157.Name = "GroupBox157"
        Me.GroupBox157.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox157.TabIndex = 4
        Me.GroupBox157.TabStop = False
        Me.GroupBox157.Text = "Force Respawn"
        '
        'ForceNo4
        '
        Me.ForceNo4.AutoSize = True
        Me.ForceNo4.Location = New System.Drawing.Point(100, 17)
        Me.ForceNo4.Name = "ForceNo4"
        Me.ForceNo4.Size = New System.Drawing.Size(32, 17)
        Me.ForceNo4.TabIndex = 1
        Me.ForceNo4.TabStop = True
        Me.ForceNo4.Text = "No"
        Me.ForceNo4.UseVisualStyleBackColor = True
        '
        'ForceYes4
        '
        Me.ForceYes4.AutoSize = True
        Me.ForceYes4.Location = New System.Drawing.Point(6, 17)
        Me.ForceYes4.Name = "ForceYes4"
        Me.ForceYes4.Size = New System.Drawing.Size(38, 17)
        Me.ForceYes4.TabIndex = 0
        Me.ForceYes4.TabStop = True
        Me.ForceYes4.Text = "Yes"
        Me.ForceYes4.UseVisualStyleBackColor = True
        '
        'GroupBox158
        '
        Me.GroupBox158.Controls.Add(Me.DisableYes4)
        Me.GroupBox158.Controls.Add(Me.DisableNo4)
        Me.GroupBox158.Location = New System.Drawing.Point(248, 194)
        Me.GroupBox158.Name = "GroupBox158"
        Me.GroupBox158.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox158.TabIndex = 5
        Me.GroupBox158.TabStop = False
        Me.GroupBox158.Text = "Disable Client Consoles"
        '
        'DisableYes4
        '
        Me.DisableYes4.AutoSize = True
        Me.DisableYes4.Location = New System.Drawing.Point(6, 17)
        Me.DisableYes4.Name = "DisableYes4"
        Me.DisableYes4.Size = New System.Drawing.Size(38, 17)
        Me.DisableYes4.TabIndex = 0
        Me.DisableYes4.TabStop = True
        Me.DisableYes4.Text = "Yes"
        Me.DisableYes4.UseVisualStyleBackColor = True
        '
        'DisableNo4
        '
        Me.DisableNo4.AutoSize = True
        Me.DisableNo4.Location = New System.Drawing.Point(100, 17)
        Me.DisableNo4.Name = "DisableNo4"
        Me.DisableNo4.Size = New System.Drawing.Size(32, 17)
        Me.DisableNo4.TabIndex = 1
        Me.DisableNo4.TabStop = True
        Me.DisableNo4.Text = "No"
        Me.DisableNo4.UseVisualStyleBackColor = True
        '
        'GroupBox159
        '
        Me.GroupBox159.Controls.Add(Me.FriendlyNo4)
        Me.GroupBox159.Controls.Add(Me.FriendlyYes4)
        Me.GroupBox159.Location = New System.Drawing.Point(248, 147)
        Me.GroupBox159.Name = "GroupBox159"
        Me.GroupBox159.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox159.TabIndex = 6
        Me.GroupBox159.TabStop = False
        Me.GroupBox159.Text = "Friendly Fire"
        '
        'FriendlyNo4
        '
        Me.FriendlyNo4.AutoSize = True
        Me.FriendlyNo4.Location = New System.Drawing.Point(100, 17)
        Me.FriendlyNo4.Name = "FriendlyNo4"
        Me.FriendlyNo4.Size = New System.Drawing.Size(32, 17)
        Me.FriendlyNo4.TabIndex = 1
        Me.FriendlyNo4.TabStop = True
        Me.FriendlyNo4.Text = "No"
        Me.FriendlyNo4.UseVisualStyleBackColor = True
        '
        'FriendlyYes4
        '
        Me.FriendlyYes4.AutoSize = True
        Me.FriendlyYes4.Location = New System.Drawing.Point(6, 17)
        Me.FriendlyYes4.Name = "FriendlyYes4"
        Me.FriendlyYes4.Size = New System.Drawing.Size(38, 17)
        Me.FriendlyYes4.TabIndex = 0
        Me.FriendlyYes4.TabStop = True
        Me.FriendlyYes4.Text = "Yes"
        Me.FriendlyYes4.UseVisualStyleBackColor = True
        '
        'GroupBox160
        '
        Me.GroupBox160.Controls.Add(Me.CheatsNo4)
        Me.GroupBox160.Controls.Add(Me.CheatsYes4)
        Me.GroupBox160.Location = New System.Drawing.Point(248, 100)
        Me.GroupBox160.Name = "GroupBox160"
        Me.GroupBox160.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox160.TabIndex = 7
        Me.GroupBox160.TabStop = False
        Me.GroupBox160.Text = "Cheats"
        '
        'CheatsNo4
        '
        Me.CheatsNo4.AutoSize = True
        Me.CheatsNo4.Location = New System.Drawing.Point(100, 17)
        Me.CheatsNo4.Name = "CheatsNo4"
        Me.CheatsNo4.Size = New System.Drawing.Size(32, 17)
        Me.CheatsNo4.TabIndex = 1
        Me.CheatsNo4.TabStop = True
        Me.CheatsNo4.Text = "No"
        Me.CheatsNo4.UseVisualStyleBackColor = True
        '
        'CheatsYes4
        '
        Me.CheatsYes4.AutoSize = True
        Me.CheatsYes4.Location = New System.Drawing.Point(6, 17)
        Me.CheatsYes4.Name = "CheatsYes4"
        Me.CheatsYes4.Size = New System.Drawing.Size(38, 17)
        Me.CheatsYes4.TabIndex = 0
        Me.CheatsYes4.TabStop = True
        Me.CheatsYes4.Text = "Yes"
        Me.CheatsYes4.UseVisualStyleBackColor = True
        '
        'GroupBox161
        '
        Me.GroupBox161.Controls.Add(Me.Label141)
        Me.GroupBox161.Controls.Add(Me.HqScoreLimit4)
        Me.GroupBox161.Controls.Add(Me.Label142)
        Me.GroupBox161.Controls.Add(Me.Label143)
        Me.GroupBox161.Controls.Add(Me.Label144)
        Me.GroupBox161.Controls.Add(Me.Label145)
        Me.GroupBox161.Controls.Add(Me.Label147)
        Me.GroupBox161.Controls.Add(Me.MaxClients4)
        Me.GroupBox161.Controls.Add(Me.Label148)
        Me.GroupBox161.Controls.Add(Me.DmKillLimit4)
        Me.GroupBox161.Controls.Add(Me.Label149)
        Me.GroupBox161.Controls.Add(Me.TdmKillLimit4)
        Me.GroupBox161.Controls.Add(Me.Label150)
        Me.GroupBox161.Controls.Add(Me.CtfScoreLimit4)
        Me.GroupBox161.Controls.Add(Me.ServerName4)
        Me.GroupBox161.Controls.Add(Me.Rcon4)
        Me.GroupBox161.Controls.Add(Me.SdScoreLimit4)
        Me.GroupBox161.Controls.Add(Me.Password4)
        Me.GroupBox161.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox161.Name = "GroupBox161"
        Me.GroupBox161.Size = New System.Drawing.Size(236, 257)
        Me.GroupBox161.TabIndex = 8
        Me.GroupBox161.TabStop = False
        Me.GroupBox161.Text = "Server Settings"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(6, 126)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(88, 13)
        Me.Label141.TabIndex = 8
        Me.Label141.Text = "HQ Score Limit"
        '
        'HqScoreLimit4
        '
        Me.HqScoreLimit4.Location = New System.Drawing.Point(110, 123)
        Me.HqScoreLimit4.Name = "HqScoreLimit4"
        Me.HqScoreLimit4.Size = New System.Drawing.Size(120, 20)
        Me.HqScoreLimit4.TabIndex = 9
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(6, 152)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(88, 13)
        Me.Label142.TabIndex = 10
        Me.Label142.Text = "SD Score Limit"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(6, 178)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(52, 13)
        Me.Label143.TabIndex = 12
        Me.Label143.Text = "Password"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(6, 204)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(82, 13)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = "Rcon Password"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(6, 230)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(70, 13)
        Me.Label145.TabIndex = 16
        Me.Label145.Text = "Server Name"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(6, 22)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(70, 13)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "Max Clients"
        '
        'MaxClients4
        '
        Me.MaxClients4.Location = New System.Drawing.Point(110, 19)
        Me.MaxClients4.Name = "MaxClients4"
        Me.MaxClients4.Size = New System.Drawing.Size(120, 20)
        Me.MaxClients4.TabIndex = 1
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 48)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(82, 13)
        Me.Label148.TabIndex = 2
        Me.Label148.Text = "DM Kill Limit"
        '
        'DmKillLimit4
        '
        Me.DmKillLimit4.Location = New System.Drawing.Point(110, 45)
        Me.DmKillLimit4.Name = "DmKillLimit4"
        Me.DmKillLimit4.Size = New System.Drawing.Size(120, 20)
        Me.DmKillLimit4.TabIndex = 3
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 74)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(88, 13)
        Me.Label149.TabIndex = 4
        Me.Label149.Text = "TDM Kill Limit"
        '
        'TdmKillLimit4
        '
        Me.TdmKillLimit4.Location = New System.Drawing.Point(110, 71)
        Me.TdmKillLimit4.Name = "TdmKillLimit4"
        Me.TdmKillLimit4.Size = New System.Drawing.Size(120, 20)
        Me.TdmKillLimit4.TabIndex = 5
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 100)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(94, 13)
        Me.Label150.TabIndex = 6
        Me.Label150.Text = "CTF Score Limit"
        '
        'CtfScoreLimit4
        '
        Me.CtfScoreLimit4.Location = New System.Drawing.Point(110, 97)
        Me.CtfScoreLimit4.Name = "CtfScoreLimit4"
        Me.CtfScoreLimit4.Size = New System.Drawing.Size(120, 20)
        Me.CtfScoreLimit4.TabIndex = 7
        '
        'ServerName4
        '
        Me.ServerName4.Location = New System.Drawing.Point(110, 227)
        Me.ServerName4.Name = "ServerName4"
        Me.ServerName4.Size = New System.Drawing.Size(120, 20)
        Me.ServerName4.TabIndex = 17
        '
        'Rcon4
        '
        Me.Rcon4.Location = New System.Drawing.Point(110, 201)
        Me.Rcon4.Name = "Rcon4"
        Me.Rcon4.Size = New System.Drawing.Size(120, 20)
        Me.Rcon4.TabIndex = 15
        '
        'SdScoreLimit4
        '
        Me.SdScoreLimit4.Location = New System.Drawing.Point(110, 149)
        Me.SdScoreLimit4.Name = "SdScoreLimit4"
        Me.SdScoreLimit4.Size = New System.Drawing.Size(120, 20)
        Me.SdScoreLimit4.TabIndex = 11
        '
        'Password4
        '
        Me.Password4.Location = New System.Drawing.Point(110, 175)
        Me.Password4.Name = "Password4"
        Me.Password4.Size = New System.Drawing.Size(120, 20)
        Me.Password4.TabIndex = 13
        '
        'GroupBox162
        '
        Me.GroupBox162.Controls.Add(Me.Run4)
        Me.GroupBox162.Location = New System.Drawing.Point(454, 370)
        Me.GroupBox162.Name = "GroupBox162"
        Me.GroupBox162.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox162.TabIndex = 9
        Me.GroupBox162.TabStop = False
        Me.GroupBox162.Text = "Server"
        '
        'Run4
        '
        Me.Run4.Location = New System.Drawing.Point(6, 19)
        Me.Run4.Name = "Run4"
        Me.Run4.Size = New System.Drawing.Size(278, 23)
        Me.Run4.TabIndex = 0
        Me.Run4.Text = "Run"
        Me.Run4.UseVisualStyleBackColor = True
        '
        'GroupBox163
        '
        Me.GroupBox163.Controls.Add(Me.Load4)
        Me.GroupBox163.Controls.Add(Me.LoadSettings4)
        Me.GroupBox163.Controls.Add(Me.Save4)
        Me.GroupBox163.Location = New System.Drawing.Point(454, 312)
        Me.GroupBox163.Name = "GroupBox163"
        Me.GroupBox163.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox163.TabIndex = 10
        Me.GroupBox163.TabStop = False
        Me.GroupBox163.Text = "Saved Setups"
        '
        'Load4
        '
        Me.Load4.Location = New System.Drawing.Point(138, 19)
        Me.Load4.Name = "Load4"
        Me.Load4.Size = New System.Drawing.Size(70, 23)
        Me.Load4.TabIndex = 1
        Me.Load4.Text = "Load"
        Me.Load4.UseVisualStyleBackColor = True
        '
        'LoadSettings4
        '
        Me.LoadSettings4.FormattingEnabled = True
        Me.LoadSettings4.Items.AddRange(New Object() {"Server 1", "Server 2", "Server 3", "Server 4", "Server 5"})
        Me.LoadSettings4.Location = New System.Drawing.Point(6, 21)
        Me.LoadSettings4.Name = "LoadSettings4"
        Me.LoadSettings4.Size = New System.Drawing.Size(126, 21)
        Me.LoadSettings4.TabIndex = 0
        '
        'Save4
        '
        Me.Save4.Location = New System.Drawing.Point(214, 19)
        Me.Save4.Name = "Save4"
        Me.Save4.Size = New System.Drawing.Size(70, 23)
        Me.Save4.TabIndex = 2
        Me.Save4.Text = "Save"
        Me.Save4.UseVisualStyleBackColor = True
        '
        'GroupBox164
        '
        Me.GroupBox164.Controls.Add(Me.QueryNumber4)
        Me.GroupBox164.Controls.Add(Me.Label151)
        Me.GroupBox164.Controls.Add(Me.IpNumber4)
        Me.GroupBox164.Controls.Add(Me.PortNumber4)
        Me.GroupBox164.Controls.Add(Me.Label152)
        Me.GroupBox164.Controls.Add(Me.Label153)
        Me.GroupBox164.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox164.Name = "GroupBox164"
        Me.GroupBox164.Size = New System.Drawing.Size(236, 100)
        Me.GroupBox164.TabIndex = 11
        Me.GroupBox164.TabStop = False
        Me.GroupBox164.Text = "Connection"
        '
        'QueryNumber4
        '
        Me.QueryNumber4.Location = New System.Drawing.Point(90, 71)
        Me.QueryNumber4.Name = "QueryNumber4"
        Me.QueryNumber4.Size = New System.Drawing.Size(140, 20)
        Me.QueryNumber4.TabIndex = 5
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(6, 74)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(64, 13)
        Me.Label151.TabIndex = 4
        Me.Label151.Text = "Query Port"
        '
        'IpNumber4
        '
        Me.IpNumber4.Location = New System.Drawing.Point(90, 19)
        Me.IpNumber4.Name = "IpNumber4"
        Me.IpNumber4.Size = New System.Drawing.Size(140, 20)
        Me.IpNumber4.TabIndex = 1
        '
        'PortNumber4
        '
        Me.PortNumber4.Location = New System.Drawing.Point(90, 45)
        Me.PortNumber4.Name = "PortNumber4"
        Me.PortNumber4.Size = New System.Drawing.Size(140, 20)
        Me.PortNumber4.TabIndex = 3
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 22)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 13)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "IP"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(6, 48)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(28, 13)
        Me.Label153.TabIndex = 2
        Me.Label153.Text = "Port"
        '
        'GroupBox165
        '
        Me.GroupBox165.Controls.Add(Me.GroupBox166)
        Me.GroupBox165.Location = New System.Drawing.Point(454, 6)
        Me.GroupBox165.Name = "GroupBox165"
        Me.GroupBox165.Size = New System.Drawing.Size(290, 300)
        Me.GroupBox165.TabIndex = 12
        Me.GroupBox165.TabStop = False
        Me.GroupBox165.Text = "Maps"
        '
        'GroupBox166
        '
        Me.GroupBox166.Controls.Add(Me.AddOrLoad4)
        Me.GroupBox166.Controls.Add(Me.MapList4)
        Me.GroupBox166.Controls.Add(Me.Label155)
        Me.GroupBox166.Controls.Add(Me.ChooseMap4)
        Me.GroupBox166.Controls.Add(Me.Label156)
        Me.GroupBox166.Controls.Add(Me.AddMap4)
        Me.GroupBox166.Controls.Add(Me.RemoveMap4)
        Me.GroupBox166.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(278, 275)
        Me.GroupBox166.TabIndex = 0
        Me.GroupBox166.TabStop = False
        Me.GroupBox166.Text = ""
        '
        'AddOrLoad4
        '
        Me.AddOrLoad4.AutoSize = True
        Me.AddOrLoad4.Location = New System.Drawing.Point(6, 250)
        Me.AddOrLoad4.Name = "AddOrLoad4"
        Me.AddOrLoad4.Size = New System.Drawing.Size(188, 17)
        Me.AddOrLoad4.TabIndex = 6
        Me.AddOrLoad4.Text = "Load adds to the maps listed"
        Me.AddOrLoad4.UseVisualStyleBackColor = True
        '
        'MapList4
        '
        Me.MapList4.FormattingEnabled = True
        Me.MapList4.Location = New System.Drawing.Point(6, 32)
        Me.MapList4.Name = "MapList4"
        Me.MapList4.Size = New System.Drawing.Size(170, 160)
        Me.MapList4.TabIndex = 1
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(6, 16)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(76, 13)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "Map rotation"
        '
        'ChooseMap4
        '
        Me.ChooseMap4.FormattingEnabled = True
        Me.ChooseMap4.Items.AddRange(New Object() {"mp_breakout", "mp_brecourt", "mp_burgundy", "mp_carentan", "mp_dawnville", "mp_decoy", "mp_downtown", "mp_farmhouse", "mp_harbor", "mp_leningrad", "mp_matmata", "mp_railyard", "mp_rhine", "mp_toujane", "mp_trainstation"})
        Me.ChooseMap4.Location = New System.Drawing.Point(6, 220)
        Me.ChooseMap4.Name = "ChooseMap4"
        Me.ChooseMap4.Size = New System.Drawing.Size(170, 21)
        Me.ChooseMap4.TabIndex = 4
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(6, 204)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(22, 13)
        Me.Label156.TabIndex = 3
        Me.Label156.Text = "Map"
        '
        'AddMap4
        '
        Me.AddMap4.Location = New System.Drawing.Point(182, 218)
        Me.AddMap4.Name = "AddMap4"
        Me.AddMap4.Size = New System.Drawing.Size(90, 23)
        Me.AddMap4.TabIndex = 5
        Me.AddMap4.Text = "Add Map"
        Me.AddMap4.UseVisualStyleBackColor = True
        '
        'RemoveMap4
        '
        Me.RemoveMap4.Location = New System.Drawing.Point(182, 32)
        Me.RemoveMap4.Name = "RemoveMap4"
        Me.RemoveMap4.Size = New System.Drawing.Size(90, 23)
        Me.RemoveMap4.TabIndex = 2
        Me.RemoveMap4.Text = "Remove Map"
        Me.RemoveMap4.UseVisualStyleBackColor = True
        '
        'GroupBox167
        '
        Me.GroupBox167.Controls.Add(Me.MapType4)
        Me.GroupBox167.Location = New System.Drawing.Point(6, 425)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(236, 48)
        Me.GroupBox167.TabIndex = 14
        Me.GroupBox167.TabStop = False
        Me.GroupBox167.Text = "Game Type"
        '
        'MapType4
        '
        Me.MapType4.FormattingEnabled = True
        Me.MapType4.Items.AddRange(New Object() {"dm", "tdm", "ctf", "hq", "sd"})
        Me.MapType4.Location = New System.Drawing.Point(6, 19)
        Me.MapType4.Name = "MapType4"
        Me.MapType4.Size = New System.Drawing.Size(224, 21)
        Me.MapType4.TabIndex = 0
        '
        'GroupBox168
        '
        Me.GroupBox168.Controls.Add(Me.Lan4)
        Me.GroupBox168.Controls.Add(Me.Internet4)
        Me.GroupBox168.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox168.Name = "GroupBox168"
        Me.GroupBox168.Size = New System.Drawing.Size(236, 44)
        Me.GroupBox168.TabIndex = 15
        Me.GroupBox168.TabStop = False
        Me.GroupBox168.Text = "Internet / LAN"
        '
        'Lan4
        '
        Me.Lan4.AutoSize = True
        Me.Lan4.Location = New System.Drawing.Point(100, 17)
        Me.Lan4.Name = "Lan4"
        Me.Lan4.Size = New System.Drawing.Size(38, 17)
        Me.Lan4.TabIndex = 1
        Me.Lan4.TabStop = True
        Me.Lan4.Text = "LAN"
        Me.Lan4.UseVisualStyleBackColor = True
        '
        'Internet4
        '
        Me.Internet4.AutoSize = True
        Me.Internet4.Location = New System.Drawing.Point(6, 17)
        Me.Internet4.Name = "Internet4"
        Me.Internet4.Size = New System.Drawing.Size(68, 17)
        Me.Internet4.TabIndex = 0
        Me.Internet4.TabStop = True
        Me.Internet4.Text = "Internet"
        Me.Internet4.UseVisualStyleBackColor = True
        '
        'GroupBox169
        '
        Me.GroupBox169.Controls.Add(Me.DownloadNo4)
        Me.GroupBox169.Controls.Add(Me.DownloadYes4)
        Me.GroupBox169.Location = New System.Drawing.Point(248, 6)
        Me.GroupBox169.Name = "GroupBox169"
        Me.GroupBox169.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox169.TabIndex = 16
        Me.GroupBox169.TabStop = False
        Me.GroupBox169.Text = "Allow Download"
        '
        'DownloadNo4
        '
        Me.DownloadNo4.AutoSize = True
        Me.DownloadNo4.Location = New System.Drawing.Point(100, 17)
        Me.DownloadNo4.Name = "DownloadNo4"
        Me.DownloadNo4.Size = New System.Drawing.Size(32, 17)
        Me.DownloadNo4.TabIndex = 1
        Me.DownloadNo4.TabStop = True
        Me.DownloadNo4.Text = "No"
        Me.DownloadNo4.UseVisualStyleBackColor = True
        '
        'DownloadYes4
        '
        Me.DownloadYes4.AutoSize = True
        Me.DownloadYes4.Location = New System.Drawing.Point(6, 17)
        Me.DownloadYes4.Name = "DownloadYes4"
        Me.DownloadYes4.Size = New System.Drawing.Size(38, 17)
        Me.DownloadYes4.TabIndex = 0
        Me.DownloadYes4.TabStop = True
        Me.DownloadYes4.Text = "Yes"
        Me.DownloadYes4.UseVisualStyleBackColor = True
        '
        'GroupBox170
        '
        Me.GroupBox170.Controls.Add(Me.AutoBalanceNo4)
        Me.GroupBox170.Controls.Add(Me.AutoBalanceYes4)
        Me.GroupBox170.Location = New System.Drawing.Point(248, 53)
        Me.GroupBox170.Name = "GroupBox170"
        Me.GroupBox170.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox170.TabIndex = 17
        Me.GroupBox170.TabStop = False
        Me.GroupBox170.Text = "Team Balance"
        '
        'AutoBalanceNo4
        '
        Me.AutoBalanceNo4.AutoSize = True
        Me.AutoBalanceNo4.Location = New System.Drawing.Point(100, 17)
        Me.AutoBalanceNo4.Name = "AutoBalanceNo4"
        Me.AutoBalanceNo4.Size = New System.Drawing.Size(32, 17)
        Me.AutoBalanceNo4.TabIndex = 1
        Me.AutoBalanceNo4.TabStop = True
        Me.AutoBalanceNo4.Text = "No"
        Me.AutoBalanceNo4.UseVisualStyleBackColor = True
        '
        'AutoBalanceYes4
        '
        Me.AutoBalanceYes4.AutoSize = True
        Me.AutoBalanceYes4.Location = New System.Drawing.Point(6, 17)
        Me.AutoBalanceYes4.Name = "AutoBalanceYes4"
        Me.AutoBalanceYes4.Size = New System.Drawing.Size(38, 17)
        Me.AutoBalanceYes4.TabIndex = 0
        Me.AutoBalanceYes4.TabStop = True
        Me.AutoBalanceYes4.Text = "Yes"
        Me.AutoBalanceYes4.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox171)
        Me.TabPage15.Controls.Add(Me.GroupBox172)
        Me.TabPage15.Controls.Add(Me.GroupBox173)
        Me.TabPage15.Controls.Add(Me.GroupBox174)
        Me.TabPage15.Controls.Add(Me.GroupBox175)
        Me.TabPage15.Controls.Add(Me.GroupBox176)
        Me.TabPage15.Controls.Add(Me.GroupBox177)
        Me.TabPage15.Controls.Add(Me.GroupBox178)
        Me.TabPage15.Controls.Add(Me.GroupBox179)
        Me.TabPage15.Controls.Add(Me.GroupBox180)
        Me.TabPage15.Controls.Add(Me.GroupBox181)
        Me.TabPage15.Controls.Add(Me.GroupBox182)
        Me.TabPage15.Controls.Add(Me.GroupBox183)
        Me.TabPage15.Controls.Add(Me.GroupBox185)
        Me.TabPage15.Controls.Add(Me.GroupBox186)
        Me.TabPage15.Controls.Add(Me.GroupBox187)
        Me.TabPage15.Controls.Add(Me.GroupBox188)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(752, 489)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "Server 5"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox171
        '
        Me.GroupBox171.Controls.Add(Me.RunNo5)
        Me.GroupBox171.Controls.Add(Me.RunYes5)
        Me.GroupBox171.Location = New System.Drawing.Point(248, 429)
        Me.GroupBox171.Name = "GroupBox171"
        Me.GroupBox171.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox171.TabIndex = 0
        Me.GroupBox171.TabStop = False
        Me.GroupBox171.Text = "Running"
        '
        'RunNo5
        '
        Me.RunNo5.AutoSize = True
        Me.RunNo5.Location = New System.Drawing.Point(100, 17)
        Me.RunNo5.Name = "RunNo5"
        Me.RunNo5.Size = New System.Drawing.Size(32, 17)
        Me.RunNo5.TabIndex = 1
        Me.RunNo5.TabStop = True
        Me.RunNo5.Text = "No"
        Me.RunNo5.UseVisualStyleBackColor = True
        '
        'RunYes5
        '
        Me.RunYes5.AutoSize = True
        Me.RunYes5.Location = New System.Drawing.Point(6, 17)
        Me.RunYes5.Name = "RunYes5"
        Me.RunYes5.Size = New System.Drawing.Size(38, 17)
        Me.RunYes5.TabIndex = 0
        Me.RunYes5.TabStop = True
        Me.RunYes5.Text = "Yes"
        Me.RunYes5.UseVisualStyleBackColor = True
        '
        'GroupBox172
        '
        Me.GroupBox172.Controls.Add(Me.KillCamNo5)
        Me.GroupBox172.Controls.Add(Me.KillCamYes5)
        Me.GroupBox172.Location = New System.Drawing.Point(248, 382)
        Me.GroupBox172.Name = "GroupBox172"
        Me.GroupBox172.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox172.TabIndex = 1
        Me.GroupBox172.TabStop = False
        Me.GroupBox172.Text = "Kill Cam"
        '
        'KillCamNo5
        '
        Me.KillCamNo5.AutoSize = True
        Me.KillCamNo5.Location = New System.Drawing.Point(100, 17)
        Me.KillCamNo5.Name = "KillCamNo5"
        Me.KillCamNo5.Size = New System.Drawing.Size(32, 17)
        Me.KillCamNo5.TabIndex = 1
        Me.KillCamNo5.TabStop = True
        Me.KillCamNo5.Text = "No"
        Me.KillCamNo5.UseVisualStyleBackColor = True
        '
        'KillCamYes5
        '
        Me.KillCamYes5.AutoSize = True
        Me.KillCamYes5.Location = New System.Drawing.Point(6, 17)
        Me.KillCamYes5.Name = "KillCamYes5"
        Me.KillCamYes5.Size = New System.Drawing.Size(38, 17)
        Me.KillCamYes5.TabIndex = 0
        Me.KillCamYes5.TabStop = True
        Me.KillCamYes5.Text = "Yes"
        Me.KillCamYes5.UseVisualStyleBackColor = True
        '
        'GroupBox173
        '
        Me.GroupBox173.Controls.Add(Me.DeadChatYes5)
        Me.GroupBox173.Controls.Add(Me.DeadChatNo5)
        Me.GroupBox173.Location = New System.Drawing.Point(248, 335)
        Me.GroupBox173.Name = "GroupBox173"
        Me.GroupBox173.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox173.TabIndex = 2
        Me.GroupBox173.TabStop = False
        Me.GroupBox173.Text = "Dead Chat"
        '
        'DeadChatYes5
        '
        Me.DeadChatYes5.AutoSize = True
        Me.DeadChatYes5.Location = New System.Drawing.Point(6, 17)
        Me.DeadChatYes5.Name = "DeadChatYes5"
        Me.DeadChatYes5.Size = New System.Drawing.Size(38, 17)
        Me.DeadChatYes5.TabIndex = 0
        Me.DeadChatYes5.TabStop = True
        Me.DeadChatYes5.Text = "Yes"
        Me.DeadChatYes5.UseVisualStyleBackColor = True
        '
        'DeadChatNo5
        '
        Me.DeadChatNo5.AutoSize = True
        Me.DeadChatNo5.Location = New System.Drawing.Point(100, 17)
        Me.DeadChatNo5.Name = "DeadChatNo5"
        Me.DeadChatNo5.Size = New System.Drawing.Size(32, 17)
        Me.DeadChatNo5.TabIndex = 1
        Me.DeadChatNo5.TabStop = True
        Me.DeadChatNo5.Text = "No"
        Me.DeadChatNo5.UseVisualStyleBackColor = True
        '
        'GroupBox174
        '
        Me.GroupBox174.Controls.Add(Me.BloodNo5)
        Me.GroupBox174.Controls.Add(Me.BloodYes5)
        Me.GroupBox174.Location = New System.Drawing.Point(248, 288)
        Me.GroupBox174.Name = "GroupBox174"
        Me.GroupBox174.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox174.TabIndex = 3
        Me.GroupBox174.TabStop = False
        Me.GroupBox174.Text = "Blood"
        '
        'BloodNo5
        '
        Me.BloodNo5.AutoSize = True
        Me.BloodNo5.Location = New System.Drawing.Point(100, 17)
        Me.BloodNo5.Name = "BloodNo5"
        Me.BloodNo5.Size = New System.Drawing.Size(32, 17)
        Me.BloodNo5.TabIndex = 1
        Me.BloodNo5.TabStop = True
        Me.BloodNo5.Text = "No"
        Me.BloodNo5.UseVisualStyleBackColor = True
        '
        'BloodYes5
        '
        Me.BloodYes5.AutoSize = True
        Me.BloodYes5.Location = New System.Drawing.Point(6, 17)
        Me.BloodYes5.Name = "BloodYes5"
        Me.BloodYes5.Size = New System.Drawing.Size(38, 17)
        Me.BloodYes5.TabIndex = 0
        Me.BloodYes5.TabStop = True
        Me.BloodYes5.Text = "Yes"
        Me.BloodYes5.UseVisualStyleBackColor = True
        '
        'GroupBox175
        '
        Me.GroupBox175.Controls.Add(Me.ForceNo5)
        Me.GroupBox175.Controls.Add(Me.ForceYes5)
        Me.GroupBox175.Location = New System.Drawing.Point(248, 241)
        Me.GroupBox175.Name = "GroupBox175"
        Me.GroupBox175.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox175.TabIndex = 4
        Me.GroupBox175.TabStop = False
        Me.GroupBox175.Text = "Force Respawn"
        '
        'ForceNo5
        '
        Me.ForceNo5.AutoSize = True
        Me.ForceNo5.Location = New System.Drawing.Point(100, 17)
        Me.ForceNo5.Name = "ForceNo5"
        Me.ForceNo5.Size = New System.Drawing.Size(32, 17)
        Me.ForceNo5.TabIndex = 1
        Me.ForceNo5.TabStop = True
        Me.ForceNo5.Text = "No"
        Me.ForceNo5.UseVisualStyleBackColor = True
        '
        'ForceYes5
        '
        Me.ForceYes5.AutoSize = True
        Me.ForceYes5.Location = New System.Drawing.Point(6, 17)
        Me.ForceYes5.Name = "ForceYes5"
        Me.ForceYes5.Size = New System.Drawing.Size(38, 17)
        Me.ForceYes5.TabIndex = 0
        Me.ForceYes5.TabStop = True
        Me.ForceYes5.Text = "Yes"
        Me.ForceYes5.UseVisualStyleBackColor = True
        '
        'GroupBox176
        '
        Me.GroupBox176.Controls.Add(Me.DisableYes5)
        Me.GroupBox176.Controls.Add(Me.DisableNo5)
        Me.GroupBox176.Location = New System.Drawing.Point(248, 194)
        Me.GroupBox176.Name = "GroupBox176"
        Me.GroupBox176.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox176.TabIndex = 5
        Me.GroupBox176.TabStop = False
        Me.GroupBox176.Text = "Disable Client Consoles"
        '
        'DisableYes5
        '
        Me.DisableYes5.AutoSize = True
        Me.DisableYes5.Location = New System.Drawing.Point(6, 17)
        Me.DisableYes5.Name = "DisableYes5"
        Me.DisableYes5.Size = New System.Drawing.Size(38, 17)
        Me.DisableYes5.TabIndex = 0
        Me.DisableYes5.TabStop = True
        Me.DisableYes5.Text = "Yes"
        Me.DisableYes5.UseVisualStyleBackColor = True
        '
        'DisableNo5
        '
        Me.DisableNo5.AutoSize = True
        Me.DisableNo5.Location = New System.Drawing.Point(100, 17)
        Me.DisableNo5.Name = "DisableNo5"
        Me.DisableNo5.Size = New System.Drawing.Size(32, 17)
        Me.DisableNo5.TabIndex = 1
        Me.DisableNo5.TabStop = True
        Me.DisableNo5.Text = "No"
        Me.DisableNo5.UseVisualStyleBackColor = True
        '
        'GroupBox177
        '
        Me.GroupBox177.Controls.Add(Me.FriendlyNo5)
        Me.GroupBox177.Controls.Add(Me.FriendlyYes5)
        Me.GroupBox177.Location = New System.Drawing.Point(248, 147)
        Me.GroupBox177.Name = "GroupBox177"
        Me.GroupBox177.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox177.TabIndex = 6
        Me.GroupBox177.TabStop = False
        Me.GroupBox177.Text = "Friendly Fire"
        '
        'FriendlyNo5
        '
        Me.FriendlyNo5.AutoSize = True
        Me.FriendlyNo5.Location = New System.Drawing.Point(100, 17)
        Me.FriendlyNo5.Name = "FriendlyNo5"
        Me.FriendlyNo5.Size = New System.Drawing.Size(32, 17)
        Me.FriendlyNo5.TabIndex = 1
        Me.FriendlyNo5.TabStop = True
        Me.FriendlyNo5.Text = "No"
        Me.FriendlyNo5.UseVisualStyleBackColor = True
        '
        'FriendlyYes5
        '
        Me.FriendlyYes5.AutoSize = True
        Me.FriendlyYes5.Location = New System.Drawing.Point(6, 17)
        Me.FriendlyYes5.Name = "FriendlyYes5"
        Me.FriendlyYes5.Size = New System.Drawing.Size(38, 17)
        Me.FriendlyYes5.TabIndex = 0
        Me.FriendlyYes5.TabStop = True
        Me.FriendlyYes5.Text = "Yes"
        Me.FriendlyYes5.UseVisualStyleBackColor = True
        '
        'GroupBox178
        '
        Me.GroupBox178.Controls.Add(Me.CheatsNo5)
        Me.GroupBox178.Controls.Add(Me.CheatsYes5)
        Me.GroupBox178.Location = New System.Drawing.Point(248, 100)
        Me.GroupBox178.Name = "GroupBox178"
        Me.GroupBox178.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox178.TabIndex = 7
        Me.GroupBox178.TabStop = False
        Me.GroupBox178.Text = "Cheats"
        '
        'CheatsNo5
        '
        Me.CheatsNo5.AutoSize = True
        Me.CheatsNo5.Location = New System.Drawing.Point(100, 17)
        Me.CheatsNo5.Name = "CheatsNo5"
        Me.CheatsNo5.Size = New System.Drawing.Size(32, 17)
        Me.CheatsNo5.TabIndex = 1
        Me.CheatsNo5.TabStop = True
        Me.CheatsNo5.Text = "No"
        Me.CheatsNo5.UseVisualStyleBackColor = True
        '
        'CheatsYes5
        '
        Me.CheatsYes5.AutoSize = True
        Me.CheatsYes5.Location = New System.Drawing.Point(6, 17)
        Me.CheatsYes5.Name = "CheatsYes5"
        Me.CheatsYes5.Size = New System.Drawing.Size(38, 17)
        Me.CheatsYes5.TabIndex = 0
        Me.CheatsYes5.TabStop = True
        Me.CheatsYes5.Text = "Yes"
        Me.CheatsYes5.UseVisualStyleBackColor = True
        '
        'GroupBox179
        '
        Me.GroupBox179.Controls.Add(Me.Label159)
        Me.GroupBox179.Controls.Add(Me.HqScoreLimit5)
        Me.GroupBox179.Controls.Add(Me.Label160)
        Me.GroupBox179.Controls.Add(Me.Label161)
        Me.GroupBox179.Controls.Add(Me.Label162)
        Me.GroupBox179.Controls.Add(Me.Label163)
        Me.GroupBox179.Controls.Add(Me.Label165)
        Me.GroupBox179.Controls.Add(Me.MaxClients5)
        Me.GroupBox179.Controls.Add(Me.Label166)
        Me.GroupBox179.Controls.Add(Me.DmKillLimit5)
        Me.GroupBox179.Controls.Add(Me.Label167)
        Me.GroupBox179.Controls.Add(Me.TdmKillLimit5)
        Me.GroupBox179.Controls.Add(Me.Label168)
        Me.GroupBox179.Controls.Add(Me.CtfScoreLimit5)
        Me.GroupBox179.Controls.Add(Me.ServerName5)
        Me.GroupBox179.Controls.Add(Me.Rcon5)
        Me.GroupBox179.Controls.Add(Me.SdScoreLimit5)
        Me.GroupBox179.Controls.Add(Me.Password5)
        Me.GroupBox179.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox179.Name = "GroupBox179"
        Me.GroupBox179.Size = New System.Drawing.Size(236, 257)
        Me.GroupBox179.TabIndex = 8
        Me.GroupBox179.TabStop = False
        Me.GroupBox179.Text = "Server Settings"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 126)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(88, 13)
        Me.Label159.TabIndex = 8
        Me.Label159.Text = "HQ Score Limit"
        '
        'HqScoreLimit5
        '
        Me.HqScoreLimit5.Location = New System.Drawing.Point(110, 123)
        Me.HqScoreLimit5.Name = "HqScoreLimit5"
        Me.HqScoreLimit5.Size = New System.Drawing.Size(120, 20)
        Me.HqScoreLimit5.TabIndex = 9
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(6, 152)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(88, 13)
        Me.Label160.TabIndex = 10
        Me.Label160.Text = "SD Score Limit"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 178)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(52, 13)
        Me.Label161.TabIndex = 12
        Me.Label161.Text = "Password"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 204)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(82, 13)
        Me.Label162.TabIndex = 14
        Me.Label162.Text = "Rcon Password"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 230)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(70, 13)
        Me.Label163.TabIndex = 16
        Me.Label163.Text = "Server Name"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(6, 22)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(70, 13)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "Max Clients"
        '
        'MaxClients5
        '
        Me.MaxClients5.Location = New System.Drawing.Point(110, 19)
        Me.MaxClients5.Name = "MaxClients5"
        Me.MaxClients5.Size = New System.Drawing.Size(120, 20)
        Me.MaxClients5.TabIndex = 1
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(6, 48)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(82, 13)
        Me.Label166.TabIndex = 2
        Me.Label166.Text = "DM Kill Limit"
        '
        'DmKillLimit5
        '
        Me.DmKillLimit5.Location = New System.Drawing.Point(110, 45)
        Me.DmKillLimit5.Name = "DmKillLimit5"
        Me.DmKillLimit5.Size = New System.Drawing.Size(120, 20)
        Me.DmKillLimit5.TabIndex = 3
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(6, 74)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(88, 13)
        Me.Label167.TabIndex = 4
        Me.Label167.Text = "TDM Kill Limit"
        '
        'TdmKillLimit5
        '
        Me.TdmKillLimit5.Location = New System.Drawing.Point(110, 71)
        Me.TdmKillLimit5.Name = "TdmKillLimit5"
        Me.TdmKillLimit5.Size = New System.Drawing.Size(120, 20)
        Me.TdmKillLimit5.TabIndex = 5
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(6, 100)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(94, 13)
        Me.Label168.TabIndex = 6
        Me.Label168.Text = "CTF Score Limit"
        '
        'CtfScoreLimit5
        '
        Me.CtfScoreLimit5.Location = New System.Drawing.Point(110, 97)
        Me.CtfScoreLimit5.Name = "CtfScoreLimit5"
        Me.CtfScoreLimit5.Size = New System.Drawing.Size(120, 20)
        Me.CtfScoreLimit5.TabIndex = 7
        '
        'ServerName5
        '
        Me.ServerName5.Location = New System.Drawing.Point(110, 227)
        Me.ServerName5.Name = "ServerName5"
        Me.ServerName5.Size = New System.Drawing.Size(120, 20)
        Me.ServerName5.TabIndex = 17
        '
        'Rcon5
        '
        Me.Rcon5.Location = New System.Drawing.Point(110, 201)
        Me.Rcon5.Name = "Rcon5"
        Me.Rcon5.Size = New System.Drawing.Size(120, 20)
        Me.Rcon5.TabIndex = 15
        '
        'SdScoreLimit5
        '
        Me.SdScoreLimit5.Location = New System.Drawing.Point(110, 149)
        Me.SdScoreLimit5.Name = "SdScoreLimit5"
        Me.SdScoreLimit5.Size = New System.Drawing.Size(120, 20)
        Me.SdScoreLimit5.TabIndex = 11
        '
        'Password5
        '
        Me.Password5.Location = New System.Drawing.Point(110, 175)
        Me.Password5.Name = "Password5"
        Me.Password5.Size = New System.Drawing.Size(120, 20)
        Me.Password5.TabIndex = 13
        '
        'GroupBox180
        '
        Me.GroupBox180.Controls.Add(Me.Run5)
        Me.GroupBox180.Location = New System.Drawing.Point(454, 370)
        Me.GroupBox180.Name = "GroupBox180"
        Me.GroupBox180.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox180.TabIndex = 9
        Me.GroupBox180.TabStop = False
        Me.GroupBox180.Text = "Server"
        '
        'Run5
        '
        Me.Run5.Location = New System.Drawing.Point(6, 19)
        Me.Run5.Name = "Run5"
        Me.Run5.Size = New System.Drawing.Size(278, 23)
        Me.Run5.TabIndex = 0
        Me.Run5.Text = "Run"
        Me.Run5.UseVisualStyleBackColor = True
        '
        'GroupBox181
        '
        Me.GroupBox181.Controls.Add(Me.Load5)
        Me.GroupBox181.Controls.Add(Me.LoadSettings5)
        Me.GroupBox181.Controls.Add(Me.Save5)
        Me.GroupBox181.Location = New System.Drawing.Point(454, 312)
        Me.GroupBox181.Name = "GroupBox181"
        Me.GroupBox181.Size = New System.Drawing.Size(290, 52)
        Me.GroupBox181.TabIndex = 10
        Me.GroupBox181.TabStop = False
        Me.GroupBox181.Text = "Saved Setups"
        '
        'Load5
        '
        Me.Load5.Location = New System.Drawing.Point(138, 19)
        Me.Load5.Name = "Load5"
        Me.Load5.Size = New System.Drawing.Size(70, 23)
        Me.Load5.TabIndex = 1
        Me.Load5.Text = "Load"
        Me.Load5.UseVisualStyleBackColor = True
        '
        'LoadSettings5
        '
        Me.LoadSettings5.FormattingEnabled = True
        Me.LoadSettings5.Items.AddRange(New Object() {"Server 1", "Server 2", "Server 3", "Server 4", "Server 5"})
        Me.LoadSettings5.Location = New System.Drawing.Point(6, 21)
        Me.LoadSettings5.Name = "LoadSettings5"
        Me.LoadSettings5.Size = New System.Drawing.Size(126, 21)
        Me.LoadSettings5.TabIndex = 0
        '
        'Save5
        '
        Me.Save5.Location = New System.Drawing.Point(214, 19)
        Me.Save5.Name = "Save5"
        Me.Save5.Size = New System.Drawing.Size(70, 23)
        Me.Save5.TabIndex = 2
        Me.Save5.Text = "Save"
        Me.Save5.UseVisualStyleBackColor = True
        '
        'GroupBox182
        '
        Me.GroupBox182.Controls.Add(Me.QueryNumber5)
        Me.GroupBox182.Controls.Add(Me.Label169)
        Me.GroupBox182.Controls.Add(Me.IpNumber5)
        Me.GroupBox182.Controls.Add(Me.PortNumber5)
        Me.GroupBox182.Controls.Add(Me.Label170)
        Me.GroupBox182.Controls.Add(Me.Label171)
        Me.GroupBox182.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox182.Name = "GroupBox182"
        Me.GroupBox182.Size = New System.Drawing.Size(236, 100)
        Me.GroupBox182.TabIndex = 11
        Me.GroupBox182.TabStop = False
        Me.GroupBox182.Text = "Connection"
        '
        'QueryNumber5
        '
        Me.QueryNumber5.Location = New System.Drawing.Point(90, 71)
        Me.QueryNumber5.Name = "QueryNumber5"
        Me.QueryNumber5.Size = New System.Drawing.Size(140, 20)
        Me.QueryNumber5.TabIndex = 5
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(6, 74)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(64, 13)
        Me.Label169.TabIndex = 4
        Me.Label169.Text = "Query Port"
        '
        'IpNumber5
        '
        Me.IpNumber5.Location = New System.Drawing.Point(90, 19)
        Me.IpNumber5.Name = "IpNumber5"
        Me.IpNumber5.Size = New System.Drawing.Size(140, 20)
        Me.IpNumber5.TabIndex = 1
        '
        'PortNumber5
        '
        Me.PortNumber5.Location = New System.Drawing.Point(90, 45)
        Me.PortNumber5.Name = "PortNumber5"
        Me.PortNumber5.Size = New System.Drawing.Size(140, 20)
        Me.PortNumber5.TabIndex = 3
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(6, 22)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(16, 13)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "IP"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(6, 48)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(28, 13)
        Me.Label171.TabIndex = 2
        Me.Label171.Text = "Port"
        '
        'GroupBox183
        '
        Me.GroupBox183.Controls.Add(Me.GroupBox184)
        Me.GroupBox183.Location = New System.Drawing.Point(454, 6)
        Me.GroupBox183.Name = "GroupBox183"
        Me.GroupBox183.Size = New System.Drawing.Size(290, 300)
        Me.GroupBox183.TabIndex = 12
        Me.GroupBox183.TabStop = False
        Me.GroupBox183.Text = "Maps"
        '
        'GroupBox184
        '
        Me.GroupBox184.Controls.Add(Me.AddOrLoad5)
        Me.GroupBox184.Controls.Add(Me.MapList5)
        Me.GroupBox184.Controls.Add(Me.Label172)
        Me.GroupBox184.Controls.Add(Me.ChooseMap5)
        Me.GroupBox184.Controls.Add(Me.Label173)
        Me.GroupBox184.Controls.Add(Me.AddMap5)
        Me.GroupBox184.Controls.Add(Me.RemoveMap5)
        Me.GroupBox184.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox184.Name = "GroupBox184"
        Me.GroupBox184.Size = New System.Drawing.Size(278, 275)
        Me.GroupBox184.TabIndex = 0
        Me.GroupBox184.TabStop = False
        Me.GroupBox184.Text = ""
        '
        'AddOrLoad5
        '
        Me.AddOrLoad5.AutoSize = True
        Me.AddOrLoad5.Location = New System.Drawing.Point(6, 250)
        Me.AddOrLoad5.Name = "AddOrLoad5"
        Me.AddOrLoad5.Size = New System.Drawing.Size(188, 17)
        Me.AddOrLoad5.TabIndex = 6
        Me.AddOrLoad5.Text = "Load adds to the maps listed"
        Me.AddOrLoad5.UseVisualStyleBackColor = True
        '
        'MapList5
        '
        Me.MapList5.FormattingEnabled = True
        Me.MapList5.Location = New System.Drawing.Point(6, 32)
        Me.MapList5.Name = "MapList5"
        Me.MapList5.Size = New System.Drawing.Size(170, 160)
        Me.MapList5.TabIndex = 1
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(6, 16)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(76, 13)
        Me.Label172.TabIndex = 0
        Me.Label172.Text = "Map rotation"
        '
        'ChooseMap5
        '
        Me.ChooseMap5.FormattingEnabled = True
        Me.ChooseMap5.Items.AddRange(New Object() {"mp_breakout", "mp_brecourt", "mp_burgundy", "mp_carentan", "mp_dawnville", "mp_decoy", "mp_downtown", "mp_farmhouse", "mp_harbor", "mp_leningrad", "mp_matmata", "mp_railyard", "mp_rhine", "mp_toujane", "mp_trainstation"})
        Me.ChooseMap5.Location = New System.Drawing.Point(6, 220)
        Me.ChooseMap5.Name = "ChooseMap5"
        Me.ChooseMap5.Size = New System.Drawing.Size(170, 21)
        Me.ChooseMap5.TabIndex = 4
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(6, 204)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(22, 13)
        Me.Label173.TabIndex = 3
        Me.Label173.Text = "Map"
        '
        'AddMap5
        '
        Me.AddMap5.Location = New System.Drawing.Point(182, 218)
        Me.AddMap5.Name = "AddMap5"
        Me.AddMap5.Size = New System.Drawing.Size(90, 23)
        Me.AddMap5.TabIndex = 5
        Me.AddMap5.Text = "Add Map"
        Me.AddMap5.UseVisualStyleBackColor = True
        '
        'RemoveMap5
        '
        Me.RemoveMap5.Location = New System.Drawing.Point(182, 32)
        Me.RemoveMap5.Name = "RemoveMap5"
        Me.RemoveMap5.Size = New System.Drawing.Size(90, 23)
        Me.RemoveMap5.TabIndex = 2
        Me.RemoveMap5.Text = "Remove Map"
        Me.RemoveMap5.UseVisualStyleBackColor = True
        '
        'GroupBox185
        '
        Me.GroupBox185.Controls.Add(Me.MapType5)
        Me.GroupBox185.Location = New System.Drawing.Point(6, 425)
        Me.GroupBox185.Name = "GroupBox185"
        Me.GroupBox185.Size = New System.Drawing.Size(236, 48)
        Me.GroupBox185.TabIndex = 14
        Me.GroupBox185.TabStop = False
        Me.GroupBox185.Text = "Game Type"
        '
        'MapType5
        '
        Me.MapType5.FormattingEnabled = True
        Me.MapType5.Items.AddRange(New Object() {"dm", "tdm", "ctf", "hq", "sd"})
        Me.MapType5.Location = New System.Drawing.Point(6, 19)
        Me.MapType5.Name = "MapType5"
        Me.MapType5.Size = New System.Drawing.Size(224, 21)
        Me.MapType5.TabIndex = 0
        '
        'GroupBox186
        '
        Me.GroupBox186.Controls.Add(Me.Lan5)
        Me.GroupBox186.Controls.Add(Me.Internet5)
        Me.GroupBox186.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox186.Name = "GroupBox186"
        Me.GroupBox186.Size = New System.Drawing.Size(236, 44)
        Me.GroupBox186.TabIndex = 15
        Me.GroupBox186.TabStop = False
        Me.GroupBox186.Text = "Internet / LAN"
        '
        'Lan5
        '
        Me.Lan5.AutoSize = True
        Me.Lan5.Location = New System.Drawing.Point(100, 17)
        Me.Lan5.Name = "Lan5"
        Me.Lan5.Size = New System.Drawing.Size(38, 17)
        Me.Lan5.TabIndex = 1
        Me.Lan5.TabStop = True
        Me.Lan5.Text = "LAN"
        Me.Lan5.UseVisualStyleBackColor = True
        '
        'Internet5
        '
        Me.Internet5.AutoSize = True
        Me.Internet5.Location = New System.Drawing.Point(6, 17)
        Me.Internet5.Name = "Internet5"
        Me.Internet5.Size = New System.Drawing.Size(68, 17)
        Me.Internet5.TabIndex = 0
        Me.Internet5.TabStop = True
        Me.Internet5.Text = "Internet"
        Me.Internet5.UseVisualStyleBackColor = True
        '
        'GroupBox187
        '
        Me.GroupBox187.Controls.Add(Me.DownloadNo5)
        Me.GroupBox187.Controls.Add(Me.DownloadYes5)
        Me.GroupBox187.Location = New System.Drawing.Point(248, 6)
        Me.GroupBox187.Name = "GroupBox187"
        Me.GroupBox187.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox187.TabIndex = 16
        Me.GroupBox187.TabStop = False
        Me.GroupBox187.Text = "Allow Download"
        '
        'DownloadNo5
        '
        Me.DownloadNo5.AutoSize = True
        Me.DownloadNo5.Location = New System.Drawing.Point(100, 17)
        Me.DownloadNo5.Name = "DownloadNo5"
        Me.DownloadNo5.Size = New System.Drawing.Size(32, 17)
        Me.DownloadNo5.TabIndex = 1
        Me.DownloadNo5.TabStop = True
        Me.DownloadNo5.Text = "No"
        Me.DownloadNo5.UseVisualStyleBackColor = True
        '
        'DownloadYes5
        '
        Me.DownloadYes5.AutoSize = True
        Me.DownloadYes5.Location = New System.Drawing.Point(6, 17)
        Me.DownloadYes5.Name = "DownloadYes5"
        Me.DownloadYes5.Size = New System.Drawing.Size(38, 17)
        Me.DownloadYes5.TabIndex = 0
        Me.DownloadYes5.TabStop = True
        Me.DownloadYes5.Text = "Yes"
        Me.DownloadYes5.UseVisualStyleBackColor = True
        '
        'GroupBox188
        '
        Me.GroupBox188.Controls.Add(Me.AutoBalanceNo5)
        Me.GroupBox188.Controls.Add(Me.AutoBalanceYes5)
        Me.GroupBox188.Location = New System.Drawing.Point(248, 53)
        Me.GroupBox188.Name = "GroupBox188"
        Me.GroupBox188.Size = New System.Drawing.Size(200, 44)
        Me.GroupBox188.TabIndex = 17
        Me.GroupBox188.TabStop = False
        Me.GroupBox188.Text = "Team Balance"
        '
        'AutoBalanceNo5
        '
        Me.AutoBalanceNo5.AutoSize = True
        Me.AutoBalanceNo5.Location = New System.Drawing.Point(100, 17)
        Me.AutoBalanceNo5.Name = "AutoBalanceNo5"
        Me.AutoBalanceNo5.Size = New System.Drawing.Size(32, 17)
        Me.AutoBalanceNo5.TabIndex = 1
        Me.AutoBalanceNo5.TabStop = True
        Me.AutoBalanceNo5.Text = "No"
        Me.AutoBalanceNo5.UseVisualStyleBackColor = True
        '
        'AutoBalanceYes5
        '
        Me.AutoBalanceYes5.AutoSize = True
        Me.AutoBalanceYes5.Location = New System.Drawing.Point(6, 17)
        Me.AutoBalanceYes5.Name = "AutoBalanceYes5"
        Me.AutoBalanceYes5.Size = New System.Drawing.Size(38, 17)
        Me.AutoBalanceYes5.TabIndex = 0
        Me.AutoBalanceYes5.TabStop = True
        Me.AutoBalanceYes5.Text = "Yes"
        Me.AutoBalanceYes5.UseVisualStyleBackColor = True
        '
        'CDSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 539)
        Me.Controls.Add(Me.TabControl2)
        Me.Name = "CDSP"
        Me.Text = "Custom Dedicated Server Planner"
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.GroupBox83.ResumeLayout(False)
        Me.GroupBox83.PerformLayout()
        Me.GroupBox84.ResumeLayout(False)
        Me.GroupBox84.PerformLayout()
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.GroupBox86.ResumeLayout(False)
        Me.GroupBox86.PerformLayout()
        Me.GroupBox87.ResumeLayout(False)
        Me.GroupBox87.PerformLayout()
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        Me.GroupBox89.ResumeLayout(False)
        Me.GroupBox89.PerformLayout()
        Me.GroupBox90.ResumeLayout(False)
        Me.GroupBox90.PerformLayout()
        Me.GroupBox91.ResumeLayout(False)
        Me.GroupBox91.PerformLayout()
        Me.GroupBox92.ResumeLayout(False)
        Me.GroupBox92.PerformLayout()
        Me.GroupBox93.ResumeLayout(False)
        Me.GroupBox93.PerformLayout()
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.GroupBox95.ResumeLayout(False)
        Me.GroupBox95.PerformLayout()
        Me.GroupBox96.ResumeLayout(False)
        Me.GroupBox96.PerformLayout()
        Me.GameType1.ResumeLayout(False)
        Me.GameType1.PerformLayout()
        Me.GroupBox98.ResumeLayout(False)
        Me.GroupBox98.PerformLayout()
        Me.GroupBox99.ResumeLayout(False)
        Me.GroupBox99.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox97.ResumeLayout(False)
        Me.GroupBox97.PerformLayout()
        Me.GroupBox100.ResumeLayout(False)
        Me.GroupBox100.PerformLayout()
        Me.GroupBox101.ResumeLayout(False)
        Me.GroupBox101.PerformLayout()
        Me.GroupBox102.ResumeLayout(False)
        Me.GroupBox102.PerformLayout()
        Me.GroupBox103.ResumeLayout(False)
        Me.GroupBox103.PerformLayout()
        Me.GroupBox104.ResumeLayout(False)
        Me.GroupBox104.PerformLayout()
        Me.GroupBox105.ResumeLayout(False)
        Me.GroupBox105.PerformLayout()
        Me.GroupBox106.ResumeLayout(False)
        Me.GroupBox106.PerformLayout()
        Me.GroupBox107.ResumeLayout(False)
        Me.GroupBox107.PerformLayout()
        Me.GroupBox108.ResumeLayout(False)
        Me.GroupBox108.PerformLayout()
        Me.GroupBox109.ResumeLayout(False)
        Me.GroupBox109.PerformLayout()
        Me.GroupBox110.ResumeLayout(False)
        Me.GroupBox110.PerformLayout()
        Me.GroupBox111.ResumeLayout(False)
        Me.GroupBox111.PerformLayout()
        Me.GroupBox112.ResumeLayout(False)
        Me.GroupBox112.PerformLayout()
        Me.GroupBox113.ResumeLayout(False)
        Me.GroupBox113.PerformLayout()
        Me.GroupBox114.ResumeLayout(False)
        Me.GroupBox114.PerformLayout()
        Me.GroupBox115.ResumeLayout(False)
        Me.GroupBox115.PerformLayout()
        Me.GroupBox116.ResumeLayout(False)
        Me.GroupBox116.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox117.ResumeLayout(False)
        Me.GroupBox117.PerformLayout()
        Me.GroupBox118.ResumeLayout(False)
        Me.GroupBox118.PerformLayout()
        Me.GroupBox119.ResumeLayout(False)
        Me.GroupBox119.PerformLayout()
        Me.GroupBox120.ResumeLayout(False)
        Me.GroupBox120.PerformLayout()
        Me.GroupBox121.ResumeLayout(False)
        Me.GroupBox121.PerformLayout()
        Me.GroupBox122.ResumeLayout(False)
        Me.GroupBox122.PerformLayout()
        Me.GroupBox123.ResumeLayout(False)
        Me.GroupBox123.PerformLayout()
        Me.GroupBox124.ResumeLayout(False)
        Me.GroupBox124.PerformLayout()
        Me.GroupBox125.ResumeLayout(False)
        Me.GroupBox125.PerformLayout()
        Me.GroupBox126.ResumeLayout(False)
        Me.GroupBox126.PerformLayout()
        Me.GroupBox127.ResumeLayout(False)
        Me.GroupBox127.PerformLayout()
        Me.GroupBox128.ResumeLayout(False)
        Me.GroupBox128.PerformLayout()
        Me.GroupBox129.ResumeLayout(False)
        Me.GroupBox129.PerformLayout()
        Me.GroupBox130.ResumeLayout(False)
        Me.GroupBox130.PerformLayout()
        Me.GroupBox131.ResumeLayout(False)
        Me.GroupBox131.PerformLayout()
        Me.GroupBox132.ResumeLayout(False)
        Me.GroupBox132.PerformLayout()
        Me.GroupBox133.ResumeLayout(False)
        Me.GroupBox133.PerformLayout()
        Me.GroupBox134.ResumeLayout(False)
        Me.GroupBox134.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox153.ResumeLayout(False)
        Me.GroupBox153.PerformLayout()
        Me.GroupBox154.ResumeLayout(False)
        Me.GroupBox154.PerformLayout()
        Me.GroupBox155.ResumeLayout(False)
        Me.GroupBox155.PerformLayout()
        Me.GroupBox156.ResumeLayout(False)
        Me.GroupBox156.PerformLayout()
        Me.GroupBox157.ResumeLayout(False)
        Me.GroupBox157.PerformLayout()
        Me.GroupBox158.ResumeLayout(False)
        Me.GroupBox158.PerformLayout()
        Me.GroupBox159.ResumeLayout(False)
        Me.GroupBox159.PerformLayout()
        Me.GroupBox160.ResumeLayout(False)
        Me.GroupBox160.PerformLayout()
        Me.GroupBox161.ResumeLayout(False)
        Me.GroupBox161.PerformLayout()
        Me.GroupBox162.ResumeLayout(False)
        Me.GroupBox162.PerformLayout()
        Me.GroupBox163.ResumeLayout(False)
        Me.GroupBox163.PerformLayout()
        Me.GroupBox164.ResumeLayout(False)
        Me.GroupBox164.PerformLayout()
        Me.GroupBox165.ResumeLayout(False)
        Me.GroupBox165.PerformLayout()
        Me.GroupBox166.ResumeLayout(False)
        Me.GroupBox166.PerformLayout()
        Me.GroupBox167.ResumeLayout(False)
        Me.GroupBox167.PerformLayout()
        Me.GroupBox168.ResumeLayout(False)
        Me.GroupBox168.PerformLayout()
        Me.GroupBox169.ResumeLayout(False)
        Me.GroupBox169.PerformLayout()
        Me.GroupBox170.ResumeLayout(False)
        Me.GroupBox170.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox171.ResumeLayout(False)
        Me.GroupBox171.PerformLayout()
        Me.GroupBox172.ResumeLayout(False)
        Me.GroupBox172.PerformLayout()
        Me.GroupBox173.ResumeLayout(False)
        Me.GroupBox173.PerformLayout()
        Me.GroupBox174.ResumeLayout(False)
        Me.GroupBox174.PerformLayout()
        Me.GroupBox175.ResumeLayout(False)
        Me.GroupBox175.PerformLayout()
        Me.GroupBox176.ResumeLayout(False)
        Me.GroupBox176.PerformLayout()
        Me.GroupBox177.ResumeLayout(False)
        Me.GroupBox177.PerformLayout()
        Me.GroupBox178.ResumeLayout(False)
        Me.GroupBox178.PerformLayout()
        Me.GroupBox179.ResumeLayout(False)
        Me.GroupBox179.PerformLayout()
        Me.GroupBox180.ResumeLayout(False)
        Me.GroupBox180.PerformLayout()
        Me.GroupBox181.ResumeLayout(False)
        Me.GroupBox181.PerformLayout()
        Me.GroupBox182.ResumeLayout(False)
        Me.GroupBox182.PerformLayout()
        Me.GroupBox183.ResumeLayout(False)
        Me.GroupBox183.PerformLayout()
        Me.GroupBox184.ResumeLayout(False)
        Me.GroupBox184.PerformLayout()
        Me.GroupBox185.ResumeLayout(False)
        Me.GroupBox185.PerformLayout()
        Me.GroupBox186.ResumeLayout(False)
        Me.GroupBox186.PerformLayout()
        Me.GroupBox187.ResumeLayout(False)
        Me.GroupBox187.PerformLayout()
        Me.GroupBox188.ResumeLayout(False)
        Me.GroupBox188.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox63 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox135 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton143 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton144 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox136 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton149 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton150 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox137 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton151 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton152 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox138 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton153 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton154 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox139 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton155 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton156 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox140 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton157 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton158 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox141 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton159 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton160 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox142 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton161 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton162 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox143 As System.Windows.Forms.GroupBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox144 As System.Windows.Forms.GroupBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents GroupBox145 As System.Windows.Forms.GroupBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox146 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents GroupBox147 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox148 As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents GroupBox149 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox150 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton163 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton164 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox151 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton165 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton166 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox152 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton167 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton168 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox171 As System.Windows.Forms.GroupBox
    Friend WithEvents RunNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents RunYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox172 As System.Windows.Forms.GroupBox
    Friend WithEvents KillCamNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents KillCamYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox173 As System.Windows.Forms.GroupBox
    Friend WithEvents DeadChatYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents DeadChatNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox174 As System.Windows.Forms.GroupBox
    Friend WithEvents BloodNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents BloodYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox175 As System.Windows.Forms.GroupBox
    Friend WithEvents ForceNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents ForceYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox176 As System.Windows.Forms.GroupBox
    Friend WithEvents DisableYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents DisableNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox177 As System.Windows.Forms.GroupBox
    Friend WithEvents FriendlyNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents FriendlyYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox178 As System.Windows.Forms.GroupBox
    Friend WithEvents CheatsNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents CheatsYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox179 As System.Windows.Forms.GroupBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents HqScoreLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents MaxClients5 As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents DmKillLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TdmKillLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents CtfScoreLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents ServerName5 As System.Windows.Forms.TextBox
    Friend WithEvents Rcon5 As System.Windows.Forms.TextBox
    Friend WithEvents SdScoreLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents Password5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox180 As System.Windows.Forms.GroupBox
    Friend WithEvents Run5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox181 As System.Windows.Forms.GroupBox
    Friend WithEvents Load5 As System.Windows.Forms.Button
    Friend WithEvents LoadSettings5 As System.Windows.Forms.ComboBox
    Friend WithEvents Save5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox182 As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNumber5 As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents IpNumber5 As System.Windows.Forms.TextBox
    Friend WithEvents PortNumber5 As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents GroupBox183 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox184 As System.Windows.Forms.GroupBox
    Friend WithEvents AddOrLoad5 As System.Windows.Forms.CheckBox
    Friend WithEvents MapList5 As System.Windows.Forms.ListBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents ChooseMap5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents AddMap5 As System.Windows.Forms.Button
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents RemoveMap5 As System.Windows.Forms.Button
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents GroupBox185 As System.Windows.Forms.GroupBox
    Friend WithEvents MapType5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox186 As System.Windows.Forms.GroupBox
    Friend WithEvents Lan5 As System.Windows.Forms.RadioButton
    Friend WithEvents Internet5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox187 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents DownloadYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox188 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBalanceNo5 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBalanceYes5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox153 As System.Windows.Forms.GroupBox
    Friend WithEvents RunNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents RunYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox154 As System.Windows.Forms.GroupBox
    Friend WithEvents KillCamNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents KillCamYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox155 As System.Windows.Forms.GroupBox
    Friend WithEvents DeadChatYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents DeadChatNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox156 As System.Windows.Forms.GroupBox
    Friend WithEvents BloodNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents BloodYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox157 As System.Windows.Forms.GroupBox
    Friend WithEvents ForceNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents ForceYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox158 As System.Windows.Forms.GroupBox
    Friend WithEvents DisableYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents DisableNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox159 As System.Windows.Forms.GroupBox
    Friend WithEvents FriendlyNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents FriendlyYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox160 As System.Windows.Forms.GroupBox
    Friend WithEvents CheatsNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents CheatsYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox161 As System.Windows.Forms.GroupBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents HqScoreLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents MaxClients4 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents DmKillLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TdmKillLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents CtfScoreLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents ServerName4 As System.Windows.Forms.TextBox
    Friend WithEvents Rcon4 As System.Windows.Forms.TextBox
    Friend WithEvents SdScoreLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents Password4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox162 As System.Windows.Forms.GroupBox
    Friend WithEvents Run4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox163 As System.Windows.Forms.GroupBox
    Friend WithEvents Load4 As System.Windows.Forms.Button
    Friend WithEvents LoadSettings4 As System.Windows.Forms.ComboBox
    Friend WithEvents Save4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox164 As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNumber4 As System.Windows.Forms.TextBox
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents IpNumber4 As System.Windows.Forms.TextBox
    Friend WithEvents PortNumber4 As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents GroupBox165 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox166 As System.Windows.Forms.GroupBox
    Friend WithEvents AddOrLoad4 As System.Windows.Forms.CheckBox
    Friend WithEvents MapList4 As System.Windows.Forms.ListBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents ChooseMap4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents AddMap4 As System.Windows.Forms.Button
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents RemoveMap4 As System.Windows.Forms.Button
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents GroupBox167 As System.Windows.Forms.GroupBox
    Friend WithEvents MapType4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox168 As System.Windows.Forms.GroupBox
    Friend WithEvents Lan4 As System.Windows.Forms.RadioButton
    Friend WithEvents Internet4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox169 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents DownloadYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox170 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBalanceNo4 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBalanceYes4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox117 As System.Windows.Forms.GroupBox
    Friend WithEvents RunNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents RunYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox118 As System.Windows.Forms.GroupBox
    Friend WithEvents KillCamNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents KillCamYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox119 As System.Windows.Forms.GroupBox
    Friend WithEvents DeadChatYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents DeadChatNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox120 As System.Windows.Forms.GroupBox
    Friend WithEvents BloodNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents BloodYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox121 As System.Windows.Forms.GroupBox
    Friend WithEvents ForceNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents ForceYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox122 As System.Windows.Forms.GroupBox
    Friend WithEvents DisableYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents DisableNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox123 As System.Windows.Forms.GroupBox
    Friend WithEvents FriendlyNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents FriendlyYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox124 As System.Windows.Forms.GroupBox
    Friend WithEvents CheatsNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents CheatsYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox125 As System.Windows.Forms.GroupBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents HqScoreLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents MaxClients3 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents DmKillLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TdmKillLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents CtfScoreLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents ServerName3 As System.Windows.Forms.TextBox
    Friend WithEvents Rcon3 As System.Windows.Forms.TextBox
    Friend WithEvents SdScoreLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents Password3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox126 As System.Windows.Forms.GroupBox
    Friend WithEvents Run3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox127 As System.Windows.Forms.GroupBox
    Friend WithEvents Load3 As System.Windows.Forms.Button
    Friend WithEvents LoadSettings3 As System.Windows.Forms.ComboBox
    Friend WithEvents Save3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox128 As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents IpNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents PortNumber3 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents GroupBox129 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox130 As System.Windows.Forms.GroupBox
    Friend WithEvents AddOrLoad3 As System.Windows.Forms.CheckBox
    Friend WithEvents MapList3 As System.Windows.Forms.ListBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents ChooseMap3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents AddMap3 As System.Windows.Forms.Button
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents RemoveMap3 As System.Windows.Forms.Button
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents GroupBox131 As System.Windows.Forms.GroupBox
    Friend WithEvents MapType3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox132 As System.Windows.Forms.GroupBox
    Friend WithEvents Lan3 As System.Windows.Forms.RadioButton
    Friend WithEvents Internet3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox133 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents DownloadYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox134 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBalanceNo3 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBalanceYes3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox97 As System.Windows.Forms.GroupBox
    Friend WithEvents RunNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents RunYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox100 As System.Windows.Forms.GroupBox
    Friend WithEvents KillCamNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents KillCamYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox101 As System.Windows.Forms.GroupBox
    Friend WithEvents DeadChatYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents DeadChatNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox102 As System.Windows.Forms.GroupBox
    Friend WithEvents BloodNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents BloodYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox103 As System.Windows.Forms.GroupBox
    Friend WithEvents ForceNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents ForceYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox104 As System.Windows.Forms.GroupBox
    Friend WithEvents DisableYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents DisableNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox105 As System.Windows.Forms.GroupBox
    Friend WithEvents FriendlyNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents FriendlyYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox106 As System.Windows.Forms.GroupBox
    Friend WithEvents CheatsNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheatsYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox107 As System.Windows.Forms.GroupBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents HqScoreLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents MaxClients2 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents DmKillLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TdmKillLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents CtfScoreLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents ServerName2 As System.Windows.Forms.TextBox
    Friend WithEvents Rcon2 As System.Windows.Forms.TextBox
    Friend WithEvents SdScoreLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents Password2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox108 As System.Windows.Forms.GroupBox
    Friend WithEvents Run2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox109 As System.Windows.Forms.GroupBox
    Friend WithEvents Load2 As System.Windows.Forms.Button
    Friend WithEvents LoadSettings2 As System.Windows.Forms.ComboBox
    Friend WithEvents Save2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox110 As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNumber2 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents IpNumber2 As System.Windows.Forms.TextBox
    Friend WithEvents PortNumber2 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox111 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox112 As System.Windows.Forms.GroupBox
    Friend WithEvents AddOrLoad2 As System.Windows.Forms.CheckBox
    Friend WithEvents MapList2 As System.Windows.Forms.ListBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ChooseMap2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents AddMap2 As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents RemoveMap2 As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents GroupBox113 As System.Windows.Forms.GroupBox
    Friend WithEvents MapType2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox114 As System.Windows.Forms.GroupBox
    Friend WithEvents Lan2 As System.Windows.Forms.RadioButton
    Friend WithEvents Internet2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox115 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents DownloadYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox116 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBalanceNo2 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBalanceYes2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox82 As System.Windows.Forms.GroupBox
    Friend WithEvents RunNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents RunYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox83 As System.Windows.Forms.GroupBox
    Friend WithEvents KillCamNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents KillCamYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox84 As System.Windows.Forms.GroupBox
    Friend WithEvents DeadChatYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents DeadChatNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox85 As System.Windows.Forms.GroupBox
    Friend WithEvents BloodNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents BloodYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox86 As System.Windows.Forms.GroupBox
    Friend WithEvents ForceNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents ForceYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox87 As System.Windows.Forms.GroupBox
    Friend WithEvents DisableYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents DisableNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox88 As System.Windows.Forms.GroupBox
    Friend WithEvents FriendlyNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents FriendlyYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox89 As System.Windows.Forms.GroupBox
    Friend WithEvents CheatsNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheatsYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox90 As System.Windows.Forms.GroupBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents HqScoreLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents MaxClients1 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents DmKillLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TdmKillLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents CtfScoreLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents ServerName1 As System.Windows.Forms.TextBox
    Friend WithEvents Rcon1 As System.Windows.Forms.TextBox
    Friend WithEvents SdScoreLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents Password1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox91 As System.Windows.Forms.GroupBox
    Friend WithEvents Run1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox92 As System.Windows.Forms.GroupBox
    Friend WithEvents Load1 As System.Windows.Forms.Button
    Friend WithEvents LoadSettings1 As System.Windows.Forms.ComboBox
    Friend WithEvents Save1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox93 As System.Windows.Forms.GroupBox
    Friend WithEvents QueryNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents IpNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents PortNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents GroupBox94 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox95 As System.Windows.Forms.GroupBox
    Friend WithEvents AddOrLoad1 As System.Windows.Forms.CheckBox
    Friend WithEvents MapList1 As System.Windows.Forms.ListBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents ChooseMap1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents AddMap1 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents RemoveMap1 As System.Windows.Forms.Button
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox96 As System.Windows.Forms.GroupBox
    Friend WithEvents MapType1 As System.Windows.Forms.ComboBox
    Friend WithEvents GameType1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lan1 As System.Windows.Forms.RadioButton
    Friend WithEvents Internet1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox98 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents DownloadYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox99 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBalanceNo1 As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBalanceYes1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox

End Class
