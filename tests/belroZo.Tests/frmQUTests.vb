''' <summary>The quotation screen's jobs, through its own handlers on the MariaDB schema, opened from the main window.</summary>
Public Class frmQUTests
    Implements IDisposable

    Private ReadOnly main As frmMain
    Private ReadOnly frm As frmQU

    Public Sub New()
        Db.Reset()
        TestData.AddType("0001", "ทั่วไป")
        ' Two products are set up, priced 100 and 50, each with 10 in stock, at costs 60 and 30.
        TestData.AddProduct("P1", "สินค้าหนึ่ง", 100, 10, 60, "0001")
        TestData.AddProduct("P2", "สินค้าสอง", 50, 10, 30, "0001")
        main = MyProject.Forms.frmMain
        ' Opening the main window and the quotation menu item is wrapped so that any message box
        ' raised on the way is answered OK.
        Dialogs.Answer(DialogResult.OK, Sub()
                                            main.Show()
                                            main.MENU_QU.PerformClick()
                                        End Sub)
        frm = MyProject.Forms.frmQU
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The loop skips the main window. Afterwards the default instances of the quotation,
            ' sale, customer and main forms are cleared, so the next test builds them anew.
            If f IsNot main Then f.Dispose()
        Next
        MyProject.Forms.frmQU = Nothing
        MyProject.Forms.frmSale = Nothing
        MyProject.Forms.frmCustomer = Nothing
        MyProject.Forms.frmMain = Nothing
    End Sub

    Private Function Cell(ByVal r As Integer, ByVal col As String) As String
        ' Convert.ToString turns an empty cell's Nothing into "", which lets detail lines compare
        ' as "".
        Return Convert.ToString(frm.dgvSale.Rows(r).Cells(col).Value)
    End Function

    ''' <summary>Types text into an InputBox the code raises and presses OK.</summary>
    Private Shared Function Typing(ByVal text As String) As Action(Of Form)
        ' The returned handler receives the form the code raises. It fills the first text box
        ' found anywhere in that form, then clicks the button whose DialogResult is OK or that is
        ' the form's AcceptButton.
        Return Sub(f)
                   Dim box = AllControls(f).OfType(Of TextBox)().First()
                   box.Text = text
                   AllControls(f).OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK OrElse b Is f.AcceptButton).PerformClick()
               End Sub
    End Function

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' The walk is depth-first: each child control, then everything under it, so text boxes and
        ' buttons inside panels are found.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>A new quotation with the lines of P1 at level A (2 units) and P2 (discount 5 a unit).</summary>
    Private Sub NewWithTwoLines()
        frm.Badd.PerformClick()
        ' Tprice selects the price level used for each product added: P1 at PriceLevel(1) and P2
        ' at PriceLevel(0). Quantity and discount are then set straight into the cells.
        frm.Tprice.Text = PriceLevel(1)
        frm.product_to_QU("P1")
        frm.Tprice.Text = PriceLevel(0)
        frm.product_to_QU("P2")
        frm.dgvSale.Rows(0).Cells("Cqty").Value = 2
        frm.dgvSale.Rows(1).Cells("Cdiscount").Value = 5
    End Sub

    Private Function Save() As List(Of String)
        Return Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())
    End Function

    <Fact>
    Public Sub New_quotation_takes_the_next_number_and_totals_its_lines_at_the_price_level()
        ' A stored quotation whose running part is 000041 makes the next number 000042 under the
        ' current year and month. P1's level-1 price is set to 90.
        Db.Exec("INSERT INTO quotation (qid, qseq, Pcode) VALUES ('QU2301-000041', 1, 'P1')")
        Db.Exec("UPDATE product SET Pprice1=90 WHERE Pcode='P1'")

        NewWithTwoLines()
        frm.dis_type.Text = DisType(1)
        frm.Tdis_rate.Text = "25"

        Assert.Equal(Bill_QU & Now.ToString("yyMM-", dten) & "000042", frm.Tid.Text)
        Assert.Equal({"1", "2"}, {Cell(0, "Citem"), Cell(1, "Citem")})
        ' P1 comes to 2 × 90 = 180 and P2 to 1 × (50 − 5) = 45, together 225.
        Assert.Equal(90.0, CDbl(Cell(0, "Cprice")))
        Assert.Equal(180.0, CDbl(Cell(0, "Cpricesum")))
        Assert.Equal(45.0, CDbl(Cell(1, "Cpricesum")))
        ' With DisType(1) the rate 25 is a fixed amount, so the discount is 25.00 and the sum
        ' after it is 225 − 25 = 200.
        Assert.Equal("25.00", frm.Tdis.Text)
        Assert.Equal("200.00", frm.Tsum_row.Text)
        ' VAT is counted inside the price by default: 200 × 7 / 107 = 13.08, and the total stays
        ' 200.
        Assert.Equal("13.08", frm.Tvat.Text)
        Assert.Equal("200.00", frm.Ttotal.Text)

        ' With VAT added on top instead, 7% of 200 is 14, for a total of 214.
        frm.RvatOut.Checked = True
        frm.Tvat_rate.Text = "7"
        Assert.Equal("14.00", frm.Tvat.Text)
        Assert.Equal("214.00", frm.Ttotal.Text)

        ' As a percentage, the discount is taken from the 225 before discount, so 10% gives 22.50.
        frm.dis_type.Text = "%"
        frm.Tdis_rate.Text = "10"
        Assert.Equal("22.50", frm.Tdis.Text)
    End Sub

    <Fact>
    Public Sub A_product_that_is_not_there_or_not_sold_adds_no_line()
        ' P2 is marked as no longer sold.
        Db.Exec("UPDATE product SET Pnosale='1' WHERE Pcode='P2'")
        frm.Badd.PerformClick()

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub()
                                                        frm.product_to_QU("NOPE")
                                                        frm.product_to_QU("P2")
                                                    End Sub)

        ' An unknown code and a stopped product each raise one message and add no line.
        Assert.Equal({"ไม่มีรหัสสินค้า : NOPE อยู่ในระบบ", "สินค้า : สินค้าสอง ยกเลิกการจำหน่ายแล้ว"}, texts)
        Assert.Equal(0, frm.dgvSale.RowCount)
    End Sub

    <Fact>
    Public Sub Lines_move_up_and_down_and_a_detail_line_goes_under_the_current_line()
        NewWithTwoLines()
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        ' The detail text is typed into the input box the menu raises, and the new line goes under
        ' the current line, P1.
        Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addrow.PerformClick(), Typing("สีขาว ขนาดใหญ่"))

        Assert.Equal({"P1", "", "P2"}, {Cell(0, "Ccode"), Cell(1, "Ccode"), Cell(2, "Ccode")})
        Assert.Equal("สีขาว ขนาดใหญ่", Cell(1, "Cname"))
        ' A detail line has no code, no item number and no price sum. The items stay numbered 1
        ' and 2, and the sum is 2 × 100 + 45 = 245.
        Assert.Equal({"1", "", "2"}, {Cell(0, "Citem"), Cell(1, "Citem"), Cell(2, "Citem")})
        Assert.Equal("", Cell(1, "Cpricesum"))
        Assert.Equal("245.00", frm.Tsum_row.Text)

        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(2).Cells("Cname")
        ' Moving the third line up swaps it with P2, and the current row follows to index 1.
        ' Moving the first line down then swaps P1 and P2.
        frm.CMS_up.PerformClick()
        Assert.Equal({"P1", "P2", ""}, {Cell(0, "Ccode"), Cell(1, "Ccode"), Cell(2, "Ccode")})
        Assert.Equal(1, frm.dgvSale.CurrentRow.Index)
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        frm.CMS_down.PerformClick()
        Assert.Equal({"P2", "P1", ""}, {Cell(0, "Ccode"), Cell(1, "Ccode"), Cell(2, "Ccode")})
        ' Item numbers count product lines only, while Cseq numbers every line, detail lines
        ' included.
        Assert.Equal({"1", "2", ""}, {Cell(0, "Citem"), Cell(1, "Citem"), Cell(2, "Citem")})
        Assert.Equal({"1", "2", "3"}, {Cell(0, "Cseq"), Cell(1, "Cseq"), Cell(2, "Cseq")})

        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        ' Deleting P2 leaves P1 and its detail line, renumbered from 1, and the total falls to
        ' 200.
        frm.CMS_del.PerformClick()
        Assert.Equal({"P1", ""}, {Cell(0, "Ccode"), Cell(1, "Ccode")})
        Assert.Equal("1", Cell(0, "Citem"))
        Assert.Equal("200.00", frm.Ttotal.Text)
    End Sub

    <Fact>
    Public Sub An_edit_of_quantity_price_or_discount_is_checked_and_a_refused_one_is_put_back()
        NewWithTwoLines()
        ' Each edit sets the cell, makes it current and raises the end-of-edit event on row 1,
        ' returning the messages it shows.
        Dim edit = Function(col As String, value As Object) As List(Of String)
                       frm.dgvSale.CurrentCell = frm.dgvSale.Rows(1).Cells(col)
                       frm.dgvSale.Rows(1).Cells(col).Value = value
                       Return Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.dgvSale, "OnCellEndEdit", New DataGridViewCellEventArgs(frm.dgvSale.Columns(col).Index, 1)))
                   End Function

        ' A discount of 60 against a price of 50 is refused, and the old 5 is put back.
        Assert.Equal({"ส่วนลดต่อหน่วยต้องไม่เกินราคาต่อหน่วย"}, edit("Cdiscount", 60))
        Assert.Equal(5.0, CDbl(Cell(1, "Cdiscount")))
        Assert.Equal({"ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข"}, edit("Cqty", "abc"))
        Assert.Equal(1.0, CDbl(Cell(1, "Cqty")))
        Assert.Equal({"จำนวนสินค้าต้องมากกว่า 0"}, edit("Cqty", 0))
        Assert.Equal(1.0, CDbl(Cell(1, "Cqty")))
        ' A valid quantity of 3 is accepted silently: 3 × (50 − 5) = 135.
        Assert.Empty(edit("Cqty", 3))
        Assert.Equal(135.0, CDbl(Cell(1, "Cpricesum")))
    End Sub

    <Fact>
    Public Sub The_due_date_is_the_date_plus_Tterm_days_and_Tterm_takes_digits_only()
        frm.Badd.PerformClick()
        frm.dtpdate.Value = New Date(2024, 1, 20)
        frm.Tterm.Text = "15"
        ' Fifteen days from the 20th of January is the 4th of February. A new date recalculates
        ' the due date, and from the 20th of a 29-day February it lands on the 6th of March.
        Assert.Equal(New Date(2024, 2, 4), frm.dtpterm.Value.Date)
        frm.dtpdate.Value = New Date(2024, 2, 20)
        Assert.Equal(New Date(2024, 3, 6), frm.dtpterm.Value.Date)

        Dim letter As New KeyPressEventArgs("a"c)
        Ui.Raise(frm.Tterm, "OnKeyPress", letter)
        Dim dot As New KeyPressEventArgs("."c)
        Ui.Raise(frm.Tterm, "OnKeyPress", dot)
        Dim digit As New KeyPressEventArgs("7"c)
        Ui.Raise(frm.Tterm, "OnKeyPress", digit)
        ' Handled True means the key is dropped, so a letter and a dot are blocked and only the
        ' digit gets through.
        Assert.True(letter.Handled)
        Assert.True(dot.Handled)
        Assert.False(digit.Handled)
    End Sub

    <Fact>
    Public Sub The_customer_chosen_in_the_customer_list_fills_the_quotation()
        Db.Exec("INSERT INTO customer (cus_id, cus_name, cus_address1, cus_tel, cus_contact) VALUES ('C01', 'บริษัท ทดสอบ', '1 ถนนหนึ่ง', '021234567', 'คุณสมชาย')")
        frm.Badd.PerformClick()
        ' A new quotation starts with the cash-customer name.
        Assert.Equal("ลูกค้าเงินสด", frm.Tcus_name.Text)

        frm.BScus.PerformClick()
        Dim list As frmCustomer = MyProject.Forms.frmCustomer
        Dim row As Integer = list.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("cus_id").Value.ToString = "C01").Index
        list.dgvData.CurrentCell = list.dgvData.Rows(row).Cells(0)
        ' Double-clicking the customer in the list fills the id, name, first address line and
        ' contact on the quotation.
        Ui.Raise(list.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))

        Assert.Equal("C01", frm.Tcus_id.Text)
        Assert.Equal("บริษัท ทดสอบ", frm.Tcus_name.Text)
        Assert.Equal("1 ถนนหนึ่ง", frm.Tcus_address1.Text)
        Assert.Equal("คุณสมชาย", frm.Tcus_contact.Text)
    End Sub

    <Fact>
    Public Sub The_side_product_bar_adds_its_product_to_the_quotation()
        frm.Badd.PerformClick()
        frm.BshowPproduct.PerformClick()
        Dim bar = frm.PanelUCproduct.Controls.OfType(Of frmUCproductBar)().Single()
        ' The side bar lists P2, and a double-click on its name cell adds it at the normal price
        ' of 50.
        bar.showProductPside("P2")
        bar.dgvData.CurrentCell = bar.dgvData.Rows(0).Cells("Pname1")
        Ui.Raise(bar.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(bar.dgvData.Columns("Pname1").Index, 0))

        Assert.Equal(1, frm.dgvSale.RowCount)
        Assert.Equal("P2", Cell(0, "Ccode"))
        Assert.Equal(50.0, CDbl(Cell(0, "Cprice")))
    End Sub

    <Fact>
    Public Sub Saving_needs_a_product_line()
        frm.Badd.PerformClick()
        ' Only a detail line is present.
        Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addrow.PerformClick(), Typing("รายละเอียด"))

        ' Saving is refused, nothing is stored, and Bsave stays enabled.
        Assert.Equal({"กรุณาเลือกรายการสินค้าก่อนบันทึกใบเสนอราคา"}, Save())
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM quotation")))
        Assert.True(frm.Bsave.Enabled)
    End Sub

    <Fact>
    Public Sub A_saved_quotation_reads_back_and_an_edit_replaces_it()
        Db.Exec("INSERT INTO customer (cus_id, cus_name, cus_address1) VALUES ('C01', 'บริษัท ทดสอบ', '1 ถนนหนึ่ง')")
        NewWithTwoLines()
        frm.Tcus_id.Text = "C01"
        frm.Tterm.Text = "15"
        frm.Tstatus.Text = frm.Tstatus.Items(1).ToString
        frm.dis_type.Text = DisType(1)
        frm.Tdis_rate.Text = "25"
        frm.Tre1.Text = "ราคานี้รวมค่าขนส่ง"
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        ' The detail line goes under P1, making three stored rows.
        Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addrow.PerformClick(), Typing("สีขาว"))
        Dim id As String = frm.Tid.Text
        Dim due As Date = frm.dtpterm.Value.Date

        Assert.Equal({"บันทึกใบเสนอราคาเลขที่ " & id & " เรียบร้อยแล้ว"}, Save())
        Assert.False(frm.Bsave.Enabled)
        Assert.True(frm.Bedit.Enabled)
        ' Every line, detail included, is a quotation row under the same qid, with the detail at
        ' qseq 2; the discount of 25 is kept on the first row.
        Assert.Equal(3L, CLng(Db.Scalar("SELECT COUNT(*) FROM quotation WHERE qid=@p0", id)))
        Assert.Equal("สีขาว", Db.Scalar("SELECT qname FROM quotation WHERE qid=@p0 AND qseq=2", id))
        Assert.Equal(25.0, CDbl(Db.Scalar("SELECT qdis FROM quotation WHERE qid=@p0 AND qseq=1", id)))

        frm.Badd.PerformClick()
        ' New then cancel empties the grid, so the reload below starts from nothing.
        frm.Bcancel.PerformClick()
        Assert.Equal(0, frm.dgvSale.RowCount)
        frm.showQUData(id)
        Assert.Equal(id, frm.Tid.Text)
        Assert.Equal("บริษัท ทดสอบ", frm.Tcus_name.Text)
        Assert.Equal(due, frm.dtpterm.Value.Date)
        Assert.Equal(frm.Tstatus.Items(1).ToString, frm.Tstatus.Text)
        Assert.Equal({"P1", "", "P2"}, {Cell(0, "Ccode"), Cell(1, "Ccode"), Cell(2, "Ccode")})
        Assert.Equal("สีขาว", Cell(1, "Cname"))
        Assert.Equal({"1", "", "2"}, {Cell(0, "Citem"), Cell(1, "Citem"), Cell(2, "Citem")})
        ' The reloaded total is 2 × 100 + 45 − 25 = 220.
        Assert.Equal("220.00", frm.Ttotal.Text)
        Assert.Equal("ราคานี้รวมค่าขนส่ง", frm.Tre1.Text)

        frm.Bedit.PerformClick()
        frm.dgvSale.Rows(0).Cells("Cqty").Value = 1
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(1).Cells("Cname")
        ' In edit mode P1 drops to 1 unit and the detail line is deleted.
        frm.CMS_del.PerformClick()
        frm.Tre1.Text = "ยืนราคา"
        Save()
        ' The save replaces the stored rows, leaving two, and the remark table holds a single row
        ' with the new text.
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM quotation WHERE qid=@p0", id)))
        Assert.Equal(1.0, CDbl(Db.Scalar("SELECT qqty FROM quotation WHERE qid=@p0 AND Pcode='P1'", id)))
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM remarkqu WHERE qid=@p0", id)))
        Assert.Equal("ยืนราคา", Db.Scalar("SELECT re_row1 FROM remarkqu WHERE qid=@p0", id))

        frm.Bedit.PerformClick()
        ' Cancel throws away the unsaved delete, so both saved lines come back.
        frm.CMS_del.PerformClick()
        frm.Bcancel.PerformClick()
        Assert.Equal(2, frm.dgvSale.RowCount)
    End Sub

    <Fact>
    Public Sub A_copy_is_saved_under_the_next_number_beside_the_original()
        NewWithTwoLines()
        Save()
        Dim id As String = frm.Tid.Text

        frm.Bcopy.PerformClick()
        ' The first save took 000001 on an empty table, so the copy gets 000002 and carries the
        ' same two lines.
        Assert.Equal(Bill_QU & Now.ToString("yyMM-", dten) & "000002", frm.Tid.Text)
        Assert.Equal(2, frm.dgvSale.RowCount)
        frm.dgvSale.Rows(0).Cells("Cqty").Value = 5
        Save()

        ' Changing the copy leaves the original at 2 units.
        Assert.Equal(2.0, CDbl(Db.Scalar("SELECT qqty FROM quotation WHERE qid=@p0 AND Pcode='P1'", id)))
        Assert.Equal(5.0, CDbl(Db.Scalar("SELECT qqty FROM quotation WHERE qid=@p0 AND Pcode='P1'", frm.Tid.Text)))
    End Sub

    <Fact>
    Public Sub Delete_asks_first_and_removes_the_quotation_and_its_remarks()
        NewWithTwoLines()
        Save()
        Dim id As String = frm.Tid.Text

        ' Answering No keeps both rows.
        Dialogs.Answer(DialogResult.No, Sub() frm.Bdel.PerformClick())
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM quotation WHERE qid=@p0", id)))

        Dim texts = Dialogs.Answer(DialogResult.Yes, Sub() frm.Bdel.PerformClick())
        Assert.Equal("ต้องการลบใบเสนอราคาเลขที่ " & id & " ใช่หรือไม่?", texts(0))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM quotation WHERE qid=@p0", id)))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM remarkqu WHERE qid=@p0", id)))
        ' After deleting, the screen clears its number and disables delete.
        Assert.Equal("", frm.Tid.Text)
        Assert.False(frm.Bdel.Enabled)
    End Sub

    <Fact>
    Public Sub Print_hands_the_lines_with_totals_to_the_preview()
        NewWithTwoLines()
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addrow.PerformClick(), Typing("สีขาว"))
        Save()

        frm.Bprint.PerformClick()

        Dim preview = Application.OpenForms.OfType(Of rptfrmPreview)().Single()
        Dim rpt = Assert.IsType(Of rptQU)(preview.crvPreview.ReportSource)
        Dim rows = rpt.Table.Rows.Cast(Of DataRow)().ToList()
        ' The report table carries the detail line too, with an empty item number and an empty
        ' price sum.
        Assert.Equal(3, rows.Count)
        Assert.Equal({"1", "", "2"}, rows.Select(Function(r) r("Citem").ToString))
        Assert.Equal("สีขาว", rows(1)("Cproname"))
        Assert.Equal("", rows(1)("Cpricesum"))
        Assert.Equal("200.00", rows(0)("Cpricesum"))
        ' Ctotal is 245, that is 2 × 100 + 45 with no bill discount, and Cstringtotal spells it
        ' with ThaiBaht in brackets.
        Assert.Equal(245.0, rows(0)("Ctotal"))
        Assert.Equal("(" & ThaiBaht(245) & ")", rows(0)("Cstringtotal"))
        Assert.Equal(frm.Tid.Text, rows(0)("Cid"))
    End Sub

    <Fact>
    Public Sub Sell_puts_the_quoted_lines_into_a_new_sale_bill()
        NewWithTwoLines()
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addrow.PerformClick(), Typing("สีขาว"))
        Save()

        ' Any message raised while the quotation is sent to sale is answered OK.
        Dialogs.Answer(DialogResult.OK, Sub() frm.BcopyToSale.PerformClick())

        Dim sale As frmSale = MyProject.Forms.frmSale
        Assert.True(sale.Bsave.Enabled)
        ' The sale gets the two product lines only, leaving out the detail line. P2 keeps its
        ' discount of 5 and its sum of 45.
        Assert.Equal(2, sale.dgvSale.RowCount)
        With sale.dgvSale.Rows(0)
            Assert.Equal("P1", .Cells("Ccode").Value.ToString)
            Assert.Equal(2.0, CDbl(.Cells("Cqty").Value))
            Assert.Equal(100.0, CDbl(.Cells("Cprice").Value))
        End With
        With sale.dgvSale.Rows(1)
            Assert.Equal("P2", .Cells("Ccode").Value.ToString)
            Assert.Equal(5.0, CDbl(.Cells("Cdiscount").Value))
            Assert.Equal(45.0, CDbl(.Cells("Cpricesum").Value))
        End With
    End Sub
End Class
