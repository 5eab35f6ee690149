''' <summary>Receiving goods transferred from another branch, through the screen's own handlers on the MariaDB schema.</summary>
Public Class frmProductTransferRecTests
    Implements IDisposable

    Private ReadOnly frm As frmProductTransferRec

    Public Sub New()
        ' Two products of one type are set up: P1 with 5 in stock at cost 4, and P2 with none at
        ' cost 500. Each test adds the sender's lines itself.
        Db.Reset()
        TestData.AddType("0001", "เครื่องเขียน")
        TestData.AddProduct("P1", "ปากกา", 10, 5, 4, "0001")
        TestData.AddProduct("P2", "โทรศัพท์", 900, 0, 500, "0001")
        frm = MyProject.Forms.frmProductTransferRec
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        ' Clearing the default instance makes the next test's constructor build a fresh screen
        ' instead of reaching the disposed one.
        MyProject.Forms.frmProductTransferRec = Nothing
    End Sub

    ''' <summary>A transferred line as the sender gives it: p_lot is what is left in the sender's lot.</summary>
    Private Sub AddLine(ByVal idx As String, ByVal code As String, ByVal type_id As String, ByVal name As String, ByVal lot_left As Double, ByVal qty As Double, ByVal cost As Double, Optional ByVal sn As String = "0")
        ' Each line's named cells are filled one by one. p_idx ties the line to its serials in
        ' dgvSNbranch, and p_lotid is the sender's lot.
        Dim r As Integer = frm.dgvProductBranch.Rows.Add()
        Dim values As New Dictionary(Of String, Object) From {
            {"p_code", code}, {"p_type_id", type_id}, {"p_type_name", "ประเภท " & type_id}, {"p_name", name},
            {"p_lot", lot_left}, {"p_qty", qty}, {"p_unit", "ชิ้น"}, {"p_cost", cost}, {"p_price", "20.00"},
            {"p_price1", "19.00"}, {"p_price2", "18.00"}, {"p_price3", "17.00"}, {"p_price4", "16.00"},
            {"p_warn1", "2"}, {"p_warn2", "1"}, {"p_sn", sn}, {"p_idx", idx}, {"p_lotid", "00001"}}
        For Each v In values
            frm.dgvProductBranch.Rows(r).Cells(v.Key).Value = v.Value
        Next
    End Sub

    Private Sub AddSerial(ByVal idx As String, ByVal code As String, ByVal sn As String)
        ' The columns, in order, are code, serial, a marker, the owning line's p_idx and an empty
        ' last cell.
        frm.dgvSNbranch.Rows.Add(code, sn, "X", idx, "")
    End Sub

    Private Function Receive() As List(Of String)
        ' The save button is raised with every confirmation answered Yes, and the texts of all
        ' messages shown are returned.
        Return Dialogs.Answer(DialogResult.Yes, Sub() Ui.Raise(frm.BsaveReceive, "OnClick", EventArgs.Empty))
    End Function

    <Fact>
    Public Sub Receiving_takes_each_line_into_a_new_lot_and_its_serials_into_productsn()
        AddLine("1", "P1", "0001", "ปากกา", 10, 3, 4.5)
        AddLine("2", "P2", "0001", "โทรศัพท์", 2, 2, 500, "1")
        AddSerial("2", "P2", "IMEI-1")
        AddSerial("2", "P2", "IMEI-2")

        Dim texts = Receive()

        Assert.Equal({"ต้องการรับสินค้าเข้าสต๊อก 2 รายการ ใช่หรือไม่?", "รับสินค้าเข้าสต๊อกเสร็จสมบูรณ์"}, texts)
        ' P1 goes from 5 to 8 through a new lot "00002", which holds the line's 3 units at the
        ' line's cost 4.5. P2 goes from 0 to 2, and both of its serials land in productsn.
        Assert.Equal(8, TestData.Stock("P1"))
        Assert.Equal(3.0, CDbl(Db.Scalar("SELECT Pqty_in FROM stocklog WHERE Pcode='P1' AND Plot_id='00002'")))
        Assert.Equal(4.5, CDbl(Db.Scalar("SELECT Pcost FROM stocklog WHERE Pcode='P1' AND Plot_id='00002'")))
        Assert.Equal(2, TestData.Stock("P2"))
        Assert.Equal("IMEI-1,IMEI-2", CStr(Db.Scalar("SELECT GROUP_CONCAT(Psn ORDER BY Psn) FROM productsn WHERE Pcode='P2'")))
        ' After receiving, the status shows transfer_status(1) in green and the save button turns
        ' disabled and grey, so the same transfer cannot be taken twice.
        Assert.Equal(transfer_status(1), frm.lbl_trans_status.Text)
        Assert.Equal(Color.FromArgb(52, 139, 81), frm.lbl_trans_status.ForeColor)
        Assert.False(frm.BsaveReceive.Enabled)
        Assert.Equal(Color.Silver, frm.BsaveReceive.BackColor)
    End Sub

    <Fact>
    Public Sub Receiving_is_refused_while_a_lines_type_or_product_is_not_here()
        AddLine("1", "P1", "0001", "ปากกา", 10, 3, 4)
        AddLine("2", "Q9", "0009", "ยางลบ", 10, 1, 2)

        ' Type 0009 is unknown, so nothing is received. The add-type panel lists it as id and
        ' name, and P1's line is marked "1" in p_compare_type_id because its type exists.
        Assert.Equal({"มีประเภทสินค้าที่ยังไม่มีในระบบ กรุณาเพิ่มประเภทสินค้าก่อนรับสินค้า"}, Receive())
        Assert.True(frm.PaddType.Visible)
        Assert.Equal("0009 : ประเภท 0009", frm.PaddTypeList.Controls(0).Text)
        Assert.Equal("1", frm.dgvProductBranch.Rows(0).Cells("p_compare_type_id").Value)

        TestData.AddType("0009", "ยางลบ")
        ' With the type added, the check moves on to products. Q9 is unknown, so the add-product
        ' panel shows its code, and still nothing is received.
        Assert.Equal({"มีสินค้าที่ยังไม่มีในระบบ กรุณาบันทึกชื่อสินค้าก่อนรับสินค้า"}, Receive())
        Assert.False(frm.PaddType.Visible)
        Assert.True(frm.PaddProduct.Visible)
        Assert.Equal("Q9", frm.lbl_add_code.Text)
        Assert.True(frm.BaddProduct.Enabled)

        Assert.Equal(5, TestData.Stock("P1"))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM product WHERE Pcode='Q9'")))
    End Sub

    <Fact>
    Public Sub A_line_asking_more_than_the_senders_lot_holds_is_refused()
        ' The sender's lot holds 5, but the line asks for 8.
        AddLine("1", "P1", "0001", "ปากกา", 5, 8, 4)

        ' No message is shown. The lot panel opens instead, stock stays at 5, and the save button
        ' stays enabled so the line can be corrected.
        Assert.Empty(Receive())

        Assert.True(frm.Pqty_lot_branch.Visible)
        Assert.Equal(5, TestData.Stock("P1"))
        Assert.True(frm.BsaveReceive.Enabled)
        Ui.Raise(frm.BclosePqty_lot_branch, "OnClick", EventArgs.Empty)
        Assert.False(frm.Pqty_lot_branch.Visible)
    End Sub

    <Fact>
    Public Sub A_missing_product_is_added_from_its_panel_with_a_new_automatic_code_and_then_received()
        ' A product coded with the two-digit year and running number 00041 is the highest here, so
        ' the next automatic code is the same year followed by 00042.
        TestData.AddProduct(Now.ToString("yy", dten) & "00041", "สมุด", 10, 0, 4, "0001")
        Dim sender_code As String = "9900007"
        AddLine("1", sender_code, "0001", "ไม้บรรทัด", 10, 4, 3)
        Receive()
        ' The sender's code does not exist here, so receiving stops at the add-product panel with
        ' the automatic-code warning shown.
        Assert.True(frm.lbl_warning_autocode.Visible)

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BaddProduct, "OnClick", EventArgs.Empty))

        Dim new_code As String = Now.ToString("yy", dten) & "00042"
        Assert.Equal({"บันทึกข้อมูลสินค้าสำเร็จ"}, texts)
        Assert.Equal("ไม้บรรทัด", CStr(Db.Scalar("SELECT Pname1 FROM product WHERE Pcode=@p0", new_code)))
        ' Adding stores the product under the new code with the sender's name and writes that code
        ' back into the line. The second receive then puts its 4 units on the new code.
        Assert.Equal(new_code, frm.dgvProductBranch.Rows(0).Cells("p_code").Value)
        Assert.False(frm.PaddProduct.Visible)
        Receive()
        Assert.Equal(4, TestData.Stock(new_code))
    End Sub

    <Fact>
    Public Sub A_failed_insert_of_the_new_product_shows_its_error_and_no_success()
        AddLine("1", "R1", "0001", "ไม้บรรทัด", 10, 4, 3)
        Receive()
        ' Dropping the promotion table makes the promotion step of the product insert fail.
        Db.Exec("DROP TABLE promotion")

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BaddProduct, "OnClick", EventArgs.Empty))

        ' Only the error message is shown, with no success message after it.
        Assert.Single(texts)
        Assert.StartsWith("เพิ่มโปรโมชั่นสินค้าใหม่ผิดพลาด", texts(0))
    End Sub

    <Fact>
    Public Sub A_code_here_under_another_name_blinks_its_bracket_and_cannot_be_added()
        ' P1 exists here under another name than the one the line gives.
        AddLine("1", "P1", "0001", "ปากกาแดง", 10, 1, 4)
        Receive()

        Assert.True(frm.lbl_warning_topic.Visible)
        Assert.Equal("ปากกา", frm.lbl_add_name_exists.Text)
        Assert.False(frm.BaddProduct.Enabled)
        ' The name clash blocks adding and starts Timer1; each tick changes line1's border colour,
        ' which makes the bracket blink.
        Assert.True(frm.Timer1.Enabled)
        Dim before As Color = frm.line1.BorderColor
        Ui.Raise(frm.Timer1, "OnTick", EventArgs.Empty)
        Assert.NotEqual(before, frm.line1.BorderColor)
    End Sub
End Class
