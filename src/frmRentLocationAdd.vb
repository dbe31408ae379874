''' <summary>
''' Inserts a new outlet from the eleven text boxes through the company form's RepairShop adapter,
''' then refills that form's RepairShop table so its grid shows the row and closes. Button3 only
''' closes.
''' </summary>
Public Class frmRentLocationAdd

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmCompanyInfor.RepairShopTableAdapter.InsertQuery(RepairShopNameTextBox.Text, AddressTextBox.Text, CityTextBox.Text, StateTextBox.Text, ZipTextBox.Text, PhoneTextBox.Text, FaxTextBox.Text, EmailTextBox.Text, ContractTextBox.Text, LCodeTextBox.Text, NotesTextBox.Text)
        ' Refill the company form's table so its grid shows the new outlet.
        frmCompanyInfor.RepairShopTableAdapter.Fill(frmCompanyInfor.ECar2011DataSet.RepairShop)
        frmCompanyInfor.RepairShopTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub frmRentLocationAdd_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' A disposed form cannot be shown again, so each opening needs a new instance.
        MyBase.Dispose()
    End Sub
End Class
