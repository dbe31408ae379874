' Acts as a launcher panel in which clicks on picture boxes, sidebar buttons and button items open
' other forms of the program, either as MDI children of frmMain, as modal dialogs, or as free
' top-level windows. Each target form is reached through its Visual Basic default instance, so
' repeated clicks, and different controls that name the same form, all share one instance of that
' form. On load, a comma-wrapped digit list read from frmLogin decides which menu numbers are
' passed to EnableMenu. On each activation, the first sub-item of sideBarPanelItem1 is switched on
' when PictureBox131 is enabled. Sidebar panel items switch TabControl1 to a fixed tab page, and
' MouseEnter handlers give many icons and labels a hand cursor.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Control.Cursor is only shown while the pointer is over that control, so setting it on entry
    ''' is enough. No MouseLeave handler is needed to bring the arrow back elsewhere, and every
    ''' hover handler in this class relies on the same behaviour.
    ''' </summary>
    Private Sub PictureBox75_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox75.MouseEnter
        PictureBox75.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The assignment repeats on every entry. Assigning the same cursor a second time changes
    ''' nothing, so the handler does no harm no matter how often the pointer crosses the label.
    ''' </summary>
    Private Sub Label42_MouseEnter(sender As Object, e As EventArgs) Handles Label42.MouseEnter
        Label42.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox104_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label48_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label48_MouseEnter(sender As Object, e As EventArgs)
        Label48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox104_MouseEnter(sender As Object, e As EventArgs)
        PictureBox104.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox88_Click(sender As Object, e As EventArgs) Handles PictureBox88.Click
        ' Setting MdiParent before Show makes frmVehicle open inside frmMain's client area, and
        ' frmMain must be an MDI container or this assignment throws. Because frmVehicle is the
        ' default instance, bDrafts_Click opens this very same window.
        frmVehicle.MdiParent = frmMain
        ' A second click while the window is open reuses the existing instance rather than
        ' creating another. Once the user closes it, the form is disposed, and the next access to
        ' the default instance creates a fresh, empty one.
        frmVehicle.Show()
    End Sub

    Private Sub Label44_Click(sender As Object, e As EventArgs) Handles Label44.Click

    End Sub

    Private Sub PictureBox88_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox88.MouseEnter
        PictureBox88.Cursor = Cursors.Hand
    End Sub

    Private Sub Label44_MouseEnter(sender As Object, e As EventArgs) Handles Label44.MouseEnter
        Label44.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox153_Click(sender As Object, e As EventArgs) Handles PictureBox153.Click

        ' The dialog is shown modally without an MdiParent, because a form displayed with
        ' ShowDialog cannot be an MDI child. This handler blocks until the dialog closes. A form
        ' closed after ShowDialog is hidden rather than disposed, so the next click, from here or
        ' from ButtonItem11_Click, reopens the same instance with its earlier field values.
        frmRefuelingOption.ShowDialog()

    End Sub

    Private Sub Label99_Click(sender As Object, e As EventArgs) Handles Label99.Click

    End Sub

    Private Sub PictureBox153_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox153.MouseEnter
        PictureBox153.Cursor = Cursors.Hand
    End Sub

    Private Sub Label99_MouseEnter(sender As Object, e As EventArgs) Handles Label99.MouseEnter
        Label99.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox140_Click(sender As Object, e As EventArgs) Handles PictureBox140.Click

    End Sub

    Private Sub Label85_Click(sender As Object, e As EventArgs) Handles Label85.Click

    End Sub

    Private Sub Label85_MouseEnter(sender As Object, e As EventArgs) Handles Label85.MouseEnter
        Label85.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox140_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox140.MouseEnter
        PictureBox140.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox57_Click(sender As Object, e As EventArgs) Handles PictureBox57.Click

    End Sub

    Private Sub Label29_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox57_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox57.MouseEnter
        PictureBox57.Cursor = Cursors.Hand
    End Sub

    Private Sub Label29_MouseEnter(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox59_Click(sender As Object, e As EventArgs) Handles PictureBox59.Click

    End Sub

    Private Sub Label30_Click(sender As Object, e As EventArgs) Handles Label30.Click

    End Sub

    Private Sub Label30_MouseEnter(sender As Object, e As EventArgs) Handles Label30.MouseEnter
        Label30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox59_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox59.MouseEnter
        PictureBox59.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox154_Click(sender As Object, e As EventArgs) Handles PictureBox154.Click

    End Sub

    Private Sub Label100_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox154_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox154.MouseEnter
        PictureBox154.Cursor = Cursors.Hand
    End Sub

    Private Sub Label100_MouseEnter(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox155_Click(sender As Object, e As EventArgs) Handles PictureBox155.Click

    End Sub

    Private Sub Label101_Click(sender As Object, e As EventArgs) Handles Label101.Click

    End Sub

    Private Sub Label101_MouseEnter(sender As Object, e As EventArgs) Handles Label101.MouseEnter
        Label101.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox155_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox155.MouseEnter
        PictureBox155.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox136_Click(sender As Object, e As EventArgs) Handles PictureBox136.Click

    End Sub

    Private Sub Label87_Click(sender As Object, e As EventArgs) Handles Label87.Click

    End Sub

    Private Sub Label87_MouseEnter(sender As Object, e As EventArgs) Handles Label87.MouseEnter
        Label87.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox136_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox136.MouseEnter
        PictureBox136.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox149_Click(sender As Object, e As EventArgs) Handles PictureBox149.Click

    End Sub

    Private Sub Label95_MouseEnter(sender As Object, e As EventArgs) Handles Label95.MouseEnter
        Label95.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox149_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox149.MouseEnter
        PictureBox149.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox148_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox148.MouseEnter
        PictureBox148.Cursor = Cursors.Hand
    End Sub

    Private Sub Label94_MouseEnter(sender As Object, e As EventArgs) Handles Label94.MouseEnter
        Label94.Cursor = Cursors.Hand
    End Sub

    Private Sub Label96_MouseEnter(sender As Object, e As EventArgs) Handles Label96.MouseEnter
        Label96.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox150_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox150.MouseEnter
        PictureBox150.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox99_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox99.MouseEnter
        PictureBox99.Cursor = Cursors.Hand
    End Sub

    Private Sub Label64_MouseEnter(sender As Object, e As EventArgs) Handles Label64.MouseEnter
        Label64.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmDBPrint gets no MdiParent, so it opens as a separate modeless top-level window outside
    ''' frmMain's client area. ButtonItem26_Click opens it the same way, so a change to how it opens
    ''' belongs in both handlers.
    ''' </summary>
    Private Sub PictureBox103_Click(sender As Object, e As EventArgs) Handles PictureBox103.Click
        frmDBPrint.Show()
    End Sub

    Private Sub Label62_MouseEnter(sender As Object, e As EventArgs) Handles Label62.MouseEnter
        Label62.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox103_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox103.MouseEnter
        PictureBox103.Cursor = Cursors.Hand
    End Sub

    Private Sub Label54_MouseEnter(sender As Object, e As EventArgs) Handles Label54.MouseEnter
        Label54.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox79_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox79.MouseEnter
        PictureBox79.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox112_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox112.MouseEnter
        PictureBox112.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox89_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox89.MouseEnter
        PictureBox89.Cursor = Cursors.Hand
    End Sub

    Private Sub Label59_MouseEnter(sender As Object, e As EventArgs) Handles Label59.MouseEnter
        Label59.Cursor = Cursors.Hand
    End Sub

    Private Sub Label67_MouseEnter(sender As Object, e As EventArgs) Handles Label67.MouseEnter
        Label67.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox105_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox105.MouseEnter
        PictureBox105.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox111_Click(sender As Object, e As EventArgs) Handles PictureBox111.Click

    End Sub

    Private Sub PictureBox111_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox111.MouseEnter
        PictureBox111.Cursor = Cursors.Hand
    End Sub

    Private Sub Label68_MouseEnter(sender As Object, e As EventArgs) Handles Label68.MouseEnter
        Label68.Cursor = Cursors.Hand
    End Sub

    Private Sub Label86_MouseEnter(sender As Object, e As EventArgs)
        Label86.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox122_MouseEnter(sender As Object, e As EventArgs)
        PictureBox122.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox114_Click(sender As Object, e As EventArgs) Handles PictureBox114.Click

    End Sub

    Private Sub PictureBox114_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox114.MouseEnter
        PictureBox114.Cursor = Cursors.Hand
    End Sub

    Private Sub Label73_MouseEnter(sender As Object, e As EventArgs) Handles Label73.MouseEnter
        Label73.Cursor = Cursors.Hand
    End Sub

    Private Sub Label60_MouseEnter(sender As Object, e As EventArgs) Handles Label60.MouseEnter
        Label60.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox91_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox91.MouseEnter
        PictureBox91.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox93_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox93.MouseEnter
        PictureBox93.Cursor = Cursors.Hand
    End Sub

    Private Sub Label61_MouseEnter(sender As Object, e As EventArgs) Handles Label61.MouseEnter
        Label61.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox66_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox66.MouseEnter
        PictureBox66.Cursor = Cursors.Hand
    End Sub

    Private Sub Label102_MouseEnter(sender As Object, e As EventArgs) Handles Label102.MouseEnter
        Label102.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox161_Click(sender As Object, e As EventArgs) Handles PictureBox161.Click
        ' The same MDI-child pattern is used in bJournal_Click, which opens this same frmOtherFee
        ' instance. If the opening style changes, both handlers must change together, or the two
        ' entry points will show the form differently.
        frmOtherFee.MdiParent = frmMain
        frmOtherFee.Show()
    End Sub

    Private Sub PictureBox161_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox161.MouseEnter
        PictureBox161.Cursor = Cursors.Hand
    End Sub

    Private Sub Label33_MouseEnter(sender As Object, e As EventArgs) Handles Label33.MouseEnter
        Label33.Cursor = Cursors.Hand
    End Sub

    Private Sub Label104_MouseEnter(sender As Object, e As EventArgs) Handles Label104.MouseEnter
        Label104.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox73_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox73.MouseEnter
        PictureBox73.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox68_Click(sender As Object, e As EventArgs) Handles PictureBox68.Click
        ' frmBXTB is opened identically from bSentItems_Click and PictureBox11_Click_1, so three
        ' controls lead to one shared instance.
        frmBXTB.MdiParent = frmMain
        frmBXTB.Show()
    End Sub

    Private Sub PictureBox68_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox68.MouseEnter
        PictureBox68.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click

    End Sub

    Private Sub Label32_MouseEnter(sender As Object, e As EventArgs) Handles Label32.MouseEnter
        Label32.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox30_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox30.MouseEnter
        PictureBox30.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox188_MouseEnter(sender As Object, e As EventArgs)
        PictureBox188.Cursor = Cursors.Hand
    End Sub

    Private Sub Label118_MouseEnter(sender As Object, e As EventArgs)
        Label118.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox190_Click(sender As Object, e As EventArgs) Handles PictureBox190.Click
        ' frmYDD is opened only from this picture box within this class, so this is the single
        ' place that decides it becomes an MDI child of frmMain.
        frmYDD.MdiParent = frmMain
        frmYDD.Show()
    End Sub

    Private Sub PictureBox190_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox190.MouseEnter
        PictureBox190.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox167_Click(sender As Object, e As EventArgs) Handles PictureBox167.Click

    End Sub

    Private Sub PictureBox167_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox167.MouseEnter
        PictureBox167.Cursor = Cursors.Hand
    End Sub

    Private Sub Label106_MouseEnter(sender As Object, e As EventArgs) Handles Label106.MouseEnter
        Label106.Cursor = Cursors.Hand
    End Sub

    Private Sub Label48_MouseEnter1(sender As Object, e As EventArgs) Handles Label48.MouseEnter
        Label48.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox104_MouseEnter1(sender As Object, e As EventArgs) Handles PictureBox104.MouseEnter
        PictureBox104.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox165_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox165.MouseEnter
        PictureBox165.Cursor = Cursors.Hand
    End Sub

    Private Sub Label105_MouseEnter(sender As Object, e As EventArgs) Handles Label105.MouseEnter
        Label105.Cursor = Cursors.Hand
    End Sub

    Private Sub Label107_MouseEnter(sender As Object, e As EventArgs) Handles Label107.MouseEnter
        Label107.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox168_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox168.MouseEnter
        PictureBox168.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox172_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox172.MouseEnter
        PictureBox172.Cursor = Cursors.Hand
    End Sub

    Private Sub Label108_MouseEnter(sender As Object, e As EventArgs) Handles Label108.MouseEnter
        Label108.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox178_MouseEnter(sender As Object, e As EventArgs)
        PictureBox178.Cursor = Cursors.Hand
    End Sub

    Private Sub Label113_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label113_MouseEnter(sender As Object, e As EventArgs)
        Label113.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox135_Click(sender As Object, e As EventArgs) Handles PictureBox135.Click

    End Sub

    Private Sub PictureBox176_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox184_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox179_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox197_Click(sender As Object, e As EventArgs) Handles PictureBox197.Click
        ' frmTTYC is opened only here in this class, as an MDI child of frmMain. Setting MdiParent
        ' again on an instance that is already a child of frmMain leaves it where it is.
        frmTTYC.MdiParent = frmMain
        frmTTYC.Show()
    End Sub

    Private Sub PictureBox142_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox200_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox201_Click(sender As Object, e As EventArgs) Handles PictureBox201.Click
        ' ButtonItem1_Click opens the same frmYCDShow default instance in the same MDI-child way,
        ' so both entry points always show one window.
        frmYCDShow.MdiParent = frmMain
        frmYCDShow.Show()
    End Sub

    Private Sub PictureBox201_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox201.MouseEnter
        PictureBox201.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox202_Click(sender As Object, e As EventArgs) Handles PictureBox202.Click
        ' bUpdate_Click also opens frmCLZT inside frmMain, so the picture box and that button stay
        ' interchangeable only while their bodies match.
        frmCLZT.MdiParent = frmMain
        frmCLZT.Show()
    End Sub

    Private Sub PictureBox202_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox202.MouseEnter
        PictureBox202.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox184_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox184.MouseEnter
        PictureBox184.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox179_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox179.MouseEnter
        PictureBox179.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox199_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox199.MouseEnter
        PictureBox199.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox197_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox197.MouseEnter
        PictureBox197.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox176_MouseEnter(sender As Object, e As EventArgs)
        PictureBox176.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox174_MouseEnter(sender As Object, e As EventArgs)
        PictureBox174.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox175_MouseEnter(sender As Object, e As EventArgs)
        PictureBox175.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox180_MouseEnter(sender As Object, e As EventArgs)
        PictureBox180.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox189_MouseEnter(sender As Object, e As EventArgs)
        PictureBox189.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox44_MouseEnter(sender As Object, e As EventArgs)
        PictureBox44.Cursor = Cursors.Hand
    End Sub


    Private Sub PictureBox102_Click(sender As Object, e As EventArgs) Handles PictureBox102.Click
        ' frmPowers is reachable from here and from ButtonItem13_Click, and both make it an MDI
        ' child of frmMain before showing it.
        frmPowers.MdiParent = frmMain
        frmPowers.Show()
    End Sub


    Private Sub PictureBox102_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox102.MouseEnter
        PictureBox102.Cursor = Cursors.Hand
    End Sub


