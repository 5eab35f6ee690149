''' <summary>The sale screen's jobs, from the main window's Sale button, on the MariaDB schema.</summary>
Public Class frmSaleTests
    Implements IDisposable

    Private ReadOnly main As frmMain
    Private ReadOnly frm As frmSale
    Private ReadOnly ym As String = Now.Date.ToString("yyMM-", dten)

    ''' <summary>
    ''' Each test starts from a fresh database and empty held-bill slots, because Flag_BillBreak and
    ''' the BillBreak tables are shared module state and a bill held in one test would otherwise
    ''' carry into the next. Two products of one type are added. The later assertions show 1000001
    ''' sells at 107 with 10 in stock and cost 50, and 1000002 sells at 20 with 5 in stock and cost
    ''' 12. Showing the main window and clicking Sale answer every message box with OK.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        Flag_BillBreak = {"0", "0", "0", "0", "0"}
        BillBreak_dtMain = New DataTable
        BillBreak_dt1 = New DataTable : BillBreak_dt2 = New DataTable : BillBreak_dt3 = New DataTable
        BillBreak_dt4 = New DataTable : BillBreak_dt5 = New DataTable
        TestData.AddType("0001", "ทั่วไป")
        TestData.AddProduct("1000001", "น้ำดื่ม", 107, 10, 50, "0001")
        TestData.AddProduct("1000002", "ขนมปัง", 20, 5, 12, "0001")
        main = MyProject.Forms.frmMain
        Dialogs.Answer(DialogResult.OK, Sub() main.Show())
        Dialogs.Answer(DialogResult.OK, Sub() main.MENUBAR_sale.PerformClick())
        ' This is the default instance that the Sale menu opened.
        frm = MyProject.Forms.frmSale
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies OpenForms first, because disposing a form takes it out of that collection
        ' while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot main Then f.Dispose()
        Next
        main.Dispose()
        ' Clearing the default instances makes the next test's MyProject.Forms build new forms
        ' rather than reach disposed ones.
        MyProject.Forms.frmMain = Nothing
        MyProject.Forms.frmSale = Nothing
    End Sub

    ''' <summary>
    ''' Types a code and presses Enter, as a barcode reader would.
    ''' </summary>
    Private Sub Scan(ByVal code As String)
        frm.Tbarcode.Text = code
        Ui.Key(frm.Tbarcode, Keys.Enter, ChrW(13))
    End Sub

    Private Function Open() As List(Of String)
        ' F1 and F5 go straight to the form's key handler. Each returns the texts of the message
        ' boxes, answered with OK, so an empty list means the action ran without a prompt.
        Return Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.F1)))
    End Function

    Private Function Save() As List(Of String)
        Return Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.F5)))
    End Function

    Private Function Cell(ByVal r As Integer, ByVal col As String) As Object
        ' Returns raw cell values, so numeric cells are compared after CDbl.
        Return frm.dgvSale.Rows(r).Cells(col).Value
    End Function

    ''' <summary>
    ''' Only salelist is seeded. SA2312-000041 leads to 000042 under today's prefix even though its
    ''' month part differs, so the next number follows the highest existing suffix. Before F1,
    ''' scanning is off. After F1, Open is off and Save, scanning and Close are on.
    ''' </summary>
    <Fact>
    Public Sub F1_opens_a_bill_numbered_after_the_highest_running_number_for_the_cash_customer()
        Db.Exec("INSERT INTO salelist (Sid, Pcode, Sqty) VALUES ('SA2312-000041', '1000001', 1)")
        Assert.True(frm.Bopen.Enabled)
        Assert.False(frm.Tbarcode.Enabled)

        Assert.Empty(Open())

        Assert.Equal("SA" & ym & "000042", frm.Tid.Text)
        Assert.Equal(login_name, frm.Tuser.Text)
        Assert.Equal(str_cash(1), frm.Tcus_name.Text)
        Assert.Equal("7.00", frm.Tvat_rate.Text)
        Assert.False(frm.Bopen.Enabled)
        Assert.True(frm.Bsave.Enabled And frm.Tbarcode.Enabled And frm.Bclose.Enabled)
    End Sub

    ''' <summary>
    ''' Two scans of 1000001 make one line of quantity 2 at 2 × 107 = 214. Adding 1000002 at 20
    ''' gives 234, with 2 lines and 3 pieces. An unknown code raises one message and leaves the grid
    ''' at two rows.
    ''' </summary>
    <Fact>
    Public Sub A_scanned_code_adds_a_line_and_a_second_scan_adds_to_it_while_an_unknown_code_is_refused()
        Open()
        Scan("1000001")
        Scan("1000001")
        Scan("1000002")

        Assert.Equal(2, frm.dgvSale.RowCount)
        Assert.Equal(2.0, CDbl(Cell(0, "Cqty")))
        Assert.Equal(214.0, CDbl(Cell(0, "Cpricesum")))
        Assert.Equal("234.00", frm.Ttotal.Text)
        Assert.Equal("รายการ: 2   จำนวนชิ้น: 3", frm.Lqtyunit.Text)

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Scan("9999999"))
        Assert.Equal({"ไม่มีรหัสสินค้า : 9999999 อยู่ในระบบ"}, texts)
        Assert.Equal(2, frm.dgvSale.RowCount)
    End Sub

    <Fact>
    Public Sub Totals_follow_the_bill_discount_by_percent_and_baht_with_vat_inside_and_outside()
        Open()
        Scan("1000001")
        Scan("1000001")
        ' VAT inside: 214 holds 214 - 214 / 107 * 100 = 14.
        Assert.Equal("14.00", frm.Tvat.Text)
        Assert.Equal("214.00", frm.Ttotal.Text)

        ' 10 percent of 214 is 21.40, leaving 192.60. With VAT inside the price, that holds 192.60
        ' - 192.60 / 1.07 = 12.60, and the total stays 192.60.
        frm.Tdis_rate.Text = "10"
        Ui.Key(frm.Tdis_rate, Keys.Enter, ChrW(13))
        Assert.Equal("21.40", frm.Tdis.Text)
        Assert.Equal("192.60", frm.Tsum_row.Text)
        Assert.Equal("12.60", frm.Tvat.Text)
        Assert.Equal("192.60", frm.Ttotal.Text)

        ' Switching to VAT outside recomputes at once, without Enter: 192.60 × 0.07 = 13.482 is
        ' shown as 13.48, for a total of 206.08.
        frm.RvatOut.Checked = True
        Assert.Equal("13.48", frm.Tvat.Text)
        Assert.Equal("206.08", frm.Ttotal.Text)

        ' Index 1 is the baht discount. 14 off 214 leaves 200, VAT outside adds 14, and the total
        ' is 214.
        frm.dis_type.SelectedIndex = 1
        frm.Tdis_rate.Text = "14"
        Ui.Key(frm.Tdis_rate, Keys.Enter, ChrW(13))
        Assert.Equal("14.00", frm.Tdis.Text)
        Assert.Equal("200.00", frm.Tsum_row.Text)
        Assert.Equal("214.00", frm.Ttotal.Text)

        ' More than the lines' sum goes back to 0.
        frm.Tdis_rate.Text = "500"
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Key(frm.Tdis_rate, Keys.Enter, ChrW(13)))
        Assert.Equal({"ส่วนลดต้องไม่เกินยอดรวมของรายการสินค้า"}, texts)
        Assert.Equal("0.00", frm.Tdis_rate.Text)
        ' The rate falls back to 0, but the type stays baht and VAT stays outside, so the total is
        ' 214 + 14.98 = 228.98.
        Assert.Equal("228.98", frm.Ttotal.Text)
    End Sub

    ''' <summary>
    ''' Setting cell values directly fires the grid's change handling. (25 - 5) × 3 = 60 is sold and
    ''' 12 × 3 = 36 is cost, and with VAT inside the total is 60.
    ''' </summary>
    <Fact>
    Public Sub Grid_edits_recompute_the_line_and_put_back_a_quantity_over_stock_or_a_discount_over_price()
        Open()
        Scan("1000002")
        frm.dgvSale.Rows(0).Cells("Cqty").Value = 3
        frm.dgvSale.Rows(0).Cells("Cprice").Value = 25
        frm.dgvSale.Rows(0).Cells("Cdiscount").Value = 5
        Assert.Equal(60.0, CDbl(Cell(0, "Cpricesum")))
        Assert.Equal(36.0, CDbl(Cell(0, "Ccostsum")))
        Assert.Equal("60.00", frm.Ttotal.Text)

        ' Stock is 5: 6 is put back and the stock warning shows.
        frm.dgvSale.Rows(0).Cells("Cqty").Value = 6
        Assert.True(frm.PanelQtyWarning.Visible)
        Assert.Contains("(จำนวนคงเหลือ = 5)", frm.LmsgQtyWarning.Text)
        ' Only that the 6 was put back is checked, not which value replaced it.
        Assert.NotEqual(6.0, CDbl(Cell(0, "Cqty")))

        ' A unit discount of 30, above the unit price of 25, is refused and reset to 0.
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() frm.dgvSale.Rows(0).Cells("Cdiscount").Value = 30)
        Assert.Equal({"ส่วนลดต่อหน่วยต้องไม่เกินราคาขาย"}, texts)
        Assert.Equal(0.0, CDbl(Cell(0, "Cdiscount")))
    End Sub

    ''' <summary>
    ''' TypeCell goes through cell editing rather than setting Value, so the typed text is parsed.
    ''' The line comes to 1.5 × (20 - 1.50) = 27.75, and both fractions reach salelist unrounded.
    ''' </summary>
    <Fact>
    Public Sub A_line_keeps_a_fractional_quantity_and_unit_discount_typed_into_it_and_saves_them()
        Open()
        Scan("1000002")
        Ui.TypeCell(frm.dgvSale, 0, "Cqty", "1.5")
        Ui.TypeCell(frm.dgvSale, 0, "Cdiscount", "1.50")
        Assert.Equal(1.5, CDbl(Cell(0, "Cqty")))
        Assert.Equal(1.5, CDbl(Cell(0, "Cdiscount")))
        Assert.Equal("27.75", frm.Ttotal.Text)
        Dim id As String = frm.Tid.Text

        Assert.Empty(Save())
        Assert.Equal(1.5, CDbl(Db.Scalar("SELECT Sqty FROM salelist WHERE Sid=@p0", id)))
        Assert.Equal(1.5, CDbl(Db.Scalar("SELECT Sdiscount FROM salelist WHERE Sid=@p0", id)))
    End Sub

    <Fact>
    Public Sub A_click_where_save_and_open_stand_reaches_the_one_the_bill_calls_for()
        ' Both buttons stand at one place; a click goes to the top one there.
        Dim click = Function() Dialogs.Answer(DialogResult.OK, Sub() CType(frm.GetChildAtPoint(frm.Bsave.Location + New Size(30, 30)), Button).PerformClick())
        ' With no bill open, the click opens one. After a scan, the same point saves the single
        ' line. After the save, it opens a fresh bill with another number.
        Assert.Empty(click())
        Scan("1000001")
        Dim id As String = frm.Tid.Text

        Assert.Empty(click())
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM salelist WHERE Sid=@p0", id)))
        Assert.True(frm.Bopen.Enabled)
        Assert.Empty(click())
        Assert.NotEqual(id, frm.Tid.Text)
        Assert.True(frm.Bsave.Enabled)
    End Sub

    <Fact>
    Public Sub The_price_menu_and_the_price_level_reprice_lines()
        ' Price level 2 is set to 90 before the bill opens. Opening the context menu with the name
        ' cell current labels CMS_price2 with level 2 and its price, and clicking it reprices the
        ' line from 107 to 90.
        Db.Exec("UPDATE product SET Pprice2=90 WHERE Pcode='1000001'")
        Open()
        Scan("1000001")
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        Ui.Raise(frm.CMS_sale, "OnOpening", New System.ComponentModel.CancelEventArgs())
        Assert.Equal(PriceLevel(2) & " = 90.00", frm.CMS_price2.Text)
        frm.CMS_price2.PerformClick()
        Assert.Equal("90.00", frm.Ttotal.Text)

        ' Changing Pprice1 after the scan and choosing index 1 of Tprice reprices the existing
        ' line from the database at 100.
        Db.Exec("UPDATE product SET Pprice1=100 WHERE Pcode='1000001'")
        frm.Tprice.SelectedIndex = 1
        Assert.Equal("100.00", frm.Ttotal.Text)
    End Sub

    <Fact>
    Public Sub Delete_removes_the_line_and_its_amount()
        Open()
        Scan("1000001")
        Scan("1000002")
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        ' Answering Yes to the confirmation removes the current row, the 107 line, leaving 1000002
        ' and a total of 20.
        Dialogs.Answer(DialogResult.Yes, Sub() frm.CMS_del.PerformClick())
        Assert.Equal(1, frm.dgvSale.RowCount)
        Assert.Equal("1000002", Cell(0, "Ccode"))
        Assert.Equal("20.00", frm.Ttotal.Text)
    End Sub

    <Fact>
    Public Sub Save_writes_the_lines_and_remarks_and_takes_stock_from_the_oldest_lot_first()
        ' The existing stock rows of 1000001 are cut to 2 and a second lot 00002 with 5 is added.
        ' Selling 3 then takes 2 from lot 00001 and 1 from lot 00002, leaving 0 and 4.
        Db.Exec("UPDATE stocklog SET Pqty_balance=2, Pqty_in=2 WHERE Pcode='1000001'")
        Db.Exec("INSERT INTO stocklog (Pcode, Plot_id, Pqty_in, Pcost, Pqty_balance) VALUES ('1000001', '00002', 5, 55, 5)")
        ' remark_def_SALE is shared state, and its first line is written to remarksale with the
        ' bill.
        remark_def_SALE = {"ขอบคุณ", "", ""}
        Open()
        Scan("1000001") : Scan("1000001") : Scan("1000001")
        frm.RvatOut.Checked = True
        Dim id As String = frm.Tid.Text

        Assert.Empty(Save())

        Assert.Equal(3.0, CDbl(Db.Scalar("SELECT Sqty FROM salelist WHERE Sid=@p0 AND Pcode='1000001'", id)))
        Assert.Equal(107.0, CDbl(Db.Scalar("SELECT Sprice FROM salelist WHERE Sid=@p0", id)))
        ' A cash sale stores Scash_credit 0, Svattype 1 after VAT outside was chosen, and
        ' str_cash(0) as the customer, and it adds no paidsum row.
        Assert.Equal("0", Db.Scalar("SELECT Scash_credit FROM salelist WHERE Sid=@p0", id).ToString)
        Assert.Equal(1, CInt(Db.Scalar("SELECT Svattype FROM salelist WHERE Sid=@p0", id)))
        Assert.Equal(str_cash(0), Db.Scalar("SELECT cus_id FROM salelist WHERE Sid=@p0", id).ToString)
        Assert.Equal("ขอบคุณ", Db.Scalar("SELECT re_row1 FROM remarksale WHERE Sid=@p0", id).ToString)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM paidsum")))
        Assert.Equal(0.0, CDbl(Db.Scalar("SELECT Pqty_balance FROM stocklog WHERE Pcode='1000001' AND Plot_id='00001'")))
        Assert.Equal(4.0, CDbl(Db.Scalar("SELECT Pqty_balance FROM stocklog WHERE Pcode='1000001' AND Plot_id='00002'")))
        Assert.True(frm.Bopen.Enabled)
        Assert.False(frm.Bsave.Enabled)
        Assert.True(frm.Pprint1.Visible)
    End Sub

    <Fact>
    Public Sub Save_refuses_an_empty_bill_and_stock_sold_meanwhile()
        Open()
        Assert.Equal({"ไม่มีรายการสินค้าสำหรับบันทึกการขาย"}, Save())

        ' Two of 1000002 are scanned, then its stock drops to 1. The save then shows the stock
        ' warning instead of a message, writes no salelist rows, keeps Save enabled and leaves
        ' stock at 1.
        Scan("1000002") : Scan("1000002")
        Db.Exec("UPDATE stocklog SET Pqty_balance=1 WHERE Pcode='1000002'")
        Save()

        Assert.True(frm.PanelQtyWarning.Visible)
        Assert.Contains("(จำนวนคงเหลือ = 1)", frm.LmsgQtyWarning.Text)
        Assert.True(frm.Bsave.Enabled)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM salelist")))
        Assert.Equal(1.0, TestData.Stock("1000002"))
    End Sub

    <Fact>
    Public Sub A_credit_sale_needs_a_customer_and_records_what_is_owed()
        Db.Exec("INSERT INTO customer (cus_id, cus_name, cus_tel) VALUES ('C000001', 'ร้านสมใจ', '0812345678')")
        ' This paidsum row gives the customer 300 still owed, which shows in Tcredit after the
        ' pick. Choosing credit shows the due date, and a save without a customer is refused.
        Db.Exec("INSERT INTO paidsum (Sid, cus_id, Pprepaid, Ppaid, Pafterpaid) VALUES ('SA2312-000001', 'C000001', 500, 200, 300)")
        Open()
        Scan("1000002")
        frm.Rcredit.Checked = True
        Assert.True(frm.dtpdue_date.Visible)
        Assert.Equal({"การขายเงินเชื่อ กรุณาเลือกลูกค้า"}, Save())

        frm.BScus.PerformClick()
        Dim picker As frmCustomer = MyProject.Forms.frmCustomer
        ' Picks the customer's row by id in the picker grid. Bselect copies the name, phone and
        ' amount owed to the sale screen.
        picker.dgvData.CurrentCell = picker.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("cus_id").Value.ToString = "C000001").Cells("cus_name")
        picker.Bselect.PerformClick()
        Assert.Equal("ร้านสมใจ", frm.Tcus_name.Text)
        Assert.Equal("0812345678", frm.Tcus_tel.Text)
        Assert.Equal("300.00", frm.Tcredit.Text)
        frm.dtpdue_date.Value = New Date(2030, 1, 31)
        Dim id As String = frm.Tid.Text

        Assert.Empty(Save())

        ' The credit bill stores Scash_credit 1 and the due date, plus a paidsum row for this bill
        ' whose Pafterpaid is the bill's 20.
        Assert.Equal("1", Db.Scalar("SELECT Scash_credit FROM salelist WHERE Sid=@p0", id).ToString)
        Assert.Equal(New Date(2030, 1, 31), CDate(Db.Scalar("SELECT Sdue_date FROM salelist WHERE Sid=@p0", id)))
        Assert.Equal(20.0, CDbl(Db.Scalar("SELECT Pafterpaid FROM paidsum WHERE Sid=@p0 AND cus_id='C000001'", id)))
    End Sub

    <Fact>
    Public Sub A_held_bill_comes_back_with_its_lines_and_customer()
        Open()
        Scan("1000001")
        Scan("1000002")
        ' Holding answers Yes to the prompt, empties the grid and shows the count of held bills,
        ' 1, on BbillBreak.
        Dialogs.Answer(DialogResult.Yes, Sub() frm.BbillBreak.PerformClick())
        Assert.Equal(0, frm.dgvSale.RowCount)
        Assert.Equal("0.00", frm.Ttotal.Text)
        Assert.Equal("1", frm.BbillBreak.Text)

        frm.BbillBreakList.PerformClick()
        Dim list As frmSaleBillBreak = MyProject.Forms.frmSaleBillBreak
        ' Recall puts back both lines, 107 + 20 = 127, and the cash customer. It also clears the
        ' count and frees slot 0 of Flag_BillBreak.
        list.Brecall.PerformClick()

        Assert.Equal(2, frm.dgvSale.RowCount)
        Assert.Equal("107.00", frm.dgvSale.Rows(0).Cells("Cpricesum").FormattedValue)
        Assert.Equal("127.00", frm.Ttotal.Text)
        Assert.Equal(str_cash(0), frm.Tcus_id.Text)
        Assert.Equal("", frm.BbillBreak.Text)
        Assert.Equal("0", Flag_BillBreak(0))
    End Sub

    <Fact>
    Public Sub F8_cancels_the_open_bill_without_saving()
        Open()
        Scan("1000001")
        ' No to the F8 prompt keeps the bill. Yes drops it with nothing saved and stock untouched
        ' at 10.
        Dialogs.Answer(DialogResult.No, Sub() Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.F8)))
        Assert.Equal(1, frm.dgvSale.RowCount)

        Dialogs.Answer(DialogResult.Yes, Sub() Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.F8)))

        Assert.Equal(0, frm.dgvSale.RowCount)
        Assert.Equal("", frm.Tid.Text)
        Assert.True(frm.Bopen.Enabled)
        Assert.False(frm.Bsave.Enabled)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM salelist")))
        Assert.Equal(10.0, TestData.Stock("1000001"))
    End Sub

    <Fact>
    Public Sub Refresh_with_the_search_box_left_empty_lists_every_product()
        frm.Pcode_name.Text = ""
        Ui.Raise(frm.Pcode_name, "OnLostFocus", EventArgs.Empty)
        ' A list filtered to 1000002 is shown first, so refreshing with the empty box must widen
        ' it back to both products.
        frm.showProductPside("1000002")

        Ui.Raise(frm.BrefreshProduct, "OnClick", EventArgs.Empty)

        Assert.Equal(2, frm.dgvData.RowCount)
    End Sub

    <Fact>
    Public Sub The_stock_warning_pops_up_over_the_background_for_a_product_out_of_stock()
        ' With no stock, double-clicking the product shows the message form over the background
        ' form and adds no line.
        Db.Exec("UPDATE stocklog SET Pqty_balance=0 WHERE Pcode='1000002'")
        Open()
        frm.showProductPside("1000002")
        frm.dgvData.CurrentCell = frm.dgvData.Rows(0).Cells("Pcode")
        Ui.Raise(frm.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))

        Assert.True(MyProject.Forms.frmMsgBox.Visible)
        Assert.True(MyProject.Forms.frmBackground.Visible)
        Assert.Contains("(จำนวนคงเหลือ = 0)", MyProject.Forms.frmMsgBox.Lmsg.Text)
        Assert.Equal(0, frm.dgvSale.RowCount)
    End Sub
