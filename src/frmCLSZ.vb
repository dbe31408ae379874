''' <summary>
''' Vehicle settings: the makes (VehicleType) in the left list and the models of the chosen make
''' (Vehicle, with their rates) in the right one.
''' </summary>
Public Class frmCLSZ
    '显示车辆品牌
    Public Sub CLLXShow()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Dim adbc As New eCommDBCall
        For Each veType As VehicleType In adbc.ShowVeType
            ListBox1.Items.Add(veType.VehicleTypeName)
        Next
    End Sub

    '显示所选品牌的型号
    Public Sub CLMCShow()
        ListBox2.Items.Clear()
        Dim adbc As New eCommDBCall
        ' The make is resolved again from ListBox1's text through CLLXID. With no make selected
        ' the lookup returns 0, and the models for ID 0 are queried.
        For Each ve As Vehicle In adbc.ShowCLMCByLX(CLLXID())
            ListBox2.Items.Add(ve.VehicleName)
        Next
    End Sub

    ''' <summary>The VehicleTypeID of the make chosen in ListBox1, or 0 when none is.</summary>
    Private Function CLLXID() As Integer
        Dim adbc As New eCommDBCall
        ' The first record whose name matches wins, so when two makes share a name, later ones are
        ' never chosen here.
        For Each veType As VehicleType In adbc.ShowCLLXByMC(ListBox1.Text)
            Return CInt(veType.ID)
        Next
        Return 0
    End Function

    Private Sub frmCLSZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only makes load at start. Models appear once a make is selected in ListBox1.
        CLLXShow()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Seeding the text box with the selected name lets Button2 rename that make, but Button1
        ' would also pass this same name to AddCLLX unless it is edited first.
        VehicleTypeNameTextBox.Text = ListBox1.Text
        CLMCShow()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        VehicleNameTextBox.Text = ListBox2.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an exactly empty name is refused. A name of spaces passes.
        If VehicleTypeNameTextBox.Text = "" Then
            MsgBox("车辆品牌不能为空", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        Dim adbc As New eCommDBCall
        adbc.AddCLLX(VehicleTypeNameTextBox.Text)
        MsgBox("新增成功", MsgBoxStyle.Information, "Message")
        CLLXShow()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ListBox1.Text = "" Or VehicleTypeNameTextBox.Text = "" Then
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        Dim adbc As New eCommDBCall
        ' CLLXID must run before CLLXShow, because the refresh clears ListBox1 and would then make
        ' the lookup return 0.
        adbc.ModifyCLLX(CLLXID(), VehicleTypeNameTextBox.Text)
        MsgBox("该记录修改成功.", MsgBoxStyle.Information, "Message")
        CLLXShow()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ListBox1.Text = "" Then
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        If MsgBox("您是否确认删除该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message") = MsgBoxResult.Yes Then
            Dim adbc As New eCommDBCall
            ' The make is deleted by its name, not by the ID CLLXID would give.
            adbc.DeleteCLLX(ListBox1.Text)
            CLLXShow()
            MsgBox("删除成功。", MsgBoxStyle.Information, "Message")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The model's parent comes from CLLXID, which uses the make selected in ListBox1. The rate
        ' boxes go to AddCLMC as raw text, so any conversion or check happens there.
        If ListBox1.Text = "" Or VehicleNameTextBox.Text = "" Then
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        Dim adbc As New eCommDBCall
        adbc.AddCLMC(CLLXID(), VehicleNameTextBox.Text, DepositTextBox.Text, DailyHireChargeTextBox.Text, WeekHireChargeTextBox.Text,
                     MonthHireChargeTextBox.Text, LimitTextBox.Text, LimitWTextBox.Text, LimitMTextBox.Text, UnitPaiyTextBox.Text,
                     HourPaiyTextBox.Text, DJFYTextBox.Text, BXFYTextBox.Text, SXFYTextBox.Text, DescriptionTextBox.Text,
                     TypeEnTextBox.Text, TankVolTextBox.Text)
        MsgBox("新增成功", MsgBoxStyle.Information, "Message")
        CLMCShow()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If ListBox2.Text = "" Or VehicleNameTextBox.Text = "" Then
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        Dim adbc As New eCommDBCall
        ' Every vehicle the lookup returns for the selected name is renamed, so models sharing
        ' that name all take the new one.
        For Each ve As Vehicle In adbc.ShowVeIDByMC1(ListBox2.Text)
            ' Only the name is updated. The rate text boxes are ignored here.
            adbc.ModifyCLMC(ve.ID, VehicleNameTextBox.Text)
        Next
        MsgBox("该记录修改成功.", MsgBoxStyle.Information, "Message")
        ' CLMCShow reads ListBox1, which still holds the make, so the renamed model's list is
        ' reloaded.
        CLMCShow()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If ListBox2.Text = "" Then
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
            Exit Sub
        End If
        If MsgBox("您是否确认删除该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message") = MsgBoxResult.Yes Then
            Dim adbc As New eCommDBCall
            ' The model is deleted by its name, as the make is in Button3.
            adbc.DeleteCLMC(ListBox2.Text)
            CLMCShow()
            MsgBox("删除成功。", MsgBoxStyle.Information, "Message")
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub frmCLSZ_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
