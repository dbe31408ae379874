''' <summary>
''' Keeps the list of vehicle grades in Combo1: it loads the MC names from eCommDBCall, adds one
''' typed into an input box, and deletes the one named in the combo after a confirmation, reloading
''' the list after each change.
''' </summary>
Public Class frmGYSDJ
    '显示车辆级别
    Public Sub GYSDJShow()
        ' Clearing first keeps a reload from doubling the entries.
        Combo1.Items.Clear()
        Dim adbc As New eCommDBCall
        Dim clst As Collection
        clst = adbc.ShowGYSDJ


        For Each gys As GYSDJ In clst
            Combo1.Items.Add(gys.MC)
        Next
    End Sub

    Private Sub frmGYSDJ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GYSDJShow()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Dim AAA As String
        AAA = InputBox("请输入车辆级别:", "输入")
        ' InputBox also returns an empty string on Cancel, so cancelling shows the same message
        ' and adds nothing.
        If AAA = "" Then
            MsgBox("车辆级别不能为空", MsgBoxStyle.Information, "Message")
        Else
            Dim adbca = New eCommDBCall
            adbca.AddGYSDJ(AAA)
            adbca = Nothing
            MsgBox("新增成功", MsgBoxStyle.Information, "Message")
            GYSDJShow()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Combo1.Text <> "" Then
            ' DefaultButton2 makes No the default answer.
            Dim AAA = MsgBox("您是否确认删除该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If AAA = MsgBoxResult.Yes Then
                Dim BBB As String = Combo1.Text
                Dim adbcs As New eCommDBCall
                ' Deletes by the combo's text, which may be typed rather than picked from the
                ' list.
                adbcs.DeleteGYSDJ(BBB)
                adbcs = Nothing
                Combo1.Text = ""
                GYSDJShow()
                MsgBox("删除成功。", MsgBoxStyle.Information, "Message")
            Else
                Exit Sub
            End If
        Else
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
        End If
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub frmGYSDJ_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