#Region "自动禁用窗体模块"
    ''' <summary>
    ''' Turns on the menus whose numbers appear in the login form's comma-delimited list. It only
    ''' calls EnableMenu and never disables anything, so menus not listed keep whatever state they
    ''' already have.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list is read once per load. Load fires once per Form2 instance, before that instance
        ' is first shown, so a later change to frmLogin.Label3 has no effect until a new Form2
        ' instance loads.
        Dim Powers As String
        ' The Integer is joined into the search text as its plain decimal digit, so the loop
        ' builds the patterns ",0," up to ",9," one after another.
        Dim I As Integer
        ' The list is read from a label on frmLogin, so frmLogin must still exist with Label3
        ' filled in when this runs. An empty string matches nothing and enables no menu.
        Powers = frmLogin.Label3.Text
        ' Only the single digits 0 to 9 are tested. A number such as 10 in the list is never
        ' matched and never causes a EnableMenu call.
        For I = 0 To 9
            ' Wrapping the number in commas keeps 1 from matching inside 10 or 21. This also means
            ' the list needs a comma at both ends. For example, ",2,5," enables menus 2 and 5,
            ' but "2,5" enables none, because neither ",2," nor ",5," occurs in it. InStr is
            ' 1-based and returns 0 when the text is absent, hence the > 0 test.
            If InStr(1, Powers, "," & I & ",", CompareMethod.Text) > 0 Then
                ' Matching digits trigger EnableMenu calls in ascending order from 0 to 9,
                ' whatever their order in the list. For example, ",7,3," calls EnableMenu(3) and
                ' then EnableMenu(7), and ",3,3," still calls EnableMenu(3) only once, because the
                ' loop visits each digit a single time.
                EnableMenu(I)
            Else
            End If
        Next
    End Sub


    Private Sub PictureBox106_Click(sender As Object, e As EventArgs) Handles PictureBox106.Click
        ' The password dialog is modal and blocks this handler until it closes. ButtonItem14_Click
        ' opens the same instance, so state left in the dialog after one use carries over into the
        ' next opening from either control.
        frmPassword.ShowDialog()
    End Sub

    Private Sub PictureBox106_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox106.MouseEnter
        PictureBox106.Cursor = Cursors.Hand
    End Sub
