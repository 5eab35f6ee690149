''' <summary>The stock-in screen's jobs, through its own handlers on the MariaDB schema.</summary>
Public Class frmStockInTests
    Implements IDisposable

    Private ReadOnly frm As frmStockIn

    ''' <summary>
    ''' Each test starts from a fresh database. The products are 6700001 at cost 4 with 5 in stock
    ''' and 6700002 at cost 2 with none, and there is one supplier, C01, with branches 00001 and
    ''' 00002.
    ''' </summary>
    Public Sub New()
        Db.Reset()
        TestData.AddType("0001", "เครื่องเขียน")
        TestData.AddProduct("6700001", "ปากกา", 10, 5, 4, "0001")
        TestData.AddProduct("6700002", "ดินสอ", 5, 0, 2)
        Db.Exec("INSERT INTO company (cid, cname) VALUES ('C01', 'บริษัท ก')")
        Db.Exec("INSERT INTO companybranch (cid, cbranch_no, cbranch_name) VALUES ('C01', '00001', 'สาขาหนึ่ง'), ('C01', '00002', 'สาขาสอง')")
        frm = MyProject.Forms.frmStockIn
        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Only preview and company-picker forms are disposed here, then the screen itself.
            ' remark_def_RP is shared state that several tests set, so it is reset.
            If TypeOf f Is rptfrmPreview Or TypeOf f Is frmCompany Then f.Dispose()
        Next
        frm.Dispose()
        MyProject.Forms.frmStockIn = Nothing
        remark_def_RP = {"", "", ""}
    End Sub

    Private Sub Click(ByVal c As Control)
        ' Raises OnClick instead of using PerformClick, which does nothing on a disabled or hidden
        ' button, so what the tests see are the handler's own rules.
        Ui.Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Function Save() As List(Of String)
        Return Dialogs.Answer(DialogResult.OK, Sub() Click(frm.Bsave))
    End Function

    Private Sub SetCell(ByVal row As Integer, ByVal col As String, ByVal value As Object)
        frm.dgvData.Rows(row).Cells(col).Value = value
    End Sub

    ''' <summary>A saved receipt of the given quantities of 6700001, one line each.</summary>
    Private Function SavedReceipt(ParamArray qty() As Double) As String
        ' Each quantity adds its own 6700001 line, so a repeated code here makes separate lines
        ' and separate lots. The save message is checked before the number is returned.
        Click(frm.Badd)
        For r As Integer = 0 To qty.Length - 1
            frm.product_to_stockin("6700001")
            SetCell(r, "Cqty", qty(r))
        Next
        Dim texts = Save()
        Assert.Equal({"บันทึกใบรับสินค้าเลขที่ " & frm.Tid.Text & " เรียบร้อยแล้ว"}, texts)
        Return frm.Tid.Text
    End Function

    <Fact>
    Public Sub A_new_receipt_is_saved_with_its_supplier_branch_remarks_and_a_new_lot_a_line_that_raises_the_stock()
        remark_def_RP = {"ตรวจรับครบ", "", "ชำระภายใน 30 วัน"}
        ' The first receipt is RP plus today's prefix and 000001. Ticking cbox_remark fills the
        ' remark boxes from remark_def_RP.
        Click(frm.Badd)
        Assert.Equal("RP" & Now.ToString("yyMM-", dten) & "000001", frm.Tid.Text)
        frm.cbox_remark.Checked = True
        Assert.Equal("ตรวจรับครบ", frm.Tre1.Text)

        Click(frm.BScom)
        Dim picker As frmCompany = MyProject.Forms.frmCompany
        picker.dgvData.CurrentCell = picker.dgvData.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("cid").Value.ToString = "C01").Cells("cname")
        Click(picker.Bselect)
        Assert.Equal("บริษัท ก", frm.Tcom_name.Text)
        ' Choosing the branch address and index 1 selects branch 00002, shown by its name.
        frm.Raddress_branch.Checked = True
        frm.CBbranch.SelectedIndex = 1
        Assert.Equal("สาขาสอง", frm.Tbranch_name.Text)
        frm.Tsend_id.Text = "IV-77"

        frm.product_to_stockin("6700001")
        frm.product_to_stockin("6700002")
        SetCell(0, "Cqty", 10)
        SetCell(1, "Cqty", 3)
        SetCell(1, "Cdiscount", 0.5)
        Dim texts = Save()

        Dim rid As String = frm.Tid.Text
        Assert.Equal({"บันทึกใบรับสินค้าเลขที่ " & rid & " เรียบร้อยแล้ว"}, texts)
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM orderrec WHERE Rid=@p0 AND cid='C01' AND Raddress='1' AND Rbranch_no='00002' AND Rsend_id='IV-77'", rid))
        ' 6700001 already has lot 00001, so it gets lot 00002 holding 10, and stock becomes 5 + 10
        ' = 15. 6700002 had no stock and gets lot 00001 with 3. Its cost is 2 less the 0.5
        ' discount, which is 1.5.
        Assert.Equal("00002", Db.Scalar("SELECT Plot_id FROM orderrec WHERE Rid=@p0 AND Pcode='6700001'", rid))
        Assert.Equal(10.0, Db.Scalar("SELECT Pqty_balance FROM stocklog WHERE Pcode='6700001' AND Plot_id='00002'"))
        Assert.Equal(1.5, Db.Scalar("SELECT Pcost FROM stocklog WHERE Pcode='6700002' AND Plot_id='00001'"))
        Assert.Equal(15.0, TestData.Stock("6700001"))
        Assert.Equal(3.0, TestData.Stock("6700002"))
        Assert.Equal("ชำระภายใน 30 วัน", Db.Scalar("SELECT re_row3 FROM remarkrp WHERE Rid=@p0", rid))
        ' The saved receipt stays on the screen with its lots, ready to edit, delete or print.
        Assert.Equal("00002", frm.dgvData.Rows(0).Cells("Clot_id").Value)
        Assert.False(frm.Bsave.Enabled)
        Assert.True(frm.Bedit.Enabled)
        ' Adding after a save moves on to number 000002.
        Click(frm.Badd)
        Assert.Equal("RP" & Now.ToString("yyMM-", dten) & "000002", frm.Tid.Text)
    End Sub

    <Fact>
    Public Sub Totals_take_the_line_discounts_the_bill_discount_and_vat_inside_or_outside()
        Click(frm.Badd)
        frm.product_to_stockin("6700001")
        frm.product_to_stockin("6700002")
        SetCell(0, "Cqty", 2)
        SetCell(0, "Ccost", 100)
        SetCell(0, "Cdiscount", 10)
        SetCell(1, "Ccost", 50)
        frm.Tdis_rate.Text = "10"
        Ui.Raise(frm.Tdis_rate, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("10.00", frm.Tdis_rate.Text)
        Assert.Equal(180.0, frm.dgvData.Rows(0).Cells("Ccostsum").Value)
        Assert.Equal("23.00", frm.Tdis.Text)
        Assert.Equal("207.00", frm.Tsum_row.Text)
        Assert.Equal("13.54", frm.Tvat.Text)
        Assert.Equal("207.00", frm.Ttotal.Text)

        ' VAT outside gives 207 × 0.07 = 14.49 and a total of 221.49. A baht discount of 10 then
        ' gives 220 × 1.07 = 235.40.
        frm.RvatOut.Checked = True
        Assert.Equal("14.49", frm.Tvat.Text)
        Assert.Equal("221.49", frm.Ttotal.Text)

        frm.dis_type.Text = "บาท"
        Assert.Equal("10.00", frm.Tdis.Text)
        Assert.Equal("235.40", frm.Ttotal.Text)

        ' A line taken off through the grid's menu leaves the totals.
        frm.dgvData.CurrentCell = frm.dgvData.Rows(1).Cells("Cname")
        frm.CMS_del.PerformClick()
        Assert.Equal(1, frm.dgvData.RowCount)
        Assert.Equal("170.00", frm.Tsum_row.Text)
    End Sub

    <Fact>
    Public Sub A_cost_or_quantity_that_is_not_a_number_puts_the_line_back_to_zero()
        Click(frm.Badd)
        frm.product_to_stockin("6700001")
        SetCell(0, "Ccost", "abc")
        ' The check runs on CellEndEdit, raised here by hand after a bad value is set. It resets
        ' quantity and cost as the text "0" and "0.00".
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.dgvData, "OnCellEndEdit", New DataGridViewCellEventArgs(frm.Ccost.Index, 0)))

        Assert.Equal({"ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข"}, texts)
        Assert.Equal("0", frm.dgvData.Rows(0).Cells("Cqty").Value)
        Assert.Equal("0.00", frm.dgvData.Rows(0).Cells("Ccost").Value)
    End Sub

    <Fact>
    Public Sub A_saved_purchase_order_is_taken_in_with_its_supplier_discount_and_vat_and_recorded_on_the_receipt()
        Dim po As String = "PO" & Now.ToString("yyMM-", dten) & "000001"
        ' The PO lines, 12 × 4 and 6 × 2, total 60. The 10 percent discount is 6, leaving 54, and
        ' VAT outside gives 54 × 1.07 = 57.78. The supplier, branch 00001 and the VAT setting all
        ' come from the PO.
        For Each line In {New Object() {"6700001", 12, 4.0}, New Object() {"6700002", 6, 2.0}}
            Db.Exec("INSERT INTO orderlist (Oid, Oorder_date, Osend_date, cid, Oaddress, Obranch_no, Pcode, Oqty, Ounit, Ocost, Odiscount, Odis_rate, Odis_type, Odis, Ovattype, Ovat) " &
                    "VALUES (@p0, CURDATE(), CURDATE(), 'C01', '1', '00001', @p1, @p2, 'ชิ้น', @p3, 0, 10, '%', 6, 1, 7)", po, line(0), line(1), line(2))
        Next
        Click(frm.Badd)

        ' An unknown PO number is refused and adds no lines.
        Assert.Equal({"ไม่มีข้อมูลเลขที่ใบสั่งซื้อเลขที่ PO-NONE"}, ImportPO("PO-NONE"))
        Assert.Equal(0, frm.dgvData.RowCount)
        Assert.Empty(ImportPO(po))

        Assert.Equal(2, frm.dgvData.RowCount)
        Assert.Equal("บริษัท ก", frm.Tcom_name.Text)
        Assert.True(frm.Raddress_branch.Checked)
        Assert.Equal("สาขาหนึ่ง", frm.Tbranch_name.Text)
        Assert.True(frm.RvatOut.Checked)
        Assert.Equal("6.00", frm.Tdis.Text)
        Assert.Equal("54.00", frm.Tsum_row.Text)
        Assert.Equal("57.78", frm.Ttotal.Text)
        Save()
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM orderrec WHERE Oid=@p0 AND Rbranch_no='00001'", po))
        ' Stock of 6700001 is 5 + 12 = 17 after the save.
        Assert.Equal(17.0, TestData.Stock("6700001"))
    End Sub

    ''' <summary>Badd_PO, answering its question with the PO number.</summary>
    Private Function ImportPO(ByVal number As String) As List(Of String)
        ' The second callback receives the prompt form, puts the number in its first text box and
        ' closes it with OK.
        Return Dialogs.Answer(DialogResult.OK, Sub() Click(frm.Badd_PO), Sub(f)
                                                                            f.Controls.OfType(Of TextBox).First().Text = number
                                                                            f.DialogResult = DialogResult.OK
                                                                        End Sub)
    End Function

    <Fact>
    Public Sub A_cancelled_edit_on_another_branch_brings_back_the_remarks_and_a_later_save_keeps_them()
        ' Switching branch during an edit and then cancelling must restore the remarks as saved,
        ' and a later edit and save still writes the first remark row.
        remark_def_RP = {"ตรวจรับครบ", "", ""}
        Click(frm.Badd)
        frm.cbox_remark.Checked = True
        frm.Tcom_id.Text = "C01"
        frm.Raddress_branch.Checked = True
        frm.CBbranch.SelectedIndex = 0
        frm.product_to_stockin("6700001")
        SetCell(0, "Cqty", 2)
        Save()
        Dim rid As String = frm.Tid.Text

        Click(frm.Bedit)
        frm.CBbranch.SelectedIndex = 1
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Click(frm.Bcancel)))
        Assert.Equal("ตรวจรับครบ", frm.Tre1.Text)
        Click(frm.Bedit)
        Save()
        Assert.Equal("ตรวจรับครบ", Db.Scalar("SELECT re_row1 FROM remarkrp WHERE Rid=@p0", rid))
    End Sub

    <Fact>
    Public Sub A_cancelled_edit_after_importing_another_po_leaves_the_receipt_on_its_own_po()
        Dim po As String = "PO" & Now.ToString("yyMM-", dten) & "00000"
        ' Two POs are numbered with suffixes 1 and 2. The receipt is saved from the first; an edit
        ' then imports the second and is cancelled, so the resaved rows still point to the first.
        Db.Exec("INSERT INTO orderlist (Oid, Oorder_date, Osend_date, cid, Pcode, Oqty, Ocost) VALUES (@p0, CURDATE(), CURDATE(), 'C01', '6700001', 3, 4), (@p1, CURDATE(), CURDATE(), 'C01', '6700002', 5, 2)", po & "1", po & "2")
        Click(frm.Badd)
        ImportPO(po & "1")
        Save()
        Dim rid As String = frm.Tid.Text

        Click(frm.Bedit)
        ImportPO(po & "2")
        Click(frm.Bcancel)
        Click(frm.Bedit)
        Save()
        Assert.Equal(po & "1", Db.Scalar("SELECT DISTINCT Oid FROM orderrec WHERE Rid=@p0", rid))
    End Sub

    <Fact>
    Public Sub Edit_and_delete_are_refused_once_a_lot_of_the_receipt_was_sold_from()
        Dim rid As String = SavedReceipt(10)
        ' Lot 00002 took the 10 received, and a balance of 9 marks one as sold from it. Editing
        ' then leaves Save off, shows the warning and colours the row red, and delete does nothing
        ' without a prompt.
        Db.Exec("UPDATE stocklog SET Pqty_balance = 9 WHERE Pcode='6700001' AND Plot_id='00002'")

        Click(frm.Bedit)
        Assert.False(frm.Bsave.Enabled)
        Assert.True(frm.PstockWarning.Visible)
        Assert.Equal(Color.Red, frm.dgvData.Rows(0).DefaultCellStyle.ForeColor)
        Assert.Empty(Dialogs.Answer(DialogResult.Yes, Sub() Click(frm.Bdel)))
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM orderrec WHERE Rid=@p0", rid))
        ' The lot's link tells what is left of it.
        Assert.Equal({"LOT NO. 00002 รับเข้า 10 คงเหลือ 9"}, Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.dgvData, "OnCellContentClick", New DataGridViewCellEventArgs(frm.Clot_id.Index, 0))))
    End Sub

    <Fact>
    Public Sub An_untouched_receipt_is_edited_in_place_keeping_its_lots_and_a_cancelled_edit_leaves_it()
        ' Lines of 4 and 6 get lots 00002 and 00003. Cancelling puts the edited 8 back to 6.
        ' Saving the edit keeps two lines and sets lot 00003 to Pqty_in 8, so stock is 5 + 4 + 8 =
        ' 17.
        Dim rid As String = SavedReceipt(4, 6)

        Click(frm.Bedit)
        Assert.True(frm.Bsave.Enabled)
        SetCell(1, "Cqty", 8)
        Click(frm.Bcancel)
        Assert.Equal(6.0, frm.dgvData.Rows(1).Cells("Cqty").Value)
        Assert.False(frm.Bsave.Enabled)

        Click(frm.Bedit)
        SetCell(1, "Cqty", 8)
        Save()
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM orderrec WHERE Rid=@p0", rid))
        Assert.Equal(8.0, Db.Scalar("SELECT Pqty_in FROM stocklog WHERE Pcode='6700001' AND Plot_id='00003'"))
        Assert.Equal(17.0, TestData.Stock("6700001"))
    End Sub

    <Fact>
    Public Sub Deleting_a_receipt_takes_its_lines_remarks_and_lots_away()
        Dim rid As String = SavedReceipt(10)

        ' Deleting asks with the receipt number. Yes removes its orderrec and remarkrp rows and
        ' its lot, bringing stock back to 5, and clears the screen.
        Dim texts = Dialogs.Answer(DialogResult.Yes, Sub() Click(frm.Bdel))

        Assert.Equal({"ต้องการลบใบรับสินค้าเลขที่ " & rid & " ใช่หรือไม่"}, texts)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM orderrec"))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM remarkrp"))
        Assert.Equal(5.0, TestData.Stock("6700001"))
        Assert.Equal("", frm.Tid.Text)
        Assert.False(frm.Bdel.Enabled)
    End Sub

    <Fact>
    Public Sub Save_is_refused_without_lines_or_with_a_line_of_no_quantity_and_cancel_drops_the_receipt()
        Click(frm.Badd)
        ' Saving is refused with no lines and with a quantity of 0, and no rows are written. After
        ' Cancel no receipt is open, so adding a product does nothing.
        Assert.Equal({"กรุณาเลือกรายการสินค้าก่อนบันทึกใบรับสินค้า"}, Save())
        frm.product_to_stockin("6700001")
        SetCell(0, "Cqty", 0)
        Assert.Equal({"กรุณาใส่จำนวนสินค้าที่รับเข้า : ปากกา"}, Save())
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM orderrec"))

        Click(frm.Bcancel)
        Assert.Equal("", frm.Tid.Text)
        Assert.Equal(0, frm.dgvData.RowCount)
        Assert.False(frm.Bsave.Enabled)
        frm.product_to_stockin("6700001")
        Assert.Equal(0, frm.dgvData.RowCount)
    End Sub

    <Fact>
    Public Sub The_side_product_bar_adds_the_double_clicked_product_as_a_line()
        Click(frm.Badd)
        ' BshowPproduct places a product bar in PanelUCproduct, and double-clicking a row there
        ' adds a line at the product's cost of 4.
        Click(frm.BshowPproduct)
        Dim bar As frmUCproductBar = frm.PanelUCproduct.Controls.OfType(Of frmUCproductBar).Single()
        bar.showProductPside("6700001")
        bar.dgvData.CurrentCell = bar.dgvData.Rows(0).Cells("Pname1")
        Ui.Raise(bar.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(bar.dgvData.CurrentCell.ColumnIndex, 0))

        Assert.Equal(1, frm.dgvData.RowCount)
        Assert.Equal("6700001", frm.dgvData.Rows(0).Cells("Ccode").Value)
        Assert.Equal("4.00", frm.Ttotal.Text)
    End Sub

    <Fact>
    Public Sub Print_shows_the_receipt_lines_in_the_report_preview()
        ' Lines of 10 and 2 at cost 4 make 48, which the report table carries in the first row's
        ' Ctotal. Quantities come through as text.
        Dim rid As String = SavedReceipt(10, 2)

        Click(frm.Bprint)

        Dim preview As rptfrmPreview = Application.OpenForms.OfType(Of rptfrmPreview).Single()
        Assert.IsType(Of rptStockIn)(preview.crvPreview.ReportSource)
        Dim table As DataTable = CType(preview.crvPreview.Controls.OfType(Of DataGridView).Single().DataSource, DataTable)
        Assert.Equal("dtStockIn", table.TableName)
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(rid, table.Rows(1)("Cid"))
        Assert.Equal("2", table.Rows(1)("Cqty"))
        Assert.Equal(48.0, table.Rows(0)("Ctotal"))
    End Sub
End Class
