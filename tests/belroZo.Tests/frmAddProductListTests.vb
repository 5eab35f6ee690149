''' <summary>Entering many products in one grid, through the screen's own handlers on the MariaDB schema.</summary>
Public Class frmAddProductListTests
    Implements IDisposable

    Private ReadOnly frm As frmAddProductList
    Private ReadOnly yy As String = Now.ToString("yy", dten)

    Public Sub New()
        Db.Reset()
        TestData.AddType("0001", "เครื่องเขียน")
        frm = MyProject.Forms.frmAddProductList
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        MyProject.Forms.frmAddProductList = Nothing
    End Sub

    ''' <summary>Fills the current row the way the user does: the type from the type list, then name, unit and quantity.</summary>
    Private Sub FillRow(ByVal r As Integer, ByVal name As String, ByVal qty As String)
        frm.dgvData.CurrentCell = frm.dgvData.Rows(r).Cells("Ctype_name")
        frm.dgvList_type.CurrentCell = frm.dgvList_type.Rows(0).Cells("type_name")
        Ui.Raise(frm.dgvList_type, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        frm.dgvData.Rows(r).Cells("Cname").Value = name
        frm.dgvData.Rows(r).Cells("Cunit").Value = "ชิ้น"
        frm.dgvData.Rows(r).Cells("Cqty").Value = qty
        frm.dgvData.Rows(r).Cells("Ccost").Value = "4.00"
    End Sub

    Private Sub AddRow()
        Ui.Raise(frm.Badd, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Types a code into the row's code cell and leaves it.</summary>
    Private Sub SetCode(ByVal r As Integer, ByVal code As String)
        Ui.TypeCell(frm.dgvData, r, "Ccode", code)
    End Sub

    <Fact>
    Public Sub Saving_gives_two_rows_the_next_automatic_codes_with_stock_and_promotion()
        TestData.AddProduct(yy & "00041", "สมุด", 10, 0)
        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
        Assert.Equal(1, frm.dgvData.RowCount)
        FillRow(0, "ปากกาน้ำเงิน", "12")
        AddRow()
        FillRow(1, "ปากกาแดง", "7")
        ' Both code cells selected, then the link (which takes the focus from the grid).
        frm.dgvData.EndEdit()
        frm.dgvData.ClearSelection()
        frm.dgvData.Rows(0).Cells("Ccode").Selected = True
        frm.dgvData.Rows(1).Cells("Ccode").Selected = True
        Ui.Raise(frm.LinksetAutoCode, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.LinksetAutoCode.Links(0)))
        Assert.Equal("รหัสอัตโนมัติ", frm.dgvData.Rows(1).Cells("Ccode").Value)

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty))

        Assert.Equal({"[2 รายการ]" & vbNewLine & vbNewLine & "บันทึกข้อมูลสินค้าเสร็จสมบูรณ์"}, texts)
        Assert.Equal("ปากกาน้ำเงิน", CStr(Db.Scalar("SELECT Pname1 FROM product WHERE Pcode=@p0 AND type_id='0001' AND Punit='ชิ้น'", yy & "00042")))
        Assert.Equal("ปากกาแดง", CStr(Db.Scalar("SELECT Pname1 FROM product WHERE Pcode=@p0", yy & "00043")))
        Assert.Equal(12, TestData.Stock(yy & "00042"))
        Assert.Equal(7, TestData.Stock(yy & "00043"))
        Assert.Equal("00001", CStr(Db.Scalar("SELECT Plot_id FROM stocklog WHERE Pcode=@p0", yy & "00043")))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM promotion WHERE Pcode IN (@p0, @p1)", yy & "00042", yy & "00043")))
        Assert.Equal(0, frm.dgvData.RowCount)
    End Sub

    <Fact>
    Public Sub A_code_already_in_the_products_or_twice_in_the_grid_is_not_saved()
        TestData.AddProduct("ABC", "ยางลบ", 10, 0)
        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
        SetCode(0, "ABC")
        FillRow(0, "ยางลบก้อนใหญ่", "1")
        For Each r In {1, 2}
            AddRow()
            SetCode(r, "XYZ")
            FillRow(r, "ดินสอ " & r, "1")
        Next
        AddRow()
        SetCode(3, "QQQ")
        FillRow(3, "ไม้บรรทัด", "3")

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty))

        Assert.Equal({"[1 รายการ]" & vbNewLine & vbNewLine & "บันทึกข้อมูลสินค้าเสร็จสมบูรณ์"}, texts)
        Assert.Equal(3, TestData.Stock("QQQ"))
        Assert.Equal("ยางลบ", CStr(Db.Scalar("SELECT Pname1 FROM product WHERE Pcode='ABC'")))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM product WHERE Pcode='XYZ'")))
        Assert.Equal({"ABC", "XYZ", "XYZ"}, frm.dgvData.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Ccode").Value)).ToArray())
        Assert.All(frm.dgvData.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(CBool(r.Cells("Cblock").Value)))
        Assert.Equal(Color.FromArgb(255, 230, 160), frm.dgvData.Rows(0).Cells("Ccode").Style.BackColor)
        Assert.Equal(Color.FromArgb(255, 200, 200), frm.dgvData.Rows(1).Cells("Ccode").Style.BackColor)
    End Sub

    <Fact>
    Public Sub A_number_that_cannot_be_read_in_a_later_row_saves_no_row()
        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
        SetCode(0, "AAA")
        FillRow(0, "ปากกา", "1")
        AddRow()
        SetCode(1, "BBB")
        FillRow(1, "ดินสอ", "2")
        frm.dgvData.Rows(1).Cells("Cwarn1").Value = "2.5"

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty))

        Assert.StartsWith("กรุณาตรวจสอบความถูกต้องของรายการสินค้า", Assert.Single(texts))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM product")))
        Assert.Equal(2, frm.dgvData.RowCount)
    End Sub

    <Fact>
    Public Sub A_stock_row_that_fails_keeps_every_product_out_and_the_next_save_takes_each_once()
        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
        SetCode(0, "AAA")
        FillRow(0, "ปากกา", "1")
        AddRow()
        SetCode(1, "BBB")
        FillRow(1, "ดินสอ", "2")
        ' The database refuses the second row's stock line, as when it fails halfway through.
        Db.Exec("CREATE TRIGGER stock_fails BEFORE INSERT ON stocklog FOR EACH ROW IF NEW.Pcode='BBB' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT='stock refused'; END IF")
        Dim texts As List(Of String)
        Try
            texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty))
        Finally
            Db.Exec("DROP TRIGGER stock_fails")
        End Try

        Assert.StartsWith("บันทึกสินค้าใหม่ผิดพลาด", Assert.Single(texts))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM product")))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM promotion")))
        Assert.Equal(2, frm.dgvData.RowCount)

        texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty))

        Assert.Equal({"[2 รายการ]" & vbNewLine & vbNewLine & "บันทึกข้อมูลสินค้าเสร็จสมบูรณ์"}, texts)
        Assert.Equal(1, TestData.Stock("AAA"))
        Assert.Equal(2, TestData.Stock("BBB"))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM promotion")))
    End Sub
End Class
