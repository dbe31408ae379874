' Runs a customer maintenance form: on load it fills the Customer table of ECar2011DataSet1
' through CustomerTableAdapter, fills three combo boxes from eCommDBCall lookups, and enables the
' toolbar buttons listed in the login form's Label3. Adding and editing share one set of input
' controls. ToolStripButton1 shows the Button1/Button2 pair for insert, and ToolStripButton2 shows
' the Button3/Button4 pair for update; Button4's visibility is what the duplicate-number check
' reads to tell editing from adding. TextBox1 is shared scratch state: NShowByMC writes a found
' customer name there for that check, and HFShow writes a price there whenever the type combo text
' changes. Adapter calls are followed by closing the adapter's connection, and the image loaders
' open their own OleDb connection and close it in a Finally block.
Imports System.Data.OleDb
Imports System.IO
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Public Class frmCus
    Public m_Power As New mPower
    Private Const SQLServerAddress As String = "sqlserver.example"
    Private Const SQLServerPort As String = "1433"
    Private Const DatabaseName As String = "tests"

    ''' <summary>
    ''' Declares the GDI DeleteObject export so a GDI handle, such as one returned by
    ''' Bitmap.GetHbitmap, can be released; SetLastError lets Marshal.GetLastWin32Error report why a
    ''' False result failed.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="DeleteObject", CharSet:=CharSet.Auto, SetLastError:=True)> _
        Public Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    Public Shared FaceDetectionThreshold As Single = 3
    Public Shared FARValue As Single = 100

    ''' <summary>
    ''' Maps one permission digit to the toolbar buttons it unlocks. Digits 3 and 5 match a case but
    ''' enable nothing, and any other digit matches no case, so buttons stay in their designer
    ''' state.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            Case 0
                ToolStripButton8.Enabled = True
            Case 1
                ToolStripButton3.Enabled = True
                ToolStripButton12.Enabled = True
            Case 2
                ToolStripButton2.Enabled = True
            Case 3
            Case 4
                ToolStripButton1.Enabled = True
            Case 5
        End Select
    End Sub


    Private Sub frmCus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Exceptions from the initial fill are swallowed, so the form still opens with an
            ' empty grid and the combo boxes and permissions below are still set up.
            Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
            CustomerTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
        Catch ex As System.Exception
        End Try


        ' The type, shop and reviewer combo boxes are filled before permissions are applied; each
        ' helper clears its combo first, so calling one again does not duplicate items.
        hyShow()
        BMShow()
        EMShow()

        Dim xx As String

        xx = frmLogin.Label3.Text
        ' Each digit counts only when it appears wrapped in commas, so the label text must start
        ' and end with a comma. For example ",0,4," enables ToolStripButton8 and ToolStripButton1,
        ' and the commas stop a "1" from matching inside ",12,". Digit 6 is tested but has no case
        ' in EnableMenu.
        For j As Integer = 0 To 6
            If InStr(1, xx, "," & j & ",", CompareMethod.Text) > 0 Then
                Call EnableMenu(j)
            Else
            End If
        Next
    End Sub

    ''' <summary>
    ''' Leaves TextBox1 empty when the lookup returns no customer, or holding the name of the last
    ''' customer returned; the LostFocus handler treats any non-empty result as the number already
    ''' being taken.
    ''' </summary>
    Sub NShowByMC(ByVal sMC As String)
        TextBox1.Text = ""
        Dim m_eCommDBCall As New eCommDBCall
        Dim CustomerList As Collection = m_eCommDBCall.ShowHYLXByKH(sMC)
        ' The typed For Each casts every Collection element to Customer, so an element of another
        ' type throws InvalidCastException here.
        For Each Customer As Customer In CustomerList
            TextBox1.Text = Customer.CustomerName
        Next
    End Sub

    ''' <summary>
    ''' Puts "0" in TextBox1, then overwrites it with the Price of each returned item, so the last
    ''' one wins. It runs on every text change of MyTypeComboBox and therefore also overwrites any
    ''' name NShowByMC left there.
    ''' </summary>
    Sub HFShow(ByVal sHY As String)
        TextBox1.Text = 0
        Dim m_eCommDBCall As New eCommDBCall
        Dim HYList As Collection = m_eCommDBCall.ShowHYByMC(sHY)
        For Each HY As HY In HYList
            TextBox1.Text = HY.Price
        Next
        m_eCommDBCall.Class_Terminate_Renamed()
    End Sub

    ''' <summary>
    ''' Builds thumbnails for every cuscl row of the given customer number. It lists the row ids,
    ''' fetches each row's zp blob with a second query on the same connection, and scales the blob
    ''' through LoadImage into ImageList2. The Open sits outside the Try, so a failed connect
    ''' propagates to the caller without reaching the Finally.
    ''' </summary>
    Sub TPShow(ByVal sCN As String)
        Dim cntn As New OleDb.OleDbConnection(myConnection)
        cntn.Open()
        Try
        ImageList2.Images.Clear()
        Dim cmd As New OleDb.OleDbCommand("SELECT CusCLID,CLMC From cuscl where cusnb=?", cntn)
        ' A Nothing customer number is sent as an empty string, because the parameter value must
        ' not be Nothing.
        cmd.Parameters.AddWithValue("?", If(sCN, ""))
        Dim reader1 As OleDb.OleDbDataReader = cmd.ExecuteReader
        Dim index As Integer = 0
        Dim next_line As Integer = 0
        Dim col_width As Decimal = 0
        Dim xx As Integer = 0

        While reader1.Read
            ' An empty id is mapped to 0 before being used as the key of the second query.
            If reader1.GetValue(0).ToString = "" Then xx = 0 Else xx = reader1.GetValue(0)
            Dim cmdd As New OleDb.OleDbCommand("select zp from cuscl where cusclid=?", cntn)
            cmdd.Parameters.AddWithValue("?", CStr(xx))
            Dim n = cmdd.ExecuteScalar
            ' A NULL picture becomes Nothing, so LoadImage returns Nothing and the row adds no
            ' image.
            If IsDBNull(n) Then n = Nothing
            Dim img As Image = LoadImage(n)
            If img IsNot Nothing Then
                ImageList2.Images.Add(img)
                index += 1
            End If
        End While
        Finally
            cntn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clears ShenHeComboBox and refills it with the EmployeeName of each returned item, in the
    ''' order the collection gives them.
    ''' </summary>
    Sub EMShow()
        ShenHeComboBox.Items.Clear()
        Dim m_eCommDBCall As New eCommDBCall
        Dim EmployeeList As Collection = m_eCommDBCall.ShowEmployee()
        For Each Employee As Employee In EmployeeList
            ShenHeComboBox.Items.Add(Employee.EmployeeName)
        Next
        m_eCommDBCall.Class_Terminate_Renamed()
    End Sub
    ''' <summary>
    ''' Clears RShopComboBox and refills it with the MC value of each returned item.
    ''' </summary>
    Sub BMShow()
        RShopComboBox.Items.Clear()
        Dim m_eCommDBCall As New eCommDBCall
        Dim BMList As Collection = m_eCommDBCall.ShowBM()
        For Each BM As BM In BMList
            RShopComboBox.Items.Add(BM.MC)
        Next
        m_eCommDBCall.Class_Terminate_Renamed()
    End Sub

    ''' <summary>
    ''' Clears MyTypeComboBox and refills it with the HName values. Clearing the items can change
    ''' the combo's text, which raises TextChanged and so calls HFShow.
    ''' </summary>
    Sub hyShow()
        MyTypeComboBox.Items.Clear()
        Dim m_eCommDBCall As New eCommDBCall
        Dim HYList As Collection = m_eCommDBCall.ShowHY()
        For Each HY As HY In HYList
            MyTypeComboBox.Items.Add(HY.HName)
        Next
        m_eCommDBCall.Class_Terminate_Renamed()
    End Sub

    ''' <summary>
    ''' Resets every input control for a new entry. TextBox1 goes back to "0" rather than empty,
    ''' which the duplicate-number check treats as a found match until NShowByMC rewrites it; the
    ''' three date pickers go to today.
    ''' </summary>
    Private Sub QK()
        CustomerNumberTextBox.Text = ""
        CustomerNameTextBox.Text = ""
        LicenceTextBox.Text = ""
        EmailTextBox.Text = ""
        TextBox2.Text = ""
        AddressTextBox.Text = ""
        ComboBox1.Text = ""
        PhoneTextBox.Text = ""
        MyTypeComboBox.Text = ""
        TextBox1.Text = "0"
        AgeDateTimePicker.Value = Today
        BDateDateTimePicker.Value = Today
        MDateDateTimePicker.Value = Today
        ContractTextBox.Text = ""
        ShenHeComboBox.Text = ""
        RShopComboBox.Text = ""
        DescriptioTextBox.Text = ""
        DPhoneTextBox.Text = ""
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enters add mode: it blanks the inputs, shows the insert pair Button1/Button2, hides the
    ''' update pair, and enables Button5, which Button1 disables again after a successful insert.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Enabled = True

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim sXX As String
        Dim XX As Object

        If CustomerIDTextBox.Text = "" Then
            sXX = "内容为空！"
            MsgBox(sXX, vbExclamation + vbOK, "Message")
        Else
            ' vbDefaultButton2 makes No the default, so pressing Enter does not delete.
            XX = MsgBox("您是否确定删除该项记录?", vbCritical + vbYesNo + vbDefaultButton2, "Message")
            If XX = vbYes Then
                ' Deletes by the text of CustomerIDTextBox, then refills the grid so the removed
                ' row disappears from the bound table.
                CustomerTableAdapter.DeleteQuery(CustomerIDTextBox.Text)
                MsgBox("删除成功。", vbExclamation + vbOK, "Message")
                Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
                CustomerTableAdapter.Connection.Close()
            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' Enters edit mode by showing only Button3/Button4; the LostFocus check reads Button4's
    ''' visibility to allow the record's own stored number.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = True
        Button4.Visible = True
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Clears the number and returns focus to it when another customer has it; while editing (Button4
    ''' shown), the edited customer's own stored number is not refused.
    ''' </summary>
    Private Sub CustomerNumberTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.LostFocus
        Call NShowByMC(CustomerNumberTextBox.Text)
        ' In edit mode the typed number is compared with the Original version of the current row's
        ' CustomerNumber, so an unchanged number passes. For example, editing a record stored as
        ' "C01" and keeping "C01" is allowed, while typing a number that belongs to another
        ' customer clears the box. AndAlso means the binding source's current row is read only in
        ' edit mode.
        If TextBox1.Text <> "" And Not (Button4.Visible AndAlso CustomerNumberTextBox.Text = CustomerBindingSource.Current.Row("CustomerNumber", DataRowVersion.Original).ToString) Then
            MsgBox("客户编号不能重复!", vbExclamation + vbOK, "Message")
            CustomerNumberTextBox.Text = ""
            TextBox1.Text = ""
            CustomerNumberTextBox.Focus()
        Else
        End If
    End Sub




    ''' <summary>
    ''' Validate pushes pending control edits into their bindings, and EndEdit commits them to the
    ''' current row; both must come before UpdateAll, or the last edit would not be written.
    ''' </summary>
    Private Sub CustomerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CustomerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ECar2011DataSet1)
        Me.TableAdapterManager.Connection.Close()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MyTypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each keystroke or selection in the type combo reloads the price for that type into TextBox1.
    ''' </summary>
    Private Sub MyTypeComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyTypeComboBox.TextChanged
        Call HFShow(MyTypeComboBox.Text)

    End Sub

    ''' <summary>
    ''' Compares the chosen caption against each search field in turn; at most one matches, and an
    ''' unknown caption leaves the grid unchanged. The first caption refills without a filter, and
    ''' each other caption runs one FillBy query with ToolStripTextBox1's text as its only argument.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "全部" Then
            Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
            CustomerTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "客户编号" Then
            CustomerTableAdapter.FillByKH(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "客户名称" Then
            CustomerTableAdapter.FillByFirstName(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "电话" Then
            CustomerTableAdapter.FillByCell(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "省份" Then
            CustomerTableAdapter.FillBySH(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "手机" Then
            CustomerTableAdapter.FillByPHONE(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "驾驶证" Then
            CustomerTableAdapter.FillByLicence(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()

        End If
        If ToolStripComboBox1.Text = "联系人" Then
            CustomerTableAdapter.FillByMC(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()

        End If
        If ToolStripComboBox1.Text = "城市" Then
            CustomerTableAdapter.FillByRShop(Me.ECar2011DataSet1.Customer, ToolStripTextBox1.Text)
            CustomerTableAdapter.Connection.Close()

        End If


    End Sub

    ' ********************* UTILITY SECTION *******************

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Encodes the image as BMP into a memory stream and copies the whole stream into an array
    ''' sized to the stream length. A Nothing image throws at Save, and the insert and update
    ''' handlers catch that and show the message.
    ''' </summary>
    Public Function GetByteArrayFromImage(ByVal img As System.Drawing.Bitmap) As Byte()
        Dim ms As New IO.MemoryStream
        img.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Dim byteArray(ms.Length - 1) As Byte
        ms.Seek(0, IO.SeekOrigin.Begin)
        ms.Read(byteArray, 0, ms.Length)
        Return byteArray
    End Function

    ''' <summary>
    ''' Fits the image bytes into a 168 by 140 white thumbnail, keeping the aspect ratio and
    ''' centering it. Images already inside the box are drawn at their own size, not enlarged. On
    ''' any error it restores the cursor, shows the exception text and returns Nothing.
    ''' </summary>
    Private Function LoadImage(ByVal by As Byte()) As System.Drawing.Bitmap
        Try
            If by Is Nothing Then Return Nothing

            Me.Cursor = Cursors.WaitCursor

            Dim iWidth As Integer = 168, iHight As Integer = 140
            Dim ms As New IO.MemoryStream(by)
            Dim pb As New System.Windows.Forms.PictureBox
            ' With AutoSize the picture box takes the decoded image's size, so its Width and
            ' Height below are the source dimensions.
            pb.SizeMode = PictureBoxSizeMode.AutoSize
            pb.Image = System.Drawing.Image.FromStream(ms)

            Dim bmp As New Drawing.Bitmap(iWidth, iHight)
            Dim g As Drawing.Graphics = Drawing.Graphics.FromImage(bmp)
            Dim br As Drawing.SolidBrush = New Drawing.SolidBrush(Drawing.Color.White)
            g.FillRectangle(br, 0, 0, iWidth, iHight)
            Dim x As Single, y As Single
            ' First limit the width, then the height, always scaling from the source size. For
            ' example, 336x200 gives x=168, y=100, drawn at (0,20); 100x300 first gives 100x300,
            ' then y=140 and x=46.67, drawn at about (60.67,0).
            If pb.Width > iWidth Then
                x = iWidth
                y = pb.Height * (iWidth / pb.Width)
            Else
                x = pb.Width
                y = pb.Height
            End If
            If y > iHight Then
                y = iHight
                x = pb.Width * (iHight / pb.Height)
            End If
            g.DrawImage(pb.Image, (iWidth - x) / 2, (iHight - y) / 2, x, y)
            g.Dispose()
            br.Dispose()
            pb.Image.Dispose()
            pb.Dispose()

            ms.Close()

            Me.Cursor = Cursors.Default
            Return bmp
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString, MsgBoxStyle.Critical, Nothing)
            Return Nothing
        End Try
    End Function


    Private Sub CustomerNumberTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Works like TPShow but keys on the number currently in CustomerNumberTextBox. Because it
    ''' selects every column, the row id is taken from whatever column comes first in cuscl.
    ''' </summary>
    Sub FJShow()


        Dim cntn As New OleDb.OleDbConnection(myConnection)
        cntn.Open()
        Try
        ImageList2.Images.Clear()
        Dim cmd As New OleDb.OleDbCommand("SELECT * From cuscl where cusnb=?", cntn)
        cmd.Parameters.AddWithValue("?", CustomerNumberTextBox.Text)
        Dim reader1 As OleDb.OleDbDataReader = cmd.ExecuteReader
        Dim index As Integer = 0
        Dim next_line As Integer = 0
        Dim col_width As Decimal = 0
        Dim xx As Integer = 0

        While reader1.Read
            If reader1.GetValue(0).ToString = "" Then xx = 0 Else xx = reader1.GetValue(0)
            Dim cmdd As New OleDb.OleDbCommand("select zp from cuscl where cusclid=?", cntn)
            cmdd.Parameters.AddWithValue("?", CStr(xx))
            Dim n = cmdd.ExecuteScalar
            If IsDBNull(n) Then n = Nothing
            Dim img As Image = LoadImage(n)

            If img IsNot Nothing Then
                ImageList2.Images.Add(img)
                index += 1
            End If
        End While
        Finally
            cntn.Close()
        End Try


    End Sub

    Private Sub CustomerNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CustomerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        Dim myXls As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            ' Cancelling returns before Excel is started, so the Finally block has no instance to
            ' quit.
            Dim saveflg As New SaveFileDialog
            saveflg.Filter = "Excel(.xls)|*.xls"
            If saveflg.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim myNewPath As String
            myNewPath = saveflg.FileName
            myXls = New Microsoft.Office.Interop.Excel.Application
            ' Alerts are turned off so that SaveCopyAs overwriting a file, and Quit with an
            ' unsaved workbook, do not stop on a prompt.
            myXls.DisplayAlerts = False
            myXls.Workbooks.Add(True)
            myXls.Visible = False
            ' Excel cells are 1-based: headers go in row 1, and grid row i, column j goes to cell
            ' (i+2, j+1); for example, the first grid cell lands in A2.
            For i = 0 To CustomerDataGridView.Columns.Count - 1
                myXls.Cells(1, i + 1) = CustomerDataGridView.Columns(i).HeaderText
            Next
            For i = 0 To CustomerDataGridView.Rows.Count - 1
                For j = 0 To CustomerDataGridView.Columns.Count - 1
                    myXls.Cells(i + 2, j + 1) = CustomerDataGridView.Item(j, i).Value.ToString
                    System.Diagnostics.Debug.Print(CustomerDataGridView.Item(j, i).Value.ToString)
                Next

            Next
            ' SaveCopyAs writes a copy to the chosen path, and the in-memory workbook is discarded
            ' when Quit runs in the Finally block.
            myXls.Workbooks(1).SaveCopyAs(myNewPath)
        Catch ex As System.Data.DBConcurrencyException

            MsgBox(ex.Message, vbExclamation + vbOK, "Message")
        Catch ex As System.Exception
            MsgBox(ex.Message, vbExclamation + vbOK, "Message")
        Finally
            If myXls IsNot Nothing Then
                myXls.Quit()
            End If
        End Try


    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        ' Opens the print form modally through its default instance.
        frmCusAllPrint.ShowDialog()

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


    End Sub

    ''' <summary>
    ''' Leaves edit mode: it reloads the table from the database and hides the update pair.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
        CustomerTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves add mode the same way: it reloads the table and hides the insert pair.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
        CustomerTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Validation stops at the first empty required field and marks only that control. Each passed
    ''' field clears its earlier marker, so after a retry only the current problem is flagged.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If String.IsNullOrEmpty(CustomerNumberTextBox.Text) Then
            Me.ErrorProvider1.SetError(CustomerNumberTextBox, "请输入客户编号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(CustomerNumberTextBox, "")
        End If
        If String.IsNullOrEmpty(ContractTextBox.Text) Then
            Me.ErrorProvider1.SetError(ContractTextBox, "请输入客户名称")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(ContractTextBox, "")
        End If
        If String.IsNullOrEmpty(AddressTextBox.Text) Then
            Me.ErrorProvider1.SetError(AddressTextBox, "请输入客户地址")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(AddressTextBox, "")
        End If
        If String.IsNullOrEmpty(LicenceTextBox.Text) Then
            Me.ErrorProvider1.SetError(LicenceTextBox, "请输入客户驾驶证号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(LicenceTextBox, "")
        End If
        If String.IsNullOrEmpty(DPhoneTextBox.Text) Then
            Me.ErrorProvider1.SetError(DPhoneTextBox, "请输入手机号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(DPhoneTextBox, "")
        End If

        Try
            ' The row to change is chosen by the last argument, CustomerIDTextBox; the customer
            ' number is not among the updated values, and the picture is stored as BMP bytes.
            CustomerTableAdapter.UpdateQuery(CustomerNameTextBox.Text, LicenceTextBox.Text, AddressTextBox.Text, _
            PhoneTextBox.Text, EmailTextBox.Text, MyTypeComboBox.Text, DPhoneTextBox.Text, ContractTextBox.Text, DescriptioTextBox.Text, StatusTextBox.Text, ShenHeComboBox.Text, TextBox2.Text, _
             CDate(AgeDateTimePicker.Value), ComboBox1.Text, CDate(BDateDateTimePicker.Value), CDate(MDateDateTimePicker.Value), RShopComboBox.Text, GetByteArrayFromImage(PictureBox1.Image), CDate(BDateDateTimePicker.Value), CDate(MDateDateTimePicker.Value), CustomerIDTextBox.Text)
            CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
            CustomerTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            ' Both failure paths return before the success message, so Button3/Button4 stay
            ' visible and the user can correct the input and retry.
            MsgBox(ex.Message, vbExclamation + vbOK, "Error")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, vbExclamation + vbOK, "提示")
            Exit Sub

        End Try

        MsgBox("该项记录成功修改。", vbExclamation + vbOK, "Message")
        ' ScalarQuery runs only after a successful update and is given the customer number as
        ' text.
        CustomerTableAdapter.ScalarQuery(CustomerNumberTextBox.Text.ToString)
        CustomerTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False

    End Sub

    ''' <summary>
    ''' Runs the same required-field checks as the update, in the same order, before inserting.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If String.IsNullOrEmpty(CustomerNumberTextBox.Text) Then
            Me.ErrorProvider1.SetError(CustomerNumberTextBox, "请输入客户编号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(CustomerNumberTextBox, "")
        End If
        If String.IsNullOrEmpty(ContractTextBox.Text) Then
            Me.ErrorProvider1.SetError(ContractTextBox, "请输入客户名称")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(ContractTextBox, "")
        End If
        If String.IsNullOrEmpty(AddressTextBox.Text) Then
            Me.ErrorProvider1.SetError(AddressTextBox, "请输入客户地址")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(AddressTextBox, "")
        End If
        If String.IsNullOrEmpty(LicenceTextBox.Text) Then
            Me.ErrorProvider1.SetError(LicenceTextBox, "请输入客户驾驶证号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(LicenceTextBox, "")
        End If
        If String.IsNullOrEmpty(DPhoneTextBox.Text) Then
            Me.ErrorProvider1.SetError(DPhoneTextBox, "请输入手机号")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(DPhoneTextBox, "")
        End If


        Try
            ' Unlike the update, the insert passes CustomerNumberTextBox among its values, and the
            ' table is refilled so the new row shows in the grid.
            CustomerTableAdapter.InsertQuery(CustomerNameTextBox.Text, LicenceTextBox.Text, AddressTextBox.Text, _
                       PhoneTextBox.Text, EmailTextBox.Text, MyTypeComboBox.Text, DPhoneTextBox.Text, ContractTextBox.Text, DescriptioTextBox.Text, CustomerNumberTextBox.Text, StatusTextBox.Text, ShenHeComboBox.Text, TextBox2.Text, CDate(AgeDateTimePicker.Value), ComboBox1.Text, _
                       CDate(BDateDateTimePicker.Value), CDate(MDateDateTimePicker.Value), RShopComboBox.Text, GetByteArrayFromImage(PictureBox1.Image), CDate(BDateDateTimePicker.Value), CDate(MDateDateTimePicker.Value))
            CustomerTableAdapter.Fill(Me.ECar2011DataSet1.Customer)
            CustomerTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, vbExclamation + vbOK, "Error")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, vbExclamation + vbOK, "Message")
            Exit Sub
        End Try
        MsgBox("添加成功。", vbExclamation + vbOK, "Message")

        CustomerTableAdapter.ScalarQuery(CustomerNumberTextBox.Text.ToString)
        CustomerTableAdapter.Connection.Close()

        ' A successful insert ends add mode; disabling Button5 undoes what ToolStripButton1
        ' enabled when add mode began.
        Button1.Visible = False
        Button2.Visible = False



        Button5.Enabled = False

    End Sub


    Private Sub CustomerNumberTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.TextChanged

    End Sub

    Private Sub CustomerNumberTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CustomerNumberTextBox.Validating



    End Sub

    Private Sub CustomerDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerDataGridView.CellContentClick

    End Sub

    Private Sub CustomerDataGridView_CellFormatting(ByVal sender As Object, _
        ByVal e As DataGridViewCellFormattingEventArgs) Handles CustomerDataGridView.CellFormatting

        ' Alternates row colors by row index: even rows, starting with row 0, get AntiqueWhite and
        ' odd rows get PowderBlue.
        If (e.RowIndex Mod 2) = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)




    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)



    End Sub



    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        frmCusidPrint.ShowDialog()
    End Sub

    Private Sub frmCus_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub
End Class
