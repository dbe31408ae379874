' Loads the YHDLJL1 and Employee tables when the form opens. It then reads a comma-wrapped list of
' codes from frmLogin.Label3 and turns on toolbar buttons for the codes it finds. ShowPo looks up
' one employee by name and copies that row's user name, Powers value and password into this form's
' text boxes. SetPower works the other way: it turns the checked state of the form's check boxes
' into a code string in TextBox4. That string uses the same ",n," wrapping that the load handler
' searches for.
Imports System.Data.OleDb
Partial Public Class frmPowers
    Inherits System.Windows.Forms.Form

    Private Sub frmPowers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '员工状态
        Me.YHDLJL1TableAdapter.Fill(Me.DataSet1.YHDLJL1)
        Me.YHDLJL1TableAdapter.Connection.Close()
        Try
            ' Any error from this fill is caught and shown in a message, then loading continues with
            ' whatever the Employee table holds.
            Me.EmployeeTableAdapter.Fill(Me.ECar2011DataSet.Employee)
            Me.EmployeeTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        End Try
        Call ShowPower()
        Dim sTmp As String
        ' Masks the toolbar password box, so the password that ShowPo writes into it shows as
        ' asterisks.
        ToolStripTextBox3.TextBox.PasswordChar = "*"c
        sTmp = frmLogin.Label3.Text
        ' Only 199 has an action in EnableMenu. The other codes in this range pass through with
        ' no effect.
        For i As Integer = 197 To 200
            ' Wrapping the code in commas stops partial matches. Searching ",199," in ",3,,199,"
            ' finds it, while ",19," would not match inside ",199,".
            If InStr(1, sTmp, "," & CStr(i) & ",", CompareMethod.Text) > 0 Then
                Call EnableMenu((i))
            Else
            End If
        Next i
    End Sub
    ''' <summary>
    ''' The only case enables ToolStripButton2. Codes without a case do nothing.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        Select Case i
            Case 199
                Me.ToolStripButton2.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Runs a parameterised query by employee name. OleDb binds the ? placeholder by position, and
    ''' a Nothing name is sent as an empty string.
    ''' </summary>
    Private Sub ShowPo(ByVal sEM As String)
        Try

            Using cn As New OleDbConnection(myConnection)
            cn.Open()

            Dim cm As New OleDbCommand("SELECT UserN,Powers,Password From employee where EmployeeName=?", cn)
            cm.Parameters.AddWithValue("?", If(sEM, ""))
            Using dr As OleDbDataReader = cm.ExecuteReader()
            Dim intRed, SP, iq, intRed1 As Integer
            SP = 0
            iq = 0
            Dim sPr As Decimal
            sPr = 0D
            Dim ii As Integer
            ii = 0
            ' Each row read overwrites the text boxes, so if several rows match, the last one read
            ' stays. If none match, the boxes keep their earlier text. Column indexes follow the
            ' SELECT order: 0 is UserN, 1 is Powers and 2 is Password.
            While dr.Read()
                TextBox1.Text = dr.GetValue(0).ToString
                ToolStripTextBox2.Text = dr.GetValue(0).ToString
                ToolStripTextBox3.Text = dr.GetValue(2).ToString
                Me.TextBox2.Text = dr.GetValue(1).ToString
                Me.TextBox3.Text = dr.GetValue(2).ToString
            End While
            End Using
            cn.Close()
            End Using
        Catch eex As System.Data.DBConcurrencyException
            MsgBox(eex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Message")

        End Try
    End Sub
    '设置权限
    Private Sub SetPower()

        '组合所有的CheckBox  
        Dim chkList As New List(Of CheckBox)
        ' The order of these calls fixes each check box's index in the power string. Within a
        ' group, the order is that of the group's Controls collection. Adding, removing or
        ' reordering boxes shifts the meaning of every later index.
        chkList.AddRange(GroupBox1.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox2.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox3.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox4.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox5.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox6.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox7.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox8.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox9.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox10.Controls.OfType(Of CheckBox)())

        chkList.AddRange(GroupBox11.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox12.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox13.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox14.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox15.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox16.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox17.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox18.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox19.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox20.Controls.OfType(Of CheckBox)())

        chkList.AddRange(GroupBox21.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox22.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox23.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox24.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox25.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox26.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox27.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox28.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox29.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox30.Controls.OfType(Of CheckBox)())

        chkList.AddRange(GroupBox31.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox32.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox33.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox34.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox35.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox36.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox37.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox38.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox39.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox40.Controls.OfType(Of CheckBox)())

        chkList.AddRange(GroupBox41.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox42.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox43.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox44.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox45.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox46.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox47.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox48.Controls.OfType(Of CheckBox)())
        chkList.AddRange(GroupBox49.Controls.OfType(Of CheckBox)())

        Dim sPower As String
        Dim ii As Integer
        ii = 0
        sPower = ""
        ' Expects at least 238 check boxes in the list. Indexes are zero-based, so checking only
        ' the first and third boxes gives ",0,,2,".
        For ii = 0 To 237
            If chkList(ii).Checked = True Then
                sPower = sPower & "," & CStr(ii) & ","
            End If
        Next
        ' Unchecked boxes add nothing, so if no box is checked the text box is set to an empty
        ' string.
        Me.TextBox4.Text = sPower



    End Sub

End Class
