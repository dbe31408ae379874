''' <summary>
''' Loads the report data when the form opens: six table adapters fill tables of DataSet1 through
''' their named fill queries, then a seventh fills DataTable1 of eCar2011DataSet. Each adapter's
''' connection is closed straight after its own fill. ReportViewer1 refreshes only after all seven
''' tables are filled. Closing the form disposes it.
''' </summary>
Public Class frmVehicleAllPrint
    Private Sub frmVehicleAllPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VehicleItem5TableAdapter.FillRShop(Me.DataSet1.VehicleItem5)
        Me.VehicleItem5TableAdapter.Connection.Close()
        Me.VehicleItem3TableAdapter.FillYear(Me.DataSet1.VehicleItem3)
        Me.VehicleItem3TableAdapter.Connection.Close()
        Me.VehicleTypeTableAdapter.FillMake(Me.DataSet1.VehicleType)
        Me.VehicleTypeTableAdapter.Connection.Close()
        Me.VehicleTableAdapter.FillEnType(Me.DataSet1.Vehicle)
        Me.VehicleTableAdapter.Connection.Close()
        Me.VehicleItem4TableAdapter.FillClass(Me.DataSet1.VehicleItem4)
        Me.VehicleItem4TableAdapter.Connection.Close()
        Me.VehicleItem2TableAdapter.Fill(Me.DataSet1.VehicleItem2)
        Me.VehicleItem2TableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.eCar2011DataSet.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub frmVehicleAllPrint_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
