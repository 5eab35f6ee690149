''' <summary>The dashboard shows (its chart through the Chart stand-in) and fills its panels from MariaDB.</summary>
Public Class frmDashboardTests
    Public Sub New()
        ' Each test starts from a reset database. The products and sales each test needs are added
        ' inside it.
        Db.Reset()
    End Sub

    <Fact>
    Public Sub The_dashboard_shows_and_counts_products_at_their_warning_levels()
        TestData.AddType("01", "ทั่วไป")
        TestData.AddProduct("D1", "น้ำ", 10, 2, type_id:="01")
        TestData.AddProduct("D2", "ขนม", 10, 8, type_id:="01")
        TestData.AddProduct("D3", "นม", 10, 50, type_id:="01")
        ' Both warning levels are set for every product, with stocks 2, 8 and 50. The panel counts
        ' 3 products, 1 in each of the two warning counts, and shows 3 in BnoActive.
        Db.Exec("UPDATE product SET Pwarn1=10, Pwarn2=3")
        Dim frm As New frmDashboard

        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())
        Try
            Dim uc = frm.PanelUCdasboard.Controls.OfType(Of frmUCdashboard)().Single()
            Assert.Equal("3", uc.ProductQty.Text)
            Assert.Equal("1", uc.Bwarn2.Text)
            Assert.Equal("1", uc.Bwarn1.Text)
            Assert.Equal("3", uc.BnoActive.Text)
        Finally
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub The_dashboard_totals_the_days_sales_by_way_of_payment()
        ' Each call inserts one sale line for product D1 with VAT rate 7. Svattype 1 puts the VAT
        ' on top and 0 keeps it inside, and Scash_credit picks the way of payment.
        Dim sale = Sub(sid As String, day As Integer, qty As Double, price As Double, dis As Double, bill_dis As Double, vattype As Integer, pay As String) _
            Db.Exec("INSERT INTO salelist (Sid, Sdate, cus_id, Pcode, Sqty, Sprice, Sdiscount, Sdis, Svattype, Svat, Scash_credit) VALUES (@p0, @p1, '0000000', 'D1', @p2, @p3, @p4, @p5, @p6, 7, @p7)",
                    sid, Date.Today.AddDays(day), qty, price, dis, bill_dis, vattype, pay)
        ' S1's two lines make 2 × 100 + 50 − 10 = 240. Its bill discount of 40 is counted once,
        ' not per line, so 200 plus 7% VAT gives 214.
        sale("S1", 0, 2, 100, 0, 40, 1, "0") ' cash: 240 less 40, VAT 7% on top: 214
        sale("S1", 0, 1, 50, 10, 40, 1, "0")
        sale("S2", 0, 1, 107, 0, 0, 0, "1") ' credit, VAT inside: 107
        sale("S3", 0, 3, 30, 0, 0, 1, "2") ' transfer: 90 + 6.30
        sale("S4", 0, 1, 500, 0, 0, 0, "3") ' cheque
        sale("S5", 0, 1, 1000, 0, 0, 0, "0") ' cancelled
        sale("S6", -1, 1, 300, 0, 0, 0, "0") ' yesterday
        ' S5 is in salecancel and S6 is dated yesterday, so neither enters the totals.
        Db.Exec("INSERT INTO salecancel (Sid) VALUES ('S5')")
        Dim frm As New frmDashboard

        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Show()))
        Try
            Dim uc = frm.PanelUCdasboard.Controls.OfType(Of frmUCdashboard)().Single()
            ' Today's total is 214 + 107 + 96.30 + 500 = 917.30.
            Assert.Equal({"214.00", "107.00", "96.30", "500.00", "917.30"}, {uc.Tcash.Text, uc.Tcredit.Text, uc.Ttransfer.Text, uc.Tcheque.Text, uc.Ttype_total.Text})
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
