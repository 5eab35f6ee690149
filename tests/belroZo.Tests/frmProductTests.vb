''' <summary>The product list's jobs (frmProduct), through its own handlers on the MariaDB schema.</summary>
Public Class frmProductTests
    Implements IDisposable

    ''' <summary>
    ''' The list screen under test is the project's default instance, so each test reaches the same
    ''' form that the application's own menus open, and reads its grid, buttons and menu items
    ''' directly.
    ''' </summary>
    Private ReadOnly frm As frmProduct

    Public Sub New()
        ' Db.Reset runs first so the types and products below go into empty tables; the tests rely
        ' on exactly three products: P001 with 50 in stock, P002 with 4 and P003 with 1, priced
        ' 10, 20 and 15.
        Db.Reset()
        TestData.AddType("0001", "เครื่องดื่ม")
        TestData.AddType("0002", "ขนม")
        TestData.AddProduct("P001", "น้ำดื่ม", 10, 50, 6, "0001")
        TestData.AddProduct("P002", "น้ำส้ม", 20, 4, 12, "0001")
        TestData.AddProduct("P003", "ขนมปัง", 15, 1, 9, "0002")
        ' Warning levels: P002 at the low level (4 <= 5), P003 at the lowest (1 <= 2).
        Db.Exec("UPDATE product SET Pwarn1=5, Pwarn2=2")
        ' The form is taken after the data is in place, and each test shows it itself so its list
        ' loads from these rows.
        frm = MyProject.Forms.frmProduct
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, since disposing a form removes it from
        ' Application.OpenForms and would change the collection while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ' These globals outlive the forms. Sale mode and edit mode are cleared, and MCu2 is put
        ' back to "1", the value under which add, edit and delete are allowed, so a test that sets
        ' "0" leaves no trace.
        Pro_to_sale = False
        Flag_Product = False
        MCu2 = "1"
    End Sub

    Private Function Codes() As String()
        ' Reads the Pcode cell of every grid row in display order, so the assertions check order
        ' as well as membership.
        Return frm.dgvData.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Pcode").Value.ToString).ToArray()
    End Function

    Private Sub SelectRow(ByVal code As String)
        ' First throws if the code is not listed, which fails the test at the selection. Setting
        ' CurrentCell makes this row CurrentRow, the row the context-menu and double-click
        ' handlers act on.
        Dim row As DataGridViewRow = frm.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("Pcode").Value.ToString = code)
        frm.dgvData.CurrentCell = row.Cells("Pcode")
    End Sub

    <Fact>
    Public Sub Lists_by_code_or_name_with_count_totals_and_warning_counts()
        frm.Show()
        Assert.Equal({"P001", "P002", "P003"}, Codes())
        ' With warning levels 5 and 2, P001 (50) is above both, P002 (4) falls at the low level
        ' and P003 (1) at the lowest. Each counter shows 1, so P003 is counted only at the lowest
        ' level and not at both.
        Assert.Equal("1", frm.Bwarn1.Text)
        Assert.Equal("1", frm.Bwarn2.Text)
        ' The value total is the sum of price times stock: 10×50 + 20×4 + 15×1 = 595, shown as
        ' "595.00".
        Assert.Equal((10 * 50 + 20 * 4 + 15 * 1).ToString("#,##0.00"), frm.Pprice.Text)

        frm.Pcode.Text = "น้ำ"
        ' Enter in the code box searches by code or name. The names of P001 and P002 both begin
        ' with the searched text, so two rows come back and the count label says 2.
        Ui.Key(frm.Pcode, Keys.Enter, ChrW(13))
        Assert.Equal({"P001", "P002"}, Codes())
        Assert.Equal("[จำนวน : 2 รายการ]", frm.qty.Text)
    End Sub

    <Fact>
    Public Sub Lists_by_type_from_the_type_list_and_from_the_type_picker()
        frm.Show()
        ' Checking the type option enables the type picker button and at once lists the products
        ' of the first type in the type list.
        frm.Rtype.Checked = True
        Assert.True(frm.BStype.Enabled)
        ' The type list is filled and its first type (by name: ขนม) listed at once.
        Assert.Equal({"P003"}, Codes())

        Ui.Raise(frm.BStype, "OnClick", EventArgs.Empty)
        Dim picker As frmProductType = MyProject.Forms.frmProductType
        picker.dgvData.CurrentCell = picker.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("type_id").Value.ToString = "0001").Cells(0)
        ' Double-clicking type 0001 in the picker hands its id back to the list. The list then
        ' shows P001 and P002 and labels the search with the option caption followed by the type
        ' name.
        Ui.Raise(picker.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, picker.dgvData.CurrentRow.Index))

        Assert.Equal("0001", frm.type_id.Text)
        Assert.Equal({"P001", "P002"}, Codes())
        Assert.Equal(frm.Rtype.Text & ": เครื่องดื่ม", frm.what_search.Text)
    End Sub

    <Fact>
    Public Sub Searching_the_type_list_again_raises_no_error_and_lists_the_matching_types()
        frm.Show()
        frm.Rtype.Checked = True
        frm.Tsearch_type.Text = "ขนม"
        ' Dialogs.Answer answers every message box raised in the block with OK and returns their
        ' texts. An empty result means the repeated search, the clear and the new search raised no
        ' message at all.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub()
                                                         Ui.Key(frm.Tsearch_type, Keys.Enter, ChrW(13))
                                                         Ui.Key(frm.Tsearch_type, Keys.Enter, ChrW(13))
                                                         frm.Bclear_search.PerformClick()
                                                         frm.Tsearch_type.Text = "เครื่อง"
                                                         Ui.Key(frm.Tsearch_type, Keys.Enter, ChrW(13))
                                                     End Sub))
        ' After the last search only the matching type stays in the type list, and the product
        ' grid follows it.
        Assert.Equal({"เครื่องดื่ม"}, frm.dgvList_type.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("type_name").Value.ToString).ToArray())
        Assert.Equal({"P001", "P002"}, Codes())
    End Sub

    <Fact>
    Public Sub Lists_by_remaining_quantity()
        frm.Show()
        frm.Rqty.Checked = True
        Assert.True(frm.Tqty.Enabled)
        ' Ccomp holds the comparison and Tqty the quantity. Below 5 gives P002 (4) and P003 (1);
        ' equal to 50 gives P001 only.
        frm.Ccomp.Text = "<"
        frm.Tqty.Text = "5"
        frm.Bsearch.PerformClick()
        Assert.Equal({"P002", "P003"}, Codes())

        frm.Ccomp.Text = "="
        frm.Tqty.Text = "50"
        frm.Bsearch.PerformClick()
        Assert.Equal({"P001"}, Codes())
    End Sub

    <Fact>
    Public Sub A_preset_list_shows_its_products_then_the_search_lists_all_again()
        frm.Show()
        ' The low-warning preset lists only P002, the one product between the two levels, and
        ' copies the menu caption into the search label.
        frm.MENUBAR_stock_warn1.PerformClick()
        Assert.Equal({"P002"}, Codes())
        Assert.Equal(frm.MENUBAR_stock_warn1.Text, frm.what_search.Text)

        ' A plain search with no criteria set lists all three products again, leaving the preset
        ' behind.
        frm.Bsearch.PerformClick()
        Assert.Equal({"P001", "P002", "P003"}, Codes())
    End Sub

    <Fact>
    Public Sub Stopping_and_resuming_sale_follow_the_menu_caption_of_the_row()
        frm.Show()
        SelectRow("P002")
        Dim cancel As New System.ComponentModel.CancelEventArgs
        ' The same CancelEventArgs is used for both openings; its Cancel stays False while the
        ' list has rows, so the menu opens both times.
        Ui.Raise(frm.CMS_product, "OnOpening", cancel)
        ' A product on sale gives the menu item the caption ProNoSaleOrSale(0), and a stopped one
        ' gives ProNoSaleOrSale(1). So one item both stops and resumes sale, depending on Pnosale.
        Assert.Equal(ProNoSaleOrSale(0), frm.CMS_nosale.Text)
        Assert.Equal("น้ำส้ม", frm.CMS_product_data.Text)
        Dialogs.Answer(DialogResult.Yes, Sub() frm.CMS_nosale.PerformClick())
        ' Answering Yes writes Pnosale '1' and the refreshed list drops P002; the stopped-products
        ' menu then lists it alone.
        Assert.Equal("1", Db.Scalar("SELECT Pnosale FROM product WHERE Pcode='P002'"))
        Assert.Equal({"P001", "P003"}, Codes())

        frm.MENUBAR_nosale.PerformClick()
        Assert.Equal({"P002"}, Codes())
        SelectRow("P002")
        Ui.Raise(frm.CMS_product, "OnOpening", cancel)
        Assert.Equal(ProNoSaleOrSale(1), frm.CMS_nosale.Text)
        Dialogs.Answer(DialogResult.Yes, Sub() frm.CMS_nosale.PerformClick())
        Assert.Equal("0", Db.Scalar("SELECT Pnosale FROM product WHERE Pcode='P002'"))
    End Sub

    <Fact>
    Public Sub The_menu_of_an_empty_list_does_not_open()
        frm.Show()
        frm.Pcode.Text = "ไม่มีสินค้านี้"
        frm.Bsearch.PerformClick()
        Dim cancel As New System.ComponentModel.CancelEventArgs
        Ui.Raise(frm.CMS_product, "OnOpening", cancel)
        ' With no row to act on, the opening handler sets Cancel, so the context menu never shows.
        Assert.True(cancel.Cancel)
    End Sub

    <Fact>
    Public Sub Delete_asks_first_and_removes_the_product_with_its_lots_and_promotion()
        ' A promotion row is added for P002 so the delete can be seen removing it too.
        Db.Exec("INSERT INTO promotion (Pcode) VALUES ('P002')")
        frm.Show()
        SelectRow("P002")
        ' Answering No to the confirmation leaves the product in place; the question names the
        ' product by its name rather than its code.
        Dim texts = Dialogs.Answer(DialogResult.No, Sub() frm.CMS_del.PerformClick())
        Assert.Equal({"ต้องการลบสินค้า : น้ำส้ม ใช่หรือไม่?"}, texts)
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM product WHERE Pcode='P002'")))

        ' Yes removes the product, its stock lots in stocklog and its promotion row, and the list
        ' reloads without it.
        Dialogs.Answer(DialogResult.Yes, Sub() frm.CMS_del.PerformClick())
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM product WHERE Pcode='P002'")))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM stocklog WHERE Pcode='P002'")))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM promotion WHERE Pcode='P002'")))
        Assert.Equal({"P001", "P003"}, Codes())
    End Sub

    <Fact>
    Public Sub A_refused_right_changes_no_product()
        frm.Show()
        SelectRow("P002")
        ' MCu2 "0" withholds the right. Each of the three actions then shows the same refusal,
        ' built from login_name and the caption of Cu2 on the employee form, and nothing opens or
        ' changes.
        MCu2 = "0"
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub()
                                                        frm.MENUBAR_addproduct.PerformClick()
                                                        frm.CMS_edit.PerformClick()
                                                        frm.CMS_del.PerformClick()
                                                    End Sub)
        Dim refused As String = "ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & MyProject.Forms.frmemployee.Cu2.Text
        Assert.Equal({refused, refused, refused}, texts)
        Assert.Null(Application.OpenForms("frmAddProduct"))
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM product WHERE Pcode='P002'")))
    End Sub

    <Fact>
    Public Sub A_double_click_opened_from_the_menu_opens_the_product_to_edit()
        frm.Show()
        SelectRow("P002")
        ' Dispose left Pro_to_sale False, so a double-click opens frmAddProduct in edit mode:
        ' Flag_Product is set, the product's code and name are loaded, and saving is enabled.
        Ui.Raise(frm.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, frm.dgvData.CurrentRow.Index))
        Dim add As frmAddProduct = MyProject.Forms.frmAddProduct
        Assert.True(add.Visible)
        Assert.True(Flag_Product)
        Assert.Equal("P002", add.Pcode.Text)
        Assert.Equal("น้ำส้ม", add.Pname1.Text)
        Assert.True(add.Bsave.Enabled)
    End Sub

    <Fact>
    Public Sub A_double_click_or_ctrl_enter_sends_the_product_into_the_open_sale()
        Dim sale As frmSale = MyProject.Forms.frmSale
        sale.Show()
        ' A sale is open: the two states the product list and product_to_sale read.
        sale.Bopen.Enabled = False
        sale.Bsave.Enabled = True
        ' Pro_to_sale marks the list as opened to pick for the sale, and ShowDlgQuestion_prod
        ' makes a pick ask whether to close the list afterwards. The disabled Bopen and enabled
        ' Bsave set on the sale screen just before mark a sale as open.
        Pro_to_sale = True
        ShowDlgQuestion_prod = True
        frm.Show()
        SelectRow("P002")

        ' The question is answered No, so the list stays visible after the double-click.
        Dim texts = Dialogs.Answer(DialogResult.No, Sub() Ui.Raise(frm.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, frm.dgvData.CurrentRow.Index)))
        Assert.Equal({"ปิดหน้าจอรายการสินค้าทันทีเมื่อเลือกสินค้าเสร็จแล้ว"}, texts)
        ' The double-click and Ctrl+Enter each send P002 once. The sale ends with a single line of
        ' quantity 2, so a repeated product adds to its existing line instead of opening another.
        Raise_ctrl_enter()
        Assert.True(frm.Visible)
        Dim row As DataGridViewRow = sale.dgvSale.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.Equal("P002", row.Cells("Ccode").Value)
        Assert.Equal(2.0, CDbl(row.Cells("Cqty").Value))

        ' The notice of the pick rises, waits, slides back down and hides; then no timer runs on.
        For tick As Integer = 1 To 100
            ' The test drives the timers itself. Up to 100 times it calls the handler of whichever
            ' timer is running: TimerPmsg first, and TimerPmsgDelay when only that one runs.
            If frm.TimerPmsg.Enabled Then
                Ui.Call(frm, "TimerPmsg_Tick", frm, EventArgs.Empty)
            ElseIf frm.TimerPmsgDelay.Enabled Then
                Ui.Call(frm, "TimerPmsgDelay_Tick", frm, EventArgs.Empty)
            End If
        Next
        ' Within those ticks both timers must have stopped and the notice panel must be hidden.
        Assert.False(frm.TimerPmsg.Enabled Or frm.TimerPmsgDelay.Enabled)
        Assert.False(frm.Pmsg.Visible)
    End Sub

    Private Sub Raise_ctrl_enter()
        ' Return together with Control is raised on the form itself, not on the grid.
        Ui.Raise(frm, "OnKeyDown", New KeyEventArgs(Keys.Return Or Keys.Control))
    End Sub

    <Fact>
    Public Sub A_product_out_of_stock_is_not_sent_to_the_sale()
        ' P003's only lot is set to a zero balance so the stock check refuses it.
        Db.Exec("UPDATE stocklog SET Pqty_balance=0 WHERE Pcode='P003'")
        Dim sale As frmSale = MyProject.Forms.frmSale
        sale.Show()
        sale.Bopen.Enabled = False
        sale.Bsave.Enabled = True
        Pro_to_sale = True
        frm.Show()
        SelectRow("P003")
        ' Exactly one message is shown, naming the product, and no sale line is added.
        Dim texts As List(Of String) = Dialogs.Answer(DialogResult.OK, AddressOf Raise_ctrl_enter)
        Assert.Single(texts)
        Assert.StartsWith("สินค้า: ขนมปัง", texts(0))
        Assert.Equal(0, sale.dgvSale.RowCount)
    End Sub

    <Fact>
    Public Sub Add_stock_makes_the_next_lot_and_the_list_shows_the_new_balance()
        ' The lot screen is a child of the main window, as the product list is.
        Dim main As frmMain = MyProject.Forms.frmMain
        ' Any message box raised while the main window opens is answered OK. The product list is
        ' then opened through its menu, as a child of that window.
        Dialogs.Answer(DialogResult.OK, Sub() main.Show())
        main.MENUBAR_product.PerformClick()
        SelectRow("P002")
        frm.CMS_addstock.PerformClick()
        Dim lot As frmProductLot = MyProject.Forms.frmProductLot
        Assert.Equal("P002", lot.Lcode.Text)
        ' P002 holds 4, so adding 6 gives a balance of 10, and the new lot takes id "00002" after
        ' the existing "00001".
        lot.Tqty.Text = "6"
        Dialogs.Answer(DialogResult.Yes, Sub() lot.Badd.PerformClick())
        Assert.Equal(10.0, TestData.Stock("P002"))
        Assert.Equal("00002", Db.Scalar("SELECT MAX(Plot_id) FROM stocklog WHERE Pcode='P002'"))
        ' The list is refreshed once the lot is saved, so P002 is selected again before its new
        ' quantity is read.
        SelectRow("P002")
        Assert.Equal(10.0, CDbl(frm.dgvData.CurrentRow.Cells("Pqty").Value))
    End Sub

    <Fact>
    Public Sub Serial_numbers_open_only_for_a_product_sold_with_serials()
        ' Psn '1' marks P001 as sold with serial numbers; P002 keeps the default and is refused
        ' with a message.
        Db.Exec("UPDATE product SET Psn='1' WHERE Pcode='P001'")
        frm.Show()
        SelectRow("P002")
        Assert.Equal({"สินค้านี้ไม่ได้กำหนดให้มี Serial Number / IMEI"}, Dialogs.Answer(DialogResult.OK, Sub() frm.CMS_addSN.PerformClick()))

        SelectRow("P001")
        frm.CMS_addSN.PerformClick()
        Dim sn As frmProductSN = MyProject.Forms.frmProductSN
        Assert.Equal("P001", sn.Lcode.Text)
        sn.TSN.Text = "SN-0001"
        ' Enter in the serial box stores the number against the product shown in Lcode.
        Ui.Key(sn.TSN, Keys.Enter, ChrW(13))
        Assert.Equal("P001", Db.Scalar("SELECT Pcode FROM productsn WHERE Psn='SN-0001'"))
    End Sub

    <Fact>
    Public Sub Printing_a_type_list_fills_dtProductType_with_its_rows()
        frm.Show()
        ' In type mode the first type by name is ขนม, so printing fills dtProductType with P003
        ' alone. Its price sum is 15 × 1 = 15, and what_src holds the search caption.
        frm.Rtype.Checked = True
        frm.MENUBAR_print.PerformClick()
        Dim preview As rptfrmPreview = Application.OpenForms.OfType(Of rptfrmPreview)().Single()
        Dim rows As DataTable = CType(preview.crvPreview.Controls.OfType(Of DataGridView)().First().DataSource, DataTable)
        Assert.Equal("dtProductType", rows.TableName)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("P003", rows.Rows(0)("Pcode"))
        Assert.Equal("ขนม", rows.Rows(0)("Ptype"))
        Assert.Equal(frm.Rtype.Text & ": ขนม", rows.Rows(0)("what_src"))
        Assert.Equal(15.0, rows.Rows(0)("Pprice_sum"))
    End Sub

    <Fact>
    Public Sub Printing_the_list_previews_its_products_on_the_report_viewer()
        frm.Show()
        ' Without the type option the print goes to rptfrmPreviewAR, the project's default
        ' instance. Its document holds a header line and then one line per product.
        frm.MENUBAR_print.PerformClick()
        Dim preview As rptfrmPreviewAR = Application.OpenForms.OfType(Of rptfrmPreviewAR)().Single()
        Assert.Same(MyProject.Forms.rptfrmPreviewAR, preview)
        Dim lines = preview.Viewer1.Document.Lines
        Assert.StartsWith("รหัสสินค้า  ชื่อสินค้า", lines(0))
        ' P001's line reads quantity 50, its unit, price 10, value 10 × 50 = 500, cost 6 and cost
        ' value 6 × 50 = 300.
        Assert.Equal("P001  น้ำดื่ม  50.00  ชิ้น  10.00  500.00  6.00  300.00", lines(1))
        Assert.Equal({"P002", "P003"}, lines.Skip(2).Select(Function(l) l.Split(" "c)(0)))
        Assert.Equal("Print", preview.Viewer1.Toolbar.ToolStrip.Items(2).Text)
    End Sub
End Class
