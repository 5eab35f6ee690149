''' <summary>The split-unit screen (frmProductUnit) on the OleDb stand-in, opened from the product list.</summary>
Public Class frmProductUnitTests
    Implements IDisposable

    Public Sub New()
        ' BOX12 is priced 120 with 5 in stock at cost 96, and BTL is priced 10 with 60 at cost 8;
        ' the last argument is the unit.
        Db.Reset()
        TestData.AddType("0001", "เครื่องดื่ม")
        TestData.AddProduct("BOX12", "น้ำดื่ม ลัง", 120, 5, 96, "0001", "ลัง")
        TestData.AddProduct("BTL", "น้ำดื่ม ขวด", 10, 60, 8, "0001", "ขวด")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Function Members(ByVal frm As frmProductUnit) As String()
        ' Each member reads as code=units. CDbl then ToString shows 12 as "12" and 1 as "1".
        Return frm.dgvData.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Pcode").Value.ToString & "=" & CDbl(r.Cells("UnitUnit").Value).ToString).ToArray()
    End Function

    <Fact>
    Public Sub A_product_found_by_search_joins_the_group_and_is_removed_from_it()
        Dim list As frmProduct = MyProject.Forms.frmProduct
        list.Show()
        list.dgvData.CurrentCell = list.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("Pcode").Value.ToString = "BOX12").Cells("Pcode")
        ' The split-unit screen opens on the product selected in the list, with a new group number
        ' because BOX12 is not grouped yet.
        list.CMS_SplitUnit.PerformClick()
        Dim frm As frmProductUnit = MyProject.Forms.frmProductUnit
        ' Not grouped yet: a new group number and Badd saves.
        Assert.Equal("00001", frm.TunitGroup.Text)
        Assert.Equal("BOX12", frm.TunitCode.Text)

        ' A pack size of 0 is refused with a message; 12 is accepted, and BOX12 becomes the
        ' group's first member.
        frm.TunitUnit.Text = "0"
        Assert.Equal({"กรุณากำหนด > จำนวนบรรจุ ให้มากกว่า 0"}, Dialogs.Answer(DialogResult.OK, Sub() frm.Badd.PerformClick()))
        frm.TunitUnit.Text = "12"
        Dialogs.Answer(DialogResult.OK, Sub() frm.Badd.PerformClick())
        Assert.Equal({"BOX12=12"}, Members(frm))

        ' Badd is pressed again with no message expected before the next product is searched.
        ' Enter in the search box then finds BTL by its name.
        frm.Badd.PerformClick()
        frm.TsearchPro.Text = "ขวด"
        Ui.Key(frm.TsearchPro, Keys.Enter, ChrW(13))
        Assert.Equal("BTL", frm.TunitCode.Text)
        frm.TunitUnit.Text = "1"
        Dialogs.Answer(DialogResult.OK, Sub() frm.Badd.PerformClick())
        Assert.Equal({"BOX12=12", "BTL=1"}, Members(frm))
        ' 8 matches both BOX12's cost of 96 over its 12 units and BTL's own cost of 8.
        Assert.Equal(8.0, CDbl(frm.dgvData.Rows(0).Cells("AVGcost").Value))

        frm.dgvData.CurrentCell = frm.dgvData.Rows(1).Cells("Pcode")
        ' Deleting the second member with Yes removes BTL from the grid and from productunit.
        Dialogs.Answer(DialogResult.Yes, Sub() frm.CMS_del.PerformClick())
        Assert.Equal({"BOX12=12"}, Members(frm))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM productunit WHERE Pcode='BTL'")))
    End Sub

    <Fact>
    Public Sub A_product_already_in_another_group_is_not_added_to_this_one()
        ' BTL already belongs to group 00007.
        Db.Exec("INSERT INTO productunit (UnitGroup, Pcode, UnitUnit) VALUES ('00007', 'BTL', 1)")
        Dim list As frmProduct = MyProject.Forms.frmProduct
        list.Show()
        list.dgvData.CurrentCell = list.dgvData.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("Pcode").Value.ToString = "BOX12").Cells("Pcode")
        list.CMS_SplitUnit.PerformClick()
        Dim frm As frmProductUnit = MyProject.Forms.frmProductUnit
        frm.TunitUnit.Text = "12"
        Dialogs.Answer(DialogResult.OK, Sub() frm.Badd.PerformClick())

        frm.Badd.PerformClick()
        frm.TsearchPro.Text = "ขวด"
        Ui.Key(frm.TsearchPro, Keys.Enter, ChrW(13))
        frm.TunitUnit.Text = "1"

        ' Adding BTL to this group is refused with a message. The grid keeps BOX12 alone, and BTL
        ' keeps its single productunit row.
        Assert.Equal({"รหัสสินค้านี้ถูกเพิ่มเข้าระบบแล้ว"}, Dialogs.Answer(DialogResult.OK, Sub() frm.Badd.PerformClick()))
        Assert.Equal({"BOX12=12"}, Members(frm))
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM productunit WHERE Pcode='BTL'")))
    End Sub
End Class
