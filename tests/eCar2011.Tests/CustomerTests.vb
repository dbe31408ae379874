Imports System.Data
Imports Xunit
Imports eCar2011.My.MyProject

''' <summary>frmCus, frmCusidPrint, frmYDD, frmCusAdd and frmTTYC against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class CustomerTests
    ''' <summary>
    ''' Shared database fixture, used here only for the final checks; the forms are driven through
    ''' their controls alone.
    ''' </summary>
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
        ' xUnit creates this class once per test, so the label on the shared default frmLogin
        ' instance is set again before each test.
        Forms.frmLogin.Label3.Text = ",0,,1,,2,,4,"
    End Sub

    ' 新增, the required fields, 保存; then the 客户名称 search for it.
    Private Function AddAndFind(f As eCar2011.frmCus, name As String) As eCar2011.frmCus
        f.Show()
        f.ToolStripButton1.PerformClick()
        ' name goes into both the number and 客户名称 (ContractTextBox, the box the empty-name refusal
        ' is reported on). The licence and phone are derived from it, so every value of this
        ' record follows from name.
        f.CustomerNumberTextBox.Text = name
        f.ContractTextBox.Text = name
        f.CustomerNameTextBox.Text = "张三"
        f.AddressTextBox.Text = "人民路1号"
        f.LicenceTextBox.Text = "J" & name
        f.DPhoneTextBox.Text = "139" & name
        f.Button1.PerformClick()
        ' The search matches the Contract text typed above, not the fixed 张三 in
        ' CustomerNameTextBox.
        f.ToolStripComboBox1.Text = "客户名称"
        f.ToolStripTextBox1.Text = name
        f.ToolStripButton5.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub AddCustomerThenFindItByName()
        Dim name As String = Unique("客户")
        Using d As New Dialogs
            Dim f = AddAndFind(New eCar2011.frmCus, name)
            ' 添加成功。 is the confirmation that AddAndFind's Button1 save must raise.
            Assert.Contains("添加成功。", d.Messages)
            ' A single row shows the search narrowed the grid down to this customer.
            Assert.Equal(1, f.CustomerDataGridView.Rows.Count)
            Assert.Equal(name, f.CustomerDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn18").Value)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub EditCustomerSavesTheNewAddress()
        Dim name As String = Unique("客户")
        Using d As New Dialogs
            Dim f = AddAndFind(New eCar2011.frmCus, name)
            ' ToolStripButton2 opens the found record for editing, and Button4 below saves it.
            f.ToolStripButton2.PerformClick()
            ' Past 客户编号, as a user tabs through the fields: its own number is not a duplicate.
            f.Activate()
            f.CustomerNumberTextBox.Focus()
            f.AddressTextBox.Focus()
            f.AddressTextBox.Text = "解放路2号"
            f.Button4.PerformClick()
            Assert.Contains("该项记录成功修改。", d.Messages)
            f.Close()
        End Using
        ' AddAndFind set Contract to name, so this query reads back the edited row.
        Assert.Equal("解放路2号", Exec(Db, "SELECT Address FROM Customer WHERE Contract = @p0", name))
    End Sub

    <Fact>
    Public Sub DeleteCustomerRemovesIt()
        Dim name As String = Unique("客户")
        Using d As New Dialogs
            Dim f = AddAndFind(New eCar2011.frmCus, name)
            ' Deletes the record that the search left current.
            f.ToolStripButton8.PerformClick()
            Assert.Contains("删除成功。", d.Messages)
            f.Close()
        End Using
        Assert.Equal(0, CInt(Exec(Db, "SELECT COUNT(*) FROM Customer WHERE Contract = @p0", name)))
    End Sub

    <Fact>
    Public Sub EmptyCustomerNameIsRefused()
        Dim number As String = Unique("K")
        Using d As New Dialogs
            Dim f As New eCar2011.frmCus
            f.Show()
            ' The new record gets the same values AddAndFind gives, except that both name boxes
            ' stay empty.
            f.ToolStripButton1.PerformClick()
            f.CustomerNumberTextBox.Text = number
            f.AddressTextBox.Text = "人民路1号"
            f.LicenceTextBox.Text = "J" & number
            f.DPhoneTextBox.Text = "139" & number
            f.Button1.PerformClick()
            ' The refusal shows through ErrorProvider on ContractTextBox rather than a message
            ' box, so Dialogs records nothing.
            Assert.Equal("请输入客户名称", f.ErrorProvider1.GetError(f.ContractTextBox))
            Assert.Empty(d.Messages)
            f.Close()
        End Using
        ' Nothing was written, so no row carries this number.
        Assert.Equal(0, CInt(Exec(Db, "SELECT COUNT(*) FROM Customer WHERE CustomerNumber = @p0", number)))
    End Sub

    <Fact>
    Public Sub ATakenCustomerNumberIsClearedOnLeavingIt()
        Dim name As String = Unique("客户")
        Using d As New Dialogs
            Dim f = AddAndFind(New eCar2011.frmCus, name)
            ' A second new record is started, and the first customer's number (name) is typed into
            ' its number box.
            f.ToolStripButton1.PerformClick()
            f.Activate()
            f.CustomerNumberTextBox.Focus()
            f.CustomerNumberTextBox.Text = name
            ' Moving focus to ContractTextBox leaves the number box. The duplicate check runs at
            ' that moment, not while typing, and it empties the box.
            f.ContractTextBox.Focus()
            Assert.Contains("客户编号不能重复!", d.Messages)
            Assert.Equal("", f.CustomerNumberTextBox.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PrintOneShowsTheCurrentCustomer()
        Dim name As String = Unique("客户")
        Dim printed As New List(Of String)
        Using d As New Dialogs
            ' This test drives the default Forms.frmCus instance rather than a new form.
            Dim f = AddAndFind(Forms.frmCus, name)
            d.OnDialog = Sub(p)
                             For Each row As DataRow In CType(p, eCar2011.frmCusidPrint).DataSet1.Customer.Rows
                                 printed.Add(row("Contract").ToString())
                             Next
                             p.Close()
                         End Sub
            f.Button6.PerformClick()
            f.Close()
        End Using
        ' Comparing with {name} requires exactly one printed row, the current customer, not the
        ' whole list.
        Assert.Equal({name}, printed)
    End Sub

    <Fact>
    Public Sub PrintAllListsEveryCustomer()
        Dim name As String = Unique("客户")
        Dim printed As New List(Of String)
        Using d As New Dialogs
            Dim f = AddAndFind(New eCar2011.frmCus, name)
            d.OnDialog = Sub(p)
                             For Each row As DataRow In CType(p, eCar2011.frmCusAllPrint).DataSet1.Customer.Rows
                                 printed.Add(row("Contract").ToString())
                             Next
                             p.Close()
                         End Sub
            ' ToolStripButton12 prints every customer, not just the search result.
            f.ToolStripButton12.PerformClick()
            f.Close()
        End Using
        Assert.Contains(name, printed)
        ' The printed rows must equal the table's full row count at this point, other tests'
        ' customers included.
        Assert.Equal(CInt(Exec(Db, "SELECT COUNT(*) FROM Customer")), printed.Count)
    End Sub

    ' An online order, with the given 预订状态 (Status1), for a new model (its own make and type label) at a new outlet.
    Private Sub NewOrder(mc As String, phone As String, status1 As String)
        Dim name As String = Unique("车")
        ' SCOPE_IDENTITY() comes back as a numeric value, hence the CInt before each id is reused.
        Dim make = Exec(Db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); SELECT SCOPE_IDENTITY()", name)
        ' The dictionary row takes the new type's id as dict_sort and its name as dict_label.
        ' DataTable2 rows carry dict_label through this link, as DataLayerTests checks.
        Exec(Db, "INSERT INTO sys_dict_data (dict_sort, dict_label) VALUES (@p0, @p1)", CInt(make), name)
        Dim model = Exec(Db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName, DailyHireCharge) VALUES (@p0, @p1, 100); SELECT SCOPE_IDENTITY()", CInt(make), name)
        Dim shop = Exec(Db, "INSERT INTO RepairShop (RepairShopName) VALUES (@p0); SELECT SCOPE_IDENTITY()", name)
        ' The order joins the new outlet and model, starts now and runs 3 days. status1 fills
        ' Status1 only, while Status is left for the planning step that writes 已计划.
        Exec(Db, "INSERT INTO Orders (repairShopID, VehicleID, MC, Phone, startTime, Days, Status1, createTime) VALUES (@p0, @p1, @p2, @p3, GETDATE(), 3, @p4, GETDATE())",
             CInt(shop), CInt(model), mc, phone, status1)
    End Sub

    <Fact>
    Public Sub AcceptedFilterShowsOnlyAcceptedOrders()
        ' tag is appended to every name and phone, so this test's orders can be told apart: 甲 is
        ' accepted and 乙 cancelled.
        Dim tag As String = Unique("")
        NewOrder("甲" & tag, "1" & tag, "接受")
        NewOrder("乙" & tag, "2" & tag, "取消")
        Dim f As New eCar2011.frmYDD
        f.Show()
        f.ToolStripButton10.PerformClick()
        Dim rows = f.DataSet1.DataTable2.Rows.Cast(Of DataRow)()
        Dim names = rows.Select(Function(r) CStr(r("MC"))).ToList()
        Assert.Contains("甲" & tag, names)
        Assert.DoesNotContain("乙" & tag, names)
        ' Every row in the filtered table must be 接受, other tests' orders included.
        Assert.All(rows, Sub(r) Assert.Equal("接受", CStr(r("Status1"))))
        f.Close()
    End Sub

    <Fact>
    Public Sub AddingAnOrderToThePlanMarksItPlannedAndOpensThePlanner()
        Dim tag As String = Unique("")
        NewOrder("丁" & tag, "4" & tag, "接受")
        Using d As New Dialogs
            Dim f As New eCar2011.frmYDD
            f.Show()
            ' The search goes by 手机 (phone), so it lands on this order alone.
            f.ToolStripComboBox1.Text = "手机"
            f.ToolStripTextBox1.Text = "4" & tag
            f.ToolStripButton5.PerformClick()
            ' Button4 adds the found order to the plan. It must open the default frmBook and set
            ' the order's Status, not Status1, to 已计划.
            f.Button4.PerformClick()
            Assert.True(Forms.frmBook.Visible)
            Forms.frmBook.Close()
            f.Close()
        End Using
        Assert.Equal("已计划", Exec(Db, "SELECT Status FROM Orders WHERE Phone = @p0", "4" & tag))
    End Sub

    <Fact>
    Public Sub CustomersFromTwoOnlineOrdersInOneOpeningCarryTheirNamesAndPhones()
        Dim tag As String = Unique("")
        NewOrder("丙" & tag, "3" & tag, "接受")
        NewOrder("庚" & tag, "7" & tag, "接受")
        ' The default frmYDD instance stays open for both orders, which is the single opening the
        ' test name refers to.
        Dim f = Forms.frmYDD
        f.Show()
        f.ToolStripComboBox1.Text = "手机"
        Using d As New Dialogs
            d.OnDialog = Sub(form)
                             Dim add = CType(form, eCar2011.frmCusAdd)
                             ' DPhoneTextBox arrives filled from the order, so the number and
                             ' licence are built from it: phone "3" & tag gives number "K3" & tag.
                             add.CustomerNumberTextBox.Text = "K" & add.DPhoneTextBox.Text
                             add.AddressTextBox.Text = "人民路1号"
                             add.LicenceTextBox.Text = "J" & add.DPhoneTextBox.Text
                             ' BeginInvoke queues the two clicks on the UI thread, so they run
                             ' after OnDialog has returned.
                             add.BeginInvoke(Sub()
                                                 add.Button1.PerformClick()
                                                 add.Button2.PerformClick()
                                             End Sub)
                         End Sub
            For Each phone In {"3" & tag, "7" & tag}
                f.ToolStripTextBox1.Text = phone
                f.ToolStripButton5.PerformClick()
                ' Button3 offers to add the found order's customer and opens frmCusAdd, which
                ' OnDialog handles.
                f.Button3.PerformClick()
            Next
            Assert.Equal({"添加成功。", "添加成功。"}, d.Messages)
            ' After both dialogs have closed, the order form must be enabled again.
            Assert.True(f.Enabled)
        End Using
        f.Close()
        Assert.Equal("丙" & tag, Exec(Db, "SELECT Contract FROM Customer WHERE CustomerNumber = @p0", "K3" & tag))
        Assert.Equal("庚" & tag, Exec(Db, "SELECT Contract FROM Customer WHERE CustomerNumber = @p0", "K7" & tag))
        ' The second customer must carry the second order's phone, not a value left over from the
        ' first dialog.
        Assert.Equal("7" & tag, Exec(Db, "SELECT DPhone FROM Customer WHERE CustomerNumber = @p0", "K7" & tag))
    End Sub

    <Fact>
    Public Sub AnOrderFromAnUnknownPhoneAfterAKnownOneOffersToAddTheCustomer()
        Dim tag As String = Unique("")
        NewOrder("戊" & tag, "5" & tag, "接受")
        NewOrder("己" & tag, "6" & tag, "接受")
        ' Only the first order's phone gets a customer row, so 5 & tag is known and 6 & tag is
        ' not.
        Exec(Db, "INSERT INTO Customer (Contract, DPhone) VALUES (@p0, @p1)", "戊" & tag, "5" & tag)
        Dim f As New eCar2011.frmYDD
        f.Show()
        f.ToolStripComboBox1.Text = "手机"
        Dim offered As New List(Of Boolean)
        For Each phone In {"5" & tag, "6" & tag}
            f.ToolStripTextBox1.Text = phone
            f.ToolStripButton5.PerformClick()
            offered.Add(f.Button3.Enabled)
        Next
        f.Close()
        ' Button3 is off for the known phone and must switch on for the unknown phone that follows
        ' it.
        Assert.Equal({False, True}, offered)
    End Sub

    ''' <summary>From an accepted order to one without 状态, back, and again, 加入租车计划 follows the 状态 shown; 接受 picked on the second saves.</summary>
    <Fact>
    Public Sub AcceptPickedAfterAnAcceptedOrderSaves()
        Dim tag As String = Unique("")
        NewOrder("庚" & tag, "7" & tag, "接受")
        NewOrder("庚" & tag, "8" & tag, Nothing)
        Using d As New Dialogs
            Dim f As New eCar2011.frmYDD
            f.Show()
            f.ToolStripComboBox1.Text = "客户名称"
            f.ToolStripTextBox1.Text = "庚" & tag
            f.ToolStripButton5.PerformClick()
            ' Both orders share 客户名称 庚 & tag, so the search yields two rows: first the accepted 7
            ' & tag, then the one without status. Button4 is sampled on each move, giving True,
            ' False, True.
            Dim enabled As New List(Of Boolean) From {f.Button4.Enabled}
            f.BindingNavigatorMoveNextItem.PerformClick() : enabled.Add(f.Button4.Enabled)
            f.BindingNavigatorMovePreviousItem.PerformClick() : enabled.Add(f.Button4.Enabled)
            f.BindingNavigatorMoveNextItem.PerformClick()
            f.ToolStripButton2.PerformClick()
            ' Index 0 is the 接受 entry, as the final query shows. Picking it on the second order
            ' must enable Button4 again, the fourth True.
            f.ZRRComboBox.SelectedIndex = 0 : enabled.Add(f.Button4.Enabled)
            f.Button1.PerformClick()
            f.Close()
            Assert.Equal({True, False, True, True}, enabled)
            Assert.Contains("修改成功.", d.Messages)
        End Using
        ' The order that had no status now holds 接受.
        Assert.Equal("接受", Exec(Db, "SELECT Status1 FROM Orders WHERE Phone = @p0", "8" & tag))
    End Sub

    <Fact>
    Public Sub AcceptPickedAfterAnAcceptedGroupHireRequestSaves()
        Dim name As String = Unique("团体")
        ' Two requests share one group name: phone 1 is already 接受 and phone 2 has no Status. The
        ' search returns both, and MoveNext reaches phone 2.
        Exec(Db, "INSERT INTO YDXQ (MC, Phone, Status) VALUES (@p0, '1', '接受'); INSERT INTO YDXQ (MC, Phone) VALUES (@p0, '2')", name)
        Using d As New Dialogs
            Dim f As New eCar2011.frmTTYC
            f.Show()
            f.ToolStripComboBox1.Text = "客户名称"
            f.ToolStripTextBox1.Text = name
            f.ToolStripButton5.PerformClick()
            f.BindingNavigatorMoveNextItem.PerformClick()
            f.ToolStripButton2.PerformClick()
            f.ZRRComboBox.SelectedIndex = 0
            f.Button1.PerformClick()
            Assert.Contains("修改成功.", d.Messages)
            f.Close()
        End Using
        Assert.Equal("接受", Exec(Db, "SELECT Status FROM YDXQ WHERE MC = @p0 AND Phone = '2'", name))
    End Sub
End Class
