' Runs a menu-style form made of picture-box tiles with caption labels. Mouse-enter handlers give
' each tile the hand cursor. Click handlers either switch the visible page of TabControl1 or open
' another form. Forms given MdiParent = frmMain before Show become child windows inside frmMain,
' while frmGYSLX, frmGYSDJ and frmCLSZ are shown without a parent being set here. EnableMenu is
' the only method here that changes Enabled. Until PictureBox131 is enabled, it raises neither
' Click nor MouseEnter, so its tile neither opens frmCus nor shows the hand cursor.
Imports DevComponents.DotNetBar
Imports System.Data.OleDb

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are WithEvents fields, so a method can attach to them with a Handles clause. Friend
    ''' makes them reachable from any code in the same assembly. ButtonItem is the
    ''' DevComponents.DotNetBar menu item type imported above; the labels and picture boxes are
    ''' standard Windows Forms controls.
    ''' </summary>
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' A Handles clause on a WithEvents field follows the field, not one object. Assigning a
    ''' different control to the field detaches the handlers from the old control and attaches them
    ''' to the new one. While the field is Nothing, nothing is hooked.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem

    ''' <summary>
    ''' This only ever enables controls. Cases 3 and 8 set Enabled to True, and
    ''' every other value of i leaves all controls unchanged, including 6, 7, negatives and values
    ''' above 8. Nothing here sets Enabled back to False.
    ''' </summary>
    Private Sub EnableMenu(ByVal i As Integer)
        ' Select Case in VB never falls through, so each of the empty branches (0, 1, 2, 4 and 5)
        ' ends the statement at once. Code added to one of them affects only that selector. For
        ' example, EnableMenu(3) runs only the PictureBox131 line, and EnableMenu(8) runs only the
        ' PictureBox117 line.
        Select Case i
            Case 0 ' Thuê xe

            Case 1 ' Khách hàng

            Case 2

            Case 3
                ' Setting Enabled to True again on an already enabled control changes nothing, so
                ' repeated calls with 3 are harmless. Enabling also lets the control raise Click
                ' and MouseEnter, which a disabled control does not. That is what allows
                ' PictureBox131_Click to open frmCus.
                PictureBox131.Enabled = True
            Case 4

            Case 5

            Case 8

                ' Only PictureBox117 is touched here; the blank line inside this Case has no
                ' effect. The value 8 is not adjacent to 5, so 6 and 7 reach Case Else, as the
                ' summary above describes.
                PictureBox117.Enabled = True
            Case Else
        End Select
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    Private Sub PictureBox41_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseEnter
        ' A control's Cursor property persists after the pointer leaves. Windows Forms applies it
        ' only while the pointer is over this control, so no MouseLeave handler is needed to
        ' restore the arrow. Every hover handler in this form relies on the same behaviour.
        PictureBox41.Cursor = Cursors.Hand
    End Sub


    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    Private Sub Label23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.MouseEnter
        Label23.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox45_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox45.MouseEnter
        ' The Me. prefix names the same field as the unqualified form used in the neighbouring
        ' handlers. Both spellings reach the same control.
        Me.PictureBox45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox47_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.MouseEnter
        Me.PictureBox47.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click

    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub

    Private Sub PictureBox49_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox49.MouseEnter
        Me.PictureBox49.Cursor = Cursors.Hand
    End Sub

    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Label25.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click

    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click

    End Sub

    Private Sub Label26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.MouseEnter
        Label26.Cursor = Cursors.Hand

    End Sub

    Private Sub PictureBox51_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox51.MouseEnter
        PictureBox51.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click

    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click

    End Sub

    Private Sub PictureBox55_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox55.MouseEnter
        Me.PictureBox55.Cursor = Cursors.Hand
    End Sub

    Private Sub Label28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.MouseEnter
        Label28.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click

    End Sub

    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click

    End Sub

    Private Sub Label27_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.MouseEnter
        Label27.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox53_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox53.MouseEnter
        PictureBox53.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    Private Sub PictureBox43_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.MouseEnter
        Me.PictureBox43.Cursor = Cursors.Hand
    End Sub

    Private Sub Label22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        Label22.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectTab makes TabPage8 the visible page of TabControl1 and raises that control's
        ' Deselecting, Deselected, Selecting and Selected events. A handler for those events can
        ' therefore cancel or react to this switch. Clicking while TabPage8 is already showing
        ' leaves the selection as it is.
        TabControl1.SelectTab(TabPage8)
    End Sub

    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler and the three after it follow the same one-line pattern, each mapping one
        ' picture to one page. Picture 64 goes to TabPage5, 65 to TabPage6, 63 to TabPage3 and 58
        ' to TabPage7. To change where a tile leads, change the page argument.
        TabControl1.SelectTab(TabPage5)
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage6)
    End Sub

    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage3)
    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage7)
    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PictureBox69 and PictureBox71 both select TabPage9, so the two pictures are
        ' interchangeable routes to the same page. A change of target has to be made in both
        ' handlers to keep them in step.
        TabControl1.SelectTab(TabPage9)
    End Sub

    Private Sub PictureBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage9)
    End Sub

    Private Sub PictureBox116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.Click
        ' MdiParent is set before Show so that frmEmployee opens as a child inside frmMain.
        ' frmMain must have IsMdiContainer set to True; otherwise Windows Forms throws an
        ' ArgumentException on this assignment. Show is non-modal and returns at once, so this
        ' form stays usable while the child is open.
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    Private Sub PictureBox72_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox72.MouseEnter
        PictureBox72.Cursor = Cursors.Hand
    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub

    Private Sub Label35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.MouseEnter

    End Sub

    Private Sub PictureBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.Click
        ' This uses the same MDI-child pattern as PictureBox72_Click, here for frmCompanyInfor,
        ' with the assignment kept ahead of Show. Each click reaches whatever object
        ' frmCompanyInfor refers to at that moment, so repeated clicks act on that same object
        ' rather than building a new one here.
        frmCompanyInfor.MdiParent = frmMain
        frmCompanyInfor.Show()
    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click

    End Sub

    Private Sub PictureBox76_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox76.MouseEnter
        PictureBox76.Cursor = Cursors.Hand
    End Sub

    Private Sub Label37_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label37.MouseEnter
        Label37.Cursor = Cursors.Hand

    End Sub

    Private Sub Label39_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label39.MouseEnter
        Label39.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox80_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox80.MouseEnter
        PictureBox80.Cursor = Cursors.Hand
    End Sub

    Private Sub Label38_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label38.MouseEnter
        Label38.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox78_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox78.MouseEnter
        PictureBox78.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.Click
        ' frmGeneralOptions is opened the same way as the other MDI children. Because Show does
        ' not block, the user can click further tiles while this window is open, and several
        ' children can be open at once inside frmMain.
        frmGeneralOptions.MdiParent = frmMain
        frmGeneralOptions.Show()
    End Sub

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click

    End Sub

    Private Sub PictureBox74_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox74.MouseEnter
        PictureBox74.Cursor = Cursors.Hand
    End Sub

    Private Sub Label36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label36.MouseEnter
        Label36.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox92.Click
        ' No MdiParent is assigned here, so frmGYSLX is shown with whatever parent setting it
        ' already has, not forced into frmMain. Show on a form that is already visible leaves it
        ' visible.
        frmGYSLX.Show()
    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click
        ' The caption label opens the same form as PictureBox92, so clicking either the icon or
        ' its text gives the same result.
        frmGYSLX.Show()
    End Sub

    Private Sub PictureBox92_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox92.MouseEnter
        PictureBox92.Cursor = Cursors.Hand
    End Sub

    Private Sub Label45_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label45.MouseEnter
        Label45.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox94.Click
        ' frmGYSDJ is shown without an MdiParent assignment, the same way as frmGYSLX above. Its
        ' hover handler, PictureBox94_MouseEnter, sits further down the class; method order in a
        ' class does not affect Handles wiring.
        frmGYSDJ.Show()
    End Sub

    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click

    End Sub

    Private Sub PictureBox96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox96.Click
        ' PictureBox96 also opens frmGYSLX, making it the third control here that leads to that
        ' form, after PictureBox92 and Label45.
        frmGYSLX.Show()
    End Sub

    Private Sub PictureBox96_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox96.MouseEnter
        PictureBox96.Cursor = Cursors.Hand
    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click

    End Sub

    Private Sub Label47_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label47.MouseEnter

    End Sub

    Private Sub Label41_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label41.MouseEnter
        Label41.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox84_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox84.MouseEnter
        PictureBox84.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox90.Click

    End Sub

    Private Sub PictureBox90_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox90.MouseEnter
        PictureBox90.Cursor = Cursors.Hand
    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click

    End Sub

    Private Sub Label43_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label43.MouseEnter
        Label43.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox82.Click
        ' This opens frmTaxandCharges as an MDI child of frmMain. The same container rule applies
        ' as for frmEmployee: frmMain must be an MDI container before this assignment runs.
        frmTaxandCharges.MdiParent = frmMain
        frmTaxandCharges.Show()
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    Private Sub PictureBox82_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox82.MouseEnter
        PictureBox82.Cursor = Cursors.Hand
    End Sub

    Private Sub Label40_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label40.MouseEnter

    End Sub

    Private Sub PictureBox147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This shows frmCLSZ without assigning a parent, like the frmGYSLX handlers. The forms
        ' opened from this class therefore fall into two groups: children placed inside frmMain,
        ' and forms shown with their own parent setting.
        frmCLSZ.Show()
    End Sub

    Private Sub Label93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label93_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label93.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox147_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox147.MouseEnter
        PictureBox147.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox145_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox145.Cursor = Cursors.Hand
    End Sub

    Private Sub Label91_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label91.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label89_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label89.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox143_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox143.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox144_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox144.Cursor = Cursors.Hand
    End Sub

    Private Sub Label90_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label90.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label92_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label92.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox146_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox146.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox70_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox70.Cursor = Cursors.Hand
    End Sub

    Private Sub Label51_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label51.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox94_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox94.MouseEnter
        ' This is the hover handler for the tile that opens frmGYSDJ, and Label46_MouseEnter below
        ' gives its caption the same cursor.
        PictureBox94.Cursor = Cursors.Hand
    End Sub

    Private Sub Label46_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label46.MouseEnter
        Label46.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox67_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox67.Cursor = Cursors.Hand
    End Sub

    Private Sub Label34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Label34.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox131.Click
        ' frmCus opens as an MDI child. This click only fires while PictureBox131 is enabled,
        ' which EnableMenu case 3 guarantees.
        frmCus.MdiParent = frmMain
        frmCus.Show()
    End Sub

    Private Sub Label79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label79.Click

    End Sub

    Private Sub Label79_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label79.MouseEnter
        Label79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox131_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox131.MouseEnter
        ' This handler only runs while PictureBox131 is enabled, because disabled controls raise
        ' no MouseEnter. Its hand cursor therefore appears only after EnableMenu(3), or if the
        ' control is enabled by other means.
        PictureBox131.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox152.Click
        ' frmBXGS follows the MDI-child pattern. MdiParent is assigned on every click, so the form
        ' is placed inside frmMain each time the tile is used.
        frmBXGS.MdiParent = frmMain
        frmBXGS.Show()
    End Sub

    Private Sub Label98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label98.Click

    End Sub

    Private Sub PictureBox152_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox152.MouseEnter
        PictureBox152.Cursor = Cursors.Hand
    End Sub

    Private Sub Label98_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label98.MouseEnter

    End Sub

    Private Sub PictureBox151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox151.Click

    End Sub

    Private Sub Label97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label97.Click

    End Sub


    Private Sub Label97_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label97.MouseEnter
        Label97.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox151_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox151.MouseEnter
        PictureBox151.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox117.Click
    End Sub

    Private Sub Label74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label74.Click

    End Sub

    Private Sub PictureBox117_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox117.MouseEnter
        ' PictureBox117 shows the hand cursor only after EnableMenu case 8 has enabled it, if it
        ' started disabled.
        PictureBox117.Cursor = Cursors.Hand
    End Sub

    Private Sub Label74_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label74.MouseEnter
        Label74.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox119.Click
    End Sub

    Private Sub Label75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label75.Click

    End Sub

    Private Sub Label75_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label75.MouseEnter
        Label75.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox119_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox119.MouseEnter
        PictureBox119.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox129.Click

    End Sub

    Private Sub Label82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label82.Click

    End Sub

    Private Sub Label82_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label82.MouseEnter
        Label82.Cursor = Cursors.Hand

    End Sub

    Private Sub PictureBox129_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox129.MouseEnter
        PictureBox129.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox124.Click

    End Sub

    Private Sub Label77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label77.Click

    End Sub

    Private Sub PictureBox124_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox124.MouseEnter
        PictureBox124.Cursor = Cursors.Hand
    End Sub

    Private Sub Label77_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label77.MouseEnter
        Label77.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox121.Click

    End Sub

    Private Sub Label76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label76.Click

    End Sub

    Private Sub Label76_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label76.MouseEnter
        ' MouseEnter fires every time the pointer crosses into the control, so this assignment
        ' repeats on each entry with the same value. The repetition is harmless, and it restores
        ' the hand cursor even if Label76.Cursor was changed in between.
        Label76.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox121_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox121.MouseEnter
        PictureBox121.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox137.Click

    End Sub

    Private Sub Label83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83.Click

    End Sub

    Private Sub Label83_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label83.MouseEnter
        Label83.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox137_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox137.MouseEnter
        ' This is the last of the picture hover handlers. Like the others, it sets only the Cursor
        ' property and leaves Enabled, visibility and tab selection untouched, so adding or
        ' removing such a handler cannot change what a click does.
        PictureBox137.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox75.Click
        ' frmBook opens inside frmMain. The MdiParent assignment must stay before Show so
        ' the form is never briefly shown as a top-level window.
        frmBook.MdiParent = frmMain
        frmBook.Show()
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click

    End Sub


End Class
