''' <summary>The dashboard shows (its chart through the Chart stand-in) and fills its stock panel from MariaDB.</summary>
Public Class frmDashboardTests
    Public Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Public Sub The_dashboard_shows_and_counts_products_at_their_warning_levels()
        TestData.AddType("01", "ทั่วไป")
        TestData.AddProduct("D1", "น้ำ", 10, 2, type_id:="01")
        TestData.AddProduct("D2", "ขนม", 10, 8, type_id:="01")
        TestData.AddProduct("D3", "นม", 10, 50, type_id:="01")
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
End Class
