''' <summary>
''' Loads one outlet into this form's own RepairShop table by the ID in the first cell of the
''' company form's current grid row. On save it sends the edited fields to UpdateQuery with that ID,
''' read again at save time, so the row updated is whichever row is current then. It refills the
''' company form's table so its grid shows the change.
''' </summary>
Public Class frmRentLocationModify

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frmRentLocationModify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the outlet whose ID is in the first cell of the company form's current row.
        Me.RepairShopTableAdapter.FillByID(Me.ECar2011DataSet.RepairShop, CInt(frmCompanyInfor.DataGridView1.CurrentRow.Cells(0).Value))
        Me.RepairShopTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The ID comes last, after the eleven field values in the same order InsertQuery takes
        ' them.
        Me.RepairShopTableAdapter.UpdateQuery(RepairShopNameTextBox.Text, AddressTextBox.Text, CityTextBox.Text, StateTextBox.Text, ZipTextBox.Text, PhoneTextBox.Text, FaxTextBox.Text, EmailTextBox.Text, ContractTextBox.Text, LCodeTextBox.Text, NotesTextBox.Text, CInt(frmCompanyInfor.DataGridView1.CurrentRow.Cells(0).Value))
        frmCompanyInfor.RepairShopTableAdapter.Fill(frmCompanyInfor.ECar2011DataSet.RepairShop)
        Me.RepairShopTableAdapter.Connection.Close()
        ' Two adapters were used, so each one's connection is closed.
        frmCompanyInfor.RepairShopTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub frmRentLocationModify_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MyBase.Dispose()
    End Sub
End Class
