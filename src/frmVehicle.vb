' Windows Forms screen for keeping vehicle records: it loads the DataTable1 grid and the
' RepairShop table through typed table adapters, then adds, edits, deletes, searches, prints and
' exports rows to Excel. Lists for brand, model and staff come from eCommDBCall methods, which
' return Collections that the form walks to fill combo boxes. Picking a brand puts its ID in
' Label3, which then drives the model list; picking a model puts its ID in Label4, which
' InsertQuery and UpdateQuery receive. ToolStripButton1 and ToolStripButton2 switch to add or edit
' mode by showing Button1/Button2 or Button3/Button4, and each save or cancel hides them again.
' Every Fill is followed directly by closing that adapter's connection.
Imports System.ComponentModel

Public Class frmVehicle

    ''' <summary>
    ''' Turns on the toolbar button tied to one permission code; for example 26 enables both the
    ''' print and the export buttons. Code 28 matches no case, so it enables nothing.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)

        Select Case i
            Case 29
                ToolStripButton1.Enabled = True
            Case 27
                ToolStripButton2.Enabled = True
            Case 26
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 25
                ToolStripButton8.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Replaces the EmployeeNameComboBox items with the GYSDJ names. QK and ToolStripButton2 call
    ''' this after EMShow, so the list ends up holding these names rather than the employee names.
    ''' </summary>
    Public Sub GYSDJShow()
        Me.EmployeeNameComboBox.Items.Clear()
        Dim oCommDBCAll As New eCommDBCall
        Dim oCol As Collection
        Dim oGys As GYSDJ

        oCol = oCommDBCAll.ShowGYSDJ

        For Each oGys In oCol

            EmployeeNameComboBox.Items.Add(oGys.MC)
        Next
    End Sub

    Private Sub frmVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RepairShopTableAdapter.Fill(Me.ECar2011DataSet.RepairShop)
        RepairShopTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
        DataTable1TableAdapter.Connection.Close()
        Dim i As Integer
        Dim s As String
        ' The login form's Label3 holds the granted codes as a comma-separated string.
        s = frmLogin.Label3.Text


        For i = 25 To 29
            ' The commas on each side keep one code from matching inside another. With s =
            ' ",25,27," the loop enables ToolStripButton8 for 25 and ToolStripButton2 for 27, and
            ' does not enable anything for 26.
            If InStr(1, s, "," & i & ",", vbTextCompare) > 0 Then
                EnableMenu(i)

            End If


        Next

    End Sub

    ''' <summary>
    ''' Resets the entry fields for a new record and reloads the brand and staff lists. It leaves
    ''' Label3, Label4 and ComboBox1 unchanged, so the model ID from the last pick stays in Label4.
    ''' </summary>
    Private Sub QK()
        ShowVType()
        EMShow()

        GYSDJShow()


        SerialNumberTextBox.Text = ""
        MoIDTextBox.Text = ""
        BodyIDTextBox.Text = ""
        BeiJianTextBox.Text = ""
        ' The two numeric fields start at 0, so the IsNumeric check in the save handlers passes
        ' unless the user types something else.
        BSTextBox.Text = 0
        XBYSTextBox.Text = 0

        ' Defaults to the current calendar year, for example 2024.
        ZWSTextBox.Text = Year(Now)


        NSSJDateTimePicker.Value = Today
        EJWHDateTimePicker.Value = Today
        DatePurchasedDateTimePicker.Value = Today


        DescriTextBox.Text = ""
        ColorComboBox.Text = ""
        VehicleTypeNameComboBox.Text = ""
        VehicleNameComboBox.Text = ""
        RShopNameComboBox.Text = ""
        ' Clearing the text alone can leave an item selected, so the selection index is also
        ' reset.
        RShopNameComboBox.SelectedIndex = -1
        EmployeeNameComboBox.Text = ""
        ' A new record starts with this status already filled in, so the status check passes by
        ' default.
        StatusComboBox.Text = "待租"

    End Sub

    Public Sub ShowVType()
        Me.VehicleTypeNameComboBox.Items.Clear()
        Dim oCommDBCAll As New eCommDBCall
        Dim oCol As Collection
        Dim oVType As VehicleType

        oCol = oCommDBCAll.ShowVeType

        For Each oVType In oCol

            VehicleTypeNameComboBox.Items.Add(oVType.VehicleTypeName)
        Next
    End Sub


    ''' <summary>
    ''' Label4 ends with the ID of the last vehicle returned for this name, or stays empty when none
    ''' is found. An empty Label4 makes CInt throw in the save handlers, and their general Catch
    ''' shows that error.
    ''' </summary>
    Public Sub VeIDShowByMC(ByVal sMC As String)
        Label4.Text = ""
        Dim oCommDBCAll As New eCommDBCall
        Dim oCol As Collection
        Dim oVehicle As Vehicle

        oCol = oCommDBCAll.ShowVeIDByMC1(sMC)

        For Each oVehicle In oCol
            Label4.Text = (oVehicle.ID)
        Next
    End Sub
    ''' <summary>
    ''' Sets Label3 to the ID of the last brand returned for the name, or leaves it empty. The model
    ''' list is filled only when Label3 is not empty.
    ''' </summary>
    Public Sub CLLXShowByMC(ByVal sMC As String)
        Label3.Text = ""
        Dim oCommDBCAll As New eCommDBCall
        Dim oCol As Collection
        Dim oVehicle As VehicleType


        oCol = oCommDBCAll.ShowCLLXByMC(sMC)

        For Each oVehicle In oCol
            Label3.Text = (oVehicle.ID)
        Next

    End Sub

    ''' <summary>
    ''' Fills the model list for one brand and sets Label4 to the ID of the listed model whose name is shown.
    ''' Picking a model afterwards replaces Label4 through VeIDShowByMC.
    ''' </summary>
    Public Sub CLMCShowByLX(ByVal sCPLXID As Integer)


        VehicleNameComboBox.Items.Clear()
        Label4.Text = ""
        Dim oCommDBCAll As New eCommDBCall
        Dim oCol As Collection
        Dim oVehicle As Vehicle

        oCol = oCommDBCAll.ShowCLMCByLX(sCPLXID)

        For Each oVehicle In oCol
            VehicleNameComboBox.Items.Add(oVehicle.VehicleName)
            If oVehicle.VehicleName = VehicleNameComboBox.Text Then Label4.Text = (oVehicle.ID)
        Next


    End Sub

    Public Sub EMShow()
        EmployeeNameComboBox.Items.Clear()
        Dim oCommDBCall4 As eCommDBCall
        Dim oEmployee As Employee
        Dim oCl As Collection


        oCommDBCall4 = New eCommDBCall
        oCl = oCommDBCall4.ShowEmployee

        For Each oEmployee In oCl
            EmployeeNameComboBox.Items.Add(oEmployee.EmployeeName)

        Next
        ' Class_Terminate_Renamed is called here and in BMShow, but not in the other list loaders.
        oCommDBCall4.Class_Terminate_Renamed()
    End Sub
    Public Sub BMShow()

        RShopNameComboBox.Items.Clear()

        Dim oCommDBCall4 As eCommDBCall

        Dim oBM As BM
        Dim oCl As Collection


        oCommDBCall4 = New eCommDBCall
        oCl = oCommDBCall4.ShowBM

        For Each oBM In oCl
            RShopNameComboBox.Items.Add(oBM.MC)

        Next
        oCommDBCall4.Class_Terminate_Renamed()

    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the ID print dialog only after a brand has been entered; otherwise the click does
    ''' nothing.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If VehicleTypeNameComboBox.Text <> "" Then

            frmVehicleIdPrint.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Reloads the brand list each time the box gets focus, so brands added elsewhere appear.
    ''' </summary>
    Private Sub VehicleTypeNameComboBox_GotFocus(sender As Object, e As EventArgs) Handles VehicleTypeNameComboBox.GotFocus
        ShowVType()
    End Sub

    ''' <summary>
    ''' Runs after SelectedIndexChanged has put the brand ID in Label3. Leaving the box then refills
    ''' the model list for that brand.
    ''' </summary>
    Private Sub VehicleTypeNameComboBox_LostFocus(sender As Object, e As EventArgs) Handles VehicleTypeNameComboBox.LostFocus
        If VehicleTypeNameComboBox.Text <> "" Then
            If Label3.Text <> "" Then
                Call CLMCShowByLX(CInt(Label3.Text))

            End If
        End If

    End Sub

    Private Sub VehicleTypeNameComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VehicleTypeNameComboBox.SelectedIndexChanged
        Call CLLXShowByMC(VehicleTypeNameComboBox.Text)


    End Sub

    ''' <summary>
    ''' Enters add mode: clears the fields, shows the save-new and cancel buttons, hides the edit
    ''' buttons and moves to the entry tab.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False

        Me.TabControl1.SelectTab(TabPage1)
    End Sub

    ''' <summary>
    ''' Cancels add mode. Reloading the grid from the database throws away nothing that was saved,
    ''' since nothing has been inserted yet.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
        DataTable1TableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Each check stops at the first failing field and shows its error icon, and it clears the icon
    ''' on fields that pass. Fields after the failing one keep whatever error they had before.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(VehicleTypeNameComboBox.Text) Then
            ErrorProvider1.SetError(VehicleTypeNameComboBox, "请输入车辆品牌")
            Exit Sub
        Else : ErrorProvider1.SetError(VehicleTypeNameComboBox, "")
        End If
        If String.IsNullOrEmpty(VehicleNameComboBox.Text) Then
            ErrorProvider1.SetError(VehicleNameComboBox, "请输入车辆型号")
            Exit Sub
        Else : ErrorProvider1.SetError(VehicleNameComboBox, "")
        End If
        If String.IsNullOrEmpty(SerialNumberTextBox.Text) Then
            ErrorProvider1.SetError(SerialNumberTextBox, "请输入车牌号")
            Exit Sub
        Else : ErrorProvider1.SetError(SerialNumberTextBox, "")
        End If

        If Not IsNumeric(XBYSTextBox.Text) Then
            ErrorProvider1.SetError(XBYSTextBox, "请输入数字")
            Exit Sub
        Else : ErrorProvider1.SetError(XBYSTextBox, "")
        End If


        If String.IsNullOrEmpty(StatusComboBox.Text) Then
            ErrorProvider1.SetError(StatusComboBox, "请输入车辆状态")
            Exit Sub
        Else : ErrorProvider1.SetError(StatusComboBox, "")
        End If

        If String.IsNullOrEmpty(RShopNameComboBox.Text) Then
            ErrorProvider1.SetError(RShopNameComboBox, "请输入车辆所在网点")
            Exit Sub
        Else : ErrorProvider1.SetError(RShopNameComboBox, "")
        End If

        Try
            ' The arguments are positional and must follow the parameter order of the adapter's
            ' insert query. ComboBox1.Text comes here after the date and XBYS values, but in
            ' UpdateQuery it follows EmployeeNameComboBox.Text. The last argument is the model ID
            ' taken from Label4.
            DataTable1TableAdapter.InsertQuery(SerialNumberTextBox.Text,
                            DatePurchasedDateTimePicker.Value,
                             ColorComboBox.Text,
                             StatusComboBox.Text, MoIDTextBox.Text,
                              BodyIDTextBox.Text,
                               DescriTextBox.Text, RShopNameComboBox.Text, EmployeeNameComboBox.Text, BSTextBox.Text,
                       XBYSTextBox.Text, NSSJDateTimePicker.Value, ComboBox1.Text, EJWHDateTimePicker.Value, ZWSTextBox.Text,
                                    CInt(Label4.Text))
            Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
            DataTable1TableAdapter.Connection.Close()
            MsgBox("新增成功。", MsgBoxStyle.Exclamation, "Message")
        Catch ex As DBConcurrencyException

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
            DataTable1TableAdapter.Connection.Close()

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
            DataTable1TableAdapter.Connection.Close()

        End Try
        ' The add buttons are hidden whether the insert succeeded or failed, so the user must
        ' press ToolStripButton1 again to retry.
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels edit mode by reloading the grid, which discards changes that were only made in the
    ''' form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
        DataTable1TableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(VehicleTypeNameComboBox.Text) Then
            ErrorProvider1.SetError(VehicleTypeNameComboBox, "请输入车辆品牌")
            Exit Sub
        Else : ErrorProvider1.SetError(VehicleTypeNameComboBox, "")
        End If
        If String.IsNullOrEmpty(VehicleNameComboBox.Text) Then
            ErrorProvider1.SetError(VehicleNameComboBox, "请输入车辆型号")
            Exit Sub
        Else : ErrorProvider1.SetError(VehicleNameComboBox, "")
        End If
        If String.IsNullOrEmpty(SerialNumberTextBox.Text) Then
            ErrorProvider1.SetError(SerialNumberTextBox, "请输入车牌号")
            Exit Sub
        Else : ErrorProvider1.SetError(SerialNumberTextBox, "")
        End If

        If Not IsNumeric(XBYSTextBox.Text) Then
            ErrorProvider1.SetError(XBYSTextBox, "请输入数字")
            Exit Sub
        Else : ErrorProvider1.SetError(XBYSTextBox, "")
        End If


        If String.IsNullOrEmpty(StatusComboBox.Text) Then
            ErrorProvider1.SetError(StatusComboBox, "请输入车辆状态")
            Exit Sub
        Else : ErrorProvider1.SetError(StatusComboBox, "")
        End If

        If String.IsNullOrEmpty(RShopNameComboBox.Text) Then
            ErrorProvider1.SetError(RShopNameComboBox, "请输入车辆所在网点")
            Exit Sub
        Else : ErrorProvider1.SetError(RShopNameComboBox, "")
        End If

        Try
            ' Label4 supplies the model ID and VehicleItemIDTextBox supplies the key of the row to
            ' change. Either one being empty or not a number makes CInt throw, and the Catch below
            ' shows that message.
            DataTable1TableAdapter.UpdateQuery(CInt(Label4.Text), SerialNumberTextBox.Text,
                            DatePurchasedDateTimePicker.Value,
                             ColorComboBox.Text,
                             StatusComboBox.Text, MoIDTextBox.Text,
                              BodyIDTextBox.Text,
                               DescriTextBox.Text, RShopNameComboBox.Text,
                               EmployeeNameComboBox.Text, ComboBox1.Text, BSTextBox.Text,
                       XBYSTextBox.Text, NSSJDateTimePicker.Value, EJWHDateTimePicker.Value, ZWSTextBox.Text,
                                    CInt(VehicleItemIDTextBox.Text))
            DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
            DataTable1TableAdapter.Connection.Close()
            MsgBox("修改成功。", MsgBoxStyle.Exclamation, "Message")
        Catch ex As DBConcurrencyException

            ' Unlike the add handler, a failed update does not reload the grid.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        End Try
        Button3.Visible = False
        Button4.Visible = False

    End Sub

    ''' <summary>
    ''' Deletes the row whose key is in VehicleItemIDTextBox after a Yes/No prompt.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Dim s As String
        Dim jieguo As Object
        If VehicleItemIDTextBox.Text = "" Then
            s = "内容为空!"
            MsgBox(s, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default choice, so pressing Enter does not delete.
        jieguo = MsgBox("你是否确定删除该项记录?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Message")

        If jieguo = MsgBoxResult.Yes Then
            Try
                DataTable1TableAdapter.DeleteQuery(CInt(VehicleItemIDTextBox.Text))
                MsgBox("删除成功。", MsgBoxStyle.Exclamation, "Message")
                ' The grid is reloaded only after a successful delete; on failure it keeps its
                ' current rows.
                Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
                DataTable1TableAdapter.Connection.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
            End Try
        Else

        End If

    End Sub

    ''' <summary>
    ''' Enters edit mode on the entry tab. It resolves Label4 from the model name now shown, so
    ''' UpdateQuery receives that model's ID even if the user does not pick a model again.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        TabControl1.SelectTab(TabPage1)
        Call VeIDShowByMC(VehicleNameComboBox.Text)
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = True
        Button4.Visible = True

        Call GYSDJShow()
    End Sub

    Private Sub VehicleNameComboBox_LostFocus(sender As Object, e As EventArgs) Handles VehicleNameComboBox.LostFocus
    End Sub

    ''' <summary>
    ''' Each new model pick replaces the ID in Label4.
    ''' </summary>
    Private Sub VehicleNameComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VehicleNameComboBox.SelectedIndexChanged
        Call VeIDShowByMC(VehicleNameComboBox.Text)
    End Sub

    Private Sub VehicleNameLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub VehicleTypeNameLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub DataTable1DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataTable1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Row 0 and every even row get AntiqueWhite, and odd rows get PowderBlue, so rows alternate
    ''' colours.
    ''' </summary>
    Private Sub DataTable1DataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataTable1DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Runs the adapter query for the field chosen in ToolStripComboBox1 and passes
    ''' ToolStripTextBox1 as the search value; "全部" runs the plain Fill with no filter. The checks
    ''' are separate Ifs on exact text, so a choice that matches none of them leaves the grid
    ''' unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "全部" Then
            DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
            DataTable1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "车牌号" Then
            DataTable1TableAdapter.FillBySN(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "状态" Then
            DataTable1TableAdapter.FillBystatus(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "品牌" Then
            DataTable1TableAdapter.FillByBrands(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "型号" Then
            DataTable1TableAdapter.FillByModel(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "网点" Then
            DataTable1TableAdapter.FillByLocation(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "变速器" Then
            DataTable1TableAdapter.FillByTran(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "级别" Then
            DataTable1TableAdapter.FillByClass(Me.ECar2011DataSet.DataTable1, ToolStripTextBox1.Text)
            DataTable1TableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

        frmVehicleAllPrint.ShowDialog()


    End Sub

    ''' <summary>
    ''' Copies the grid as it is shown, headers included, into a new Excel workbook and saves it to
    ''' the file the user picks.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Try
            Dim Path As String
            Dim savefile As New SaveFileDialog
            savefile.Filter = "Excel(.xls)|*.xls"

            ' Returns before Excel is started if the dialog is cancelled.
            If savefile.ShowDialog() = DialogResult.Cancel Then Return
            Path = savefile.FileName

            Dim ex As New Microsoft.Office.Interop.Excel.Application()
            Try
            ' With alerts off, closing the workbook in Finally does not ask the user whether to
            ' save.
            ex.DisplayAlerts = False
            ex.Workbooks.Add(True)
            ex.Visible = False
            Dim i, j As Integer
            For i = 0 To DataTable1DataGridView.Columns.Count - 1
                ' Excel cells start at 1, so grid column 0 goes to column 1 and the headers fill
                ' row 1.
                ex.Cells(1, i + 1) = DataTable1DataGridView.Columns(i).HeaderText
            Next
            For i = 0 To DataTable1DataGridView.Rows.Count - 1
                For j = 0 To DataTable1DataGridView.Columns.Count - 1
                    ' Grid row i goes to sheet row i + 2, below the header; grid cell (column 0,
                    ' row 0) lands in Cells(2, 1). A cell whose Value is Nothing makes ToString
                    ' throw, and the outer Catch shows that message.
                    ex.Cells(i + 2, j + 1) = DataTable1DataGridView(j, i).Value.ToString
                Next
            Next

            ' SaveCopyAs writes the workbook to the chosen path under that name.
            ex.Workbooks(1).SaveCopyAs(Path)
            Finally
                ' Runs even when filling or saving fails, so the hidden Excel instance is shut
                ' down.
                ex.Workbooks.Close()
                ex.Quit()
            End Try

        Catch ex As DBConcurrencyException

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")

        End Try
    End Sub

    Private Sub BSTextBox_TextChanged(sender As Object, e As EventArgs) Handles BSTextBox.TextChanged

    End Sub

    Private Sub XBYSTextBox_TextChanged(sender As Object, e As EventArgs) Handles XBYSTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Clicking the model box reads the brand ID again from the current brand text and refills the
    ''' model list. This also resets Label4 to the model whose name is already shown.
    ''' </summary>
    Private Sub VehicleNameComboBox_Click(sender As Object, e As EventArgs) Handles VehicleNameComboBox.Click

        Call CLLXShowByMC(VehicleTypeNameComboBox.Text)
        If Label3.Text <> "" Then
            Call CLMCShowByLX(CInt(Label3.Text))
        End If
    End Sub

    ''' <summary>
    ''' Disposing while the form closes means the next use of the default frmVehicle instance
    ''' creates a new form.
    ''' </summary>
    Private Sub frmVehicle_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
    End Sub

End Class
