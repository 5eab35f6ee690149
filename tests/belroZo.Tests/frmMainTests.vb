''' <summary>The main window's jobs, through its own code on the MariaDB schema.</summary>
Public Class frmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Taken from the My.Forms default instance, so each test drives the same frmMain object that
    ''' the program's own code reaches through MyProject.Forms.
    ''' </summary>
    Private ReadOnly frm As frmMain

    Public Sub New()
        ' The schema is reset before every test, so rows one test changes in datashop or headbill
        ' never reach the next test.
        Db.Reset()
        frm = MyProject.Forms.frmMain
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each child As Form In frm.MdiChildren
            child.Dispose()
        Next
        ' Assigning Nothing to a My.Forms property disposes its default instance, so the next
        ' test's constructor builds a new frmMain.
        MyProject.Forms.frmMain = Nothing
    End Sub

    <Fact>
    Public Sub Start_loads_the_shop_data_and_prefixes_and_sets_vat_and_title()
        Db.Exec("UPDATE datashop SET sh_name='ร้านทดสอบ', sh_vat_rate=0")
        Db.Exec("UPDATE headbill SET Bill_PO='XP'")

        ' Every message box is answered with OK so Show can run its load code; the empty list
        ' means loading raised no message.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Show()))

        Assert.Equal("ร้านทดสอบ", MTname)
        Assert.Equal("XP", Bill_PO)
        Assert.Equal("SA", Bill_SALE)
        ' The asserted divisors fit 100 plus the stored rate: a rate of 0 gives 100 here, and 10
        ' gives 110 in the next test.
        Assert.Equal(100, vat_div)
        Assert.Equal(program_name & " [Demo Version]", frm.Text)
        Assert.Equal("Database: " & Db.Name, frm.TS_dbpath.Text)
    End Sub

    <Fact>
    Public Sub A_stored_VAT_rate_other_than_seven_takes_its_own_divisor()
        Db.Exec("UPDATE datashop SET sh_vat_rate=10")

        Dialogs.Answer(DialogResult.OK, Sub() frm.Show())

        Assert.Equal(110.0, vat_div)
    End Sub

    <Fact>
    Public Sub A_refused_right_names_the_right_and_opens_nothing()
        ' MCu14 is shared global state. It is set to 0 to refuse the right, and Finally sets it
        ' back to 1 even when an assertion fails.
        MCu14 = "0"
        Try
            frm.Show()
            Dim texts = Dialogs.Answer(DialogResult.OK, Sub() frm.MENU_Datashop.PerformClick())

            Assert.Equal({"ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & MyProject.Forms.frmemployee.Cu14.Text}, texts)
            Assert.Empty(frm.MdiChildren)
        Finally
            MCu14 = "1"
        End Try
    End Sub

    <Fact>
    Public Sub The_connection_check_turns_the_status_red_while_the_server_cannot_be_reached()
        frm.Show()
        Dim saved As String = strconn
        Try
            ' Moving the connection to port 1 makes the timer's connection attempt fail while
            ' every other setting stays the same.
            strconn = strconn.Replace("Port=3306", "Port=1")
            Ui.Raise(frm.TimerCheckConn, "OnTick", EventArgs.Empty)
            Assert.Equal(Color.Red, frm.TS_dbpath.ForeColor)
        Finally
            strconn = saved
        End Try
        ' A second tick after strconn is restored must clear the red colour and put the database
        ' text back.
        Ui.Raise(frm.TimerCheckConn, "OnTick", EventArgs.Empty)
        Assert.NotEqual(Color.Red, frm.TS_dbpath.ForeColor)
        Assert.Equal("Database: " & Db.Name, frm.TS_dbpath.Text)
    End Sub

    <Fact>
    Public Sub Each_screen_opens_from_its_menu_item()
        frm.Show()
        Dim screens As New Dictionary(Of ToolStripItem, Type) From {
            {frm.MENUBAR_sale, GetType(frmSale)}, {frm.MENUBAR_product, GetType(frmProduct)},
            {frm.MENUBAR_PO, GetType(frmPO)}, {frm.MENU_QU, GetType(frmQU)},
            {frm.MENUBAR_stockin, GetType(frmStockIn)}, {frm.MENU_Datashop, GetType(frmDatashop)}}
        For Each item In screens
            Dialogs.Answer(DialogResult.OK, Sub() item.Key.PerformClick())
            Assert.Contains(frm.MdiChildren, Function(c) c.GetType() Is item.Value)
        Next
        Dim dialog As Form = Nothing
        ' The barcode screen is checked through the form passed to the third argument, not through
        ' MdiChildren; the callback keeps the form and closes it.
        Dialogs.Answer(DialogResult.OK, Sub() frm.MENUBAR_Barcode.PerformClick(), Sub(f)
                                                                                   dialog = f
                                                                                   f.Close()
                                                                               End Sub)
        Assert.IsType(Of frmBarcode2)(dialog)
    End Sub
End Class
