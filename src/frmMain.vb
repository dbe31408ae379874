' Main MDI window for the application. On load it reads the signed-in user's comma-delimited
' permission numbers from frmLogin, enables the matching menu items, toolbar buttons and Form2
' sidebar pictures, shows Form2 as a child, and raises one desktop alert for each order whose
' Status1 is '接受'. Most other handlers open a form in one of two ways: as an MDI child of this
' window (MdiParent, then Show) or as a modal dialog (ShowDialog). Values pass between forms
' through default form instances such as frmLogin and Form2, not through parameters, so frmLogin
' must still hold its values when this form loads and when it closes. Closing asks for
' confirmation, calls YHDLJL1TableAdapter.UpdateQuery with the current time, and disposes both
' this form and frmLogin.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Partial Public Class frmMain
    ''' <summary>
    ''' Counter used as the alert id for DesktopAlert.Show. Load raises it to 1 before AddAlert,
    ''' every alert in that batch carries the same value, and AlertClicked receives that value back.
    ''' </summary>
    Dim _RunningAlertId As Long = 0
    ''' <summary>
    ''' Created when the form is constructed. It is Public, so other forms can reach it through
    ''' frmMain.
    ''' </summary>
    Public m_Power As New mPower
    ''' <summary>
    ''' Maps one permission number to the controls it unlocks. Apart from case 3, which also turns
    ''' frmCus.ToolStripButton3 off, every branch only sets Enabled = True, so a control the user
    ''' holds no number for keeps its designer state. Many controls are reached from more than one
    ''' number (PrintToolStripButton from 185, 209 and 210; ToolStripButton2 from 3 and 38), so such
    ''' a control ends up enabled if any one of its numbers is granted. Numbers with no Case, or
    ''' with an empty Case such as 0, 1, 2, 62, 147 or 192, change nothing.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            '---过户-----
            Case 0

            Case 1

            Case 2

            Case 3
                ' This is the only statement in this method that disables a control: granting 3
                ' turns frmCus's ToolStripButton3 off while turning the other three controls on.
                frmCus.ToolStripButton3.Enabled = False
                Form2.PictureBox131.Enabled = True
                ToolStripButton2.Enabled = True
                ' Sidebar sub-items are addressed by position. Reordering the items in Form2's
                ' designer therefore changes which entry a number unlocks, and an index past the
                ' end raises an exception when the number is granted.
                Form2.sideBarPanelItem1.SubItems.Item(0).Enabled = True
            Case 4
                '--客户信息- 新增--
                Me.新增会员ToolStripMenuItem.Enabled = True
            Case 5
                ''--客户信息- 删除--

            Case 13
                '--客户信息- 改变状态--

                Form2.PictureBox124.Enabled = True
                Me.会员投诉ToolStripMenuItem.Enabled = True

            Case 18
                '--客户信息- 导入--
                Me.会员活动ToolStripMenuItem.Enabled = True
                ToolStripButton4.Enabled = True
                Form2.PictureBox119.Enabled = True
            ' Case 23 touches only Form2 and leaves every menu item and toolbar button of this
            ' window unchanged.
            Case 23
                Form2.PictureBox121.Enabled = True
            Case 28
                ''--合同信息- 新增--

                Form2.PictureBox88.Enabled = True
                ' ToolStripButton1 opens frmVehicle. Both 28 and 175 unlock it.
                Me.ToolStripButton1.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(0).Enabled = True
            Case 33
                '--合同信息- 删除--
                Form2.PictureBox75.Enabled = True
            Case 38
                ''--合同信息- 作废--
                Form2.PictureBox66.Enabled = True
                ' ToolStripButton2 opens frmCus, the same instance that 新增会员ToolStripMenuItem
                ' opens.
                ToolStripButton2.Enabled = True
            Case 43
                ''--合同信息- 导入--
                Form2.PictureBox73.Enabled = True
            Case 48
                '--投保信息--
                Form2.PictureBox11.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(2).Enabled = True
            ' This case sits out of numeric order. Select Case matches by value, so where a branch
            ' appears among the others makes no difference.
            Case 209
                '--收费信息-- 打印
                '--收费信息-- 分类查看
                PrintToolStripButton.Enabled = True
                ToolStripButton3.Enabled = True
            Case 53
                ''--收费信息-- 撤办
                ''--收费信息-- 新办
                Form2.PictureBox30.Enabled = True
                Me.保险理赔ToolStripMenuItem.Enabled = True
                ' PaymentsListToolStripMenuItem opens frmPaymentsList, the same form as
                ' PrintToolStripButton. Numbers 53, 185 and 210 all unlock it.
                Me.PaymentsListToolStripMenuItem.Enabled = True
            Case 58
                '--机动车登记--
                Form2.PictureBox161.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(3).Enabled = True

            Case 62

            Case 65
                '--机动车保修--
                Form2.PictureBox201.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(5).Enabled = True
            Case 66
                ''--机动车出库--

                Form2.PictureBox75.Enabled = True
                ' ToolStripButton4 opens frmBook. Both 18 and 66 unlock it, and ToolStripButton8
                ' (granted by 218) opens the same form.
                ToolStripButton4.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(1).Enabled = True
            Case 67
                '--机动车年检--
                Form2.PictureBox202.Enabled = True
                Form2.sideBarPanelItem2.SubItems.Item(4).Enabled = True
            Case 72
                '   --其他退票功能--
                Form2.PictureBox190.Enabled = True
                Form2.SideBarPanelItem3.SubItems.Item(0).Enabled = True

            ' Shares PictureBox190 with case 72. Either number enables the picture, but only 72
            ' also enables the SideBarPanelItem3 entry.
            Case 70
                '   --直接收票--
                Form2.PictureBox190.Enabled = True
            Case 77
                '--直接发票--
                Form2.PictureBox167.Enabled = True

            Case 82
                '--售票--
                Form2.PictureBox104.Enabled = True

            Case 87
                '--其他发票--
                Form2.PictureBox172.Enabled = True

            Case 92
                Form2.PictureBox168.Enabled = True

            Case 97
                '--合同到账--
                Form2.PictureBox165.Enabled = True
            Case 102
                '--合同剩余款--
                Form2.PictureBox184.Enabled = True
            Case 107
                '--合同欠款--
                Form2.PictureBox179.Enabled = True
            Case 112
                '--合同其他欠款--
                Form2.PictureBox199.Enabled = True
            Case 117
                '--汇入汇划凭证--
                Form2.PictureBox197.Enabled = True
            Case 122
                '--其他汇入汇款--
                Form2.PictureBox176.Enabled = True

            Case 126
                '--手续费收回--
                Form2.PictureBox174.Enabled = True
            Case 130
                '--其他收入--
                Form2.PictureBox175.Enabled = True
            Case 136
                '--汇出汇划凭证--
                Form2.PictureBox178.Enabled = True

            Case 142
                '--客户欠款--
                Form2.PictureBox188.Enabled = True
            ' Case 138 follows 142 here, which is harmless because each value matches at most one
            ' branch.
            Case 138
                '--其他支出--
                Form2.PictureBox189.Enabled = True
            Case 147

            Case 149
                '==系统管理==员工信息=Employees
                Form2.PictureBox72.Enabled = True
                Me.员工信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(1).Enabled = True
            Case 152
                '   ==系统管理==部门信息
                Form2.PictureBox76.Enabled = True
                Me.部门信息ToolStripMenuItem.Enabled = True

            Case 157
                '==系统管理==供应商信息==

                Form2.PictureBox152.Enabled = True
                Me.保险公司信息ToolStripMenuItem.Enabled = True

            Case 162
                '==系统管理==收付款信息==

                Form2.PictureBox90.Enabled = True
                Me.付款方式ToolStripMenuItem.Enabled = True

            Case 165
                '==系统管理==资金账户信息==
                Form2.PictureBox82.Enabled = True
                Me.账户信息ToolStripMenuItem.Enabled = True

            Case 170
                '   ==系统管理== 费用信息= Funds
                Form2.PictureBox136.Enabled = True
                ' PrintPreviewToolStripButton opens frmRefuelingOption, the same form as
                ' RefuelingOptionToolStripMenuItem. Both 170 and 222 unlock it.
                Me.PrintPreviewToolStripButton.Enabled = True
                Me.充值记录ToolStripMenuItem.Enabled = True

            Case 175
                '   ==系统管理== 积分管理==POSItem
                Form2.PictureBox149.Enabled = True
                ToolStripButton1.Enabled = True
                Me.会员积分ToolStripMenuItem.Enabled = True
            Case 180
                '   ==系统管理== 佣金设置-==CustomerIC
                Form2.PictureBox148.Enabled = True
                ' ToolStripButton5 opens frmTaxandCharges. It is unlocked by both 180 and 224.
                ToolStripButton5.Enabled = True
            Case 185
                '   ==系统管理== 客户费用= CusFundsDetl
                Form2.PictureBox154.Enabled = True
                PrintToolStripButton.Enabled = True
                Me.消费记录ToolStripMenuItem.Enabled = True
                Me.PaymentsListToolStripMenuItem.Enabled = True
            Case 190
                '   ==系统管理== 系统日志=
                Form2.PictureBox47.Enabled = True

            Case 192

            Case 194
                '   ==报表管理==支出汇总表=ExpensesReport
                Form2.PictureBox111.Enabled = True
                Me.支出汇总表ToolStripMenuItem.Enabled = True
            Case 196
                '   ==报表管理==当日经营表
                Form2.PictureBox114.Enabled = True
                Me.当日经营表ToolStripMenuItem.Enabled = True
            ' Shares PictureBox147 with case 226. 车辆设置 and 账户信息 both open frmCLSZ, so 204 and 226
            ' reach the same window.
            Case 204
                Form2.PictureBox147.Enabled = True
                Me.车辆设置ToolStripMenuItem.Enabled = True
            Case 203
                Form2.PictureBox44.Enabled = True
                Me.遗失换卡ToolStripMenuItem.Enabled = True

            Case 202
                '   ==系统管理== 兑换商品--=GiftItem
                Form2.PictureBox100.Enabled = True
                Me.兑换商品设置ToolStripMenuItem.Enabled = True
            Case 201
                '   ==系统管理== 会员类别=CardTyp
                Form2.PictureBox144.Enabled = True
                Me.会员类别ToolStripMenuItem.Enabled = True

            Case 200
                '   ==系统管理== 数据库备份与还原-
                Form2.PictureBox70.Enabled = True
                Me.数据库备份还原ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem7.SubItems.Item(0).Enabled = True

            Case 199
                '   ==系统管理== 权限设置-
                Form2.PictureBox102.Enabled = True
                Me.权限设置ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem7.SubItems.Item(1).Enabled = True
            Case 210
                '   ==报表管理== 客户信息=========
                '   ==报表管理== 客户费用=
                Form2.PictureBox12.Enabled = True
                Form2.PictureBox10.Enabled = True
                Form2.SideBarPanelItem5.SubItems.Item(0).Enabled = True
                Form2.SideBarPanelItem5.SubItems.Item(1).Enabled = True
                ToolStripButton3.Enabled = True
                Me.消费记录ToolStripMenuItem.Enabled = True
                Me.PaymentsListToolStripMenuItem.Enabled = True
                Me.PrintToolStripButton.Enabled = True
            Case 213
                '   ==报表管理==历史回顾=
                Form2.PictureBox194.Enabled = True
                Form2.SideBarPanelItem3.SubItems.Item(1).Enabled = True
            Case 218
                '   ==工具箱== 新增租车订单=
                Me.ToolStripButton8.Enabled = True
                Me.ToolStripButton6.Enabled = True
                ' NewToolStripButton and ToolStripButton7 open their forms modally through
                ' ShowDialog, while ToolStripButton8 and ToolStripButton6 open MDI children of
                ' this window.
                Me.NewToolStripButton.Enabled = True
                Me.ToolStripButton7.Enabled = True


            Case 221
                '   ==报表管理== 经营情况摘要=
                Form2.PictureBox103.Enabled = True
                Me.SummaryReportToolStripMenuItem.Enabled = True
                ' OpenToolStripButton opens frmDashboard as an MDI child.
                Me.OpenToolStripButton.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(8).Enabled = True

            ' Numbers 222 to 229 together with 149 cover SideBarPanelItem4 sub-items 8 down to 0:
            ' 222→8, 223→7, 224→6, 225→5, 226→4, 227→3, 228→2, 149→1, 229→0.
            Case 222
                Form2.PictureBox153.Enabled = True
                Me.RefuelingOptionToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(8).Enabled = True
                Me.PrintPreviewToolStripButton.Enabled = True

            Case 223
                Form2.PictureBox96.Enabled = True
                Me.PaymentOptionsToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(7).Enabled = True

            Case 224
                Form2.PictureBox82.Enabled = True
                Me.TaxAndChargesToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(6).Enabled = True
                Me.ToolStripButton5.Enabled = True
            Case 225
                Form2.PictureBox74.Enabled = True
                Me.GeneralOptionsToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(5).Enabled = True
            Case 226
                Form2.PictureBox147.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(4).Enabled = True
                ' 账户信息ToolStripMenuItem opens frmCLSZ, so this number grants the same window as
                ' 204.
                Me.账户信息ToolStripMenuItem.Enabled = True
            Case 227
                Form2.PictureBox152.Enabled = True
                Me.保险公司信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(3).Enabled = True
            Case 228
                Form2.PictureBox94.Enabled = True
                Me.付款方式ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(2).Enabled = True
            Case 229
                Form2.PictureBox76.Enabled = True
                Me.部门信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems.Item(0).Enabled = True
            ' Numbers 230 to 237 together with 221 cover SideBarPanelItem6 sub-items: 236→0,
            ' 237→1, 235→2, 234→3, 233→4, 232→5, 231→6, 230→7, 221→8.
            Case 230
                Form2.PictureBox8.Enabled = True
                Me.PaymentByTypesToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(7).Enabled = True
            Case 231
                Form2.PictureBox7.Enabled = True
                Me.PaymentByDateToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(6).Enabled = True
            Case 232
                Form2.PictureBox6.Enabled = True
                Me.RentalsByCustomerToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(5).Enabled = True

            Case 233
                Form2.PictureBox5.Enabled = True
                Me.RentalsByVehicleToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(4).Enabled = True

            Case 234
                Form2.PictureBox4.Enabled = True
                Me.RentalsByDateToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(3).Enabled = True

            Case 235
                Form2.PictureBox9.Enabled = True
                Me.当日经营表ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(2).Enabled = True

            Case 236
                Form2.PictureBox2.Enabled = True
                Me.费用汇总表ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(0).Enabled = True

            Case 237
                Form2.PictureBox3.Enabled = True
                Me.支出汇总表ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems.Item(1).Enabled = True

        End Select
    End Sub

    ''' <summary>
    ''' Load runs the permission pass before Form2 is shown, then copies user details from frmLogin
    ''' and raises the alerts. frmLogin's labels must already be filled, because they are read
    ''' through its default instance.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim xMenu As String
        ' Label3 holds the granted numbers as one comma-separated list that starts and ends with a
        ' comma, for example ",4,149,".
        xMenu = frmLogin.Label3.Text
        ' The loop tries 0 to 238, which covers every Case in EnableMenu (the highest is 237). A
        ' granted number above 238 is never looked for.
        For i = 0 To 238
            ' Wrapping i in commas makes the match exact. With ",4,149," the test for 14 searches
            ' for ",14," and fails, while the tests for 4 and 149 succeed. If the list were
            ' "4,149," instead, the search for ",4," would fail and 4 would be ignored.
            If InStr(1, xMenu, "," & i & ",", CompareMethod.Text) > 0 Then
                Call EnableMenu(i)
            End If
        Next
        ' Setting MdiParent before Show makes Form2 open inside this window rather than as a
        ' separate top-level window.
        Form2.MdiParent = Me
        Form2.Show()
        ' FormClosing reads these labels back. Label 2's text is later converted with CDate, so
        ' TextBox5 must hold a value that CDate can parse.
        ToolStripStatusLabel2.Text = frmLogin.TextBox5.Text
        ToolStripStatusLabel4.Text = frmLogin.Label4.Text
        ToolStripStatusLabel6.Text = frmLogin.Label6.Text
        ' Incremented before AddAlert, so the first batch of alerts carries id 1 rather than the
        ' initial 0.
        _RunningAlertId += 1
        AddAlert()
    End Sub

    ''' <summary>
    ''' Callback passed to DesktopAlert.Show; it receives the id given to the clicked alert.
    ''' Debug.Print is compiled only into debug builds, so in a release build a click has no effect
    ''' here.
    ''' </summary>
    Private Sub AlertClicked(ByVal alertId As Long)
        Debug.Print(0, "Alert clicked, ID: " + alertId.ToString())
    End Sub
    ''' <summary>
    ''' Reads the matching orders and shows one DotNetBar desktop alert per row; if no rows match,
    ''' nothing is shown. It returns no value, and Load ignores the result.
    ''' </summary>
    Private Function AddAlert()
        ' myConnection supplies the connection string. The connection opened here is closed at the
        ' end, after the reader.
        Dim con As OleDbConnection = New OleDbConnection(myConnection)
        con.Open()
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd = con.CreateCommand
        ' The INNER JOINs drop any order that lacks a matching RepairShop, Vehicle or
        ' sys_dict_data row (joined on VehicleTypeID = dict_sort), so such an order raises no
        ' alert. The column order fixes the ordinals read below: 0 RepairShopName, 1 order_id, 2
        ' startTime, 3 MC, 4 Phone, 5 Days, 6 Descri, 7 dict_label.
        cmd.CommandText = "SELECT   RepairShop.RepairShopName, Orders.order_id, Orders.startTime, Orders.MC, Orders.Phone, Orders.Days, " & vbCrLf _
                          & "                Orders.Descri,  " & vbCrLf _
                          & "                sys_dict_data.dict_label" & vbCrLf _
                          & "FROM      Orders INNER JOIN" & vbCrLf _
                          & "                RepairShop ON Orders.repairShopID = RepairShop.RepairShopID INNER JOIN" & vbCrLf _
                          & "                Vehicle ON Orders.VehicleID = Vehicle.VehicleID INNER JOIN" & vbCrLf _
                          & "                sys_dict_data ON Vehicle.VehicleTypeID = sys_dict_data.dict_sort" & vbCrLf _
                          & "where Orders.Status1='接受'"
        Dim Reader2 As OleDbDataReader = cmd.ExecuteReader()
        Dim ttx As String
        While Reader2.Read()
            ' Builds the text from ordinals 1, 3, 4, 7, 0 and 2 in that order, each after its
            ' label and separated by one space. Days and Descri are fetched but not shown. Adding
            ' or reordering SELECT columns shifts these indices.
            ttx = "预订编号：" & Reader2.GetValue(1) & Space(1) & "客户名称：" & Reader2.GetValue(3) & Space(1) & "联系电话：" &
             Reader2.GetValue(4) & Space(1) & "预订车型：" & Reader2.GetValue(7) & Space(1) & "取车门店：" & Reader2.GetValue(0) & Space(1) & "取车时间：" & Reader2.GetValue(2)
            ' The symbol, symbol set, colour, position and the value 30 are the same for every
            ' alert. Every alert in the loop carries the same _RunningAlertId, so the id
            ' AlertClicked receives identifies the batch, not the order row.
            DevComponents.DotNetBar.Controls.DesktopAlert.Show(ttx, ChrW(&HF005), eSymbolSet.Awesome, Color.Empty, CType(8, eDesktopAlertColor), CType(2, eAlertPosition), 30, _RunningAlertId, AddressOf AlertClicked)
        End While
        ' The reader is closed before the connection, because an open reader keeps the connection
        ' busy.
        Reader2.Close()
        con.Close()
    End Function
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Toolbar visibility follows the menu item's Checked state at the moment of the click.
        ToolStrip.Visible = Me.ToolBarToolStripMenuItem.Checked
    End Sub
    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' Status bar visibility follows the Checked state in the same way. The status bar also
        ' holds the values that FormClosing reads.
        StatusStrip1.Visible = Me.StatusBarToolStripMenuItem.Checked
    End Sub
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array copy of the child list, so closing forms inside the loop
        ' does not disturb the iteration. Form2 is a child too and closes with the rest. Forms
        ' opened with ShowDialog are not MDI children and are not touched.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next

    End Sub
    ''' <summary>
    ''' Pattern used by the MDI handlers below: take the project's default instance of the target
    ''' form, set MdiParent to this window, then call Show. Repeat clicks reach that same instance
    ''' instead of creating a second copy.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmVehicle.MdiParent = Me
        frmVehicle.Show()

    End Sub

    Private Sub 会员积分ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员积分ToolStripMenuItem.Click

    End Sub

    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        ' Opens the same frmRefuelingOption instance as RefuelingOptionToolStripMenuItem.
        frmRefuelingOption.MdiParent = Me
        frmRefuelingOption.Show()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        frmPaymentsList.MdiParent = Me
        frmPaymentsList.Show()

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        frmTaxandCharges.MdiParent = Me
        frmTaxandCharges.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        ' ShowDialog opens frmNewAgreement1 modally and blocks this handler until that form
        ' closes. The form is not an MDI child.
        frmNewAgreement1.ShowDialog()
    End Sub

    Private Sub 新增会员ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新增会员ToolStripMenuItem.Click
        frmCus.MdiParent = Me
        frmCus.Show()
    End Sub

    Private Sub 会员服务ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员服务ToolStripMenuItem.Click

    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        ' Opens frmDashboard, the form behind the summary-report toolbar button granted by 221.
        frmDashboard.MdiParent = Me
        frmDashboard.Show()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmBook.MdiParent = Me
        frmBook.Show()
    End Sub

    Private Sub 会员活动ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员活动ToolStripMenuItem.Click

    End Sub

    Private Sub 保险投保ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保险投保ToolStripMenuItem.Click
        frmBXTB.MdiParent = Me
        frmBXTB.Show()

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmInvoiceShow.MdiParent = Me
        frmInvoiceShow.Show()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 保险理赔ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保险理赔ToolStripMenuItem.Click


    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Same frmCus instance as 新增会员ToolStripMenuItem, so either entry point shows one shared
        ' window.
        frmCus.MdiParent = Me
        frmCus.Show()
    End Sub

    Private Sub 员工信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 员工信息ToolStripMenuItem.Click
        frmEmployee.MdiParent = Me
        frmEmployee.Show()
    End Sub

    Private Sub 部门信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 部门信息ToolStripMenuItem.Click
        frmCompanyInfor.MdiParent = Me
        frmCompanyInfor.Show()

    End Sub

    Private Sub 供应商类型ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGYSLX.Show()

    End Sub

    Private Sub 供应商级别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGYSDJ.Show()
    End Sub
    Private Sub 供应商来源ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGYSLY.Show()
    End Sub

    Private Sub 付款方式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 付款方式ToolStripMenuItem.Click
        ' Opens frmGYSDJ without setting MdiParent, so it appears as its own top-level window
        ' rather than inside this one.
        frmGYSDJ.Show()
    End Sub

    Private Sub 会员投诉ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员投诉ToolStripMenuItem.Click

    End Sub

    Private Sub 采购申请单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 采购询价ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 供应商选择ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 采购订单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 采购合同ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 采购到货ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 采购退货ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 入库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 出库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 转库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 盘点ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 库存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 库存警告ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 库存报表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 应付单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 预付单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 付款单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 退款单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 费用单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 收入单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 直接入账ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 户间转账ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 现金银行ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 充值记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 充值记录ToolStripMenuItem.Click


    End Sub

    Private Sub 预存付款ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 消费记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 消费记录ToolStripMenuItem.Click

    End Sub

    Private Sub 车辆设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 车辆设置ToolStripMenuItem.Click
        frmCLSZ.MdiParent = Me
        frmCLSZ.Show()
    End Sub

    Private Sub 兑换商品设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 兑换商品设置ToolStripMenuItem.Click

    End Sub

    Private Sub 会员类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会员类别ToolStripMenuItem.Click

    End Sub

    Private Sub 服务内容ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 服务内容ToolStripMenuItem.Click

    End Sub

    Private Sub 积分转换率ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 积分转换率ToolStripMenuItem.Click

    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        ' frmSJKSZ opens modally, blocking the main window until it closes.
        frmSJKSZ.ShowDialog()
    End Sub

    Private Sub frmMain_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub 保险公司信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保险公司信息ToolStripMenuItem.Click
        frmBXGS.MdiParent = Me
        frmBXGS.Show()
    End Sub

    Private Sub 账户信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 账户信息ToolStripMenuItem.Click
        frmCLSZ.MdiParent = Me
        ' Opens frmCLSZ, the same instance that 车辆设置ToolStripMenuItem uses.
        frmCLSZ.Show()
    End Sub

    Private Sub 积分管理ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 当日经营表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 当日经营表ToolStripMenuItem.Click
        ' Each report-style handler from here on opens its form with ShowDialog, so the main
        ' window stays blocked until that form closes.
        frmExpensesPrint.ShowDialog()

    End Sub

    Private Sub 费用汇总表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 费用汇总表ToolStripMenuItem.Click
        frmVehicleAllPrint.ShowDialog()

    End Sub


    Private Sub 支出汇总表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支出汇总表ToolStripMenuItem.Click
        frmCusAllPrint.ShowDialog()

    End Sub

    Private Sub 权限设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 权限设置ToolStripMenuItem.Click
        frmPowers.MdiParent = Me
        frmPowers.Show()
    End Sub

    Private Sub 修改密码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改密码ToolStripMenuItem.Click
        ' frmPassword opens modally through its default instance.
        frmPassword.ShowDialog()
    End Sub

    Private Sub RefuelingOptionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefuelingOptionToolStripMenuItem.Click
        frmRefuelingOption.MdiParent = Me
        frmRefuelingOption.Show()
    End Sub

    Private Sub TaxAndChargesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TaxAndChargesToolStripMenuItem.Click
        frmTaxandCharges.MdiParent = Me
        frmTaxandCharges.Show()
    End Sub

    Private Sub PaymentOptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PaymentOptionsToolStripMenuItem.Click
        ' Opens frmInvoiceShow, the same instance as ToolStripButton3.
        frmInvoiceShow.MdiParent = Me
        frmInvoiceShow.Show()
    End Sub

    Private Sub GeneralOptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralOptionsToolStripMenuItem.Click
        frmGeneralOptions.MdiParent = Me
        frmGeneralOptions.Show()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton8.Click
        ' Same frmBook instance as ToolStripButton4, so both buttons show one window.
        frmBook.MdiParent = Me
        frmBook.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        frmNewReservation.MdiParent = Me
        frmNewReservation.Show()
    End Sub

    Private Sub PaymentsListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PaymentsListToolStripMenuItem.Click
        frmPaymentsList.MdiParent = Me
        frmPaymentsList.Show()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton7.Click
        ' frmCheckIn1 opens modally, unlike the other order buttons, which open MDI children.
        frmCheckIn1.ShowDialog()
    End Sub

    Private Sub PaymentByTypesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PaymentByTypesToolStripMenuItem.Click
        frmPaymentsByTypesPrint.ShowDialog()
    End Sub

    Private Sub PaymentByDateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PaymentByDateToolStripMenuItem.Click
        frmInvoiceByDatePrint.ShowDialog()
    End Sub

    Private Sub RentalsByCustomerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RentalsByCustomerToolStripMenuItem.Click
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub RentalsByVehicleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RentalsByVehicleToolStripMenuItem.Click
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub RentalsByDateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RentalsByDateToolStripMenuItem.Click
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub SummaryReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SummaryReportToolStripMenuItem.Click
        ' frmDBPrint opens modally; OpenToolStripButton, granted by the same number 221, opens
        ' frmDashboard instead.
        frmDBPrint.ShowDialog()
    End Sub

    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        ' The path is built from the application's startup folder, so the .docx file must sit
        ' beside the executable.
        Dim HelpLog As String = Application.StartupPath & "\" & "汽车租赁软件.docx"
        ' Process.Start with a document path asks the shell to open it with the associated
        ' program. If the file is missing or no program is registered for it, an exception is
        ' raised.
        Process.Start(HelpLog)
    End Sub


    Private Sub frmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Every close of this window passes through here; answering No is the only way to keep it
    ''' open.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim ReZphm As Object
        ' DefaultButton2 makes No the default, so pressing Enter cancels the exit. Critical sets
        ' the icon.
        ReZphm = MsgBox("你是否确定退出系统?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical, "Message")
        If ReZphm = MsgBoxResult.Yes Then
            ' Calls UpdateQuery with the current time plus the status-bar values that Load copied
            ' from frmLogin: label 2 converted with CDate and label 4 as text. If label 2's text
            ' cannot be converted, CDate throws before anything is disposed.
            YHDLJL1TableAdapter.UpdateQuery(Now, CDate(ToolStripStatusLabel2.Text), ToolStripStatusLabel4.Text)
            YHDLJL1TableAdapter.Connection.Close()
            ' Disposes this form and then frmLogin's default instance from inside the closing
            ' handler.
            Me.Dispose()
            frmLogin.Dispose()
        End If
        If ReZphm = MsgBoxResult.No Then
            ' Setting Cancel keeps the main window open. Because Yes and No are the only buttons,
            ' exactly one of the two branches runs.
            e.Cancel = True
        End If
    End Sub
End Class
