Imports Xunit
Imports eCar2011.My.MyProject

''' <summary>frmVehicle, frmVehicleIdPrint and frmCLZT against the SQL Server stand-in.</summary>
<Collection("db")>
Public Class VehicleTests
    Private ReadOnly Db As StandIn

    Public Sub New(db As StandIn)
        Me.Db = db
        ' Builds ",0,,1,,2,,…,,238,": each number from 0 to 238 sits between its own pair of
        ' commas, so a lookup of ",n," matches it. It is set on frmLogin's label before any form
        ' in these tests is shown.
        Forms.frmLogin.Label3.Text = "," & String.Join(",,", Enumerable.Range(0, 239)) & ","
    End Sub

    ''' <summary>Adds a vehicle of a new brand and model through frmVehicle's add and save buttons, then searches it by plate.</summary>
    Private Function AddVehicle(plate As String) As eCar2011.frmVehicle
        ' Eight hex characters of a fresh GUID make the brand "B"+tag and the model "M"+tag new on
        ' each run, so the combo boxes below hold exactly one item with each name.
        Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' One batch, so SCOPE_IDENTITY() yields the VehicleType ID just inserted and the model is
        ' linked to the new brand.
        Exec(db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); INSERT INTO Vehicle (VehicleTypeID, VehicleName) VALUES (SCOPE_IDENTITY(), @p1)", "B" & tag, "M" & tag)
        Dim f = Forms.frmVehicle
        f.Show()
        ' The form enters add mode before any field is filled. The brand is chosen first, and
        ' focus enters and leaves its box before the model is selected.
        f.ToolStripButton1.PerformClick()
        f.VehicleTypeNameComboBox.SelectedItem = "B" & tag
        f.VehicleTypeNameComboBox.Focus()
        f.SerialNumberTextBox.Focus()
        f.VehicleNameComboBox.SelectedItem = "M" & tag
        f.SerialNumberTextBox.Text = plate
        f.RShopNameComboBox.Text = "总店"
        f.Button1.PerformClick()
        ' A search by the "车牌号" field refills ECar2011DataSet.DataTable1, which is the table the
        ' callers inspect on the returned form.
        f.ToolStripComboBox1.SelectedItem = "车牌号"
        f.ToolStripTextBox1.Text = plate
        f.ToolStripButton5.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub AddVehicleThenFindItByPlate()
        ' Five hex characters make the plate unlikely to already exist, which the single-row
        ' assertion below depends on.
        Dim plate As String = "沪A" & Guid.NewGuid().ToString("N").Substring(0, 5)
        ' Dialogs records the message texts in d.Messages. The Using block disposes it once the
        ' form is closed.
        Using d As New Dialogs
            Dim f = AddVehicle(plate)
            Assert.Contains("新增成功。", d.Messages)
            Assert.Equal(1, f.ECar2011DataSet.DataTable1.Count)
            Assert.Equal(plate, f.ECar2011DataSet.DataTable1(0)("SerialNumber"))
            f.Close()
        End Using
    End Sub

    ''' <summary>After 新增, the outlet (frmVehicle) and the insurer (frmBXTB) that were shown can be picked again.</summary>
    <Fact>
    Public Sub TheItemShownBeforeAddCanBePickedAgain()
        ' The same @p0 value names both a repair shop and an insurer, so each form's combo box has
        ' at least one item.
        Exec(Db, "INSERT INTO RepairShop (RepairShopName) VALUES (@p0); INSERT INTO BXGS (MC) VALUES (@p0)", Unique("网点"))
        Dim v = Forms.frmVehicle, p = Forms.frmBXTB
        v.Show() : p.Show()
        ' Index 0 is picked, then 新增 is clicked, then index 0 is picked again. Only the second
        ' pick is checked.
        v.RShopNameComboBox.SelectedIndex = 0 : p.ZRRComboBox.SelectedIndex = 0
        v.ToolStripButton1.PerformClick() : p.ToolStripButton1.PerformClick()
        v.RShopNameComboBox.SelectedIndex = 0 : p.ZRRComboBox.SelectedIndex = 0
        ' Both texts are read before Close. An empty string in either one fails the DoesNotContain
        ' check below.
        Dim shown = {v.RShopNameComboBox.Text, p.ZRRComboBox.Text}
        v.Close() : p.Close()
        Assert.DoesNotContain("", shown)
    End Sub

    <Fact>
    Public Sub VehicleIdPrintShowsTheChosenVehicle()
        Dim plate As String = "沪B" & Guid.NewGuid().ToString("N").Substring(0, 5)
        Dim shown As New List(Of Object)
        Using d As New Dialogs
            Dim f = AddVehicle(plate)
            ' OnDialog is set only after AddVehicle, so the add's messages do not reach it. It
            ' reads the report's first data source as a BindingSource, collects each row's
            ' SerialNumber, and then closes the print form itself.
            d.OnDialog = Sub(p)
                             Dim source = CType(p, eCar2011.frmVehicleIdPrint).ReportViewer1.LocalReport.DataSources(0)
                             For Each row As DataRowView In CType(source.Value, System.Windows.Forms.BindingSource)
                                 shown.Add(row("SerialNumber"))
                             Next
                             p.Close()
                         End Sub
            f.Button5.PerformClick()
            f.Close()
        End Using
        ' Exactly one row with the new plate passes. Any extra vehicle in the report fails the
        ' test.
        Assert.Equal(New Object() {plate}, shown)
    End Sub

    <Fact>
    Public Sub StatusAndOutletSetInCLZTAreWhatFrmVehicleFinds()
        Dim plate As String = "沪C" & Guid.NewGuid().ToString("N").Substring(0, 5)
        ' The vehicle is created through Fleet rather than the UI, so only frmCLZT's edit is under
        ' test.
        Fleet.AddVehicle(Db, Unique("MK"), Unique("MD"), plate)
        Using d As New Dialogs
            Dim f = Forms.frmCLZT
            f.Show()
            f.ToolStripComboBox1.SelectedItem = "车牌号"
            f.ToolStripTextBox1.Text = plate
            f.ToolStripButton5.PerformClick()
            ' "待租" is set as the status and "分店" as the outlet before saving. Note that the
            ' expected message ends in an ASCII "." and not in "。".
            f.ZRRComboBox.SelectedItem = "待租"
            f.ComboBox1.Text = "分店"
            f.Button1.PerformClick()
            Assert.Contains("修改成功.", d.Messages)
            f.Close()
            Dim v = Forms.frmVehicle
            v.Show()
            ' Other vehicles may also be "待租", so the rows are filtered by plate instead of
            ' counted. The plate holds no quote, so the filter string stays valid.
            v.ToolStripComboBox1.SelectedItem = "状态"
            v.ToolStripTextBox1.Text = "待租"
            v.ToolStripButton5.PerformClick()
            Assert.NotEmpty(v.ECar2011DataSet.DataTable1.Select("SerialNumber = '" & plate & "'"))
            v.Close()
        End Using
        ' Exec's result is compared as the first value of the query, which is the stored outlet.
        Assert.Equal("分店", Exec(db, "SELECT RShopName FROM VehicleItem WHERE SerialNumber = @p0", plate))
    End Sub

    ''' <summary>Editing a vehicle whose model is not the brand's last: a click on the model box keeps its model ID.</summary>
    <Fact>
    Public Sub ClickingTheModelBoxInEditKeepsTheShownModel()
        Dim tag As String = Unique("")
        ' The brand gets two models. M1's ID is kept, and M2 is inserted after it, so M1 is not
        ' the brand's last model.
        Dim typeId = Exec(Db, "INSERT INTO VehicleType (VehicleTypeName) VALUES (@p0); SELECT SCOPE_IDENTITY()", "B" & tag)
        Dim model = CInt(Exec(Db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName) VALUES (@p0, @p1); SELECT SCOPE_IDENTITY()", CInt(typeId), "M1" & tag))
        Exec(Db, "INSERT INTO Vehicle (VehicleTypeID, VehicleName) VALUES (@p0, @p1)", CInt(typeId), "M2" & tag)
        ' The last argument is the VehicleID, which ties the vehicle to M1.
        Call New eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter().InsertQuery("沪D" & tag, Today, "白", "待租", "", "", "", "总店", "", 0, 0, Today, "", Today, "5", model)
        Using d As New Dialogs
            Dim f = Forms.frmVehicle
            f.Show()
            f.TabControl1.SelectTab(f.TabPage1)
            f.ToolStripComboBox1.SelectedItem = "车牌号"
            f.ToolStripTextBox1.Text = "沪D" & tag
            f.ToolStripButton5.PerformClick()
            ' Edit mode starts on the vehicle that the plate search found.
            f.ToolStripButton2.PerformClick()
            ' Control.OnClick is protected and ComboBox has no PerformClick, so reflection is used
            ' to raise Click the way a user's click would.
            GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.VehicleNameComboBox, {EventArgs.Empty})
            f.Button4.PerformClick()
            Assert.Contains("修改成功。", d.Messages)
            f.Close()
        End Using
        ' The saved row must still carry M1's ID, not the ID of the brand's other model.
        Assert.Equal(model, CInt(Exec(Db, "SELECT VehicleID FROM VehicleItem WHERE SerialNumber = @p0", "沪D" & tag)))
    End Sub
End Class