#End Region

    Private Sub Label127_Click(sender As Object, e As EventArgs) Handles Label127.Click

    End Sub

    Private Sub Label111_Click(sender As Object, e As EventArgs) Handles Label111.Click

    End Sub

    Private Sub Label125_Click(sender As Object, e As EventArgs) Handles Label125.Click

    End Sub

    Private Sub Label112_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label31_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label81_Click(sender As Object, e As EventArgs) Handles Label81.Click

    End Sub

    Private Sub PictureBox127_Click(sender As Object, e As EventArgs) Handles PictureBox127.Click

    End Sub

    Private Sub Label52_Click(sender As Object, e As EventArgs) Handles Label52.Click

    End Sub

    Private Sub PictureBox147_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox44_Click_1(sender As Object, e As EventArgs) Handles PictureBox44.Click

    End Sub

    Private Sub Label31_Click_1(sender As Object, e As EventArgs) Handles Label31.Click

    End Sub

    Private Sub PictureBox147_Click_2(sender As Object, e As EventArgs) Handles PictureBox147.Click
        ' frmCLSZ is shown modally with no MdiParent, which ShowDialog requires. ButtonItem7_Click
        ' opens the same default instance, so both paths see any values the dialog kept from its
        ' last use.
        frmCLSZ.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' PictureBox194_Click and ButtonItem3_Click run this same pair of statements, so three
        ' controls share one frmReservationsAgreement window inside frmMain.
        frmReservationsAgreement.MdiParent = frmMain
        frmReservationsAgreement.Show()
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox194_Click(sender As Object, e As EventArgs) Handles PictureBox194.Click
        frmReservationsAgreement.MdiParent = frmMain
        frmReservationsAgreement.Show()
    End Sub

    Private Sub PictureBox194_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox194.MouseEnter
        PictureBox194.Cursor = Cursors.Hand
    End Sub

    Private Sub bInbox_Click(sender As Object, e As EventArgs) Handles bInbox.Click

        ' Debug.Print is compiled only when DEBUG is defined. In other builds the SubItems(0)
        ' lookup is never evaluated, so only debug builds need sideBarPanelItem1 to have at least
        ' one sub-item at this point.
        Debug.Print(sideBarPanelItem1.SubItems(0).Text)
        frmCus.MdiParent = frmMain
        ' frmCus is opened only from bInbox within this class, and it opens as an MDI child of
        ' frmMain.
        frmCus.Show()
    End Sub

    Private Sub sideBarPanelItem1_Click(sender As Object, e As EventArgs) Handles sideBarPanelItem1.Click
        ' Each sidebar item switches TabControl1 to one fixed page: item1 to TabPage8, item2 to
        ' TabPage9, item3 to TabPage11, item4 to TabPage5, item5 to TabPage3, item6 to TabPage7
        ' and item7 to TabPage6. The page passed to SelectTab must belong to TabControl1.
        TabControl1.SelectTab(TabPage8)
    End Sub

    Private Sub sideBarPanelItem2_Disposed(sender As Object, e As EventArgs) Handles sideBarPanelItem2.Disposed

    End Sub

    Private Sub sideBarPanelItem2_Click(sender As Object, e As EventArgs) Handles sideBarPanelItem2.Click
        TabControl1.SelectTab(TabPage9)
    End Sub

    Private Sub SideBarPanelItem3_Click(sender As Object, e As EventArgs) Handles SideBarPanelItem3.Click
        TabControl1.SelectTab(TabPage11)
    End Sub

    Private Sub SideBarPanelItem4_Click(sender As Object, e As EventArgs) Handles SideBarPanelItem4.Click
        TabControl1.SelectTab(TabPage5)
    End Sub

    Private Sub SideBarPanelItem5_Click(sender As Object, e As EventArgs) Handles SideBarPanelItem5.Click
        TabControl1.SelectTab(TabPage3)
    End Sub

    Private Sub SideBarPanelItem6_Click(sender As Object, e As EventArgs) Handles SideBarPanelItem6.Click
        TabControl1.SelectTab(TabPage7)
    End Sub

    Private Sub SideBarPanelItem7_Click(sender As Object, e As EventArgs) Handles SideBarPanelItem7.Click
        TabControl1.SelectTab(TabPage6)
    End Sub

    ''' <summary>
    ''' This handler runs each time Form2 becomes the active form, not only at startup. As a result,
    ''' the sub-item catches up with PictureBox131 whenever the picture box was enabled in the
    ''' meantime.
    ''' </summary>
    Private Sub Form2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If PictureBox131.Enabled Then
            ' The sub-item is only ever switched on here. When PictureBox131 is disabled, the
            ' sub-item keeps its previous state instead of being turned off, and SubItems(0) needs
            ' at least one sub-item to exist.
            sideBarPanelItem1.SubItems(0).Enabled = True
        End If
    End Sub


    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        ' frmEmployee opens as an MDI child of frmMain. No other control in this class opens it.
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        ' frmCompanyInfor follows the same MDI-child pattern, and this button item is its only
        ' entry point within this class.
        frmCompanyInfor.MdiParent = frmMain
        frmCompanyInfor.Show()
    End Sub

    Private Sub bDrafts_Click(sender As Object, e As EventArgs) Handles bDrafts.Click
        ' This button opens the same frmVehicle instance as PictureBox88_Click.
        frmVehicle.MdiParent = frmMain
        frmVehicle.Show()
    End Sub

    Private Sub bOutbox_Click(sender As Object, e As EventArgs) Handles bOutbox.Click
        ' frmBook is reached only through bOutbox within this class.
        frmBook.MdiParent = frmMain
        frmBook.Show()
    End Sub

    Private Sub bSentItems_Click(sender As Object, e As EventArgs) Handles bSentItems.Click
        ' This is the second of three entry points to the shared frmBXTB instance.
        frmBXTB.MdiParent = frmMain
        frmBXTB.Show()
    End Sub

    Private Sub bJournal_Click(sender As Object, e As EventArgs) Handles bJournal.Click
        ' This opens the same frmOtherFee window as PictureBox161_Click.
        frmOtherFee.MdiParent = frmMain
        frmOtherFee.Show()
    End Sub

    Private Sub bUpdate_Click(sender As Object, e As EventArgs) Handles bUpdate.Click

        ' This matches PictureBox202_Click, so frmCLZT opens inside frmMain from either control.
        frmCLZT.MdiParent = frmMain
        frmCLZT.Show()
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click

        ' This matches PictureBox201_Click and opens the shared frmYCDShow instance.
        frmYCDShow.MdiParent = frmMain
        frmYCDShow.Show()
    End Sub


    Private Sub PictureBox11_Click_1(sender As Object, e As EventArgs) Handles PictureBox11.Click
        ' This is the third path to frmBXTB, after PictureBox68_Click and bSentItems_Click, and it
        ' behaves identically to both.
        frmBXTB.MdiParent = frmMain
        frmBXTB.Show()
    End Sub

    Private Sub PictureBox11_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox11.MouseEnter
        PictureBox11.Cursor = Cursors.Hand
    End Sub

    Private Sub Label4_Click_1(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        ' frmReservationShow is opened only from this button item within this class, as an MDI
        ' child of frmMain.
        frmReservationShow.MdiParent = frmMain
        frmReservationShow.Show()
    End Sub

    Private Sub Label93_Click_1(sender As Object, e As EventArgs) Handles Label93.Click

    End Sub
    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        ' This opens the same modal refuelling dialog as PictureBox153_Click and blocks until it
        ' is closed.
        frmRefuelingOption.ShowDialog()
    End Sub


    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        ' frmGeneralOptions opens inside frmMain through this button item only.
        frmGeneralOptions.MdiParent = frmMain
        frmGeneralOptions.Show()
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        ' frmTaxandCharges opens inside frmMain through this button item only.
        frmTaxandCharges.MdiParent = frmMain
        frmTaxandCharges.Show()
    End Sub

    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        ' No MdiParent is set, so frmGYSLX appears as a modeless top-level window that can move
        ' outside frmMain.
        frmGYSLX.Show()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        ' This is the third entry point to frmReservationsAgreement, alongside PictureBox1_Click_1
        ' and PictureBox194_Click.
        frmReservationsAgreement.MdiParent = frmMain
        frmReservationsAgreement.Show()
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        ' ButtonItem25_Click opens this same frmInvoiceShow instance inside frmMain.
        frmInvoiceShow.MdiParent = frmMain
        frmInvoiceShow.Show()
    End Sub

    Private Sub ButtonItem25_Click(sender As Object, e As EventArgs) Handles ButtonItem25.Click
        ' This mirrors PictureBox12_Click.
        frmInvoiceShow.MdiParent = frmMain
        frmInvoiceShow.Show()
    End Sub

    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click
        ' This mirrors PictureBox106_Click and shows the password dialog modally.
        frmPassword.ShowDialog()
    End Sub

    Private Sub ButtonItem13_Click(sender As Object, e As EventArgs) Handles ButtonItem13.Click
        ' This mirrors PictureBox102_Click and opens frmPowers inside frmMain.
        frmPowers.MdiParent = frmMain
        frmPowers.Show()
    End Sub

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        ' This mirrors PictureBox147_Click_2 and shows frmCLSZ as a modal dialog.
        frmCLSZ.ShowDialog()
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        ' frmGYSDJ is modal and reached only from this button item. Because it is hidden rather
        ' than disposed when closed, its field values persist between openings.
        frmGYSDJ.ShowDialog()
    End Sub

    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs) Handles ButtonItem24.Click
        ' frmBXGS opens as an MDI child of frmMain and is reached only from here within this
        ' class.
        frmBXGS.MdiParent = frmMain
        frmBXGS.Show()
    End Sub

    Private Sub PictureBox12_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox12.MouseEnter
        PictureBox12.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        ' ButtonItem23_Click opens this same frmPaymentsList instance inside frmMain.
        frmPaymentsList.MdiParent = frmMain
        frmPaymentsList.Show()
    End Sub

    Private Sub PictureBox10_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox10.MouseEnter
        PictureBox10.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox3_Click_1(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' The print form is modal. ButtonItem16_Click opens the same instance, so the two controls
        ' must stay in step if it ever becomes modeless.
        frmCusAllPrint.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' frmVehicleAllPrint is modal and opened only from this picture box within this class.
        frmVehicleAllPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        ' This mirrors PictureBox3_Click_1.
        frmCusAllPrint.ShowDialog()
    End Sub

    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox9_Click_1(sender As Object, e As EventArgs) Handles PictureBox9.Click
        ' frmExpensesPrint is modal and reached only through PictureBox9 within this class.
        frmExpensesPrint.ShowDialog()
    End Sub

    Private Sub PictureBox9_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' The rentals-by-date print form is modal. ButtonItem18_Click opens the same instance, and
        ' the next three icons follow the same pairing with ButtonItem19 to ButtonItem21.
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub PictureBox4_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox4.MouseEnter
        PictureBox4.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' This pairs with ButtonItem19_Click, and both open the same modal instance.
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' This pairs with ButtonItem20_Click.
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub PictureBox6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox7_Click_1(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ' This pairs with ButtonItem21_Click.
        frmPaymentsByTypesPrint.ShowDialog()
    End Sub

    Private Sub PictureBox7_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Cursor = Cursors.Hand
    End Sub

    Private Sub ButtonItem18_Click(sender As Object, e As EventArgs) Handles ButtonItem18.Click
        ' This mirrors PictureBox4_Click.
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub ButtonItem19_Click(sender As Object, e As EventArgs) Handles ButtonItem19.Click
        ' This mirrors PictureBox5_Click.
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub ButtonItem20_Click(sender As Object, e As EventArgs) Handles ButtonItem20.Click
        ' This mirrors PictureBox6_Click.
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem21_Click(sender As Object, e As EventArgs) Handles ButtonItem21.Click
        ' This mirrors PictureBox7_Click_1.
        frmPaymentsByTypesPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem22_Click(sender As Object, e As EventArgs) Handles ButtonItem22.Click
        ' frmInvoiceByDatePrint is modal and has no picture-box counterpart in this class, so this
        ' button item is its only entry point here.
        frmInvoiceByDatePrint.ShowDialog()
    End Sub

    Private Sub ButtonItem23_Click(sender As Object, e As EventArgs) Handles ButtonItem23.Click
        ' This mirrors PictureBox10_Click.
        frmPaymentsList.MdiParent = frmMain
        frmPaymentsList.Show()
    End Sub

    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        ' This mirrors PictureBox103_Click and opens frmDBPrint as a top-level window rather than
        ' inside frmMain.
        frmDBPrint.Show()
    End Sub

End Class
