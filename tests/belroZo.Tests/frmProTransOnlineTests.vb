''' <summary>Copying products from the central database (frmProTransOnline), through the screen's own handlers; both databases on this machine's MariaDB.</summary>
Public Class frmProTransOnlineTests
    Implements IDisposable

    Public Sub New()
        ' The central database is reset along with the shop's.
        Db.Reset(center:=True)
        Dim shop As String = strconn
        ' strconn points at the central database only while the test data is written, so the types
        ' and products land there. The shop connection is put back afterwards.
        strconn = "Server=localhost;User Id=" & MySettings.Default.CenterDbUser & ";Password=" & MySettings.Default.CenterDbPassword & ";Database=" & Db.CenterName
        TestData.AddType("0001", "เครื่องเขียน")
        TestData.AddType("0002", "ขนม")
        ' The second number is the quantity the central list shows: 5 for P1 and 3 for P2.
        TestData.AddProduct("P1", "ปากกาน้ำเงิน", 10, 5, 4, "0001")
        TestData.AddProduct("P2", "ขนมปัง", 20, 3, 12, "0002")
        strconn = shop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Lists_the_central_products_and_copies_them_into_this_shop()
        Dim frm As frmProTransOnline = MyProject.Forms.frmProTransOnline
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Show()))
        Assert.Equal({"0001 | เครื่องเขียน", "0002 | ขนม"}, frm.Cbtype_name.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("type_name"))))
        frm.Pcode.Text = "ปากกา"
        ' Searching by part of a name finds P1 alone.
        frm.Bsearch.PerformClick()
        Assert.Equal({"P1"}, frm.dgvData.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Pcode").Value)))
        Assert.Equal(5.0, CDbl(frm.dgvData.Rows(0).Cells("Pqty").Value))
        frm.Rtype.Checked = True
        ' With the type filter on, choosing type 0002 refills the list at once with only P2.
        frm.Cbtype_name.SelectedValue = "0002"
        Assert.Equal({"P2"}, frm.dgvData.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Pcode").Value)))
        Assert.Equal(3.0, CDbl(frm.dgvData.Rows(0).Cells("Pqty").Value))

        ' Under its own code: the missing type is added here on Yes, and saving adds the product.
        Dim texts = Dialogs.Answer(DialogResult.Yes, Sub() Ui.Raise(frm.Bcodesame, "OnClick", EventArgs.Empty))
        Assert.Equal(2, texts.Count)
        ' The first of the two messages names the type this shop lacks.
        Assert.StartsWith("ยังไม่มีประเภทสินค้า: ขนม", texts(0))
        Dim add As frmAddProduct = MyProject.Forms.frmAddProduct
        Assert.Equal({"P2", "ขนมปัง", "0001"}, {add.Pcode.Text, add.Pname1.Text, add.type_id.Text})
        Dialogs.Answer(DialogResult.OK, Sub() add.Bsave.PerformClick())
        ' The copy is saved in this shop under type 0001, not the central 0002.
        Assert.Equal("ขนมปัง", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode='P2' AND type_id='0001'"))
        ' Copying again under the same code is refused with one message that the code already
        ' exists.
        Assert.Equal({"มีรหัสสินค้า: P2 อยู่ในระบบแล้ว"}, Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bcodesame, "OnClick", EventArgs.Empty)))

        ' Under a new code.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bcodenew, "OnClick", EventArgs.Empty)))
        add = MyProject.Forms.frmAddProduct
        ' Copying under a new code opens the add screen with an empty code, which the test fills
        ' with N2.
        Assert.Equal("", add.Pcode.Text)
        add.Pcode.Text = "N2"
        Dialogs.Answer(DialogResult.OK, Sub() add.Bsave.PerformClick())
        Assert.Equal("ขนมปัง", Db.Scalar("SELECT Pname1 FROM product WHERE Pcode='N2' AND type_id='0001'"))
    End Sub
End Class
