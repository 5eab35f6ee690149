''' <summary>The purchase order screen's jobs, through its own handlers on the MariaDB schema.</summary>
Public Class frmPOTests
    Implements IDisposable

    Private ReadOnly frm As frmPO

    Public Sub New()
        Db.Reset()
        ' The prefix and VAT globals are set directly. Asserted values depend on them, such as the
        ' PO prefix of the number and the 7% in the totals.
        Bill_PO = "PO"
        MTvat_rate = "7"
        vat_div = 107
        TestData.AddType("0001", "ของใช้")
        ' The third number is the cost a PO line takes. P1 costs 100 and P2 costs 50, as the saved
        ' lines P1 2 100 0 and P2 1 50 10 show.
        TestData.AddProduct("P1", "น้ำดื่ม", 20, 5, 100, "0001")
        TestData.AddProduct("P2", "ขนมปัง", 15, 5, 50, "0001")
        ' The screen is shown here, so each test starts on an open PO screen with both products in
        ' the database.
        frm = MyProject.Forms.frmPO
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Open forms are copied to a list first, because closing a form changes
        ' Application.OpenForms while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
            f.Dispose()
        Next
        ' Clearing the default instances of every screen these tests open makes each test build
        ' new ones.
        MyProject.Forms.frmPO = Nothing
        MyProject.Forms.frmCompany = Nothing
        MyProject.Forms.frmStockIn = Nothing
        MyProject.Forms.frmQU = Nothing
    End Sub

    ''' <summary>A new PO with P1 at quantity 2 and P2 with a discount of 10 a unit: lines 200 and 40.</summary>
    Private Sub New_PO_with_two_lines()
        Quiet(Sub()
                  frm.Badd.PerformClick()
                  frm.product_to_PO("P1")
                  frm.product_to_PO("P2")
              End Sub)
        ' Quantity 2 on P1 gives 2 x 100 = 200. A unit discount of 10 on P2 gives 1 x (50 - 10) =
        ' 40, so the lines total 240.
        Assert.Empty(Edit_cell(0, "Cqty", "2"))
        Assert.Empty(Edit_cell(1, "Cdiscount", "10"))
    End Sub

    ''' <summary>Runs a step that must raise no message box (an unexpected one fails the test instead of waiting).</summary>
    Private Sub Quiet(ByVal action As Action)
        Assert.Empty(Dialogs.Answer(DialogResult.OK, action))
    End Sub

    ''' <summary>Types a value into a line's cell the way the grid's editing does.</summary>
    Private Function Edit_cell(ByVal row As Integer, ByVal col As String, ByVal value As Object) As List(Of String)
        ' The column is found by its name, so the helper does not depend on column order.
        Dim c As Integer = frm.dgvSale.Columns(col).Index
        Dim begin As New DataGridViewCellCancelEventArgs(c, row)
        Ui.Raise(frm.dgvSale, "OnCellBeginEdit", begin)
        ' A cancelled begin-edit means the grid refused editing. Nothing is returned then, so a
        ' test can tell it apart from an accepted edit. An accepted edit returns the end-edit
        ' handler's messages, an empty list when the value was taken.
        If begin.Cancel Then Return Nothing
        frm.dgvSale.Rows(row).Cells(c).Value = value
        Return Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.dgvSale, "OnCellEndEdit", New DataGridViewCellEventArgs(c, row)))
    End Function

    Private Function Save() As List(Of String)
        ' Returns the texts of the messages the save raised, each answered with OK.
        Return Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())
    End Function

    Private Function Lines(ByVal id As String) As String
        ' Reads the PO's orderlist rows one at a time with LIMIT i,1 and joins them with
        ' semicolons, for example P1 2 100 0;P2 1 50 10. A PO with no rows gives an empty string.
        Return String.Join(";", Enumerable.Range(0, CInt(Db.Scalar("SELECT COUNT(*) FROM orderlist WHERE Oid=@p0", id))).Select(
            Function(i) CStr(Db.Scalar("SELECT CONCAT(Pcode, ' ', Oqty, ' ', Ocost, ' ', Odiscount) FROM orderlist WHERE Oid=@p0 LIMIT " & i & ",1", id))))
    End Function

    <Fact>
    Public Sub A_new_PO_takes_the_next_number_and_its_lines_give_the_totals()
        ' A stored number ending in 000041 makes the new PO take 000042. That number has an
        ' earlier month's prefix, yet the asserted number carries the current yyMM, so the running
        ' number carries on across months.
        Db.Exec("INSERT INTO orderlist (Oid, Pcode) VALUES ('PO2401-000041', 'P1')")

        New_PO_with_two_lines()

        Assert.Equal("PO" & Now.ToString("yyMM-", dten) & "000042", frm.Tid.Text)
        Assert.Equal({"น้ำดื่ม", "ขนมปัง"}, frm.dgvSale.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Cname").Value.ToString))
        ' 200 + 40 = 240, the sum of the two line cost totals.
        Assert.Equal(240.0, frm.dgvSale.Rows.Cast(Of DataGridViewRow).Sum(Function(r) CDbl(r.Cells("Ccostsum").Value)))

        ' 10% off 240 leaves 216, VAT inside: 216 - 216 / 1.07.
        frm.dis_type.Text = "%"
        ' The totals are asserted right after these controls change, with no button pressed, so
        ' the screen recalculates on each change.
        frm.Tdis_rate.Text = "10"
        frm.RvatIn.Checked = True
        ' Tdis is 10% of 240 = 24.00. With VAT inside, the total stays 216.00 and 14.13 is shown
        ' as the VAT it contains.
        Assert.Equal({"24.00", "216.00", "14.13", "216.00"}, {frm.Tdis.Text, frm.Tsum_row.Text, frm.Tvat.Text, frm.Ttotal.Text})

        ' 16 baht off leaves 224, VAT apart at 7%.
        frm.dis_type.Text = "บาท"
        frm.Tdis_rate.Text = "16"
        frm.RvatOut.Checked = True
        ' 224 x 7% = 15.68, added on top: 224 + 15.68 = 239.68.
        Assert.Equal({"16.00", "224.00", "15.68", "239.68"}, {frm.Tdis.Text, frm.Tsum_row.Text, frm.Tvat.Text, frm.Ttotal.Text})
    End Sub

    <Fact>
    Public Sub A_saved_PO_is_in_orderlist_and_shows_again_from_its_number()
        Db.Exec("INSERT INTO company (cid, cname, caddress1) VALUES ('C01', 'บริษัท ก', 'ถนนหนึ่ง')")
        New_PO_with_two_lines()
        frm.Tcom_id.Text = "C01"
        frm.Tcontact.Text = "คุณเอ"
        frm.Tcredit_day.Text = "30 วัน"
        frm.Tsend_date.Value = New Date(2030, 1, 15)
        frm.dis_type.Text = "บาท"
        frm.Tdis_rate.Text = "16"
        frm.RvatOut.Checked = True
        frm.Tre1.Text = "ส่งก่อนเที่ยง"
        Dim id As String = frm.Tid.Text

        Assert.Equal({"บันทึกใบสั่งซื้อเลขที่ " & id & " เรียบร้อยแล้ว"}, Save())

        ' Each line keeps the product's cost, and its discount is stored per unit: P2 keeps cost
        ' 50 with discount 10.
        Assert.Equal("P1 2 100 0;P2 1 50 10", Lines(id))
        ' Header values are written on every line row, so DISTINCT yields one row only when all
        ' lines agree. The credit text is stored as its number 30, and VAT apart as type 1 with
        ' rate 7. The 16 baht discount is stored as rate 16 and amount 16.
        Assert.Equal("C01 คุณเอ 30 2030-01-15 16 บาท 16 1 7", Db.Scalar("SELECT DISTINCT CONCAT_WS(' ', cid, Ocontact, Ocredit_day, Osend_date, Odis_rate, Odis_type, Odis, Ovattype, Ovat) FROM orderlist WHERE Oid=@p0", id))
        Assert.Equal("ส่งก่อนเที่ยง", Db.Scalar("SELECT re_row1 FROM remarkpo WHERE Oid=@p0", id))
        ' After a save the PO is locked: Save is off and Edit is on.
        Assert.False(frm.Bsave.Enabled)
        Assert.True(frm.Bedit.Enabled)

        ' Add then Cancel empties the screen, so the values checked next can only come from
        ' loading the PO again.
        frm.Badd.PerformClick()
        frm.Bcancel.PerformClick()
        ' Typing a saved number into Tid loads that PO without any message.
        Quiet(Sub() frm.Tid.Text = id)
        Assert.Equal(2, frm.dgvSale.RowCount)
        ' The company name and address come from C01's company row. The credit text is shown whole
        ' again, and the total is rebuilt as 239.68.
        Assert.Equal({"บริษัท ก", "ถนนหนึ่ง", "คุณเอ", "30 วัน", "ส่งก่อนเที่ยง", "239.68"}, {frm.Tcom_name.Text, frm.Tcom_address1.Text, frm.Tcontact.Text, frm.Tcredit_day.Text, frm.Tre1.Text, frm.Ttotal.Text})
        Assert.True(frm.RvatOut.Checked)
        ' Shown, not being edited: the lines are read-only.
        Assert.Null(Edit_cell(0, "Cqty", "9"))
    End Sub

    <Fact>
    Public Sub Save_is_refused_without_lines()
        frm.Badd.PerformClick()

        Assert.Equal({"กรุณาเลือกรายการสินค้าก่อนบันทึกใบสั่งซื้อ"}, Save())

        ' A refused save writes nothing and leaves Save on, so the user can add lines and try
        ' again.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM orderlist"))
        Assert.True(frm.Bsave.Enabled)
    End Sub

    <Fact>
    Public Sub An_edited_PO_is_written_anew_under_its_number()
        New_PO_with_two_lines()
        Save()
        Dim id As String = frm.Tid.Text

        ' Edit reopens the saved PO's lines for changes without any message.
        Quiet(Sub() frm.Bedit.PerformClick())
        Assert.Empty(Edit_cell(0, "Cqty", "3"))
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(1).Cells("Cname")
        ' The context menu's delete removes the current row, which the line before set to P2.
        frm.CMS_del.PerformClick()
        Save()

        Assert.Equal(id, frm.Tid.Text)
        ' Only P1 at quantity 3 remains, so saving an edit replaces the PO's old rows rather than
        ' adding to them. The single remark row shows remarks are not doubled either.
        Assert.Equal("P1 3 100 0", Lines(id))
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM remarkpo WHERE Oid=@p0", id))
    End Sub

    <Fact>
    Public Sub A_copy_is_saved_under_a_new_number_and_the_original_stays()
        New_PO_with_two_lines()
        ' An old order date on the original shows that the copy takes today's date rather than the
        ' copied one.
        frm.Torder_date.Value = New Date(2020, 5, 1)
        Save()
        Dim id As String = frm.Tid.Text

        Quiet(Sub() frm.Bcopy.PerformClick())
        Save()

        Dim copy_id As String = frm.Tid.Text
        ' The last six digits are the running number. The copy keeps the original's prefix and
        ' takes 000002.
        Assert.Equal(id.Substring(0, id.Length - 6) & "000002", copy_id)
        Assert.Equal(Lines(id), Lines(copy_id))
        Assert.Equal(Now.Date, CDate(Db.Scalar("SELECT DISTINCT Oorder_date FROM orderlist WHERE Oid=@p0", copy_id)))
    End Sub

    <Fact>
    Public Sub Delete_asks_first_and_removes_the_PO_and_its_remarks()
        New_PO_with_two_lines()
        Save()
        Dim id As String = frm.Tid.Text

        ' Answering No leaves both rows, one per line, in orderlist.
        Dialogs.Answer(DialogResult.No, Sub() frm.Bdel.PerformClick())
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM orderlist WHERE Oid=@p0", id))

        Dim texts = Dialogs.Answer(DialogResult.Yes, Sub() frm.Bdel.PerformClick())

        Assert.Equal({"ต้องการลบใบสั่งซื้อเลขที่ " & id & " ใช่หรือไม่"}, texts)
        ' With Yes, the PO's rows and its remarks are both removed. The screen then clears its
        ' number and turns Delete off.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM orderlist"))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM remarkpo"))
        Assert.Equal("", frm.Tid.Text)
        Assert.False(frm.Bdel.Enabled)
    End Sub

    <Fact>
    Public Sub Cancel_drops_the_PO_being_written()
        New_PO_with_two_lines()

        frm.Bcancel.PerformClick()

        Assert.Equal(0, frm.dgvSale.RowCount)
        Assert.Equal("", frm.Tid.Text)
        Assert.False(frm.Bsave.Enabled)
        ' The PO was never saved, so Cancel has nothing to remove from orderlist.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM orderlist"))
    End Sub

    <Fact>
    Public Sub A_line_edit_that_is_not_a_number_or_a_discount_over_the_cost_is_put_back()
        New_PO_with_two_lines()

        ' Text that is not a number raises one message, and the cell goes back to its earlier
        ' quantity, 2.
        Assert.Single(Edit_cell(0, "Cqty", "abc"))
        Assert.Equal("2", frm.dgvSale.Rows(0).Cells("Cqty").Value.ToString)

        ' A unit discount of 150 is over P1's cost of 100. It is refused the same way, the cell
        ' returns to 0, and the subtotal stays 240.00.
        Assert.Single(Edit_cell(0, "Cdiscount", "150"))
        Assert.Equal("0", frm.dgvSale.Rows(0).Cells("Cdiscount").Value.ToString)
        Assert.Equal("240.00", frm.Tsum_row.Text)
    End Sub

    <Fact>
    Public Sub The_supplier_comes_from_the_picker_with_its_head_office_or_branch_address()
        Db.Exec("INSERT INTO company (cid, cname, caddress1, ctel) VALUES ('C01', 'บริษัท ก', 'สำนักงานใหญ่ ถนนหนึ่ง', '02-111')")
        Db.Exec("INSERT INTO companybranch (cid, cbranch_no, cbranch_name, caddress1) VALUES ('C01', '00002', 'สาขาบางนา', 'ถนนบางนา')")
        frm.Badd.PerformClick()
        frm.BScom.PerformClick()
        Dim picker As frmCompany = MyProject.Forms.frmCompany
        ' C01's row is made current in the picker before Select is pressed.
        picker.dgvData.CurrentCell = picker.dgvData.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("cid").Value.ToString = "C01").Cells("cname")

        Quiet(Sub() picker.Bselect.PerformClick())

        Assert.Equal({"C01", "บริษัท ก", "สำนักงานใหญ่ ถนนหนึ่ง", "02-111"}, {frm.Tcom_id.Text, frm.Tcom_name.Text, frm.Tcom_address1.Text, frm.Tcom_tel.Text})
        ' Choosing the branch address fills the branch number and name from companybranch and
        ' replaces the address line with the branch's own.
        frm.Raddress_branch.Checked = True
        Assert.Equal({"00002", "สาขาบางนา", "ถนนบางนา"}, {frm.CBbranch.Text, frm.Tbranch_name.Text, frm.Tcom_address1.Text})
        frm.product_to_PO("P1")
        Save()
        ' The branch choice is saved as Oaddress 1 together with branch number 00002.
        Assert.Equal("1 00002", Db.Scalar("SELECT CONCAT(Oaddress, ' ', Obranch_no) FROM orderlist"))
        frm.Raddress_head.Checked = True
        ' Going back to the head office restores the company row's own address.
        Assert.Equal("สำนักงานใหญ่ ถนนหนึ่ง", frm.Tcom_address1.Text)
    End Sub

    <Fact>
    Public Sub The_side_bar_and_the_line_menu_add_and_remove_lines()
        frm.Width = 1300
        frm.Badd.PerformClick()
        frm.BshowPproduct.PerformClick()
        ' Single fails unless showing the side bar put exactly one frmUCproductBar in
        ' PanelUCproduct.
        Dim bar As frmUCproductBar = frm.PanelUCproduct.Controls.OfType(Of frmUCproductBar)().Single()
        bar.showProductPside("P2")
        bar.dgvData.CurrentCell = bar.dgvData.Rows(0).Cells("Pname1")

        ' Double-clicking the bar's row adds P2 as a line at cost 50, so the total becomes 50.00.
        Quiet(Sub() Ui.Raise(bar.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0)))

        Assert.Equal("P2", frm.dgvSale.Rows(0).Cells("Ccode").Value)
        Assert.Equal("50.00", frm.Ttotal.Text)
        frm.dgvSale.CurrentCell = frm.dgvSale.Rows(0).Cells("Cname")
        frm.CMS_del.PerformClick()
        Assert.Equal(0, frm.dgvSale.RowCount)
        ' Deleting the only line empties the grid and brings the total back to 0.00.
        Assert.Equal("0.00", frm.Ttotal.Text)
    End Sub

    <Fact>
    Public Sub Print_shows_the_PO_lines_and_totals_in_the_preview()
        New_PO_with_two_lines()
        Save()

        Quiet(Sub() frm.Bprint.PerformClick())

        Dim preview As rptfrmPreview = Application.OpenForms.OfType(Of rptfrmPreview)().Single()
        ' IsType fails unless the preview's report source is an rptPO, and it returns the report
        ' so its table rows can be read.
        Dim report As rptPO = Assert.IsType(Of rptPO)(preview.crvPreview.ReportSource)
        Dim rows = report.Table.Rows.Cast(Of DataRow)().ToList()
        Assert.Equal({"P1", "P2"}, rows.Select(Function(r) r("Ccode").ToString))
        ' Sum_All_List holds the 240 sum of the line totals, while Ctotal carries the same final
        ' total the screen shows.
        Assert.Equal(240.0, rows(0)("Sum_All_List"))
        Assert.Equal(CDbl(frm.Ttotal.Text), rows(1)("Ctotal"))
        Assert.Equal(frm.Tid.Text, rows(0)("Cid"))
        Assert.Equal(ThaiBaht(CDbl(frm.Ttotal.Text)), rows(0)("Cstringtotal"))
        ' Printed, every value is on a line that fits an A4 page's width (794 dots at 96 an inch).
        Dim printed = report.Lines()
        Dim words = printed.SelectMany(Function(l) l.Split(" "c))
        ' Except returns the expected values that match no printed word. An empty result means
        ' each value, the line totals 200 and 40 included, appears as a whole word.
        Assert.Empty(New String() {frm.Tid.Text, "P1", "2", "100", "200", "P2", "1", "50", "40", CDbl(frm.Ttotal.Text).ToString, ThaiBaht(CDbl(frm.Ttotal.Text))}.Except(words))
        Using font As New Font("Tahoma", 9)
            Assert.All(printed, Sub(l) Assert.InRange(TextRenderer.MeasureText(l, font).Width, 0, 794))
        End Using
    End Sub

    <Fact>
    Public Sub A_saved_PO_imports_into_stock_in_with_its_lines()
        Db.Exec("INSERT INTO company (cid, cname) VALUES ('C01', 'บริษัท ก')")
        New_PO_with_two_lines()
        frm.Tcom_id.Text = "C01"
        frm.RvatOut.Checked = True
        Save()
        Dim id As String = frm.Tid.Text
        Dim stockin As frmStockIn = MyProject.Forms.frmStockIn
        stockin.Show()
        stockin.db_conn_now()

        ' Loading the PO by its number fills the stock-in screen and sets the global PO_ID to that
        ' number.
        Quiet(Sub() stockin.showOrderData(id))

        Assert.Equal(id, PO_ID)
        Assert.Equal("C01", stockin.Tcom_id.Text)
        ' Each stock-in line keeps the PO line's quantity, cost and per-unit discount.
        Assert.Equal({"P1 2 100 0", "P2 1 50 10"}, stockin.dgvData.Rows.Cast(Of DataGridViewRow).Select(
                     Function(r) String.Join(" ", r.Cells("Ccode").Value, r.Cells("Cqty").Value, r.Cells("Ccost").Value, r.Cells("Cdiscount").Value)))
        Assert.True(stockin.RvatOut.Checked)
        Assert.Equal(frm.Ttotal.Text, stockin.Ttotal.Text)
    End Sub
    <Fact>
    Public Sub A_fractional_quantity_and_unit_discount_typed_on_new_lines_stay_and_are_saved_on_the_PO_quotation_and_stock_in()
        ' Cost and price are set equal, so the price-based quotation gives the same sums as the
        ' cost-based PO and stock-in screens.
        Db.Exec("UPDATE product SET Pcost=8, Pprice=8 WHERE Pcode='P1'")
        Db.Exec("UPDATE product SET Pcost=25, Pprice=25 WHERE Pcode='P2'")
        Dim qu As frmQU = MyProject.Forms.frmQU
        Dim stockin As frmStockIn = MyProject.Forms.frmStockIn
        Quiet(Sub()
                  qu.Show()
                  stockin.Show()
              End Sub)
        ' One screen: 2.5 x 8.00 and 3 x (25.00 - 1.25) typed on two new lines, then saved.
        Dim check = Sub(badd As Button, add As Action(Of String), grid As DataGridView, sum As String, sum_row As TextBox, save As Button, id As TextBox, saved As String)
                        Quiet(Sub()
                                  badd.PerformClick()
                                  add("P1")
                                  add("P2")
                                  Ui.TypeCell(grid, 0, "Cqty", "2.5")
                                  Ui.TypeCell(grid, 1, "Cqty", "3")
                                  Ui.TypeCell(grid, 1, "Cdiscount", "1.25")
                              End Sub)
                        ' 20 + 71.25 = 91.25 in the subtotal.
                        Assert.Equal({20.0, 71.25}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells(sum).Value)))
                        Assert.Equal("91.25", sum_row.Text)
                        ' The number is read before saving and is used afterwards to query the
                        ' saved rows.
                        Dim bill As String = id.Text
                        ' The save raises exactly one message, answered with OK.
                        Assert.Single(Dialogs.Answer(DialogResult.OK, Sub() save.PerformClick()))
                        ' Quantity 2.5 and discount 1.25 come back unrounded, ordered by product
                        ' code or by line sequence.
                        Assert.Equal("2.5 0;3 1.25", Db.Scalar(saved, bill))
                    End Sub
        check(frm.Badd, AddressOf frm.product_to_PO, frm.dgvSale, "Ccostsum", frm.Tsum_row, frm.Bsave, frm.Tid,
              "SELECT GROUP_CONCAT(Oqty, ' ', Odiscount ORDER BY Pcode SEPARATOR ';') FROM orderlist WHERE Oid=@p0")
        check(qu.Badd, AddressOf qu.product_to_QU, qu.dgvSale, "Cpricesum", qu.Tsum_row, qu.Bsave, qu.Tid,
              "SELECT GROUP_CONCAT(qqty, ' ', qdiscount ORDER BY qseq SEPARATOR ';') FROM quotation WHERE qid=@p0")
        check(stockin.Badd, AddressOf stockin.product_to_stockin, stockin.dgvData, "Ccostsum", stockin.Tsum_row, stockin.Bsave, stockin.Tid,
              "SELECT GROUP_CONCAT(Rqty, ' ', Rdiscount ORDER BY Pcode SEPARATOR ';') FROM orderrec WHERE Rid=@p0")
    End Sub
End Class
