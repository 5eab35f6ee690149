''' <summary>The add-product screen's jobs (frmAddProduct), opened from the product list as the program does.</summary>
Public Class frmAddProductTests
    Implements IDisposable

    Private ReadOnly list As frmProduct
    ''' <summary>
    ''' Two-digit year in the culture dten, computed once per test. The seed code below is this
    ''' prefix plus "00041", and the first test expects the automatic code to become prefix plus
    ''' "00042", the next number after the seed.
    ''' </summary>
    Private ReadOnly yy As String = Now.Date.ToString("yy", dten)

    Public Sub New()
        ' Every test starts from a reset database holding one type and one product, so the codes,
        ' stocks and counts asserted below depend only on this seed. The product's price 10 and
        ' stock 50 are read back by the edit and copy tests.
        Db.Reset()
        TestData.AddType("0001", "เครื่องดื่ม")
        TestData.AddProduct(yy & "00041", "น้ำดื่ม", 10, 50, 6, "0001")
        ' The add screen is opened from this list's menu or context menu, and the first test
        ' checks that the list shows the saved product, so the list must be showing before any
        ' test runs.
        list = MyProject.Forms.frmProduct
        list.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list before disposing, because disposing a form removes
        ' it from Application.OpenForms. Flag_Product lives outside this class, so it is set back
        ' to False for the next test.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Flag_Product = False
    End Sub

    ''' <summary>
    ''' The screen opens with its entry boxes locked, as the assertion checks, and pressing Badd
    ''' puts it into add mode. Every add test starts from this state.
    ''' </summary>
    Private Function OpenNew() As frmAddProduct
        list.MENUBAR_addproduct.PerformClick()
        Dim frm As frmAddProduct = MyProject.Forms.frmAddProduct
        Assert.False(frm.Pname1.Enabled)
        frm.Badd.PerformClick()
        Return frm
    End Function

    ''' <summary>
    ''' Fills every field a save needs except the code, so each test picks its own code. Price 25.00
    ''' and quantity 12 are the values the first test reads back from the database.
    ''' </summary>
    Private Sub Fill(ByVal frm As frmAddProduct, ByVal name As String)
        frm.type_id.Text = "0001"
        frm.Pname1.Text = name
        frm.Punit.Text = "ขวด"
        frm.Pprice.Text = "25.00"
        frm.Pcost.Text = "15.00"
        frm.Pqty.Text = "12"
    End Sub

    Private Function Count(ByVal sql As String, ParamArray args() As Object) As Long
        ' Db.Scalar returns an Object, so the COUNT(*) result is converted to Long to compare with
        ' literals such as 1L.
        Return CLng(Db.Scalar(sql, args))
    End Function

    <Fact>
    Public Sub Adds_a_product_with_the_next_automatic_code_and_its_first_lot()
        Dim frm As frmAddProduct = OpenNew()
        ' Ticking the automatic code fills Pcode with the number after the seeded yy & "00041" and
        ' locks the box against typing.
        frm.Cauto_code.Checked = True
        Assert.Equal(yy & "00042", frm.Pcode.Text)
        Assert.False(frm.Pcode.Enabled)
        Fill(frm, "น้ำแร่")

        ' Dialogs.Answer answers the message boxes raised by the save with OK and returns their
        ' texts. A single success text means the save raised no other message.
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())

        Assert.Equal({"บันทึกข้อมูลสินค้าเสร็จสมบูรณ์"}, texts)
        Assert.Equal("น้ำแร่", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode=@p0", yy & "00042"))
        Assert.Equal(25.0, CDbl(Db.Scalar("SELECT Pprice FROM product WHERE Pcode=@p0", yy & "00042")))
        ' A stock of 12 and one promotion row show that the save wrote the product's first lot and
        ' a promotion row with it, even though Cpromotion was never ticked.
        Assert.Equal(12.0, TestData.Stock(yy & "00042"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM promotion WHERE Pcode=@p0", yy & "00042"))
        Assert.True(frm.IsDisposed)
        ' The list is searched again and shows the new product.
        Assert.Contains(list.dgvData.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells("Pcode").Value.ToString = yy & "00042")
    End Sub

    <Fact>
    Public Sub A_typed_code_is_refused_when_it_is_taken_or_has_the_length_of_the_automatic_codes()
        Dim frm As frmAddProduct = OpenNew()
        Assert.True(frm.Pcode.Enabled)
        Fill(frm, "น้ำแร่")

        ' Seven characters is the length of yy plus five digits. The save is refused with no
        ' message box at all; only the Lcodelen warning appears.
        frm.Pcode.Text = "ABCDEFG"
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick()))
        Assert.True(frm.Lcodelen.Visible)

        frm.Pcode.Text = yy & "00041"
        ' Any change to the text hides the warning again, and "A1" is short enough to keep it
        ' hidden.
        frm.Pcode.Text = "A1"
        Assert.False(frm.Lcodelen.Visible)
        ' A1 is inserted only after it was typed, so the taken-code check runs at save time.
        ' Answering No to the question keeps the form open, and nothing is saved.
        TestData.AddProduct("A1", "มีแล้ว", 1, 0)
        Dim texts = Dialogs.Answer(DialogResult.No, Sub() frm.Bsave.PerformClick())
        Assert.Equal({"มีสินค้ารหัส: A1 อยู่ในระบบแล้ว ต้องการดูข้อมูลสินค้าหรือไม่?"}, texts)
        Assert.Equal(0L, Count("SELECT COUNT(*) FROM product WHERE Pname1='น้ำแร่'"))

        frm.Pcode.Text = "A2"
        Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())
        Assert.Equal("น้ำแร่", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode='A2'"))
    End Sub

    <Fact>
    Public Sub Edits_a_product_with_an_automatic_code_and_leaves_its_stock()
        ' The context menu on the first row opens the screen in edit mode. The code is locked and
        ' the quantity is read-only, so an edit cannot change the code or the stock.
        list.dgvData.CurrentCell = list.dgvData.Rows(0).Cells("Pcode")
        list.CMS_edit.PerformClick()
        Dim frm As frmAddProduct = MyProject.Forms.frmAddProduct
        Assert.False(frm.Pcode.Enabled)
        Assert.True(frm.Pqty.ReadOnly)
        frm.Pname1.Text = "น้ำดื่มเย็น"
        frm.Pprice.Text = "12.00"

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())

        Assert.Equal({"บันทึกข้อมูลสินค้าเสร็จสมบูรณ์"}, texts)
        Assert.Equal("น้ำดื่มเย็น", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode=@p0", yy & "00041"))
        Assert.Equal(12.0, CDbl(Db.Scalar("SELECT Pprice FROM product WHERE Pcode=@p0", yy & "00041")))
        ' The stock stays at the seeded 50 and there is still only one product row, so the edit
        ' updated the existing row rather than inserting a new one.
        Assert.Equal(50.0, TestData.Stock(yy & "00041"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM product"))
    End Sub

    <Fact>
    Public Sub Copy_saves_the_product_shown_under_a_new_code_without_stock()
        list.dgvData.CurrentCell = list.dgvData.Rows(0).Cells("Pcode")
        list.CMS_edit.PerformClick()
        Dim frm As frmAddProduct = MyProject.Forms.frmAddProduct
        ' Copy keeps the shown fields but empties the code, sets the quantity to 0 and clears
        ' Flag_Product, so the next save inserts a new product.
        frm.Bcopy.PerformClick()
        Assert.False(Flag_Product)
        Assert.Equal("", frm.Pcode.Text)
        Assert.Equal("0", frm.Pqty.Text)
        frm.Pcode.Text = "C1"

        Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())

        Assert.Equal("น้ำดื่ม", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode='C1'"))
        Assert.Equal(10.0, CDbl(Db.Scalar("SELECT Pprice FROM product WHERE Pcode='C1'")))
        ' The copy starts with no stock, while the original keeps its 50.
        Assert.Equal(0.0, TestData.Stock("C1"))
        Assert.Equal(50.0, TestData.Stock(yy & "00041"))
    End Sub

    <Fact>
    Public Sub A_discount_promotion_is_worked_out_and_saved_with_its_dates()
        Dim frm As frmAddProduct = OpenNew()
        Fill(frm, "น้ำแร่")
        frm.Pcode.Text = "D1"
        frm.Pprice.Text = "200.00"
        ' The discount boxes are locked until Cpromotion is ticked, which selects the discount
        ' kind and enables the rate.
        Assert.False(frm.Tdis_rate.Enabled)
        frm.Cpromotion.Checked = True
        Assert.True(frm.Rdiscount.Checked)
        Assert.True(frm.Tdis_rate.Enabled)
        Assert.False(frm.BSpro_promo.Enabled)
        frm.Tdis_rate.Text = "10"
        ' Ui.Raise calls the control's protected OnLostFocus, so the handler runs without a real
        ' focus change. With price 200 and rate 10, the discount is 200 × 10% = 20.00 and the net
        ' price is 200 − 20 = 180.00.
        Ui.Raise(frm.Tdis_rate, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("20.00", frm.Tdis.Text)
        Assert.Equal("180.00", frm.Tdiscount_unit_net.Text)
        ' With the second discount type, the same 10 is taken as the amount itself, so Tdis
        ' becomes 10.00.
        frm.dis_type.Text = DisType(1)
        Assert.Equal("10.00", frm.Tdis.Text)
        frm.dtpEnd.Value = Now.Date.AddDays(7)

        Dialogs.Answer(DialogResult.OK, Sub() frm.Bsave.PerformClick())

        ' The product is flagged with "1", and the promotion row marked Pdiscount='1' keeps the
        ' amount of 10 and the end date seven days ahead.
        Assert.Equal("1", Db.Scalar("SELECT Ppromotion FROM product WHERE Pcode='D1'"))
        Assert.Equal(10.0, CDbl(Db.Scalar("SELECT Pdis FROM promotion WHERE Pcode='D1' AND Pdiscount='1'")))
        Assert.Equal(Now.Date.AddDays(7), CDate(Db.Scalar("SELECT PdateEnd FROM promotion WHERE Pcode='D1'")))
    End Sub

    <Fact>
    Public Sub A_quantity_pasted_into_a_quantity_box_keeps_what_typing_lets_through()
        Dim frm As frmAddProduct = OpenNew()
        ' Assigning "12ab" leaves "12" in each of the four quantity boxes, so text set in one go
        ' is filtered just as typed keys are.
        For Each t As TextBox In {frm.Pqty, frm.Tbuy_qty, frm.Tdiscount_buy_qty, frm.Tpromo_qty}
            t.Text = "12ab"
            Assert.Equal("12", t.Text)
        Next
    End Sub

    <Fact>
    Public Sub The_price_helpers_set_the_cost_and_the_price_levels()
        Dim frm As frmAddProduct = OpenNew()
        ' The split-unit helper divides the pack cost by the count in the pack: 120 / 12 = 10.00.
        ' Bok copies that value into Pcost and hides the panel.
        Ui.Raise(frm.BsplitUnit, "OnClick", EventArgs.Empty)
        Assert.True(frm.PsplitUnit.Visible)
        frm.TcostPacket.Text = "120"
        frm.TqtySplit.Text = "12"
        Assert.Equal("10.00", frm.TcostSplit.Text)
        Ui.Raise(frm.Bok, "OnClick", EventArgs.Empty)
        Assert.Equal("10.00", frm.Pcost.Text)
        Assert.False(frm.PsplitUnit.Visible)

        frm.Pprice.Text = "200.00"
        ' The copy link puts Pprice into all four price levels. The Ldis_cal2 link then opens a
        ' percentage box for level 2.
        Ui.Raise(frm.Lprice_copy, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.Lprice_copy.Links(0)))
        Assert.Equal({"200.00", "200.00", "200.00", "200.00"}, {frm.Pprice1.Text, frm.Pprice2.Text, frm.Pprice3.Text, frm.Pprice4.Text})
        Ui.Raise(frm.Ldis_cal2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.Ldis_cal2.Links(0)))
        Assert.True(frm.Tdis_cal1.Visible)
        frm.Tdis_cal1.Text = "15"
        ' Enter applies 15% off level 2 only: 200 − 30 = 170.00. Level 1 keeps 200.00, and the box
        ' hides again.
        Ui.Key(frm.Tdis_cal1, Keys.Enter, ChrW(13))
        Assert.Equal("170.00", frm.Pprice2.Text)
        Assert.Equal("200.00", frm.Pprice1.Text)
        Assert.False(frm.Tdis_cal1.Visible)
    End Sub
End Class
