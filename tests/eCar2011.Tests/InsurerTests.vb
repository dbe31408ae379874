Imports Xunit

''' <summary>The insurers screen (frmBXGS).</summary>
<Collection("db")>
Public Class InsurerTests

    <Fact>
    Public Sub AddThenDeleteAnInsurer()
        Dim name As String = Unique("I")
        eCar2011.My.MyProject.Forms.frmLogin.Label3.Text = AllPowers()
        Dim f = eCar2011.My.MyProject.Forms.frmBXGS
        f.Show()
        Using d As New Dialogs
            f.ToolStripButton1.PerformClick()
            f.ZRRComboBox.Text = name
            f.StatusTextBox.Text = "010-1234"
            f.Button1.PerformClick()
            ' DataTable.Select filters the dataset's BXGS table on the MC column; Single fails the
            ' test unless exactly one row carries the new name, with the phone typed into
            ' StatusTextBox.
            Dim row = f.ECar2011DataSet1.BXGS.Select("MC = '" & name & "'").Single()
            Assert.Equal("010-1234", row("Phone"))

            ' Find gives the index of the row with that BXGSID, and setting Position to it makes
            ' that row the current record, the one ToolStripButton8 then removes.
            f.BXGSBindingSource.Position = f.BXGSBindingSource.Find("BXGSID", row("BXGSID"))
            f.ToolStripButton8.PerformClick()
            Assert.Empty(f.ECar2011DataSet1.BXGS.Select("MC = '" & name & "'"))
        End Using
        f.Close()
    End Sub
End Class
