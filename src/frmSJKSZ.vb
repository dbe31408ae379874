Public Class frmSJKSZ

    Private Sub frmSJKSZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temp As New DataSet
        temp.ReadXml(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        ' Settings are read by position: the table inferred from the <add> elements, rows 0 to 2
        ' (the first three appSettings entries), second column (value). A file with fewer rows
        ' throws here.
        TBCopy.Text = CStr(temp.Tables("add").Rows(0).Item(1))
        TBCompany.Text = CStr(temp.Tables("add").Rows(1).Item(1))
        TBComUrl.Text = CStr(temp.Tables("add").Rows(2).Item(1))

        temp.Dispose()
    End Sub


    Private Sub DealXML()
        Dim temp As New DataSet
        temp.ReadXml(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        temp.Tables(1).Rows(0).Item(1) = TBCopy.Text
        temp.Tables(1).Rows(1).Item(1) = TBCompany.Text
        temp.Tables(1).Rows(2).Item(1) = TBComUrl.Text
        temp.AcceptChanges()
        ' The whole configuration file is rewritten from the DataSet.
        temp.WriteXml(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        temp.Clear()
        temp.Dispose()
    End Sub
End Class
