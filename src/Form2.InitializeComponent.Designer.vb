<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ' Part 1 of the designer code: it creates every control, lays out the side bar and the tab pages
    ' that Part2 and Part3 do not, then runs Part2 and Part3 for the rest of the properties.
    ' Each picture button stands just above the caption that opens the same screen, and one with no
    ' such caption is hidden; those that frmMain.EnableMenu switches on start disabled, as PictureBox131.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bDrafts = New DevComponents.DotNetBar.ButtonItem()
        Me.bInbox = New DevComponents.DotNetBar.ButtonItem()
        Me.bJournal = New DevComponents.DotNetBar.ButtonItem()
        Me.bOutbox = New DevComponents.DotNetBar.ButtonItem()
        Me.bSentItems = New DevComponents.DotNetBar.ButtonItem()
        Me.bUpdate = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox110 = New System.Windows.Forms.PictureBox()
        Me.PictureBox111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox138 = New System.Windows.Forms.PictureBox()
        Me.PictureBox139 = New System.Windows.Forms.PictureBox()
        Me.PictureBox140 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.PictureBox153 = New System.Windows.Forms.PictureBox()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.PictureBox165 = New System.Windows.Forms.PictureBox()
        Me.PictureBox166 = New System.Windows.Forms.PictureBox()
        Me.PictureBox167 = New System.Windows.Forms.PictureBox()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox170 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox184 = New System.Windows.Forms.PictureBox()
        Me.PictureBox185 = New System.Windows.Forms.PictureBox()
        Me.PictureBox186 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.PictureBox195 = New System.Windows.Forms.PictureBox()
        Me.PictureBox196 = New System.Windows.Forms.PictureBox()
        Me.PictureBox197 = New System.Windows.Forms.PictureBox()
        Me.PictureBox198 = New System.Windows.Forms.PictureBox()
        Me.PictureBox199 = New System.Windows.Forms.PictureBox()
        Me.PictureBox200 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.sideBar1 = New DevComponents.DotNetBar.SideBar()
        Me.sideBarPanelItem1 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.sideBarPanelItem2 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.SideBarPanelItem3 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.SideBarPanelItem4 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.SideBarPanelItem5 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.SideBarPanelItem6 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.SideBarPanelItem7 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.sideBar1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'sideBar1
        '
        Me.sideBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.sideBar1.Name = "sideBar1"
        Me.sideBar1.Panels.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sideBarPanelItem1, Me.sideBarPanelItem2, Me.SideBarPanelItem3, Me.SideBarPanelItem4, Me.SideBarPanelItem5, Me.SideBarPanelItem6, Me.SideBarPanelItem7})
        Me.sideBar1.Size = New System.Drawing.Size(160, 882)
        Me.sideBar1.TabIndex = 0
        '
        'sideBarPanelItem1
        '
        Me.sideBarPanelItem1.Name = "sideBarPanelItem1"
        Me.sideBarPanelItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bInbox})
        Me.sideBarPanelItem1.Text = "客户管理"
        '
        'sideBarPanelItem2
        '
        Me.sideBarPanelItem2.Name = "sideBarPanelItem2"
        Me.sideBarPanelItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bDrafts, Me.bOutbox, Me.bSentItems, Me.bJournal, Me.bUpdate, Me.ButtonItem1})
        Me.sideBarPanelItem2.Text = "车辆管理"
        '
        'SideBarPanelItem3
        '
        Me.SideBarPanelItem3.Name = "SideBarPanelItem3"
        Me.SideBarPanelItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3})
        Me.SideBarPanelItem3.Text = "预订与合同"
        '
        'SideBarPanelItem4
        '
        Me.SideBarPanelItem4.Name = "SideBarPanelItem4"
        Me.SideBarPanelItem4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem24, Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem10, Me.ButtonItem11})
        Me.SideBarPanelItem4.Text = "基础信息"
        '
        'SideBarPanelItem5
        '
        Me.SideBarPanelItem5.Name = "SideBarPanelItem5"
        Me.SideBarPanelItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem25, Me.ButtonItem23})
        Me.SideBarPanelItem5.Text = "付款信息"
        '
        'SideBarPanelItem6
        '
        Me.SideBarPanelItem6.Name = "SideBarPanelItem6"
        Me.SideBarPanelItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem22, Me.ButtonItem21, Me.ButtonItem26})
        Me.SideBarPanelItem6.Text = "报表信息"
        '
        'SideBarPanelItem7
        '
        Me.SideBarPanelItem7.Name = "SideBarPanelItem7"
        Me.SideBarPanelItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem14})
        Me.SideBarPanelItem7.Text = "系统设置"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1225, 882)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Controls.Add(Me.Label33)
        Me.TabPage8.Controls.Add(Me.Label42)
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.Label74)
        Me.TabPage8.Controls.Add(Me.Label75)
        Me.TabPage8.Controls.Add(Me.Label76)
        Me.TabPage8.Controls.Add(Me.Label77)
        Me.TabPage8.Controls.Add(Me.Label79)
        Me.TabPage8.Controls.Add(Me.Label81)
        Me.TabPage8.Controls.Add(Me.Label82)
        Me.TabPage8.Controls.Add(Me.Label83)
        Me.TabPage8.Controls.Add(Me.Label85)
        Me.TabPage8.Controls.Add(Me.Label102)
        Me.TabPage8.Controls.Add(Me.Label103)
        Me.TabPage8.Controls.Add(Me.Label104)
        Me.TabPage8.Controls.Add(Me.Label105)
        Me.TabPage8.Controls.Add(Me.Label106)
        Me.TabPage8.Controls.Add(Me.Label107)
        Me.TabPage8.Controls.Add(Me.Label108)
        Me.TabPage8.Controls.Add(Me.Label109)
        Me.TabPage8.Controls.Add(Me.Label110)
        Me.TabPage8.Controls.Add(Me.Label111)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.Label113)
        Me.TabPage8.Controls.Add(Me.Label114)
        Me.TabPage8.Controls.Add(Me.Label115)
        Me.TabPage8.Controls.Add(Me.Label116)
        Me.TabPage8.Controls.Add(Me.Label117)
        Me.TabPage8.Controls.Add(Me.Label118)
        Me.TabPage8.Controls.Add(Me.Label120)
        Me.TabPage8.Controls.Add(Me.Label121)
        Me.TabPage8.Controls.Add(Me.Label122)
        Me.TabPage8.Controls.Add(Me.Label124)
        Me.TabPage8.Controls.Add(Me.Label125)
        Me.TabPage8.Controls.Add(Me.Label127)
        Me.TabPage8.Controls.Add(Me.Label128)
        Me.TabPage8.Controls.Add(Me.PictureBox1)
        Me.TabPage8.Controls.Add(Me.PictureBox30)
        Me.TabPage8.Controls.Add(Me.PictureBox66)
        Me.TabPage8.Controls.Add(Me.PictureBox68)
        Me.TabPage8.Controls.Add(Me.PictureBox69)
        Me.TabPage8.Controls.Add(Me.PictureBox71)
        Me.TabPage8.Controls.Add(Me.PictureBox73)
        Me.TabPage8.Controls.Add(Me.PictureBox86)
        Me.TabPage8.Controls.Add(Me.PictureBox98)
        Me.TabPage8.Controls.Add(Me.PictureBox104)
        Me.TabPage8.Controls.Add(Me.PictureBox117)
        Me.TabPage8.Controls.Add(Me.PictureBox118)
        Me.TabPage8.Controls.Add(Me.PictureBox119)
        Me.TabPage8.Controls.Add(Me.PictureBox121)
        Me.TabPage8.Controls.Add(Me.PictureBox123)
        Me.TabPage8.Controls.Add(Me.PictureBox124)
        Me.TabPage8.Controls.Add(Me.PictureBox125)
        Me.TabPage8.Controls.Add(Me.PictureBox126)
        Me.TabPage8.Controls.Add(Me.PictureBox127)
        Me.TabPage8.Controls.Add(Me.PictureBox128)
        Me.TabPage8.Controls.Add(Me.PictureBox129)
        Me.TabPage8.Controls.Add(Me.PictureBox130)
        Me.TabPage8.Controls.Add(Me.PictureBox131)
        Me.TabPage8.Controls.Add(Me.PictureBox132)
        Me.TabPage8.Controls.Add(Me.PictureBox133)
        Me.TabPage8.Controls.Add(Me.PictureBox135)
        Me.TabPage8.Controls.Add(Me.PictureBox137)
        Me.TabPage8.Controls.Add(Me.PictureBox138)
        Me.TabPage8.Controls.Add(Me.PictureBox139)
        Me.TabPage8.Controls.Add(Me.PictureBox140)
        Me.TabPage8.Controls.Add(Me.PictureBox141)
        Me.TabPage8.Controls.Add(Me.PictureBox158)
        Me.TabPage8.Controls.Add(Me.PictureBox159)
        Me.TabPage8.Controls.Add(Me.PictureBox160)
        Me.TabPage8.Controls.Add(Me.PictureBox162)
        Me.TabPage8.Controls.Add(Me.PictureBox163)
        Me.TabPage8.Controls.Add(Me.PictureBox164)
        Me.TabPage8.Controls.Add(Me.PictureBox165)
        Me.TabPage8.Controls.Add(Me.PictureBox166)
        Me.TabPage8.Controls.Add(Me.PictureBox167)
        Me.TabPage8.Controls.Add(Me.PictureBox168)
        Me.TabPage8.Controls.Add(Me.PictureBox169)
        Me.TabPage8.Controls.Add(Me.PictureBox170)
        Me.TabPage8.Controls.Add(Me.PictureBox171)
        Me.TabPage8.Controls.Add(Me.PictureBox172)
        Me.TabPage8.Controls.Add(Me.PictureBox173)
        Me.TabPage8.Controls.Add(Me.PictureBox174)
        Me.TabPage8.Controls.Add(Me.PictureBox175)
        Me.TabPage8.Controls.Add(Me.PictureBox176)
        Me.TabPage8.Controls.Add(Me.PictureBox177)
        Me.TabPage8.Controls.Add(Me.PictureBox178)
        Me.TabPage8.Controls.Add(Me.PictureBox179)
        Me.TabPage8.Controls.Add(Me.PictureBox180)
        Me.TabPage8.Controls.Add(Me.PictureBox181)
        Me.TabPage8.Controls.Add(Me.PictureBox182)
        Me.TabPage8.Controls.Add(Me.PictureBox183)
        Me.TabPage8.Controls.Add(Me.PictureBox184)
        Me.TabPage8.Controls.Add(Me.PictureBox185)
        Me.TabPage8.Controls.Add(Me.PictureBox186)
        Me.TabPage8.Controls.Add(Me.PictureBox187)
        Me.TabPage8.Controls.Add(Me.PictureBox188)
        Me.TabPage8.Controls.Add(Me.PictureBox189)
        Me.TabPage8.Controls.Add(Me.PictureBox191)
        Me.TabPage8.Controls.Add(Me.PictureBox192)
        Me.TabPage8.Controls.Add(Me.PictureBox193)
        Me.TabPage8.Controls.Add(Me.PictureBox195)
        Me.TabPage8.Controls.Add(Me.PictureBox196)
        Me.TabPage8.Controls.Add(Me.PictureBox198)
        Me.TabPage8.Controls.Add(Me.PictureBox199)
        Me.TabPage8.Location = New System.Drawing.Point(4, 29)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1217, 849)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "客户管理"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.PictureBox11)
        Me.TabPage9.Controls.Add(Me.PictureBox75)
        Me.TabPage9.Controls.Add(Me.PictureBox88)
        Me.TabPage9.Controls.Add(Me.PictureBox161)
        Me.TabPage9.Controls.Add(Me.PictureBox201)
        Me.TabPage9.Controls.Add(Me.PictureBox202)
        Me.TabPage9.Location = New System.Drawing.Point(4, 29)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1217, 849)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "车辆管理"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label4)
        Me.TabPage11.Controls.Add(Me.Label119)
        Me.TabPage11.Controls.Add(Me.Label123)
        Me.TabPage11.Controls.Add(Me.PictureBox190)
        Me.TabPage11.Controls.Add(Me.PictureBox194)
        Me.TabPage11.Controls.Add(Me.PictureBox197)
        Me.TabPage11.Location = New System.Drawing.Point(4, 29)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1217, 849)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "预订与合同"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(20, 700)
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = True
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(130, 700)
        Me.Label33.Name = "Label33"
        Me.Label33.AutoSize = True
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(240, 700)
        Me.Label42.Name = "Label42"
        Me.Label42.AutoSize = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(350, 700)
        Me.Label44.Name = "Label44"
        Me.Label44.AutoSize = True
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(460, 700)
        Me.Label74.Name = "Label74"
        Me.Label74.AutoSize = True
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(570, 700)
        Me.Label75.Name = "Label75"
        Me.Label75.AutoSize = True
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(680, 700)
        Me.Label76.Name = "Label76"
        Me.Label76.AutoSize = True
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(790, 700)
        Me.Label77.Name = "Label77"
        Me.Label77.AutoSize = True
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(900, 700)
        Me.Label79.Name = "Label79"
        Me.Label79.AutoSize = True
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(1010, 700)
        Me.Label81.Name = "Label81"
        Me.Label81.AutoSize = True
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(20, 750)
        Me.Label82.Name = "Label82"
        Me.Label82.AutoSize = True
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(130, 750)
        Me.Label83.Name = "Label83"
        Me.Label83.AutoSize = True
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(240, 750)
        Me.Label85.Name = "Label85"
        Me.Label85.AutoSize = True
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(350, 750)
        Me.Label102.Name = "Label102"
        Me.Label102.AutoSize = True
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(460, 750)
        Me.Label103.Name = "Label103"
        Me.Label103.AutoSize = True
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(570, 750)
        Me.Label104.Name = "Label104"
        Me.Label104.AutoSize = True
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(680, 750)
        Me.Label127.Name = "Label127"
        Me.Label127.AutoSize = True
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(790, 750)
        Me.Label128.Name = "Label128"
        Me.Label128.AutoSize = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Location = New System.Drawing.Point(209, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Enabled = False
        Me.PictureBox3.Location = New System.Drawing.Point(64, 51)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox4
        '
        Me.PictureBox4.Enabled = False
        Me.PictureBox4.Location = New System.Drawing.Point(68, 156)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox5
        '
        Me.PictureBox5.Enabled = False
        Me.PictureBox5.Location = New System.Drawing.Point(213, 156)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox6
        '
        Me.PictureBox6.Enabled = False
        Me.PictureBox6.Location = New System.Drawing.Point(376, 156)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox7
        '
        Me.PictureBox7.Enabled = False
        Me.PictureBox7.Location = New System.Drawing.Point(215, 263)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox8
        '
        Me.PictureBox8.Enabled = False
        Me.PictureBox8.Location = New System.Drawing.Point(680, 700)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Enabled = False
        Me.PictureBox9.Location = New System.Drawing.Point(373, 51)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox10
        '
        Me.PictureBox10.Enabled = False
        Me.PictureBox10.Location = New System.Drawing.Point(209, 46)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox12
        '
        Me.PictureBox12.Enabled = False
        Me.PictureBox12.Location = New System.Drawing.Point(62, 46)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(240, 700)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.Visible = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(350, 700)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(460, 700)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(570, 700)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.Visible = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Enabled = False
        Me.PictureBox44.Location = New System.Drawing.Point(20, 700)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.Visible = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(680, 700)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.Visible = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Location = New System.Drawing.Point(790, 700)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.Visible = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Enabled = False
        Me.PictureBox47.Location = New System.Drawing.Point(900, 700)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.Visible = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Location = New System.Drawing.Point(1010, 700)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.Visible = False
        '
        'PictureBox49
        '
        Me.PictureBox49.Location = New System.Drawing.Point(20, 750)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.Visible = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Location = New System.Drawing.Point(130, 750)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.Visible = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Location = New System.Drawing.Point(240, 750)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.Visible = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Location = New System.Drawing.Point(350, 750)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.Visible = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Location = New System.Drawing.Point(460, 750)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.Visible = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Location = New System.Drawing.Point(570, 750)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.Location = New System.Drawing.Point(680, 750)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.Visible = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Location = New System.Drawing.Point(790, 750)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.Visible = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(900, 750)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.Visible = False
        '
        'PictureBox59
        '
        Me.PictureBox59.Location = New System.Drawing.Point(1010, 750)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.Visible = False
        '
        'PictureBox67
        '
        Me.PictureBox67.Location = New System.Drawing.Point(130, 700)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox67.Visible = False
        '
        'PictureBox69
        '
        Me.PictureBox69.Location = New System.Drawing.Point(900, 750)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox69.Visible = False
        '
        'PictureBox70
        '
        Me.PictureBox70.Enabled = False
        Me.PictureBox70.Location = New System.Drawing.Point(240, 700)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.Visible = False
        '
        'PictureBox71
        '
        Me.PictureBox71.Location = New System.Drawing.Point(1010, 750)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.Visible = False
        '
        'PictureBox72
        '
        Me.PictureBox72.Enabled = False
        Me.PictureBox72.Location = New System.Drawing.Point(193, 70)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox74
        '
        Me.PictureBox74.Enabled = False
        Me.PictureBox74.Location = New System.Drawing.Point(250, 198)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox76
        '
        Me.PictureBox76.Enabled = False
        Me.PictureBox76.Location = New System.Drawing.Point(55, 70)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox77
        '
        Me.PictureBox77.Location = New System.Drawing.Point(350, 700)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.Visible = False
        '
        'PictureBox78
        '
        Me.PictureBox78.Location = New System.Drawing.Point(350, 700)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox78.Visible = False
        '
        'PictureBox79
        '
        Me.PictureBox79.Location = New System.Drawing.Point(900, 700)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox79.Visible = False
        '
        'PictureBox80
        '
        Me.PictureBox80.Location = New System.Drawing.Point(460, 700)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox80.Visible = False
        '
        'PictureBox81
        '
        Me.PictureBox81.Location = New System.Drawing.Point(1010, 700)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox81.Visible = False
        '
        'PictureBox82
        '
        Me.PictureBox82.Enabled = False
        Me.PictureBox82.Location = New System.Drawing.Point(399, 198)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox83
        '
        Me.PictureBox83.Location = New System.Drawing.Point(20, 750)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox83.Visible = False
        '
        'PictureBox84
        '
        Me.PictureBox84.Visible = False
        '
        'PictureBox85
        '
        Me.PictureBox85.Location = New System.Drawing.Point(130, 750)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox85.Visible = False
        '
        'PictureBox87
        '
        Me.PictureBox87.Location = New System.Drawing.Point(240, 750)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox87.Visible = False
        '
        'PictureBox89
        '
        Me.PictureBox89.Location = New System.Drawing.Point(350, 750)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox89.Visible = False
        '
        'PictureBox91
        '
        Me.PictureBox91.Location = New System.Drawing.Point(460, 750)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox91.Visible = False
        '
        'PictureBox93
        '
        Me.PictureBox93.Location = New System.Drawing.Point(570, 750)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox93.Visible = False
        '
        'PictureBox95
        '
        Me.PictureBox95.Location = New System.Drawing.Point(680, 750)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox95.Visible = False
        '
        'PictureBox97
        '
        Me.PictureBox97.Location = New System.Drawing.Point(790, 750)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox97.Visible = False
        '
        'PictureBox99
        '
        Me.PictureBox99.Location = New System.Drawing.Point(900, 750)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox99.Visible = False
        '
        'PictureBox100
        '
        Me.PictureBox100.Enabled = False
        Me.PictureBox100.Location = New System.Drawing.Point(460, 700)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox100.Visible = False
        '
        'PictureBox101
        '
        Me.PictureBox101.Location = New System.Drawing.Point(1010, 750)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox101.Visible = False
        '
        'PictureBox102
        '
        Me.PictureBox102.Enabled = False
        Me.PictureBox102.Location = New System.Drawing.Point(331, 83)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox103
        '
        Me.PictureBox103.Enabled = False
        Me.PictureBox103.Location = New System.Drawing.Point(373, 263)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox105
        '
        Me.PictureBox105.Location = New System.Drawing.Point(130, 800)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox105.Visible = False
        '
        'PictureBox106
        '
        Me.PictureBox106.Location = New System.Drawing.Point(557, 83)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox107
        '
        Me.PictureBox107.Location = New System.Drawing.Point(240, 800)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox107.Visible = False
        '
        'PictureBox110
        '
        Me.PictureBox110.Location = New System.Drawing.Point(350, 800)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox110.Visible = False
        '
        'PictureBox111
        '
        Me.PictureBox111.Enabled = False
        Me.PictureBox111.Location = New System.Drawing.Point(460, 800)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox111.Visible = False
        '
        'PictureBox112
        '
        Me.PictureBox112.Location = New System.Drawing.Point(570, 800)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox112.Visible = False
        '
        'PictureBox113
        '
        Me.PictureBox113.Location = New System.Drawing.Point(680, 800)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox113.Visible = False
        '
        'PictureBox114
        '
        Me.PictureBox114.Enabled = False
        Me.PictureBox114.Location = New System.Drawing.Point(790, 800)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox114.Visible = False
        '
        'PictureBox115
        '
        Me.PictureBox115.Location = New System.Drawing.Point(900, 800)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox115.Visible = False
        '
        'PictureBox122
        '
        Me.PictureBox122.Location = New System.Drawing.Point(790, 700)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox122.Visible = False
        '
        'PictureBox136
        '
        Me.PictureBox136.Enabled = False
        Me.PictureBox136.Location = New System.Drawing.Point(20, 800)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox136.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox136.Visible = False
        '
        'PictureBox142
        '
        Me.PictureBox142.Location = New System.Drawing.Point(900, 700)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox142.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox142.Visible = False
        '
        'PictureBox143
        '
        Me.PictureBox143.Location = New System.Drawing.Point(1010, 700)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox143.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox143.Visible = False
        '
        'PictureBox144
        '
        Me.PictureBox144.Enabled = False
        Me.PictureBox144.Location = New System.Drawing.Point(20, 750)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox144.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox144.Visible = False
        '
        'PictureBox145
        '
        Me.PictureBox145.Location = New System.Drawing.Point(130, 750)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox145.Visible = False
        '
        'PictureBox146
        '
        Me.PictureBox146.Location = New System.Drawing.Point(240, 750)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox146.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox146.Visible = False
        '
        'PictureBox148
        '
        Me.PictureBox148.Enabled = False
        Me.PictureBox148.Location = New System.Drawing.Point(130, 800)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox148.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox148.Visible = False
        '
        'PictureBox149
        '
        Me.PictureBox149.Enabled = False
        Me.PictureBox149.Location = New System.Drawing.Point(240, 800)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox149.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox149.Visible = False
        '
        'PictureBox150
        '
        Me.PictureBox150.Location = New System.Drawing.Point(350, 800)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox150.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox150.Visible = False
        '
        'PictureBox154
        '
        Me.PictureBox154.Enabled = False
        Me.PictureBox154.Location = New System.Drawing.Point(460, 800)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox154.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox154.Visible = False
        '
        'PictureBox155
        '
        Me.PictureBox155.Location = New System.Drawing.Point(570, 800)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox155.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox155.Visible = False
        '
        'PictureBox156
        '
        Me.PictureBox156.Location = New System.Drawing.Point(680, 800)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox156.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox156.Visible = False
        '
        'PictureBox200
        '
        Me.PictureBox200.Location = New System.Drawing.Point(350, 750)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox200.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox200.Visible = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1385, 882)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.sideBar1)
        Me.Name = "Form2"
        Me.Text = "首页"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.sideBar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bDrafts As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bJournal As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bOutbox As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bSentItems As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bUpdate As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox100 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox107 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox110 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox111 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox115 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox123 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox130 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox138 As System.Windows.Forms.PictureBox
    Friend WithEvents SideBarPanelItem3 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents SideBarPanelItem4 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents SideBarPanelItem5 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents SideBarPanelItem6 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents SideBarPanelItem7 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
End Class
