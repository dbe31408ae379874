Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The start: frmLogin signs the user in and keeps the user's fields for the screens; then frmMain: it enables what the permission list grants, shows Form2 (its picture buttons
''' inside their tab pages, its side bar's 预订信息 opening the holds list), raises a desktop
''' alert for each accepted online order, and records the logout when it closes.
''' </summary>
<Collection("db")>
Public Class MainTests
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    ''' <summary>Opens a fresh frmMain (and Form2) for the permission list, as the login leaves it.</summary>
    Private Shared Function OpenMain(powers As String) As eCar2011.frmMain
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next access builds
        ' a new form; Form2 is reset first so the new frmMain gets a new Form2 as well.
        eCar2011.My.MyProject.Forms.Form2 = Nothing
        eCar2011.My.MyProject.Forms.frmMain = Nothing
        Dim login = eCar2011.My.MyProject.Forms.frmLogin
        ' These are the fields a successful login fills: the permission list, the user name and
        ' the login time.
        login.Label3.Text = powers
        login.Label4.Text = "admin"
        login.TextBox5.Text = Now.ToString
        Dim main = eCar2011.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    Private Shared Sub CloseMain(main As eCar2011.frmMain)
        Using d As New Dialogs
            ' Closing writes the logout record; Dialogs takes whatever message the close shows.
            main.Close()
        End Using
        ' Lets Mono finish the close, or the next modal loop ends at once.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LoginFillsTheUserFieldsOpensTheMainWindowAndLogsInAndOut()
        Dim login = eCar2011.My.MyProject.Forms.frmLogin
        Using d As New Dialogs
            login.Show()
            login.TextBox1.Text = "admin"
            login.TextBox2.Text = "admin"
            login.Button1.PerformClick()
            ' A successful login shows no message at all.
            Assert.Empty(d.Messages)
        End Using
        ' The admin's list runs from code 0 to code 238, each code wrapped in commas.
        Assert.Contains(",0,", login.Label3.Text)
        Assert.Contains(",238,", login.Label3.Text)
        Assert.Equal("admin", login.Label4.Text)
        Assert.Equal("总店", login.Label6.Text)
        Assert.False(login.Visible)
        ' The login time left in TextBox5 is the key that finds this session's row in YHDLJL1,
        ' together with DLMC.
        Dim loggedIn = CDate(login.TextBox5.Text)
        Assert.NotNull(Fleet.Exec(db, "SELECT YHDLJLID FROM YHDLJL1 WHERE DLMC = 'admin' AND DLSJ = @p0", loggedIn))
        Dim main = eCar2011.My.MyProject.Forms.frmMain
        Assert.True(main.Visible)
        Assert.Same(main, eCar2011.My.MyProject.Forms.Form2.MdiParent)
        Assert.True(eCar2011.My.MyProject.Forms.Form2.Visible)
        CloseMain(main)
        ' After the close, the same row has TCSJ set, no earlier than DLSJ.
        Assert.NotNull(Fleet.Exec(db, "SELECT TCSJ FROM YHDLJL1 WHERE DLMC = 'admin' AND DLSJ = @p0 AND TCSJ >= DLSJ", loggedIn))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ' A new frmLogin rather than the default instance, so a refused attempt leaves the shared
        ' one untouched; Using disposes it afterwards.
        Using login As New eCar2011.frmLogin, d As New Dialogs
            login.Show()
            login.TextBox1.Text = "admin"
            login.TextBox2.Text = "wrong"
            login.Button1.PerformClick()
            Assert.Equal(New String() {"用户名或密码错误"}, d.Messages.ToArray())
            ' Label4 stays empty, so no user is recorded as signed in.
            Assert.Equal("", login.Label4.Text)
            Assert.True(login.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub APermissionEnablesExactlyItsMenuItems()
        ' Only code 28 is granted.
        Dim main = OpenMain(",28,")
        Dim home = eCar2011.My.MyProject.Forms.Form2
        Assert.True(main.ToolStripButton1.Enabled)
        Assert.True(home.PictureBox88.Enabled)
        Assert.True(home.sideBarPanelItem2.SubItems.Item(0).Enabled)
        ' Everything not tied to code 28 stays off, PictureBox102 included, which the full list
        ' does turn on.
        Assert.False(main.ToolStripButton2.Enabled)
        Assert.False(home.PictureBox75.Enabled)
        Assert.False(home.sideBarPanelItem2.SubItems.Item(2).Enabled)
        Assert.False(home.PictureBox102.Enabled)
        CloseMain(main)
    End Sub

    <Fact>
    Public Sub AdminMayOpenPermissionsAndEachPictureButtonLiesInsideItsTabPage()
        Dim main = OpenMain(AllPowers())
        Dim home = eCar2011.My.MyProject.Forms.Form2
        Assert.True(home.PictureBox102.Enabled)
        ' Each tab is selected before its boxes are measured so the page's layout is in place;
        ' only visible boxes are checked, and the failure message names the box and its bounds.
        For Each page As TabPage In home.TabControl1.TabPages
            home.TabControl1.SelectedTab = page
            For Each pb In page.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible)
                Assert.True(page.ClientRectangle.Contains(pb.Bounds), pb.Name & " " & pb.Bounds.ToString())
            Next
        Next
        CloseMain(main)
    End Sub

    <Fact>
    Public Sub ThePermissionsSideBarItemBringsUpTheOpenPermissionsScreen()
        Dim main = OpenMain(AllPowers())
        Dim home = eCar2011.My.MyProject.Forms.Form2
        ' Raises PictureBox102's Click through the protected OnClick, as PictureBox has no
        ' PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(home.PictureBox102, {EventArgs.Empty})
        Dim bar = home.sideBar1
        ' Clicking the group button "系统设置" opens its panel; Single fails unless exactly one Panel
        ' is there and exactly one of its buttons is "权限设置".
        bar.Controls.OfType(Of Button)().Single(Function(b) b.Text = "系统设置").PerformClick()
        bar.Controls.OfType(Of Panel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = "权限设置").PerformClick()
        Dim powers = eCar2011.My.MyProject.Forms.frmPowers
        ' The screen opens as an MDI child of frmMain, not as a window of its own.
        Assert.Same(main, powers.MdiParent)
        Assert.True(powers.Visible)
        powers.Close()
        CloseMain(main)
    End Sub

    <Fact>
    Public Sub TheBookingSideBarItemListsASavedHold()
        Dim plate = Fleet.Unique("P")
        ' HoldTests.SaveHold writes a hold for this plate before frmMain opens.
        HoldTests.SaveHold(db, Fleet.Unique("MK"), plate)
        Dim main = OpenMain(AllPowers())
        Dim bar = eCar2011.My.MyProject.Forms.Form2.sideBar1
        bar.Controls.OfType(Of Button)().Single(Function(b) b.Text = "预订与合同").PerformClick()
        bar.Controls.OfType(Of Panel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = "预订信息").PerformClick()
        Dim list = eCar2011.My.MyProject.Forms.frmReservationShow
        Assert.Same(main, list.MdiParent)
        ' The plate column is found by its name, not its position.
        Assert.Contains(list.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Function(r) plate.Equals(r.Cells("PlateNumberDataGridViewTextBoxColumn").Value))
        CloseMain(main)
    End Sub

    <Fact>
    Public Sub AnAlertIsRaisedForEachAcceptedOrderOnly()
        Dim accepted = Fleet.Unique("ACC"), other = Fleet.Unique("OTH")
        ' SCOPE_IDENTITY returns the new key as a decimal, hence the CInt conversions below.
        Dim shop = Fleet.Exec(db, "INSERT INTO RepairShop (RepairShopName) VALUES ('总店'); SELECT SCOPE_IDENTITY()")
        Dim typeId = Fleet.Exec(db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); SELECT SCOPE_IDENTITY()", Fleet.Unique("MK"))
        Dim vehicle = Fleet.Exec(db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName) VALUES (@p0, 'M1'); SELECT SCOPE_IDENTITY()", CInt(typeId))
        ' A dictionary row whose dict_sort is the vehicle type's key.
        Fleet.Exec(db, "INSERT INTO sys_dict_data (dict_sort, dict_label) VALUES (@p0, '经济型')", CInt(typeId))
        ' Two orders alike except for name and status, one 接受 and one 取消.
        For Each o In {New With {.MC = accepted, .Status = "接受"}, New With {.MC = other, .Status = "取消"}}
            Fleet.Exec(db, "INSERT INTO Orders (repairShopID, VehicleID, MC, Phone, startTime, Days, Status1) VALUES (@p0, @p1, @p2, '13800000000', @p3, 2, @p4)",
                       CInt(shop), CInt(vehicle), o.MC, Today.AddDays(3), o.Status)
        Next
        ' A list with code 0 only.
        Dim main = OpenMain(",0,")
        ' Alerts are taken to be the open forms whose only control is a Label; the label's text is
        ' collected.
        Dim alerts = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Controls.Count = 1 AndAlso TypeOf f.Controls(0) Is Label).Select(Function(f) f.Controls(0).Text).ToList()
        Assert.Contains(alerts, Function(t) t.Contains(accepted))
        ' The 取消 order's name must appear in no alert.
        Assert.DoesNotContain(alerts, Function(t) t.Contains(other))
        CloseMain(main)
    End Sub
End Class
