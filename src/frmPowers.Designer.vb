Partial Class frmPowers
    Inherits System.Windows.Forms.Form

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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.EmployeeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PowersDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ECar2011DataSet = New eCar2011.eCar2011DataSet()
        Me.HYBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBox219 = New System.Windows.Forms.CheckBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.CheckBox107 = New System.Windows.Forms.CheckBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.CheckBox112 = New System.Windows.Forms.CheckBox()
        Me.CheckBox113 = New System.Windows.Forms.CheckBox()
        Me.CheckBox114 = New System.Windows.Forms.CheckBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.CheckBox115 = New System.Windows.Forms.CheckBox()
        Me.CheckBox116 = New System.Windows.Forms.CheckBox()
        Me.CheckBox117 = New System.Windows.Forms.CheckBox()
        Me.CheckBox118 = New System.Windows.Forms.CheckBox()
        Me.CheckBox119 = New System.Windows.Forms.CheckBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.CheckBox120 = New System.Windows.Forms.CheckBox()
        Me.CheckBox121 = New System.Windows.Forms.CheckBox()
        Me.CheckBox122 = New System.Windows.Forms.CheckBox()
        Me.CheckBox123 = New System.Windows.Forms.CheckBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.CheckBox124 = New System.Windows.Forms.CheckBox()
        Me.CheckBox125 = New System.Windows.Forms.CheckBox()
        Me.CheckBox126 = New System.Windows.Forms.CheckBox()
        Me.CheckBox127 = New System.Windows.Forms.CheckBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.CheckBox128 = New System.Windows.Forms.CheckBox()
        Me.CheckBox129 = New System.Windows.Forms.CheckBox()
        Me.CheckBox130 = New System.Windows.Forms.CheckBox()
        Me.CheckBox131 = New System.Windows.Forms.CheckBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.CheckBox133 = New System.Windows.Forms.CheckBox()
        Me.CheckBox200 = New System.Windows.Forms.CheckBox()
        Me.CheckBox205 = New System.Windows.Forms.CheckBox()
        Me.CheckBox132 = New System.Windows.Forms.CheckBox()
        Me.CheckBox134 = New System.Windows.Forms.CheckBox()
        Me.CheckBox135 = New System.Windows.Forms.CheckBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.CheckBox137 = New System.Windows.Forms.CheckBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.CheckBox136 = New System.Windows.Forms.CheckBox()
        Me.CheckBox138 = New System.Windows.Forms.CheckBox()
        Me.CheckBox140 = New System.Windows.Forms.CheckBox()
        Me.CheckBox141 = New System.Windows.Forms.CheckBox()
        Me.CheckBox142 = New System.Windows.Forms.CheckBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox144 = New System.Windows.Forms.CheckBox()
        Me.CheckBox145 = New System.Windows.Forms.CheckBox()
        Me.CheckBox146 = New System.Windows.Forms.CheckBox()
        Me.CheckBox147 = New System.Windows.Forms.CheckBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.CheckBox148 = New System.Windows.Forms.CheckBox()
        Me.CheckBox149 = New System.Windows.Forms.CheckBox()
        Me.CheckBox150 = New System.Windows.Forms.CheckBox()
        Me.CheckBox151 = New System.Windows.Forms.CheckBox()
        Me.CheckBox152 = New System.Windows.Forms.CheckBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.CheckBox153 = New System.Windows.Forms.CheckBox()
        Me.CheckBox154 = New System.Windows.Forms.CheckBox()
        Me.CheckBox155 = New System.Windows.Forms.CheckBox()
        Me.CheckBox156 = New System.Windows.Forms.CheckBox()
        Me.CheckBox157 = New System.Windows.Forms.CheckBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.CheckBox158 = New System.Windows.Forms.CheckBox()
        Me.CheckBox159 = New System.Windows.Forms.CheckBox()
        Me.CheckBox160 = New System.Windows.Forms.CheckBox()
        Me.CheckBox161 = New System.Windows.Forms.CheckBox()
        Me.CheckBox162 = New System.Windows.Forms.CheckBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.CheckBox163 = New System.Windows.Forms.CheckBox()
        Me.CheckBox166 = New System.Windows.Forms.CheckBox()
        Me.CheckBox167 = New System.Windows.Forms.CheckBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.CheckBox164 = New System.Windows.Forms.CheckBox()
        Me.CheckBox165 = New System.Windows.Forms.CheckBox()
        Me.CheckBox168 = New System.Windows.Forms.CheckBox()
        Me.CheckBox169 = New System.Windows.Forms.CheckBox()
        Me.CheckBox170 = New System.Windows.Forms.CheckBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.CheckBox171 = New System.Windows.Forms.CheckBox()
        Me.CheckBox172 = New System.Windows.Forms.CheckBox()
        Me.CheckBox173 = New System.Windows.Forms.CheckBox()
        Me.CheckBox174 = New System.Windows.Forms.CheckBox()
        Me.CheckBox175 = New System.Windows.Forms.CheckBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.CheckBox176 = New System.Windows.Forms.CheckBox()
        Me.CheckBox177 = New System.Windows.Forms.CheckBox()
        Me.CheckBox178 = New System.Windows.Forms.CheckBox()
        Me.CheckBox179 = New System.Windows.Forms.CheckBox()
        Me.CheckBox180 = New System.Windows.Forms.CheckBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.CheckBox181 = New System.Windows.Forms.CheckBox()
        Me.CheckBox182 = New System.Windows.Forms.CheckBox()
        Me.CheckBox183 = New System.Windows.Forms.CheckBox()
        Me.CheckBox184 = New System.Windows.Forms.CheckBox()
        Me.CheckBox185 = New System.Windows.Forms.CheckBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.CheckBox186 = New System.Windows.Forms.CheckBox()
        Me.CheckBox187 = New System.Windows.Forms.CheckBox()
        Me.CheckBox188 = New System.Windows.Forms.CheckBox()
        Me.CheckBox189 = New System.Windows.Forms.CheckBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.CheckBox191 = New System.Windows.Forms.CheckBox()
        Me.CheckBox193 = New System.Windows.Forms.CheckBox()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.CheckBox195 = New System.Windows.Forms.CheckBox()
        Me.CheckBox197 = New System.Windows.Forms.CheckBox()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.CheckBox190 = New System.Windows.Forms.CheckBox()
        Me.CheckBox192 = New System.Windows.Forms.CheckBox()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.CheckBox198 = New System.Windows.Forms.CheckBox()
        Me.CheckBox199 = New System.Windows.Forms.CheckBox()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.CheckBox194 = New System.Windows.Forms.CheckBox()
        Me.CheckBox196 = New System.Windows.Forms.CheckBox()
        Me.CheckBox201 = New System.Windows.Forms.CheckBox()
        Me.CheckBox202 = New System.Windows.Forms.CheckBox()
        Me.CheckBox203 = New System.Windows.Forms.CheckBox()
        Me.CheckBox204 = New System.Windows.Forms.CheckBox()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.CheckBox206 = New System.Windows.Forms.CheckBox()
        Me.CheckBox207 = New System.Windows.Forms.CheckBox()
        Me.CheckBox208 = New System.Windows.Forms.CheckBox()
        Me.CheckBox209 = New System.Windows.Forms.CheckBox()
        Me.CheckBox210 = New System.Windows.Forms.CheckBox()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.CheckBox220 = New System.Windows.Forms.CheckBox()
        Me.CheckBox216 = New System.Windows.Forms.CheckBox()
        Me.CheckBox217 = New System.Windows.Forms.CheckBox()
        Me.CheckBox218 = New System.Windows.Forms.CheckBox()
        Me.CheckBox211 = New System.Windows.Forms.CheckBox()
        Me.CheckBox212 = New System.Windows.Forms.CheckBox()
        Me.CheckBox213 = New System.Windows.Forms.CheckBox()
        Me.CheckBox214 = New System.Windows.Forms.CheckBox()
        Me.CheckBox215 = New System.Windows.Forms.CheckBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.CheckBox221 = New System.Windows.Forms.CheckBox()
        Me.CheckBox222 = New System.Windows.Forms.CheckBox()
        Me.CheckBox223 = New System.Windows.Forms.CheckBox()
        Me.CheckBox224 = New System.Windows.Forms.CheckBox()
        Me.CheckBox225 = New System.Windows.Forms.CheckBox()
        Me.CheckBox226 = New System.Windows.Forms.CheckBox()
        Me.CheckBox227 = New System.Windows.Forms.CheckBox()
        Me.CheckBox228 = New System.Windows.Forms.CheckBox()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.CheckBox229 = New System.Windows.Forms.CheckBox()
        Me.CheckBox230 = New System.Windows.Forms.CheckBox()
        Me.CheckBox231 = New System.Windows.Forms.CheckBox()
        Me.CheckBox232 = New System.Windows.Forms.CheckBox()
        Me.CheckBox233 = New System.Windows.Forms.CheckBox()
        Me.CheckBox234 = New System.Windows.Forms.CheckBox()
        Me.CheckBox235 = New System.Windows.Forms.CheckBox()
        Me.CheckBox236 = New System.Windows.Forms.CheckBox()
        Me.CheckBox237 = New System.Windows.Forms.CheckBox()
        Me.CheckBox238 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.YHDLJLIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IPADDRESSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DLMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DLSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YHDLJL1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New eCar2011.DataSet1()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.EmployeeTableAdapter = New eCar2011.eCar2011DataSetTableAdapters.EmployeeTableAdapter()
        Me.YHDLJL1TableAdapter = New eCar2011.DataSet1TableAdapters.YHDLJL1TableAdapter()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HYBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HYBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YHDLJL1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.ToolStripTextBox2, Me.ToolStripLabel3, Me.ToolStripTextBox3, Me.ToolStripButton2, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1184, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"全部", "员工姓名", "登录名称"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton5.Text = "查询"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel2.Text = "登录名称"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripTextBox2.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripLabel3.Text = "密码"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripTextBox3.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton2.Text = "保存"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton9.Text = "关闭"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.HYBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1184, 636)
        Me.SplitContainer1.SplitterDistance = 360
        Me.SplitContainer1.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeeIDDataGridViewTextBoxColumn, Me.EmployeeNameDataGridViewTextBoxColumn, Me.UserNDataGridViewTextBoxColumn, Me.DPhoneDataGridViewTextBoxColumn, Me.PosiDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.PowersDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.EmployeeBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(360, 586)
        Me.DataGridView1.TabIndex = 0
        '
        'EmployeeIDDataGridViewTextBoxColumn
        '
        Me.EmployeeIDDataGridViewTextBoxColumn.DataPropertyName = "EmployeeID"
        Me.EmployeeIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.EmployeeIDDataGridViewTextBoxColumn.Name = "EmployeeIDDataGridViewTextBoxColumn"
        Me.EmployeeIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmployeeNameDataGridViewTextBoxColumn
        '
        Me.EmployeeNameDataGridViewTextBoxColumn.DataPropertyName = "EmployeeName"
        Me.EmployeeNameDataGridViewTextBoxColumn.HeaderText = "员工姓名"
        Me.EmployeeNameDataGridViewTextBoxColumn.Name = "EmployeeNameDataGridViewTextBoxColumn"
        Me.EmployeeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserNDataGridViewTextBoxColumn
        '
        Me.UserNDataGridViewTextBoxColumn.DataPropertyName = "UserN"
        Me.UserNDataGridViewTextBoxColumn.HeaderText = "登录名称"
        Me.UserNDataGridViewTextBoxColumn.Name = "UserNDataGridViewTextBoxColumn"
        Me.UserNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DPhoneDataGridViewTextBoxColumn
        '
        Me.DPhoneDataGridViewTextBoxColumn.DataPropertyName = "DPhone"
        Me.DPhoneDataGridViewTextBoxColumn.HeaderText = "手机"
        Me.DPhoneDataGridViewTextBoxColumn.Name = "DPhoneDataGridViewTextBoxColumn"
        Me.DPhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PosiDataGridViewTextBoxColumn
        '
        Me.PosiDataGridViewTextBoxColumn.DataPropertyName = "Posi"
        Me.PosiDataGridViewTextBoxColumn.HeaderText = "网点"
        Me.PosiDataGridViewTextBoxColumn.Name = "PosiDataGridViewTextBoxColumn"
        Me.PosiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PowersDataGridViewTextBoxColumn
        '
        Me.PowersDataGridViewTextBoxColumn.DataPropertyName = "Powers"
        Me.PowersDataGridViewTextBoxColumn.HeaderText = "Powers"
        Me.PowersDataGridViewTextBoxColumn.Name = "PowersDataGridViewTextBoxColumn"
        Me.PowersDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "Employee"
        Me.EmployeeBindingSource.DataSource = Me.ECar2011DataSet
        '
        'ECar2011DataSet
        '
        Me.ECar2011DataSet.DataSetName = "eCar2011DataSet"
        Me.ECar2011DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HYBindingNavigator
        '
        Me.HYBindingNavigator.AddNewItem = Nothing
        Me.HYBindingNavigator.BindingSource = Me.EmployeeBindingSource
        Me.HYBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HYBindingNavigator.DeleteItem = Nothing
        Me.HYBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HYBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.HYBindingNavigator.Location = New System.Drawing.Point(0, 611)
        Me.HYBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HYBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HYBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HYBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HYBindingNavigator.Name = "HYBindingNavigator"
        Me.HYBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HYBindingNavigator.Size = New System.Drawing.Size(360, 25)
        Me.HYBindingNavigator.TabIndex = 1
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(820, 636)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(812, 606)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "0-34"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "0-4"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Text = "0"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "1"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "2"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "3"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "新增会员"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "5-9"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "5"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 1
        Me.CheckBox7.Text = "6"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 2
        Me.CheckBox8.Text = "7"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 3
        Me.CheckBox9.Text = "8"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 4
        Me.CheckBox10.Text = "9"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(Me.CheckBox14)
        Me.GroupBox3.Controls.Add(Me.CheckBox15)
        Me.GroupBox3.Controls.Add(Me.CheckBox11)
        Me.GroupBox3.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "10-14"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "10"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 1
        Me.CheckBox13.Text = "11"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 2
        Me.CheckBox14.Text = "12"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 3
        Me.CheckBox15.Text = "会员投诉"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 4
        Me.CheckBox11.Text = "14"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox16)
        Me.GroupBox4.Controls.Add(Me.CheckBox17)
        Me.GroupBox4.Controls.Add(Me.CheckBox18)
        Me.GroupBox4.Controls.Add(Me.CheckBox19)
        Me.GroupBox4.Controls.Add(Me.CheckBox20)
        Me.GroupBox4.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "15-19"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.Text = "15"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.TabIndex = 1
        Me.CheckBox17.Text = "16"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.TabIndex = 2
        Me.CheckBox18.Text = "17"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.TabIndex = 3
        Me.CheckBox19.Text = "会员活动"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.TabIndex = 4
        Me.CheckBox20.Text = "19"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox21)
        Me.GroupBox5.Controls.Add(Me.CheckBox22)
        Me.GroupBox5.Controls.Add(Me.CheckBox23)
        Me.GroupBox5.Controls.Add(Me.CheckBox24)
        Me.GroupBox5.Controls.Add(Me.CheckBox25)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "20-24"
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.TabIndex = 0
        Me.CheckBox21.Text = "20"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.TabIndex = 1
        Me.CheckBox22.Text = "21"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.TabIndex = 2
        Me.CheckBox23.Text = "22"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.TabIndex = 3
        Me.CheckBox24.Text = "23"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.TabIndex = 4
        Me.CheckBox25.Text = "24"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox26)
        Me.GroupBox6.Controls.Add(Me.CheckBox27)
        Me.GroupBox6.Controls.Add(Me.CheckBox28)
        Me.GroupBox6.Controls.Add(Me.CheckBox29)
        Me.GroupBox6.Controls.Add(Me.CheckBox30)
        Me.GroupBox6.Location = New System.Drawing.Point(208, 152)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "25-29"
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.TabIndex = 0
        Me.CheckBox26.Text = "25"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.TabIndex = 1
        Me.CheckBox27.Text = "26"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.TabIndex = 2
        Me.CheckBox28.Text = "27"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.TabIndex = 3
        Me.CheckBox29.Text = "28"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.TabIndex = 4
        Me.CheckBox30.Text = "29"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox31)
        Me.GroupBox7.Controls.Add(Me.CheckBox32)
        Me.GroupBox7.Controls.Add(Me.CheckBox33)
        Me.GroupBox7.Controls.Add(Me.CheckBox34)
        Me.GroupBox7.Controls.Add(Me.CheckBox35)
        Me.GroupBox7.Location = New System.Drawing.Point(410, 152)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "30-34"
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.TabIndex = 0
        Me.CheckBox31.Text = "30"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.TabIndex = 1
        Me.CheckBox32.Text = "31"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.TabIndex = 2
        Me.CheckBox33.Text = "32"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.TabIndex = 3
        Me.CheckBox34.Text = "33"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.TabIndex = 4
        Me.CheckBox35.Text = "34"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(812, 606)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "35-66"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox36)
        Me.GroupBox8.Controls.Add(Me.CheckBox37)
        Me.GroupBox8.Controls.Add(Me.CheckBox38)
        Me.GroupBox8.Controls.Add(Me.CheckBox39)
        Me.GroupBox8.Controls.Add(Me.CheckBox40)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "35-39"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.TabIndex = 0
        Me.CheckBox36.Text = "35"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.TabIndex = 1
        Me.CheckBox37.Text = "36"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.TabIndex = 2
        Me.CheckBox38.Text = "37"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.TabIndex = 3
        Me.CheckBox39.Text = "38"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.TabIndex = 4
        Me.CheckBox40.Text = "39"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox41)
        Me.GroupBox9.Controls.Add(Me.CheckBox42)
        Me.GroupBox9.Controls.Add(Me.CheckBox43)
        Me.GroupBox9.Controls.Add(Me.CheckBox44)
        Me.GroupBox9.Controls.Add(Me.CheckBox45)
        Me.GroupBox9.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "40-44"
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.TabIndex = 0
        Me.CheckBox41.Text = "40"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.TabIndex = 1
        Me.CheckBox42.Text = "41"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.TabIndex = 2
        Me.CheckBox43.Text = "42"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.TabIndex = 3
        Me.CheckBox44.Text = "43"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.TabIndex = 4
        Me.CheckBox45.Text = "44"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox46)
        Me.GroupBox10.Controls.Add(Me.CheckBox47)
        Me.GroupBox10.Controls.Add(Me.CheckBox48)
        Me.GroupBox10.Controls.Add(Me.CheckBox49)
        Me.GroupBox10.Controls.Add(Me.CheckBox50)
        Me.GroupBox10.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "45-49"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.TabIndex = 0
        Me.CheckBox46.Text = "45"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.TabIndex = 1
        Me.CheckBox47.Text = "46"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.TabIndex = 2
        Me.CheckBox48.Text = "47"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.TabIndex = 3
        Me.CheckBox49.Text = "48"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.TabIndex = 4
        Me.CheckBox50.Text = "49"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox51)
        Me.GroupBox11.Controls.Add(Me.CheckBox52)
        Me.GroupBox11.Controls.Add(Me.CheckBox53)
        Me.GroupBox11.Controls.Add(Me.CheckBox54)
        Me.GroupBox11.Controls.Add(Me.CheckBox55)
        Me.GroupBox11.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "50-54"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.TabIndex = 0
        Me.CheckBox51.Text = "50"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.TabIndex = 1
        Me.CheckBox52.Text = "51"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.TabIndex = 2
        Me.CheckBox53.Text = "52"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.TabIndex = 3
        Me.CheckBox54.Text = "保险理赔、支付记录"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.TabIndex = 4
        Me.CheckBox55.Text = "54"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBox56)
        Me.GroupBox12.Controls.Add(Me.CheckBox57)
        Me.GroupBox12.Controls.Add(Me.CheckBox58)
        Me.GroupBox12.Controls.Add(Me.CheckBox59)
        Me.GroupBox12.Controls.Add(Me.CheckBox60)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "55-59"
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.TabIndex = 0
        Me.CheckBox56.Text = "55"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.TabIndex = 1
        Me.CheckBox57.Text = "56"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.TabIndex = 2
        Me.CheckBox58.Text = "57"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.TabIndex = 3
        Me.CheckBox59.Text = "58"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.TabIndex = 4
        Me.CheckBox60.Text = "59"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox219)
        Me.GroupBox13.Controls.Add(Me.CheckBox61)
        Me.GroupBox13.Controls.Add(Me.CheckBox62)
        Me.GroupBox13.Controls.Add(Me.CheckBox64)
        Me.GroupBox13.Controls.Add(Me.CheckBox65)
        Me.GroupBox13.Location = New System.Drawing.Point(208, 152)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "60-64"
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.TabIndex = 0
        Me.CheckBox219.Text = "60"
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.TabIndex = 1
        Me.CheckBox61.Text = "61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.TabIndex = 2
        Me.CheckBox62.Text = "62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.TabIndex = 3
        Me.CheckBox64.Text = "63"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.TabIndex = 4
        Me.CheckBox65.Text = "64"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBox68)
        Me.GroupBox14.Controls.Add(Me.CheckBox69)
        Me.GroupBox14.Location = New System.Drawing.Point(410, 152)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "65-66"
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.TabIndex = 0
        Me.CheckBox68.Text = "65"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.TabIndex = 1
        Me.CheckBox69.Text = "66"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(812, 606)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "67-104"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox72)
        Me.GroupBox15.Controls.Add(Me.CheckBox63)
        Me.GroupBox15.Controls.Add(Me.CheckBox66)
        Me.GroupBox15.Controls.Add(Me.CheckBox67)
        Me.GroupBox15.Controls.Add(Me.CheckBox70)
        Me.GroupBox15.Controls.Add(Me.CheckBox71)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(196, 162)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "67-72"
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.TabIndex = 0
        Me.CheckBox72.Text = "67"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.TabIndex = 1
        Me.CheckBox63.Text = "68"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.TabIndex = 2
        Me.CheckBox66.Text = "69"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.TabIndex = 3
        Me.CheckBox67.Text = "70"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.TabIndex = 4
        Me.CheckBox70.Text = "71"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.TabIndex = 5
        Me.CheckBox71.Text = "72"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox78)
        Me.GroupBox16.Controls.Add(Me.CheckBox79)
        Me.GroupBox16.Controls.Add(Me.CheckBox73)
        Me.GroupBox16.Controls.Add(Me.CheckBox74)
        Me.GroupBox16.Controls.Add(Me.CheckBox75)
        Me.GroupBox16.Controls.Add(Me.CheckBox76)
        Me.GroupBox16.Controls.Add(Me.CheckBox77)
        Me.GroupBox16.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(196, 184)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "73-79"
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.TabIndex = 0
        Me.CheckBox78.Text = "73"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.TabIndex = 1
        Me.CheckBox79.Text = "74"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.TabIndex = 2
        Me.CheckBox73.Text = "75"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.TabIndex = 3
        Me.CheckBox74.Text = "76"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.TabIndex = 4
        Me.CheckBox75.Text = "77"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.TabIndex = 5
        Me.CheckBox76.Text = "78"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(10, 154)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.TabIndex = 6
        Me.CheckBox77.Text = "79"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox80)
        Me.GroupBox17.Controls.Add(Me.CheckBox81)
        Me.GroupBox17.Controls.Add(Me.CheckBox82)
        Me.GroupBox17.Controls.Add(Me.CheckBox83)
        Me.GroupBox17.Controls.Add(Me.CheckBox84)
        Me.GroupBox17.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox17.TabIndex = 2
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "80-84"
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.TabIndex = 0
        Me.CheckBox80.Text = "80"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.TabIndex = 1
        Me.CheckBox81.Text = "81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.TabIndex = 2
        Me.CheckBox82.Text = "82"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.TabIndex = 3
        Me.CheckBox83.Text = "83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.TabIndex = 4
        Me.CheckBox84.Text = "84"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox85)
        Me.GroupBox18.Controls.Add(Me.CheckBox86)
        Me.GroupBox18.Controls.Add(Me.CheckBox87)
        Me.GroupBox18.Controls.Add(Me.CheckBox88)
        Me.GroupBox18.Controls.Add(Me.CheckBox89)
        Me.GroupBox18.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox18.TabIndex = 3
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "85-89"
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.TabIndex = 0
        Me.CheckBox85.Text = "85"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.TabIndex = 1
        Me.CheckBox86.Text = "86"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.TabIndex = 2
        Me.CheckBox87.Text = "87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.TabIndex = 3
        Me.CheckBox88.Text = "88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.TabIndex = 4
        Me.CheckBox89.Text = "89"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CheckBox90)
        Me.GroupBox19.Controls.Add(Me.CheckBox91)
        Me.GroupBox19.Controls.Add(Me.CheckBox92)
        Me.GroupBox19.Controls.Add(Me.CheckBox93)
        Me.GroupBox19.Controls.Add(Me.CheckBox94)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 196)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox19.TabIndex = 4
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "90-94"
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.TabIndex = 0
        Me.CheckBox90.Text = "90"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.TabIndex = 1
        Me.CheckBox91.Text = "91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.TabIndex = 2
        Me.CheckBox92.Text = "92"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.TabIndex = 3
        Me.CheckBox93.Text = "93"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.TabIndex = 4
        Me.CheckBox94.Text = "94"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckBox95)
        Me.GroupBox20.Controls.Add(Me.CheckBox96)
        Me.GroupBox20.Controls.Add(Me.CheckBox97)
        Me.GroupBox20.Controls.Add(Me.CheckBox98)
        Me.GroupBox20.Controls.Add(Me.CheckBox99)
        Me.GroupBox20.Location = New System.Drawing.Point(208, 196)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox20.TabIndex = 5
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "95-99"
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.TabIndex = 0
        Me.CheckBox95.Text = "95"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.TabIndex = 1
        Me.CheckBox96.Text = "96"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.TabIndex = 2
        Me.CheckBox97.Text = "97"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.TabIndex = 3
        Me.CheckBox98.Text = "98"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.TabIndex = 4
        Me.CheckBox99.Text = "99"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox100)
        Me.GroupBox21.Controls.Add(Me.CheckBox101)
        Me.GroupBox21.Controls.Add(Me.CheckBox102)
        Me.GroupBox21.Controls.Add(Me.CheckBox103)
        Me.GroupBox21.Controls.Add(Me.CheckBox104)
        Me.GroupBox21.Location = New System.Drawing.Point(410, 196)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox21.TabIndex = 6
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "100-104"
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.TabIndex = 0
        Me.CheckBox100.Text = "100"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.TabIndex = 1
        Me.CheckBox101.Text = "101"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.TabIndex = 2
        Me.CheckBox102.Text = "102"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.TabIndex = 3
        Me.CheckBox103.Text = "103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.TabIndex = 4
        Me.CheckBox104.Text = "104"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.GroupBox22)
        Me.TabPage6.Controls.Add(Me.GroupBox23)
        Me.TabPage6.Controls.Add(Me.GroupBox24)
        Me.TabPage6.Controls.Add(Me.GroupBox25)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.GroupBox28)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(812, 606)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "105-137"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.CheckBox105)
        Me.GroupBox22.Controls.Add(Me.CheckBox106)
        Me.GroupBox22.Controls.Add(Me.CheckBox107)
        Me.GroupBox22.Controls.Add(Me.CheckBox108)
        Me.GroupBox22.Controls.Add(Me.CheckBox109)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "105-109"
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.TabIndex = 0
        Me.CheckBox105.Text = "105"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.TabIndex = 1
        Me.CheckBox106.Text = "106"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.TabIndex = 2
        Me.CheckBox107.Text = "107"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.TabIndex = 3
        Me.CheckBox108.Text = "108"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.TabIndex = 4
        Me.CheckBox109.Text = "109"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CheckBox110)
        Me.GroupBox23.Controls.Add(Me.CheckBox111)
        Me.GroupBox23.Controls.Add(Me.CheckBox112)
        Me.GroupBox23.Controls.Add(Me.CheckBox113)
        Me.GroupBox23.Controls.Add(Me.CheckBox114)
        Me.GroupBox23.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "110-114"
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.TabIndex = 0
        Me.CheckBox110.Text = "110"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.TabIndex = 1
        Me.CheckBox111.Text = "111"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.TabIndex = 2
        Me.CheckBox112.Text = "112"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.TabIndex = 3
        Me.CheckBox113.Text = "113"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.TabIndex = 4
        Me.CheckBox114.Text = "114"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CheckBox115)
        Me.GroupBox24.Controls.Add(Me.CheckBox116)
        Me.GroupBox24.Controls.Add(Me.CheckBox117)
        Me.GroupBox24.Controls.Add(Me.CheckBox118)
        Me.GroupBox24.Controls.Add(Me.CheckBox119)
        Me.GroupBox24.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "115-119"
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.TabIndex = 0
        Me.CheckBox115.Text = "115"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.TabIndex = 1
        Me.CheckBox116.Text = "116"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.TabIndex = 2
        Me.CheckBox117.Text = "117"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.TabIndex = 3
        Me.CheckBox118.Text = "118"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.TabIndex = 4
        Me.CheckBox119.Text = "119"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.CheckBox120)
        Me.GroupBox25.Controls.Add(Me.CheckBox121)
        Me.GroupBox25.Controls.Add(Me.CheckBox122)
        Me.GroupBox25.Controls.Add(Me.CheckBox123)
        Me.GroupBox25.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(196, 118)
        Me.GroupBox25.TabIndex = 3
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "120-123"
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.TabIndex = 0
        Me.CheckBox120.Text = "120"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.TabIndex = 1
        Me.CheckBox121.Text = "121"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.TabIndex = 2
        Me.CheckBox122.Text = "122"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.TabIndex = 3
        Me.CheckBox123.Text = "123"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.CheckBox124)
        Me.GroupBox26.Controls.Add(Me.CheckBox125)
        Me.GroupBox26.Controls.Add(Me.CheckBox126)
        Me.GroupBox26.Controls.Add(Me.CheckBox127)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(196, 118)
        Me.GroupBox26.TabIndex = 4
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "124-127"
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.TabIndex = 0
        Me.CheckBox124.Text = "124"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.TabIndex = 1
        Me.CheckBox125.Text = "125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.TabIndex = 2
        Me.CheckBox126.Text = "126"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.TabIndex = 3
        Me.CheckBox127.Text = "127"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.CheckBox128)
        Me.GroupBox27.Controls.Add(Me.CheckBox129)
        Me.GroupBox27.Controls.Add(Me.CheckBox130)
        Me.GroupBox27.Controls.Add(Me.CheckBox131)
        Me.GroupBox27.Location = New System.Drawing.Point(208, 152)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(196, 118)
        Me.GroupBox27.TabIndex = 5
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "128-131"
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.TabIndex = 0
        Me.CheckBox128.Text = "128"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.TabIndex = 1
        Me.CheckBox129.Text = "129"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.TabIndex = 2
        Me.CheckBox130.Text = "130"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.AutoSize = True
        Me.CheckBox131.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.TabIndex = 3
        Me.CheckBox131.Text = "131"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.CheckBox133)
        Me.GroupBox28.Controls.Add(Me.CheckBox200)
        Me.GroupBox28.Controls.Add(Me.CheckBox205)
        Me.GroupBox28.Controls.Add(Me.CheckBox132)
        Me.GroupBox28.Controls.Add(Me.CheckBox134)
        Me.GroupBox28.Controls.Add(Me.CheckBox135)
        Me.GroupBox28.Location = New System.Drawing.Point(410, 152)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(196, 162)
        Me.GroupBox28.TabIndex = 6
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "132-137"
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.TabIndex = 0
        Me.CheckBox133.Text = "132"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.TabIndex = 1
        Me.CheckBox200.Text = "133"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.TabIndex = 2
        Me.CheckBox205.Text = "134"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.TabIndex = 3
        Me.CheckBox132.Text = "135"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.TabIndex = 4
        Me.CheckBox134.Text = "136"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.TabIndex = 5
        Me.CheckBox135.Text = "137"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.GroupBox29)
        Me.TabPage7.Controls.Add(Me.GroupBox30)
        Me.TabPage7.Controls.Add(Me.GroupBox31)
        Me.TabPage7.Controls.Add(Me.GroupBox32)
        Me.TabPage7.Controls.Add(Me.GroupBox33)
        Me.TabPage7.Controls.Add(Me.GroupBox34)
        Me.TabPage7.Controls.Add(Me.GroupBox35)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(812, 606)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "138-167"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.CheckBox137)
        Me.GroupBox29.Controls.Add(Me.CheckBox139)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "138-139"
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.TabIndex = 0
        Me.CheckBox137.Text = "138"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.TabIndex = 1
        Me.CheckBox139.Text = "139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.CheckBox136)
        Me.GroupBox30.Controls.Add(Me.CheckBox138)
        Me.GroupBox30.Controls.Add(Me.CheckBox140)
        Me.GroupBox30.Controls.Add(Me.CheckBox141)
        Me.GroupBox30.Controls.Add(Me.CheckBox142)
        Me.GroupBox30.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "140-144"
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.TabIndex = 0
        Me.CheckBox136.Text = "140"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.TabIndex = 1
        Me.CheckBox138.Text = "141"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.TabIndex = 2
        Me.CheckBox140.Text = "142"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.TabIndex = 3
        Me.CheckBox141.Text = "143"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.TabIndex = 4
        Me.CheckBox142.Text = "144"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.CheckBox143)
        Me.GroupBox31.Controls.Add(Me.CheckBox144)
        Me.GroupBox31.Controls.Add(Me.CheckBox145)
        Me.GroupBox31.Controls.Add(Me.CheckBox146)
        Me.GroupBox31.Controls.Add(Me.CheckBox147)
        Me.GroupBox31.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox31.TabIndex = 2
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "145-149"
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.TabIndex = 0
        Me.CheckBox143.Text = "145"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.TabIndex = 1
        Me.CheckBox144.Text = "146"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.TabIndex = 2
        Me.CheckBox145.Text = "147"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.TabIndex = 3
        Me.CheckBox146.Text = "148"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.TabIndex = 4
        Me.CheckBox147.Text = "员工信息"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.CheckBox148)
        Me.GroupBox32.Controls.Add(Me.CheckBox149)
        Me.GroupBox32.Controls.Add(Me.CheckBox150)
        Me.GroupBox32.Controls.Add(Me.CheckBox151)
        Me.GroupBox32.Controls.Add(Me.CheckBox152)
        Me.GroupBox32.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox32.TabIndex = 3
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "150-154"
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.TabIndex = 0
        Me.CheckBox148.Text = "150"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.TabIndex = 1
        Me.CheckBox149.Text = "151"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.TabIndex = 2
        Me.CheckBox150.Text = "本公司信息"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.TabIndex = 3
        Me.CheckBox151.Text = "153"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox152
        '
        Me.CheckBox152.AutoSize = True
        Me.CheckBox152.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.TabIndex = 4
        Me.CheckBox152.Text = "154"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.CheckBox153)
        Me.GroupBox33.Controls.Add(Me.CheckBox154)
        Me.GroupBox33.Controls.Add(Me.CheckBox155)
        Me.GroupBox33.Controls.Add(Me.CheckBox156)
        Me.GroupBox33.Controls.Add(Me.CheckBox157)
        Me.GroupBox33.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox33.TabIndex = 4
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "155-159"
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.TabIndex = 0
        Me.CheckBox153.Text = "155"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.TabIndex = 1
        Me.CheckBox154.Text = "156"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.TabIndex = 2
        Me.CheckBox155.Text = "保险公司"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox156
        '
        Me.CheckBox156.AutoSize = True
        Me.CheckBox156.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.TabIndex = 3
        Me.CheckBox156.Text = "158"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'CheckBox157
        '
        Me.CheckBox157.AutoSize = True
        Me.CheckBox157.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.TabIndex = 4
        Me.CheckBox157.Text = "159"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.CheckBox158)
        Me.GroupBox34.Controls.Add(Me.CheckBox159)
        Me.GroupBox34.Controls.Add(Me.CheckBox160)
        Me.GroupBox34.Controls.Add(Me.CheckBox161)
        Me.GroupBox34.Controls.Add(Me.CheckBox162)
        Me.GroupBox34.Location = New System.Drawing.Point(208, 152)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox34.TabIndex = 5
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "160-164"
        '
        'CheckBox158
        '
        Me.CheckBox158.AutoSize = True
        Me.CheckBox158.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.TabIndex = 0
        Me.CheckBox158.Text = "160"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        Me.CheckBox159.AutoSize = True
        Me.CheckBox159.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.TabIndex = 1
        Me.CheckBox159.Text = "161"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        Me.CheckBox160.AutoSize = True
        Me.CheckBox160.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.TabIndex = 2
        Me.CheckBox160.Text = "车辆级别"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        Me.CheckBox161.AutoSize = True
        Me.CheckBox161.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.TabIndex = 3
        Me.CheckBox161.Text = "163"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'CheckBox162
        '
        Me.CheckBox162.AutoSize = True
        Me.CheckBox162.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.TabIndex = 4
        Me.CheckBox162.Text = "164"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.CheckBox163)
        Me.GroupBox35.Controls.Add(Me.CheckBox166)
        Me.GroupBox35.Controls.Add(Me.CheckBox167)
        Me.GroupBox35.Location = New System.Drawing.Point(410, 152)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(196, 96)
        Me.GroupBox35.TabIndex = 6
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "165-167"
        '
        'CheckBox163
        '
        Me.CheckBox163.AutoSize = True
        Me.CheckBox163.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.TabIndex = 0
        Me.CheckBox163.Text = "车辆设置"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        Me.CheckBox166.AutoSize = True
        Me.CheckBox166.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.TabIndex = 1
        Me.CheckBox166.Text = "166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        Me.CheckBox167.AutoSize = True
        Me.CheckBox167.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.TabIndex = 2
        Me.CheckBox167.Text = "167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.GroupBox36)
        Me.TabPage8.Controls.Add(Me.GroupBox37)
        Me.TabPage8.Controls.Add(Me.GroupBox38)
        Me.TabPage8.Controls.Add(Me.GroupBox39)
        Me.TabPage8.Controls.Add(Me.GroupBox40)
        Me.TabPage8.Controls.Add(Me.GroupBox41)
        Me.TabPage8.Controls.Add(Me.GroupBox42)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(812, 606)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "168-195"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.CheckBox164)
        Me.GroupBox36.Controls.Add(Me.CheckBox165)
        Me.GroupBox36.Controls.Add(Me.CheckBox168)
        Me.GroupBox36.Controls.Add(Me.CheckBox169)
        Me.GroupBox36.Controls.Add(Me.CheckBox170)
        Me.GroupBox36.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "168-172"
        '
        'CheckBox164
        '
        Me.CheckBox164.AutoSize = True
        Me.CheckBox164.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.TabIndex = 0
        Me.CheckBox164.Text = "168"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        Me.CheckBox165.AutoSize = True
        Me.CheckBox165.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.TabIndex = 1
        Me.CheckBox165.Text = "169"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox168
        '
        Me.CheckBox168.AutoSize = True
        Me.CheckBox168.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.TabIndex = 2
        Me.CheckBox168.Text = "支付记录"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        Me.CheckBox169.AutoSize = True
        Me.CheckBox169.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.TabIndex = 3
        Me.CheckBox169.Text = "171"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        Me.CheckBox170.AutoSize = True
        Me.CheckBox170.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.TabIndex = 4
        Me.CheckBox170.Text = "172"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.CheckBox171)
        Me.GroupBox37.Controls.Add(Me.CheckBox172)
        Me.GroupBox37.Controls.Add(Me.CheckBox173)
        Me.GroupBox37.Controls.Add(Me.CheckBox174)
        Me.GroupBox37.Controls.Add(Me.CheckBox175)
        Me.GroupBox37.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox37.TabIndex = 1
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "173-177"
        '
        'CheckBox171
        '
        Me.CheckBox171.AutoSize = True
        Me.CheckBox171.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.TabIndex = 0
        Me.CheckBox171.Text = "173"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        Me.CheckBox172.AutoSize = True
        Me.CheckBox172.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.TabIndex = 1
        Me.CheckBox172.Text = "174"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        Me.CheckBox173.AutoSize = True
        Me.CheckBox173.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.TabIndex = 2
        Me.CheckBox173.Text = "会员积分"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        Me.CheckBox174.AutoSize = True
        Me.CheckBox174.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.TabIndex = 3
        Me.CheckBox174.Text = "176"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.AutoSize = True
        Me.CheckBox175.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.TabIndex = 4
        Me.CheckBox175.Text = "177"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.CheckBox176)
        Me.GroupBox38.Controls.Add(Me.CheckBox177)
        Me.GroupBox38.Controls.Add(Me.CheckBox178)
        Me.GroupBox38.Controls.Add(Me.CheckBox179)
        Me.GroupBox38.Controls.Add(Me.CheckBox180)
        Me.GroupBox38.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox38.TabIndex = 2
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "178-182"
        '
        'CheckBox176
        '
        Me.CheckBox176.AutoSize = True
        Me.CheckBox176.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.TabIndex = 0
        Me.CheckBox176.Text = "178"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'CheckBox177
        '
        Me.CheckBox177.AutoSize = True
        Me.CheckBox177.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.TabIndex = 1
        Me.CheckBox177.Text = "179"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.TabIndex = 2
        Me.CheckBox178.Text = "180"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.TabIndex = 3
        Me.CheckBox179.Text = "181"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.TabIndex = 4
        Me.CheckBox180.Text = "182"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.CheckBox181)
        Me.GroupBox39.Controls.Add(Me.CheckBox182)
        Me.GroupBox39.Controls.Add(Me.CheckBox183)
        Me.GroupBox39.Controls.Add(Me.CheckBox184)
        Me.GroupBox39.Controls.Add(Me.CheckBox185)
        Me.GroupBox39.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox39.TabIndex = 3
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "183-187"
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.TabIndex = 0
        Me.CheckBox181.Text = "183"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.TabIndex = 1
        Me.CheckBox182.Text = "184"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.TabIndex = 2
        Me.CheckBox183.Text = "付款单信息、支付记录"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.TabIndex = 3
        Me.CheckBox184.Text = "186"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.TabIndex = 4
        Me.CheckBox185.Text = "187"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.CheckBox186)
        Me.GroupBox40.Controls.Add(Me.CheckBox187)
        Me.GroupBox40.Controls.Add(Me.CheckBox188)
        Me.GroupBox40.Controls.Add(Me.CheckBox189)
        Me.GroupBox40.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(196, 118)
        Me.GroupBox40.TabIndex = 4
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "188-191"
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.TabIndex = 0
        Me.CheckBox186.Text = "188"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.TabIndex = 1
        Me.CheckBox187.Text = "189"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.TabIndex = 2
        Me.CheckBox188.Text = "190"
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.TabIndex = 3
        Me.CheckBox189.Text = "191"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.CheckBox191)
        Me.GroupBox41.Controls.Add(Me.CheckBox193)
        Me.GroupBox41.Location = New System.Drawing.Point(208, 152)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox41.TabIndex = 5
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "192-193"
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.TabIndex = 0
        Me.CheckBox191.Text = "192"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.TabIndex = 1
        Me.CheckBox193.Text = "193"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.CheckBox195)
        Me.GroupBox42.Controls.Add(Me.CheckBox197)
        Me.GroupBox42.Location = New System.Drawing.Point(410, 152)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox42.TabIndex = 6
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "194-195"
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.TabIndex = 0
        Me.CheckBox195.Text = "客户信息"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.TabIndex = 1
        Me.CheckBox197.Text = "195"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.GroupBox43)
        Me.TabPage9.Controls.Add(Me.GroupBox44)
        Me.TabPage9.Controls.Add(Me.GroupBox45)
        Me.TabPage9.Controls.Add(Me.GroupBox46)
        Me.TabPage9.Controls.Add(Me.GroupBox47)
        Me.TabPage9.Controls.Add(Me.GroupBox48)
        Me.TabPage9.Controls.Add(Me.GroupBox49)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(812, 606)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "196-237"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.CheckBox190)
        Me.GroupBox43.Controls.Add(Me.CheckBox192)
        Me.GroupBox43.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox43.TabIndex = 0
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "196-197"
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.TabIndex = 0
        Me.CheckBox190.Text = "车辆费用"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.TabIndex = 1
        Me.CheckBox192.Text = "197"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.CheckBox198)
        Me.GroupBox44.Controls.Add(Me.CheckBox199)
        Me.GroupBox44.Location = New System.Drawing.Point(208, 6)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(196, 74)
        Me.GroupBox44.TabIndex = 1
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "198-199"
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.TabIndex = 0
        Me.CheckBox198.Text = "198"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.TabIndex = 1
        Me.CheckBox199.Text = "权限设置"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.CheckBox194)
        Me.GroupBox45.Controls.Add(Me.CheckBox196)
        Me.GroupBox45.Controls.Add(Me.CheckBox201)
        Me.GroupBox45.Controls.Add(Me.CheckBox202)
        Me.GroupBox45.Controls.Add(Me.CheckBox203)
        Me.GroupBox45.Controls.Add(Me.CheckBox204)
        Me.GroupBox45.Location = New System.Drawing.Point(410, 6)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(196, 162)
        Me.GroupBox45.TabIndex = 2
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "200-205"
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.TabIndex = 0
        Me.CheckBox194.Text = "数据库备份与还原"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.TabIndex = 1
        Me.CheckBox196.Text = "会员类别"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.TabIndex = 2
        Me.CheckBox201.Text = "兑换商品设置"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.TabIndex = 3
        Me.CheckBox202.Text = "遗失换卡"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.TabIndex = 4
        Me.CheckBox203.Text = "车辆设置"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.AutoSize = True
        Me.CheckBox204.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.TabIndex = 5
        Me.CheckBox204.Text = "205"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.CheckBox206)
        Me.GroupBox46.Controls.Add(Me.CheckBox207)
        Me.GroupBox46.Controls.Add(Me.CheckBox208)
        Me.GroupBox46.Controls.Add(Me.CheckBox209)
        Me.GroupBox46.Controls.Add(Me.CheckBox210)
        Me.GroupBox46.Location = New System.Drawing.Point(612, 6)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(196, 140)
        Me.GroupBox46.TabIndex = 3
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "206-210"
        '
        'CheckBox206
        '
        Me.CheckBox206.AutoSize = True
        Me.CheckBox206.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.TabIndex = 0
        Me.CheckBox206.Text = "206"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.TabIndex = 1
        Me.CheckBox207.Text = "207"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.TabIndex = 2
        Me.CheckBox208.Text = "208"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.TabIndex = 3
        Me.CheckBox209.Text = "209"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.TabIndex = 4
        Me.CheckBox210.Text = "付款单信息、支付记录"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.CheckBox220)
        Me.GroupBox47.Controls.Add(Me.CheckBox216)
        Me.GroupBox47.Controls.Add(Me.CheckBox217)
        Me.GroupBox47.Controls.Add(Me.CheckBox218)
        Me.GroupBox47.Controls.Add(Me.CheckBox211)
        Me.GroupBox47.Controls.Add(Me.CheckBox212)
        Me.GroupBox47.Controls.Add(Me.CheckBox213)
        Me.GroupBox47.Controls.Add(Me.CheckBox214)
        Me.GroupBox47.Controls.Add(Me.CheckBox215)
        Me.GroupBox47.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(196, 228)
        Me.GroupBox47.TabIndex = 4
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "211-219"
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.TabIndex = 0
        Me.CheckBox220.Text = "211"
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        Me.CheckBox216.AutoSize = True
        Me.CheckBox216.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.TabIndex = 1
        Me.CheckBox216.Text = "212"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        Me.CheckBox217.AutoSize = True
        Me.CheckBox217.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.TabIndex = 2
        Me.CheckBox217.Text = "213"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.TabIndex = 3
        Me.CheckBox218.Text = "214"
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.AutoSize = True
        Me.CheckBox211.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.TabIndex = 4
        Me.CheckBox211.Text = "215"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.TabIndex = 5
        Me.CheckBox212.Text = "216"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Location = New System.Drawing.Point(10, 154)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.TabIndex = 6
        Me.CheckBox213.Text = "217"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Location = New System.Drawing.Point(10, 176)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.TabIndex = 7
        Me.CheckBox214.Text = "218"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Location = New System.Drawing.Point(10, 198)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.TabIndex = 8
        Me.CheckBox215.Text = "219"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.CheckBox221)
        Me.GroupBox48.Controls.Add(Me.CheckBox222)
        Me.GroupBox48.Controls.Add(Me.CheckBox223)
        Me.GroupBox48.Controls.Add(Me.CheckBox224)
        Me.GroupBox48.Controls.Add(Me.CheckBox225)
        Me.GroupBox48.Controls.Add(Me.CheckBox226)
        Me.GroupBox48.Controls.Add(Me.CheckBox227)
        Me.GroupBox48.Controls.Add(Me.CheckBox228)
        Me.GroupBox48.Location = New System.Drawing.Point(208, 174)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(196, 206)
        Me.GroupBox48.TabIndex = 5
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "220-227"
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.TabIndex = 0
        Me.CheckBox221.Text = "220"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.TabIndex = 1
        Me.CheckBox222.Text = "经营情况摘要"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.TabIndex = 2
        Me.CheckBox223.Text = "加油选项"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.TabIndex = 3
        Me.CheckBox224.Text = "付款设置"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.TabIndex = 4
        Me.CheckBox225.Text = "税费设置"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.TabIndex = 5
        Me.CheckBox226.Text = "通用设置"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Location = New System.Drawing.Point(10, 154)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.TabIndex = 6
        Me.CheckBox227.Text = "车辆设置"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Location = New System.Drawing.Point(10, 176)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.TabIndex = 7
        Me.CheckBox228.Text = "保险公司"
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.CheckBox229)
        Me.GroupBox49.Controls.Add(Me.CheckBox230)
        Me.GroupBox49.Controls.Add(Me.CheckBox231)
        Me.GroupBox49.Controls.Add(Me.CheckBox232)
        Me.GroupBox49.Controls.Add(Me.CheckBox233)
        Me.GroupBox49.Controls.Add(Me.CheckBox234)
        Me.GroupBox49.Controls.Add(Me.CheckBox235)
        Me.GroupBox49.Controls.Add(Me.CheckBox236)
        Me.GroupBox49.Controls.Add(Me.CheckBox237)
        Me.GroupBox49.Controls.Add(Me.CheckBox238)
        Me.GroupBox49.Location = New System.Drawing.Point(410, 174)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(196, 250)
        Me.GroupBox49.TabIndex = 6
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "228-237"
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Location = New System.Drawing.Point(10, 22)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.TabIndex = 0
        Me.CheckBox229.Text = "车辆级别"
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.TabIndex = 1
        Me.CheckBox230.Text = "本公司信息"
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.TabIndex = 2
        Me.CheckBox231.Text = "付款记录（按付款类型）"
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Location = New System.Drawing.Point(10, 88)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.TabIndex = 3
        Me.CheckBox232.Text = "付款单（按时间统计）"
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Location = New System.Drawing.Point(10, 110)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.TabIndex = 4
        Me.CheckBox233.Text = "租金（按客户统计）"
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.TabIndex = 5
        Me.CheckBox234.Text = "租金（按车辆统计）"
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Location = New System.Drawing.Point(10, 154)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.TabIndex = 6
        Me.CheckBox235.Text = "租金（按时间统计）"
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Location = New System.Drawing.Point(10, 176)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.TabIndex = 7
        Me.CheckBox236.Text = "车辆费用"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Location = New System.Drawing.Point(10, 198)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.TabIndex = 8
        Me.CheckBox237.Text = "车辆列表"
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Location = New System.Drawing.Point(10, 220)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.TabIndex = 9
        Me.CheckBox238.Text = "客户信息"
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Controls.Add(Me.ToolStrip2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(812, 606)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "YHDLJL1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripComboBox2, Me.ToolStripTextBox4, Me.ToolStripButton1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(812, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel4.Text = "查询条件"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"全部", "主机名称", "登录名称"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(120, 25)
        Me.ToolStripTextBox4.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton1.Text = "查询"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YHDLJLIDDataGridViewTextBoxColumn, Me.ZJMDataGridViewTextBoxColumn, Me.IPADDRESSDataGridViewTextBoxColumn, Me.DLMCDataGridViewTextBoxColumn, Me.DLSJDataGridViewTextBoxColumn, Me.TCSJDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.YHDLJL1BindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 25)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(812, 581)
        Me.DataGridView2.TabIndex = 1
        '
        'YHDLJLIDDataGridViewTextBoxColumn
        '
        Me.YHDLJLIDDataGridViewTextBoxColumn.DataPropertyName = "YHDLJLID"
        Me.YHDLJLIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.YHDLJLIDDataGridViewTextBoxColumn.Name = "YHDLJLIDDataGridViewTextBoxColumn"
        Me.YHDLJLIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZJMDataGridViewTextBoxColumn
        '
        Me.ZJMDataGridViewTextBoxColumn.DataPropertyName = "ZJM"
        Me.ZJMDataGridViewTextBoxColumn.HeaderText = "主机名称"
        Me.ZJMDataGridViewTextBoxColumn.Name = "ZJMDataGridViewTextBoxColumn"
        Me.ZJMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IPADDRESSDataGridViewTextBoxColumn
        '
        Me.IPADDRESSDataGridViewTextBoxColumn.DataPropertyName = "IPADDRESS"
        Me.IPADDRESSDataGridViewTextBoxColumn.HeaderText = "IPADDRESS"
        Me.IPADDRESSDataGridViewTextBoxColumn.Name = "IPADDRESSDataGridViewTextBoxColumn"
        Me.IPADDRESSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DLMCDataGridViewTextBoxColumn
        '
        Me.DLMCDataGridViewTextBoxColumn.DataPropertyName = "DLMC"
        Me.DLMCDataGridViewTextBoxColumn.HeaderText = "登录名称"
        Me.DLMCDataGridViewTextBoxColumn.Name = "DLMCDataGridViewTextBoxColumn"
        Me.DLMCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DLSJDataGridViewTextBoxColumn
        '
        Me.DLSJDataGridViewTextBoxColumn.DataPropertyName = "DLSJ"
        Me.DLSJDataGridViewTextBoxColumn.HeaderText = "登录时间"
        Me.DLSJDataGridViewTextBoxColumn.Name = "DLSJDataGridViewTextBoxColumn"
        Me.DLSJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TCSJDataGridViewTextBoxColumn
        '
        Me.TCSJDataGridViewTextBoxColumn.DataPropertyName = "TCSJ"
        Me.TCSJDataGridViewTextBoxColumn.HeaderText = "TCSJ"
        Me.TCSJDataGridViewTextBoxColumn.Name = "TCSJDataGridViewTextBoxColumn"
        Me.TCSJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YHDLJL1BindingSource
        '
        Me.YHDLJL1BindingSource.DataMember = "YHDLJL1"
        Me.YHDLJL1BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 23)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 23)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 23)
        Me.TextBox4.TabIndex = 5
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(0, 0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 23)
        Me.TextBox5.TabIndex = 6
        Me.TextBox5.Visible = False
        '
        'EmployeeTableAdapter
        '
        Me.EmployeeTableAdapter.ClearBeforeFill = True
        '
        'YHDLJL1TableAdapter
        '
        Me.YHDLJL1TableAdapter.ClearBeforeFill = True
        '
        'frmPowers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Font = New System.Drawing.Font("Microsoft YaHei", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmPowers"
        Me.ShowIcon = False
        Me.Text = "权限设置"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ECar2011DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HYBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HYBindingNavigator.ResumeLayout(False)
        Me.HYBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YHDLJL1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox163 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox166 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox167 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox158 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox159 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox160 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox161 As System.Windows.Forms.CheckBox
End Class
