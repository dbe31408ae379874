' A customer entry form that prefills two fields from frmYDD and checks five required boxes in
' order. It then inserts a customer row through CustomerTableAdapter, with the picture stored as
' bitmap bytes, and refills the Customer table. The add button is disabled after a success.
Imports System.IO

Public Class frmCusAdd
    Private Sub frmCusAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmYDD's boxes are read only at load, so later edits there are not picked up.
        ContractTextBox.Text = frmYDD.TextBox2.Text
        DPhoneTextBox.Text = frmYDD.TextBox3.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Each check exits at the first empty box, so at most one error icon is set per click.
        ' String.IsNullOrEmpty still accepts text made only of spaces.
        If String.IsNullOrEmpty(CustomerNumberTextBox.Text) Then
            ErrorProvider1.SetError(CustomerNumberTextBox, "请输入客户编号")
            Exit Sub
        Else
            ErrorProvider1.SetError(CustomerNumberTextBox, "")
        End If
        If String.IsNullOrEmpty(ContractTextBox.Text) Then
            ErrorProvider1.SetError(ContractTextBox, "请输入客户名称")
            Exit Sub
        Else
            ErrorProvider1.SetError(ContractTextBox, "")
        End If
        If String.IsNullOrEmpty(AddressTextBox.Text) Then
            ErrorProvider1.SetError(AddressTextBox, "请输入客户地址")
            Exit Sub
        Else
            ErrorProvider1.SetError(AddressTextBox, "")
        End If
        If String.IsNullOrEmpty(LicenceTextBox.Text) Then
            ErrorProvider1.SetError(LicenceTextBox, "请输入客户驾驶证号")
            Exit Sub
        Else
            ErrorProvider1.SetError(LicenceTextBox, "")
        End If
        If String.IsNullOrEmpty(DPhoneTextBox.Text) Then
            ErrorProvider1.SetError(DPhoneTextBox, "请输入手机号")
            Exit Sub
        Else
            ErrorProvider1.SetError(DPhoneTextBox, "")
        End If
        Try
            ' Arguments must follow InsertQuery's parameter order. The BDate and MDate pickers are
            ' passed twice, and the other boxes may be empty.
            CustomerTableAdapter.InsertQuery(CustomerNameTextBox.Text, LicenceTextBox.Text, AddressTextBox.Text, PhoneTextBox.Text, EmailTextBox.Text, MyTypeComboBox.Text, DPhoneTextBox.Text, ContractTextBox.Text, DescriptioTextBox.Text, CustomerNumberTextBox.Text, StatusTextBox.Text, ShenHeComboBox.Text, TextBox2.Text, AgeDateTimePicker.Value, ComboBox1.Text, BDateDateTimePicker.Value, MDateDateTimePicker.Value, RShopComboBox.Text, GetByteArrayFromImage(PictureBox1.Image), BDateDateTimePicker.Value, MDateDateTimePicker.Value)
            Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
            Me.CustomerTableAdapter.Connection.Close()
        Catch Dex As DBConcurrencyException
            MsgBox(Dex.Message, vbExclamation, "Error")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Error")
            Exit Sub
        End Try
        MsgBox("添加成功。", vbExclamation, "Message")
        Me.CustomerTableAdapter.ScalarQuery(CustomerNumberTextBox.Text.ToString)
        Me.CustomerTableAdapter.Connection.Close()
        ' This stops the same form instance from inserting the customer a second time.
        Me.Button1.Enabled = False

    End Sub

    ''' <summary>
    ''' The image is written as BMP, rewound and read whole into an array sized from the stream
    ''' length. For example, 1000 bytes gives bt(999).
    ''' </summary>
    Public Function GetByteArrayFromImage(ByVal img As Bitmap) As Byte()
        If img Is Nothing Then Return Nothing
        Dim strm As New MemoryStream
        img.Save(strm, Imaging.ImageFormat.Bmp)
        Dim bt(CInt(strm.Length - 1)) As Byte
        strm.Seek(0, SeekOrigin.Begin)
        strm.Read(bt, 0, CInt(strm.Length))

        Return bt

    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub frmCusAdd_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The form instance is disposed as it closes and cannot be shown again.
        Me.Dispose()
    End Sub
End Class