End Class

''' <summary>Printing and the serial devices of the sale screen.</summary>
Public Class frmSalePrintTests
    Implements IDisposable

    Private ReadOnly main As frmMain
    Private frm As frmSale
    ''' <summary>
    ''' Paper_size and Print_preview are shared arrays that the tests change element by element.
    ''' Cloned copies are put back in Dispose, and the drawer settings are reset there too.
    ''' </summary>
    Private ReadOnly saved_paper() As String = CType(Paper_size.Clone(), String())
    Private ReadOnly saved_preview() As String = CType(Print_preview.Clone(), String())

    ''' <summary>
    ''' The sale screen is not opened here, so each test can set print or drawer settings before
    ''' OpenSaleScreen.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        TestData.AddProduct("1000001", "น้ำดื่ม", 107, 10, 50)
        main = MyProject.Forms.frmMain
        Dialogs.Answer(DialogResult.OK, Sub() main.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Paper_size = saved_paper
        Print_preview = saved_preview
        CashDrawer = "0" : CashPortName = ""
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f IsNot main Then f.Dispose()
        Next
        main.Dispose()
        MyProject.Forms.frmMain = Nothing
        MyProject.Forms.frmSale = Nothing
    End Sub

    Private Sub OpenSaleScreen()
        Dialogs.Answer(DialogResult.OK, Sub() main.MENUBAR_sale.PerformClick())
        frm = MyProject.Forms.frmSale
    End Sub

    Private Sub SaveABill()
        ' Opens a bill, scans 1000001 once and saves it, answering every prompt with OK, so the
        ' bill holds one line of 107.
        Dialogs.Answer(DialogResult.OK, Sub() frm.Bopen.PerformClick())
        frm.Tbarcode.Text = "1000001"
        Ui.Key(frm.Tbarcode, Keys.Enter, ChrW(13))
        Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())
    End Sub

    ''' <summary>A socat pair of pseudo-terminals; the program gets one end, the test reads the other.</summary>
    Private Class PtyPair
        Implements IDisposable
        Public ReadOnly Proc As Process
        Public ReadOnly Ends As New List(Of String)

        Public Sub New()
            ' With -d -d, socat writes each pty name to standard error after "PTY is ". Lines are
            ' read until both names are known, and a stream that ends first throws. Ends(0) goes
            ' to the program as its port and Ends(1) is read by the test.
            Dim psi As New ProcessStartInfo("socat", "-d -d pty,raw,echo=0 pty,raw,echo=0") With {.UseShellExecute = False, .RedirectStandardError = True}
            Proc = Process.Start(psi)
            Do While Ends.Count < 2
                Dim line As String = Proc.StandardError.ReadLine()
                If line Is Nothing Then Throw New InvalidOperationException("socat gave no pty")
                Dim i As Integer = line.IndexOf("PTY is ")
                If i >= 0 Then Ends.Add(line.Substring(i + 7).Trim())
            Loop
        End Sub

        ''' <summary>Reads up to count bytes from the test's end, waiting at most three seconds.</summary>
        Public Function Read(ByVal count As Integer) As Byte()
            Dim got As New List(Of Byte)
            ' Reading runs on a task so that a short or silent port cannot hang the test. Wait
            ' gives it three seconds, then whatever has arrived is returned. Reading count -
            ' got.Count bytes at a time keeps the total at or under count. The lock guards got,
            ' since the task may still be adding after the wait ends.
            Dim dev As New FileStream(Ends(1), FileMode.Open, FileAccess.Read)
            Dim reader = Threading.Tasks.Task.Run(Sub()
                                                      Dim buf(count - 1) As Byte
                                                      Do While got.Count < count
                                                          Dim n As Integer = dev.Read(buf, 0, count - got.Count)
                                                          If n <= 0 Then Exit Do
                                                          SyncLock got
                                                              got.AddRange(buf.Take(n))
                                                          End SyncLock
                                                      Loop
                                                  End Sub)
            reader.Wait(3000)
            SyncLock got
                Return got.ToArray()
            End SyncLock
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Kills socat if it is still running, then releases the process object.
            If Not Proc.HasExited Then Proc.Kill()
            Proc.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub The_receipt_on_a_58mm_slip_shows_the_bill_lines_in_the_slip_preview()
        ' Slot 0 holds the receipt's paper and preview settings. The preview is expected to show
        ' the slip report, with its grid holding the bill's single line at 107.
        Paper_size(0) = "4" : Print_preview(0) = "1"
        OpenSaleScreen()
        SaveABill()

        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.bttnprintReceipt.PerformClick()))

        Dim preview As rptfrmPreview = Application.OpenForms.OfType(Of rptfrmPreview)().Single()
        Assert.IsType(Of rptSlip58A4)(preview.crvPreview.ReportSource)
        Dim grid As DataGridView = preview.crvPreview.Controls.OfType(Of DataGridView)().Single()
        Assert.Equal(1, grid.RowCount)
        Assert.Equal("น้ำดื่ม", grid.Rows(0).Cells("Cname").Value)
        Assert.Equal(107.0, CDbl(grid.Rows(0).Cells("Ctotal").Value))
    End Sub

    <Fact>
    Public Sub The_delivery_note_takes_its_number_and_draws_its_pages_in_the_print_preview()
        ' Slot 1 is set for the delivery note. The extra callback records the form shown and
        ' closes it, so the check can confirm it was PrnPreDlg. Printing takes the first IV number
        ' under today's prefix and writes it to the bill's salelist row.
        Paper_size(1) = "1" : Print_preview(1) = "1"
        OpenSaleScreen()
        SaveABill()
        Dim id As String = frm.Tid.Text
        Dim shown As Form = Nothing
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() frm.bttnprintSend.PerformClick(),
                                   Sub(f)
                                       shown = f
                                       f.Close()
                                   End Sub)

        Assert.Empty(texts)
        Assert.Same(frm.PrnPreDlg, shown)
        Assert.Equal("IV" & Now.Date.ToString("yyMM-", dten) & "000001", frm.TIV.Text)
        Assert.Equal(frm.TIV.Text, Db.Scalar("SELECT SIV FROM salelist WHERE Sid=@p0", id).ToString)
    End Sub

    <Fact>
    Public Sub The_tax_invoice_needs_its_number_first()
        OpenSaleScreen()
        SaveABill()
        Dim id As String = frm.Tid.Text
        ' The tax invoice button refuses with a message until a TI number exists. The Lsave_vat
        ' link, answered Yes, issues TI plus today's prefix and 000001, stores it on salelist and
        ' shows the second print panel.
        Assert.Equal({"กรุณาออกใบกำกับภาษีก่อนพิมพ์"}, Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BprintTax, "OnClick", EventArgs.Empty)))

        Dialogs.Answer(DialogResult.Yes, Sub() Ui.Raise(frm.Lsave_vat, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.Lsave_vat.Links(0))))

        Assert.Equal("TI" & Now.Date.ToString("yyMM-", dten) & "000001", frm.TTI.Text)
        Assert.Equal(frm.TTI.Text, Db.Scalar("SELECT STI FROM salelist WHERE Sid=@p0", id).ToString)
        Assert.True(frm.Pprint2.Visible)
    End Sub

    <Fact>
    Public Sub F12_and_a_save_kick_the_cash_drawer_on_its_port()
        Using pty As New PtyPair()
            ' The program's drawer port is one pty end. F12 and one save should each send the same
            ' five-byte command, so ten bytes are read from the other end.
            CashDrawer = "1" : CashPortName = pty.Ends(0)
            OpenSaleScreen()
            Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.F12))))
            SaveABill()
            Assert.Equal(New Byte() {27, 112, 0, 25, 250, 27, 112, 0, 25, 250}, pty.Read(10))
        End Using
    End Sub
End Class
