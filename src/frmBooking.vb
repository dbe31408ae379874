' Sets up a booking form when it opens. It loads customer, refuel-option, charge and tax tables
' into datasets, then copies the delivery and pickup dates, the return office and several text
' values from frmNewAgreement1 into its own controls. It puts a random number for the bar code
' into TextBox2, drawn from a cryptographic generator, and fills TextBox63 with an amount chosen
' by the fuel type in ComboBox7. The load handler ends with RateCalculations, so that call sees
' the copied values and TextBox63 already set. frmNewAgreement1 must hold its values before this
' form loads, because they are read only once here.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar
Imports eCar2011.DataSet1
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Text
Partial Public Class frmBooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control and data-component fields. WithEvents lets Handles clauses in the class bind to
    ''' their events.
    ''' </summary>
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As eCar2011.eCar2011DataSetTableAdapters.DataTable1TableAdapter
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents AxBarCodeWiz3 As AxBARCODEWIZLib.AxBarCodeWiz
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents DataSet1 As eCar2011.DataSet1
    Friend WithEvents Customer2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Customer2TableAdapter As eCar2011.DataSet1TableAdapters.Customer2TableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalculationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValuesInDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Form Load returns a random number to be used as bar code"
    ''' <summary>
    ''' Fills four bytes from RNGCryptoServiceProvider and reads them as one Int32, so any value
    ''' from Integer.MinValue to Integer.MaxValue can come back, negative ones included.
    ''' </summary>
    Private Shared Function GetRandomSeed() As Integer
        Dim bytes(3) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(bytes)
        End Using
        Return BitConverter.ToInt32(bytes, 0)
    End Function

    Private Sub frmBooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter's connection is closed right after its Fill, before the next adapter loads
        ' its table.
        Me.Customer2TableAdapter.Fill(Me.DataSet1.Customer2)
        Me.Customer2TableAdapter.Connection.Close()

        Me.RefulOptionTableAdapter.Fill(Me.ECar2011DataSet.RefulOption)
        Me.RefulOptionTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.ECar2011DataSet.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()
        Me.ChargesTaxTableAdapter.Fill(Me.ECar2011DataSet2.ChargesTax)
        Me.ChargesTaxTableAdapter.Connection.Close()
        Me.GeneralOptionsTableAdapter.Fill(Me.ECar2011DataSet.GeneralOptions)
        Me.GeneralOptionsTableAdapter.Connection.Close()
        Me.TaxAndChargesTableAdapter.Fill(Me.ECar2011DataSet.TaxAndCharges)
        Me.TaxAndChargesTableAdapter.Connection.Close()
        ' PLShow and RLShow run only after all six tables have been filled.
        Call Me.PLShow()
        Call Me.RLShow()

        PictureBox1.Image = My.Resources._12
        Button3.Enabled = True

        'get correct time for reservation after next 15 minutes
        DateTimePicker8.Value = Now
        DateTimePicker8.ShowUpDown = True
        Dim mTime As DateTime = (DateTimePicker8.Value)
        ' Rounds up to the next quarter hour. At 10:07:42 the remainder is 7, so 8 minutes are
        ' added and 42 seconds taken off, giving 10:15:00 with any milliseconds kept. At 10:15:42
        ' the remainder is 0 and the time stays as it is, seconds included.
        Dim reminder As Integer = mTime.Minute Mod 15
        If reminder > 0 Then
            DateTimePicker8.Value = DateTimePicker8.Value.AddMinutes(15 - reminder).AddSeconds(mTime.Second * -1)
        End If

        ' Applies the same quarter-hour rounding to DateTimePicker7.
        DateTimePicker7.Value = Now
        DateTimePicker7.ShowUpDown = True
        Dim mTime2 As DateTime = (DateTimePicker7.Value)
        Dim reminder2 As Integer = mTime2.Minute Mod 15
        If reminder2 > 0 Then
            DateTimePicker7.Value = DateTimePicker7.Value.AddMinutes(15 - reminder2).AddSeconds(mTime2.Second * -1)
        End If

        'show delivery and pick dates from new agreemnt 2nd page after changes during editing
        DateTimePicker5.Value = frmNewAgreement1.DateTimePicker1.Value
        ' These assignments overwrite DateTimePicker8 and DateTimePicker7 with the values held on
        ' frmNewAgreement1, after the rounding above has run.
        DateTimePicker8.Value = frmNewAgreement1.DateTimePicker3.Value
        DateTimePicker6.Value = frmNewAgreement1.DateTimePicker2.Value
        DateTimePicker7.Value = frmNewAgreement1.DateTimePicker4.Value

        'show return office from new agreemnt 2nd page during editing
        ComboBox2.Text = frmNewAgreement1.TextBox7.Text

        Call Me.DepositMethodShow()

        'get "Random" Password for bar code
        Dim seedRandom As Random = New Random(15)
        ' Widening to Long before Math.Abs matters. Math.Abs of Integer.MinValue as an Integer
        ' throws OverflowException, but as a Long it gives 2147483648. The text is therefore a
        ' whole number from 0 to 2147483648.
        TextBox2.Text = Math.Abs(CLng(GetRandomSeed()))

        TextBox3.Text = frmNewAgreement1.TextBox9.Text
        TextBox4.Text = frmNewAgreement1.TextBox8.Text
        TextBox5.Text = frmNewAgreement1.TextBox4.Text
        TextBox6.Text = frmNewAgreement1.TextBox5.Text
        TextBox7.Text = frmNewAgreement1.TextBox6.Text

        'open old agreement to calculate for cars
        If ComboBox7.Text = "汽油" Then
            ' Multiplies TextBox62 by TextBox59 twelfths by the rate in TextBox65. For example,
            ' 40, 6 and 7.5 give 40 * 0.5 * 7.5 = 150, which FormatCurrency writes with two
            ' decimals in the current culture's currency format. VB's / is floating-point
            ' division, so 6 / 12 stays 0.5. CInt and CSng throw InvalidCastException on
            ' non-numeric text, and CInt rounds half to even, so "6.5" becomes 6.
            TextBox63.Text = (CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox65.Text))
            TextBox63.Text = FormatCurrency((TextBox63.Text), 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If

        If ComboBox7.Text = "柴油" Then
            ' Uses the same formula as above, but the rate comes from TextBox64.
            TextBox63.Text = (CInt(TextBox62.Text) * (CInt(TextBox59.Text) / 12) * CSng(TextBox64.Text))
            TextBox63.Text = FormatCurrency((TextBox63.Text), 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If


        ' For "其它", "纯电动" and "混动" the amount is fixed at zero and shown as currency. Any other
        ' text in ComboBox7 leaves TextBox63 as it was.
        If ComboBox7.Text = "其它" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency((TextBox63.Text), 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If

        If ComboBox7.Text = "纯电动" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency((TextBox63.Text), 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If

        If ComboBox7.Text = "混动" Then
            TextBox63.Text = 0
            TextBox63.Text = FormatCurrency((TextBox63.Text), 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        End If
        ' RateCalculations runs last, so it reads TextBox63 and the values copied from
        ' frmNewAgreement1.
        Call RateCalculations()


    End Sub

#End Region

End Class
