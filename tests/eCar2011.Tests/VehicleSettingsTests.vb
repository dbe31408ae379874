Imports System.Windows.Forms
Imports Xunit

''' <summary>Vehicle classes (frmGYSDJ) and makes and models with their rates (frmCLSZ).</summary>
<Collection("db")>
Public Class VehicleSettingsTests
    ''' <summary>
    ''' The StandIn shared by the "db" collection; its tables keep rows from other tests, so each
    ''' test makes its own names with Unique and checks only those rows.
    ''' </summary>
    Private ReadOnly db As StandIn

    Public Sub New(db As StandIn)
        Me.db = db
    End Sub

    <Fact>
    Public Sub AddThenDeleteAVehicleClass()
        Dim name As String = Unique("C")
        Dim f As New eCar2011.frmGYSDJ
        f.Show()
        Using d As New Dialogs
            ' The InputBox: type the name and press its OK button.
            d.OnDialog = Sub(box)
                             ' A dialog without an AcceptButton is just closed, so only a box that
                             ' has one gets the name typed into its single TextBox.
                             If box.AcceptButton Is Nothing Then box.Close() : Return
                             box.Controls.OfType(Of TextBox)().Single().Text = name
                             box.AcceptButton.PerformClick()
                         End Sub
            f.Command1.PerformClick()
            Assert.Contains(name, f.Combo1.Items.Cast(Of String))

            ' The key is read before the delete so the next class's key can be compared with it.
            Dim id = Exec(db, "SELECT gysdjID FROM gysdj WHERE mc = @p0", name)
            f.Combo1.Text = name
            f.Button1.PerformClick()
            Assert.DoesNotContain(name, f.Combo1.Items.Cast(Of String))
            ' The deleted class had the highest key; the next class gets a new one.
            name = Unique("C")
            ' The handler types the new name because the lambda captured the variable name, not
            ' the value it held.
            f.Command1.PerformClick()
            Assert.True(CInt(Exec(db, "SELECT gysdjID FROM gysdj WHERE mc = @p0", name)) > CInt(id))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub AddAMakeAndAModelWithRates()
        Dim make As String = Unique("M")
        Dim model As String = Unique("V")
        Dim f As New eCar2011.frmCLSZ
        f.Show()
        Using d As New Dialogs
            ' The make is added and selected first; the check on the last line expects the saved
            ' model to belong to it.
            f.VehicleTypeNameTextBox.Text = make
            f.Button1.PerformClick()
            f.ListBox1.SelectedItem = make
            f.VehicleNameTextBox.Text = model
            f.DepositTextBox.Text = "500"
            f.DailyHireChargeTextBox.Text = "120"
            f.WeekHireChargeTextBox.Text = "700"
            f.MonthHireChargeTextBox.Text = "2500"
            f.Button4.PerformClick()
        End Using
        ' The list is copied while the form is still open; it should hold exactly the one new
        ' model.
        Dim models = f.ListBox2.Items.Cast(Of String).ToList()
        f.Close()
        Assert.Equal({model}, models)

        Dim saved As New eCar2011.eCar2011DataSet.VehicleDataTable
        ' Fill is given the model name, and Single requires exactly one row back.
        Call New eCar2011.eCar2011DataSetTableAdapters.VehicleTableAdapter().Fill(saved, model)
        Dim v = saved.Single()
        ' The typed texts must read back as these Decimal rates, in this order.
        Assert.Equal({500D, 120D, 700D, 2500D}, {v.Deposit, v.DailyHireCharge, v.WeekHireCharge, v.MonthHireCharge})
        Assert.Equal(make, New eCar2011.eCommDBCall().ShowVeMakeByMC(model)(1).VehicleTypeName)
    End Sub
End Class
