' Backs the reservations-and-agreements form with list filters, currency formatting of amount
' boxes, a status image picker and Excel export. Each toolbar filter button retitles the form and
' refills the Agreement table in the typed dataset through its table adapter, then closes the
' adapter's connection. The grid bound to that table is what the export later reads row by row.
' Amount text boxes reformat themselves as currency each time their text changes, and a numeric
' code box swaps the picture shown beside it.
Imports System.Data.SqlClient
Imports System.IO
Partial Public Class frmReservationsAgreement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to the grid and these text
    ''' boxes.
    ''' </summary>
    Friend WithEvents WZDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These text boxes hold amounts, and each one reformats itself as currency in its own
    ''' TextChanged handler below.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Maps a numeric code from 0 to 12 onto a fixed picture in PictureBox2. Comparing Text with an
    ''' integer converts the text to a number, so "3" picks the image for code 3. A value outside 0
    ''' to 12 leaves the current picture in place. Non-numeric text throws a cast exception, which
    ''' the empty Catch swallows.
    ''' </summary>
    Private Sub TextBox65_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        Try
            If TextBox65.Text = 1 Then
                Me.PictureBox2.Image = My.Resources._01
            End If
            If TextBox65.Text = 0 Then
                Me.PictureBox2.Image = My.Resources._00
            End If
            If TextBox65.Text = 2 Then
                Me.PictureBox2.Image = My.Resources._021
            End If
            If TextBox65.Text = 3 Then
                Me.PictureBox2.Image = My.Resources._031
            End If
            If TextBox65.Text = 4 Then
                Me.PictureBox2.Image = My.Resources._041
            End If
            If TextBox65.Text = 5 Then
                Me.PictureBox2.Image = My.Resources._05
            End If
            If TextBox65.Text = 6 Then
                Me.PictureBox2.Image = My.Resources._06
            End If
            If TextBox65.Text = 7 Then
                Me.PictureBox2.Image = My.Resources._07
            End If
            If TextBox65.Text = 8 Then
                Me.PictureBox2.Image = My.Resources._08
            End If
            If TextBox65.Text = 9 Then
                Me.PictureBox2.Image = My.Resources._09
            End If
            If TextBox65.Text = 10 Then
                Me.PictureBox2.Image = My.Resources._10
            End If
            If TextBox65.Text = 11 Then
                Me.PictureBox2.Image = My.Resources._11
            End If
            If TextBox65.Text = 12 Then
                Me.PictureBox2.Image = My.Resources._12
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Serialises the bitmap as BMP into a memory stream and copies the whole stream into a new
    ''' array.
    ''' </summary>
    Public Function GetByteArrayFromImage(ByVal img As Bitmap) As Byte()
        Dim ms As New MemoryStream()
        img.Save(ms, Imaging.ImageFormat.Bmp)
        ' The upper bound is Length - 1, so the array has exactly Length elements.
        Dim byt(CInt(ms.Length - 1)) As Byte
        ' Save leaves the stream position at the end, so the stream must be rewound before Read,
        ' or nothing would be copied.
        ms.Seek(0, System.IO.SeekOrigin.Begin)
        ms.Read(byt, 0, CInt(ms.Length))
        Return byt
    End Function

    ''' <summary>
    ''' Opens the agreement print form modally, so this form waits until that form closes.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        frmAgreementPrint.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports every grid row to an Excel workbook through Office interop, at a path the user
    ''' chooses.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim apList As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim odlg As New SaveFileDialog
            odlg.Filter = "Excel(.xls)|*.xls"
            ' Cancelling the dialog leaves before Excel is started, so Finally has nothing to
            ' quit.
            If odlg.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            Dim execelfilename As String = odlg.FileName

            apList = New Microsoft.Office.Interop.Excel.Application
            Dim i, j As Integer

            ' With alerts off, Excel shows no prompts, including none on Quit for the unsaved
            ' workbook.
            apList.DisplayAlerts = False
            apList.Workbooks.Add(True)
            apList.Visible = False
            ' Row 1 holds the column headers. Excel cells are 1-based, so grid column 0 goes to
            ' sheet column 1.
            For i = 0 To WZDataGridView.Columns.Count - 1
                apList.Cells(1, i + 1) = WZDataGridView.Columns(i).HeaderText
            Next
            For i = 0 To WZDataGridView.Rows.Count - 1
                For j = 0 To WZDataGridView.Columns.Count - 1
                    ' Data starts at sheet row 2, under the headers, so grid row 0, column 2 lands
                    ' in cell (2, 3). A cell whose Value is Nothing makes ToString throw. The loop
                    ' then ends in the general Catch, and no file is saved.
                    apList.Cells(i + 2, j + 1) = WZDataGridView.Item(j, i).Value.ToString

                    ' Debug.Print is compiled only into debug builds.
                    Debug.Print(WZDataGridView.Item(j, i).Value.ToString)
                Next j
            Next i

            ' SaveCopyAs writes the workbook under the chosen name, while the in-memory workbook
            ' itself stays unsaved.
            apList.Workbooks(1).SaveCopyAs(execelfilename)
        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "Message")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Message")
        Finally
            ' Quit runs after both success and failure, so the hidden Excel instance is closed.
            ' The check skips Quit when a failure came before Excel was created.
            If apList IsNot Nothing Then
                apList.Quit()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Rewrites the text as currency with two decimals and a leading zero for fractions, so 0.5 is
    ''' shown as 0.50 with the local currency symbol. Setting Text here raises TextChanged again.
    ''' Text that cannot be read as a number makes FormatCurrency throw, and the empty Catch leaves
    ''' the typed text as it is. The handlers below repeat this pattern for their own boxes.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        Try
            TextBox16.Text = FormatCurrency(TextBox16.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each filter button sets the form caption and refills the Agreement table with one named
    ''' adapter query, so the grid bound to that table shows that subset.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        Me.Text = "在租合同"
        AgreementTableAdapter.FillByOnRent(ECar2011DataSet.Agreement)
        ' The adapter connection is closed explicitly after each fill, as in the other filter
        ' buttons and the date form.
        AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        Try
            TextBox19.Text = FormatCurrency(TextBox19.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        Try
            TextBox20.Text = FormatCurrency(TextBox20.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        Try
            TextBox21.Text = FormatCurrency(TextBox21.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        Try
            TextBox22.Text = FormatCurrency(TextBox22.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        Try
            TextBox26.Text = FormatCurrency(TextBox26.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        Try
            TextBox27.Text = FormatCurrency(TextBox27.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        Try
            TextBox61.Text = FormatCurrency(TextBox61.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox60_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        Try
            TextBox60.Text = FormatCurrency(TextBox60.Text, 2, TriState.True, TriState.UseDefault, TriState.UseDefault)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        Me.Text = "今日取车合同"
        AgreementTableAdapter.FillByTodaysPickup(ECar2011DataSet.Agreement)
        AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        Me.Text = "今日还车合同"
        AgreementTableAdapter.FillByTodaysReturn(ECar2011DataSet.Agreement)
        AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        Me.Text = "逾期合同"
        AgreementTableAdapter.FillByRentOverDue(ECar2011DataSet.Agreement)
        AgreementTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton19.Click
        Me.Text = "欠费合同"
        AgreementTableAdapter.FillByPendingPay(ECar2011DataSet.Agreement)
        AgreementTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Disposing in Closing releases the form and its controls. Because forms here are reached
    ''' through their default instances, the next use of the form name creates a fresh instance with
    ''' a new dataset.
    ''' </summary>
    Private Sub frmReservationsAgreement_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Me.Dispose()

    End Sub

    Private Sub ToolStripButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton20.Click
        Me.Text = "已完成合同"
        AgreementTableAdapter.FillByComplete(ECar2011DataSet.Agreement)
        AgreementTableAdapter.Connection.Close()
    End Sub
End Class
