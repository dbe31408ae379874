' Shows rental agreements that are on rent, together with refuel options and the charges and taxes
' of one contract. On load it picks reservation, booking or check-out mode from Label3's English
' or Chinese text. It enables toolbar buttons from the permission codes in the logged-in user's
' level string, and rounds the two date pickers up to the next quarter hour. The charges grid is
' tied to the contract number in TextBox2: it is reloaded whenever the form activates, after an
' add dialog closes, and after a delete.
Partial Public Class frmReservationsAgreement
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StepItem1 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem2 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem3 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem4 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem5 As DevComponents.DotNetBar.StepItem
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalculationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValuesInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgreementIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AgreementNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActionTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeClassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeYearDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeBrandDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VePlateNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CellDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PickupDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReturnDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PickupLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReturnLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepositAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckoutFuelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OdometerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaldaysDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountPaidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents ProgressSteps1 As DevComponents.DotNetBar.ProgressSteps

    ''' <summary>
    ''' Maps one permission code to the toolbar buttons it unlocks. Codes 211, 213, 221 and 222
    ''' match no case and change nothing. It only sets Enabled to True, so buttons the designer left
    ''' enabled stay enabled whatever the user level holds.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)

        Select Case i
            Case 218
                ToolStripButton1.Enabled = True
                ToolStripButton6.Enabled = True
            Case 216
                ToolStripButton2.Enabled = True
            Case 215
                ToolStripButton7.Enabled = True
            Case 217
                ToolStripButton10.Enabled = True
            Case 212
                ToolStripButton13.Enabled = True
            Case 214
                ToolStripButton11.Enabled = True
            Case 220
                ToolStripButton3.Enabled = True
                ToolStripButton4.Enabled = True
            Case 219
                ToolStripButton8.Enabled = True
                ToolStripButton12.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' The opposite of EnableMenu: turns buttons off for codes 213, 218 and 214. Code 218 disables
    ''' ToolStripButton13 here, while in EnableMenu it enables ToolStripButton1 and
    ''' ToolStripButton6.
    ''' </summary>
    Private Sub DisableMenu1(ByVal i As Integer)
        ' Any other code leaves every button as it was.
        Select Case i
            Case 213
                ToolStripButton10.Enabled = False
            Case 218
                ToolStripButton13.Enabled = False
            Case 214
                ToolStripButton11.Enabled = False
        End Select
    End Sub

    Private Sub frmReservationsAgreement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The agreement data is filled before the date pickers are touched, so the binding source
        ' already has a current item when ResetCurrentItem runs at the end of Load. Each adapter's
        ' connection is closed right after its fill.
        Me.AgreementTableAdapter.FillByOnRent(Me.ECar2011DataSet.Agreement)
        Me.AgreementTableAdapter.Connection.Close()
        Me.RefulOptionTableAdapter.Fill(Me.ECar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        PictureBox1.Image = My.Resources._00
        ' Reservation and Booking differ only in which radio button is checked. If Label3 matches
        ' none of the six texts, the radio buttons and the visibility of the number boxes stay as
        ' designed.
        If Label3.Text = "Reservation" Or Label3.Text = "预留" Then
            RadioButton1.Checked = True
            Label3.Visible = False
            TextBox2.Visible = False
            Label2.Visible = True
            TextBox1.Visible = True
            ToolStripButton10.Enabled = True
        End If
        If Label3.Text = "Booking" Or Label3.Text = "预订" Then
            RadioButton2.Checked = True
            Label3.Visible = False
            TextBox2.Visible = False
            Label2.Visible = True
            TextBox1.Visible = True
            ToolStripButton10.Enabled = True
        End If
        ' Check-out mode shows the contract number instead of the reservation number and turns
        ' ToolStripButton10 off. Because the permission loop runs afterwards, a user level
        ' containing ",217," enables that button again.
        If Label3.Text = "Check out" Or Label3.Text = "取车" Then
            RadioButton3.Checked = True

            Label3.Visible = True 'Display the contract number
            TextBox2.Visible = True
            Label2.Visible = False  'Hide the reservation number
            TextBox1.Visible = False

            ToolStripButton10.Enabled = False
        End If

        Dim Userlevel As String
        Dim i As Integer
        ' Reads the level string from frmLogin's Label3, so the login form's default instance must
        ' still hold it when this form loads.
        Userlevel = frmLogin.Label3.Text ' Receive the user level from Login page


        '''''''''''''''''get user level from frmLogin''''''''''''''
        If TextBox50.Text = "" Then

        End If
        If TextBox50.Text = "CheckOut" Or TextBox50.Text = "取车" Then

        End If
        ' Each code from 211 to 222 is looked up wrapped in commas, so the string needs a comma
        ' before and after every code. For example, ",212,218," enables ToolStripButton13,
        ' ToolStripButton1 and ToolStripButton6, while a string starting "212," without a leading
        ' comma never matches 212.
        For i = 211 To 222 Step 1
            If InStr(1, Userlevel, "," & i & ",", CompareMethod.Text) > 0 Then
                Call EnableMenu(i)
            Else
            End If
        Next i
        DateTimePicker8.Value = Now
        Dim dv As DateTime
        DateTimePicker8.ShowUpDown = True
        dv = DateTimePicker8.Value
        ' Rounds up to the next quarter hour and clears the seconds. For 10:07:42, min is 7,
        ' adding 8 minutes gives 10:15:42, and subtracting 42 seconds gives 10:15:00. When the
        ' minute is already a multiple of 15, nothing changes, so 10:15:42 keeps its seconds.
        Dim min As Integer = dv.Minute Mod 15
        If min > 0 Then
            DateTimePicker8.Value = DateTimePicker8.Value.AddMinutes(15 - min).AddSeconds(-dv.Second)

        End If


        ' Same rounding for the second picker. It reads Now separately, so both pickers normally
        ' land on the same quarter hour.
        DateTimePicker7.Value = Now
        Dim dv3 As DateTime
        DateTimePicker7.ShowUpDown = True
        dv3 = DateTimePicker7.Value
        Dim min1 As Integer = dv3.Minute Mod 15
        If min1 > 0 Then
            DateTimePicker7.Value = DateTimePicker7.Value.AddMinutes(15 - min1).AddSeconds(-dv3.Second)

        End If
        ' DateTimePicker8 and 7 are bound to PickupDate and ReturnDate: the agreement shown takes back
        ' its own times from the opening time set above.
        AgreementBindingSource.ResetCurrentItem()

        If TextBox59.Text = 0 Then
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    ''' <summary>
    ''' Colours rows alternately: even indexes, starting with the first row at 0, get AntiqueWhite
    ''' and odd indexes get PowderBlue. An empty grid is skipped.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If DataGridView1.RowCount = 0 Then Exit Sub
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub WZDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WZDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Same alternating colours as DataGridView1, but without the empty-grid check.
    ''' </summary>
    Private Sub WZDataGridView_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles WZDataGridView.CellFormatting

        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the invoice form modally; this form waits until it closes.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the selected charge row. An empty grid gets a "content is empty" warning and stops.
    ''' </summary>
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        If DataGridView1.Rows.Count = 0 Then
            Dim test As String = "内容为空! "
            MsgBox(test, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If

        ' Style 20 + 256 is Critical + YesNo + DefaultButton2, so the question ("are you sure you
        ' want to delete this record?") defaults to No.
        Dim msg As Object = MsgBox("您确定要删除该项记录?", 20 + 256, "Message")

        If msg = MsgBoxResult.Yes Then

            ' The record ID comes from the sixth column (index 5) of the current row and is
            ' converted to Decimal. After the delete, the grid is refilled for the contract number
            ' in TextBox2, so the removed row disappears.
            Me.ChargesTaxTableAdapter.DeleteQueryByID(CDec(DataGridView1.CurrentRow.Cells(5).Value.ToString()))
            MsgBox("删除成功。", MsgBoxStyle.Exclamation, "Message")


            Me.ChargesTaxTableAdapter.FillByNr(Me.ECar2011DataSet.ChargesTax, TextBox2.Text)
            Me.ChargesTaxTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Adding a charge needs a contract number; without one a warning ("contract number cannot
        ' be empty") is shown and no dialog opens.
        If TextBox2.Text = "" Then
            Dim test As String = "合同编号不能为空! "
            MsgBox(test, MsgBoxStyle.Exclamation, "Message")
            Exit Sub
        End If
        frmChargesTaxAdd.ShowDialog()
        ' Called directly after the modal dialog returns, so the charges list reloads even when
        ' activation alone would not trigger it.
        frmReservationsAgreement_Activated(sender, e)
    End Sub
    Private Sub frmReservationsAgreement_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub frmReservationsAgreement_InputLanguageChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.InputLanguageChangedEventArgs) Handles Me.InputLanguageChanged

    End Sub

    ''' <summary>
    ''' Runs each time this form becomes active again, and from ToolStripButton6 after the
    ''' frmChargesTaxAdd dialog closes. The charges list is reloaded for the current contract number,
    ''' so added rows appear without a manual refresh.
    ''' </summary>
    Private Sub frmReservationsAgreement_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' An empty TextBox2 still runs the query, with an empty contract number.
        Me.ChargesTaxTableAdapter.FillByNr(Me.ECar2011DataSet.ChargesTax, TextBox2.Text)
        Me.ChargesTaxTableAdapter.Connection.Close()
    End Sub
End Class
