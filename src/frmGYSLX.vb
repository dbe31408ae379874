''' <summary>
''' Keeps two lookup lists, payment methods in Combo1 and deposit methods in ComboBox1, in step with
''' what eCommDBCall stores. Loading the form fills both lists. Each add button asks for a name,
''' rejects an empty one, saves it and reloads its list. Each delete button takes the combo's
''' current text, asks for confirmation, deletes by that text, then clears the box and reloads. A
''' list is rebuilt from scratch after every change.
''' </summary>
Public Class frmGYSLX
    '显示付款方式
    Public Sub GYSLXShow()
        ' Clearing first stops the repeated reloads after an add or delete from duplicating
        ' entries.
        Combo1.Items.Clear()
        Dim adbc As New eCommDBCall
        Dim clst As Collection
        clst = adbc.ShowGYSLX


        ' Each element is cast to GYSLX as it is read, and only its MC value becomes a combo item.
        For Each gys As GYSLX In clst
            Combo1.Items.Add(gys.MC)
        Next
    End Sub
    '显示押金方式
    Public Sub GYSLYShow()
        ComboBox1.Items.Clear()
        Dim adbc As New eCommDBCall
        Dim clst As Collection
        clst = adbc.ShowGYSLY


        For Each gys As GYSLaiY In clst
            ComboBox1.Items.Add(gys.MC)
        Next
    End Sub
    Private Sub frmGYSLX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GYSLXShow()
        GYSLYShow()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Dim AAA As String
        ' InputBox returns an empty string when the user cancels, so both cancelling and blank
        ' input end at the empty-name message.
        AAA = InputBox("请输入付款方式:", "输入")
        If AAA = "" Then
            MsgBox("付款方式不能为空", MsgBoxStyle.Information, "Message")
        Else
            Dim adbca = New eCommDBCall
            adbca.AddGYSLX(AAA)
            adbca = Nothing
            MsgBox("新增成功", MsgBoxStyle.Information, "Message")
            GYSLXShow()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The name to delete comes from Text, which may have been typed rather than picked, and is
        ' passed unchanged to DeleteGYSLX.
        If Combo1.Text <> "" Then
            ' DefaultButton2 makes No the default, so pressing Enter does not delete.
            Dim AAA = MsgBox("您是否确认删除该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If AAA = MsgBoxResult.Yes Then
                Dim BBB As String = Combo1.Text
                Dim adbcs As New eCommDBCall
                adbcs.DeleteGYSLX(BBB)
                adbcs = Nothing
                ' Text is cleared so the deleted name is not left showing after the reload.
                Combo1.Text = ""
                GYSLXShow()
                MsgBox("删除成功。", MsgBoxStyle.Information, "Message")
            Else
                Exit Sub
            End If
        Else
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
        End If


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim AAA As String
        AAA = InputBox("请输入押金方式:", "输入")
        If AAA = "" Then
            MsgBox("押金方式不能为空", MsgBoxStyle.Information, "Message")
        Else
            Dim adbca = New eCommDBCall
            adbca.AddGYSLY(AAA)
            adbca = Nothing
            MsgBox("新增成功", MsgBoxStyle.Information, "Message")
            GYSLYShow()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ComboBox1.Text <> "" Then
            Dim AAA = MsgBox("您是否确认删除该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")
            If AAA = MsgBoxResult.Yes Then
                Dim BBB As String = ComboBox1.Text
                Dim adbcs As New eCommDBCall
                adbcs.DeleteGYSLY(BBB)
                adbcs = Nothing
                ComboBox1.Text = ""
                GYSLYShow()
                MsgBox("删除成功。", MsgBoxStyle.Information, "Message")
            Else
                Exit Sub
            End If
        Else
            MsgBox("内容为空。", MsgBoxStyle.Information, "Message")
        End If
    End Sub

    Private Sub frmGYSLX_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Dispose()
    End Sub
End Class
