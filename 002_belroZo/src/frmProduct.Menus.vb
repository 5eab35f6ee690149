' Handles the menus, toolbar, context menu and grid events of the product list form. The form
' lists products in dgvData and types in dgvList_type over the shared MySQL connection Conn. The
' search mode follows the radio buttons: focusing Pcode selects Rcode, and focusing type_name
' selects Rtype. Rtype fills the type list through show_type, and picking a type calls
' showProduct. Cmd and Dr serve every query here, so each use clears the parameters first and
' closes the reader on both branches. MCu2 and MCu18 gate editing and cost printing, and the
' Pro_to_* flags decide whether a double-clicked product goes back to a calling screen.
Imports MySql.Data.MySqlClient
Partial Public Class frmProduct
    Inherits System.Windows.Forms.Form

    Dim Cmd As New MySqlCommand
    ''' <summary>
    ''' Holds the transaction of the latest update or delete. It is committed on success and handed
    ''' to rollback_tr on failure.
    ''' </summary>
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' MySQL allows one open reader per connection, so Dr is closed on both the rows and the
    ''' no-rows branch before Conn runs another command.
    ''' </summary>
    Dim Dr As MySqlDataReader
    ''' <summary>
    ''' Each show_* field is an Integer flag that one menu handler sets to 1 right before it calls
    ''' showProduct.
    ''' </summary>
    Dim show_date As Integer
    Dim show_promo_InDate As Integer
    Dim show_promo_OutDate As Integer
    Dim show_warn1 As Integer
    Dim show_warn2 As Integer
    Dim show_NoActive As Integer
    Dim show_TimeSale As Integer
    Dim show_NoSale As Integer

    ''' <summary>
    ''' Putting focus in the code box switches the search to code mode.
    ''' </summary>
    Private Sub Pcode_GotFocus(sender As Object, e As EventArgs) Handles Pcode.GotFocus
        Rcode.Checked = True
    End Sub

    Private Sub Pcode_KeyDown(sender As Object, e As KeyEventArgs) Handles Pcode.KeyDown
        Try
            ' Down arrow leaves the code box for the grid, and dgvData_KeyDown sends Up on the
            ' first row back here. Errors are ignored, so a key press never shows a message.
            If e.KeyCode = Keys.Down Then
                dgvData.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Pcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Pcode.KeyPress
        ' Enter (character 13) runs the search with the current code.
        If e.KeyChar = Chr(13) Then
            showProduct()
        End If
    End Sub

    Private Sub Pcode_TextChanged(sender As Object, e As EventArgs) Handles Pcode.TextChanged

    End Sub


    Private Sub Tqty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tqty.KeyPress
        ' Setting Handled to True drops the character, so a key is kept only when CheckDigitOnly
        ' returns False for its code.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub BclosePmsg_Click(sender As Object, e As EventArgs) Handles BclosePmsg.Click
        Pmsg.Visible = False
    End Sub

    Private Sub MENUBAR_list_date_Click(sender As Object, e As EventArgs) Handles MENUBAR_list_date.Click
        ' Each list menu switches to code mode, raises its own flag and reloads through
        ' showProduct, and only then labels what_search. Print_Product_Type reuses that label as
        ' the report's search caption.
        Rcode.Checked = True
        show_date = 1
        showProduct()
        what_search.Text = MENUBAR_list_date.Text
    End Sub

    Private Sub MENUBAR_stock_log_Click(sender As Object, e As EventArgs) Handles MENUBAR_stock_log.Click
        ' The log opens as an MDI child of frmMain. Passing through Normal before Maximized leaves
        ' it maximized whatever state it had.
        frmStockLog.MdiParent = frmMain
        frmStockLog.Show()
        frmStockLog.Activate()
        frmStockLog.WindowState = FormWindowState.Normal
        frmStockLog.WindowState = FormWindowState.Maximized
    End Sub


    Private Sub CMS_PriceAll_Click(sender As Object, e As EventArgs) Handles CMS_PriceAll.Click
        Try
            ' The menu text doubles as the state. While it reads column_price_show the four price
            ' columns are hidden, so a click shows them and switches the text to
            ' column_price_hind; the next click reverses both.
            If CMS_PriceAll.Text = column_price_show Then
                CMS_PriceAll.Text = column_price_hind
                dgvData.Columns("Pprice1").Visible = True
                dgvData.Columns("Pprice2").Visible = True
                dgvData.Columns("Pprice3").Visible = True
                dgvData.Columns("Pprice4").Visible = True
            Else
                CMS_PriceAll.Text = column_price_show
                dgvData.Columns("Pprice1").Visible = False
                dgvData.Columns("Pprice2").Visible = False
                dgvData.Columns("Pprice3").Visible = False
                dgvData.Columns("Pprice4").Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MENUBAR_stock_warn1_Click(sender As Object, e As EventArgs) Handles MENUBAR_stock_warn1.Click
        Rcode.Checked = True
        show_warn1 = 1
        showProduct()
        what_search.Text = MENUBAR_stock_warn1.Text
    End Sub

    Private Sub MENUBAR_stock_warn2_Click(sender As Object, e As EventArgs) Handles MENUBAR_stock_warn2.Click
        Rcode.Checked = True
        show_warn2 = 1
        showProduct()
        what_search.Text = MENUBAR_stock_warn2.Text
    End Sub

    Private Sub MENUBAR_NoActive_Click(sender As Object, e As EventArgs) Handles MENUBAR_NoActive.Click
        Rcode.Checked = True
        show_NoActive = 1
        showProduct()
        what_search.Text = MENUBAR_NoActive.Text
    End Sub

    Private Sub MENUBAR_nosale_Click(sender As Object, e As EventArgs) Handles MENUBAR_nosale.Click
        Rcode.Checked = True
        show_NoSale = 1
        showProduct()
        what_search.Text = MENUBAR_nosale.Text
    End Sub


    Private Sub MENUBAR_ProTimeSale_Click(sender As Object, e As EventArgs) Handles MENUBAR_ProTimeSale.Click
        Rcode.Checked = True
        show_TimeSale = 1
        showProduct()
        what_search.Text = MENUBAR_ProTimeSale.Text
    End Sub

    Private Sub MENUBAR_ProductAll_Click(sender As Object, e As EventArgs) Handles MENUBAR_ProductAll.Click
        Rcode.Checked = True
        ' Lists every product by clearing the code and running the search button, with no show_*
        ' flag raised here.
        Pcode.Clear()
        Bsearch.PerformClick()
        what_search.Text = MENUBAR_ProductAll.Text
    End Sub

    Private Sub MENUBAR_Promo_InDate_Click(sender As Object, e As EventArgs) Handles MENUBAR_Promo_InDate.Click
        Rcode.Checked = True
        show_promo_InDate = 1
        showProduct()
        what_search.Text = MENUBAR_Promo_InDate.Text
    End Sub

    Private Sub MENUBAR_Promo_OutDate_Click(sender As Object, e As EventArgs) Handles MENUBAR_Promo_OutDate.Click
        Rcode.Checked = True
        show_promo_OutDate = 1
        showProduct()
        what_search.Text = MENUBAR_Promo_OutDate.Text
    End Sub
    Sub show_type()
        Try

            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Both sides of the term get a wildcard, so typing "ab" sends "%ab%" and matches
                ' any type name containing ab. An empty box matches every named type, ordered by
                ' name.
                .CommandText = "Select type_id,type_name From producttype where type_name Like @type_name order by type_name"
                .Parameters.AddWithValue("@type_name", "%" & Tsearch_type.Text & "%")
                Dr = .ExecuteReader()
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvList_type
                        ' Binding the table raises dgvList_type_SelectionChanged, and that handler
                        ' loads the products of the row that becomes current.
                        .DataSource = dt

                        ' False converts to 0, the NotSortable mode, so clicking a header does not
                        ' reorder the type list.
                        dgvList_type.Columns(0).SortMode = False
                        dgvList_type.Columns(1).SortMode = False
                        .Columns("type_id").Visible = False
                        .Columns("type_name").HeaderText = "ประเภทสินค้า"
                    End With
                Else
                    ' With no matching type both grids are emptied, so no product of an earlier
                    ' type stays on screen.
                    Dr.Close()
                    dgvList_type.DataSource = Nothing
                    dgvData.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    Private Sub dgvList_type_SelectionChanged(sender As Object, e As EventArgs) Handles dgvList_type.SelectionChanged
        Try
            ' A selection change on an empty list, or while the list is refilled, is ignored, so no
            ' product load runs without a current row.
            If dgvList_type.RowCount > 0 AndAlso dgvList_type.CurrentRow IsNot Nothing Then
                ' Copies the chosen type into the id and name fields and builds the caption from
                ' the Rtype text, a colon and the name, before the products load.
                type_id.Text = dgvList_type.CurrentRow.Cells("type_id").Value.ToString
                type_name.Text = dgvList_type.CurrentRow.Cells("type_name").Value.ToString
                what_search.Text = Rtype.Text & ": " & type_name.Text
                showProduct()
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Tsearch_type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tsearch_type.KeyPress
        If e.KeyChar = Chr(13) Then
            show_type()
        End If
    End Sub

    Private Sub Tsearch_type_TextChanged(sender As Object, e As EventArgs) Handles Tsearch_type.TextChanged
        ' This runs only in type mode. Typing just shows the clear button and waits for Enter,
        ' while emptying the box, for example by deleting its last character, lists all types
        ' again at once.
        If Rtype.Checked = True Then
            If Tsearch_type.Text.Length > 0 Then
                Bclear_search.Visible = True
            Else
                Bclear_search.Visible = False
                show_type()
            End If
        End If
    End Sub

    Private Sub Bclear_search_Click(sender As Object, e As EventArgs) Handles Bclear_search.Click
        ' Clear raises Tsearch_type_TextChanged first. show_type then relists the types in either
        ' search mode, and focus returns to the box.
        Tsearch_type.Clear()
        show_type()
        Tsearch_type.Focus()
    End Sub

    Private Sub dgvData_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        Try
            If e.Button = MouseButtons.Right Then
                ' Header cells have index -1 and are skipped.
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then

                    Exit Sub
                End If
                ' A right-click makes the clicked cell current, so the context menu acts on the
                ' row under the mouse rather than the one selected before. The indexer takes the
                ' column first, then the row.
                dgvData.CurrentCell = dgvData(e.ColumnIndex, e.RowIndex)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvData_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvData.KeyDown
        Try
            If e.KeyCode = Keys.Up Then
                ' Up on the first row returns to the code box. With no current cell the exception
                ' is ignored.
                If dgvData.CurrentCell.RowIndex = 0 Then
                    Pcode.Focus()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvData_Paint(sender As Object, e As PaintEventArgs) Handles dgvData.Paint
        Try
            With dgvData
                ' Header colours are set on each paint once rows exist. The two button columns are
                ' coloured only when both are present in the grid.
                If .RowCount > 0 Then
                    .Columns("Pprice1").HeaderCell.Style.BackColor = Color.Green
                    .Columns("Pprice2").HeaderCell.Style.BackColor = Color.Green
                    .Columns("Pprice3").HeaderCell.Style.BackColor = Color.Green
                    .Columns("Pprice4").HeaderCell.Style.BackColor = Color.Green

                    If dgvData.Columns.Contains("Pedit") And dgvData.Columns.Contains("Paddstock") Then
                        .Columns("Pedit").HeaderCell.Style.BackColor = Color.Red
                        .Columns("Paddstock").HeaderCell.Style.BackColor = Color.Red
                    End If

                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MENUBAR_print_Click(sender As Object, e As EventArgs) Handles MENUBAR_print.Click
        Try
            ' An empty list prints nothing.
            If dgvData.RowCount < 1 Then Exit Sub
            ' The list of one type prints by type, on the Crystal report.
            If Rtype.Checked Then Print_Product_Type() : Exit Sub
            Dim comReport As New rptDataProductAR
            comReport.Document.Printer.PrinterName = ""
            comReport.Run()

            ' The default instance, whose document MyButton_Click prints.
            Dim Rform As rptfrmPreviewAR = rptfrmPreviewAR
            Rform.Viewer1.Document = comReport.Document
            Rform.Show()
            ' The viewer's own item at position 2 is hidden, and the button inserted below takes
            ' that position, so printing from this preview goes through MyButton_Click.
            Rform.Viewer1.Toolbar.ToolStrip.Items.Item(2).Visible = False

            ' Appends a new Button to the Toolbar
            Dim mybutton As New ToolStripButton
            mybutton.Image = My.Resources.printer_blu_16
            mybutton.Text = "Print"
            ' Creates the event Handler
            AddHandler mybutton.Click, AddressOf MyButton_Click
            ' Inserts the Button at position 2 of the ToolStrip
            Rform.Viewer1.Toolbar.ToolStrip.Items.Insert(2, mybutton)

        Catch ex As Exception
            ' Any failure while building or showing the preview ends in the fixed print error
            ' message, without the exception text.
            MsgBox(str_print_error, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub
    Private Sub MyButton_Click(sender As Object, e As EventArgs)
        Try

            ' Cancelling the dialog prints nothing. Otherwise the chosen printer name is set on
            ' the previewed document, and a new rptDataProductAR takes its printer name from the
            ' default preview's document, runs and prints.
            Dim pd As New PrintDialog
            With pd
                If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Dim Rform As New rptfrmPreviewAR
                    Rform.Viewer1.Document = rptfrmPreviewAR.Viewer1.Document
                    Rform.Viewer1.Document.Printer.PrinterName = .PrinterSettings.PrinterName
                    Dim comReport As New rptDataProductAR
                    comReport.Document.Printer.PrinterName = rptfrmPreviewAR.Viewer1.Document.Printer.PrinterName
                    comReport.Run(False)
                    ' The first False skips a second print dialog, since the printer was already
                    ' chosen above.
                    comReport.Document.Print(False, True)
                End If

            End With
        Catch ex As Exception
            MsgBox(str_print_error & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub
    Sub Print_Product()


    End Sub
    Sub Print_Product_Type()
        Try

            ' The what_search caption, set by the menu or type choice that filled the list, goes
            ' into every report row.
            Dim str_search As String = ""
            str_search = what_search.Text
            Dim comReport As rptDataProductType
            'add ข้อมูลใน dataset
            Dim comSet As New DSSALE

            If comSet.dtProductType.Rows.Count > 0 Then
                comSet.dtProductType.Clear()
            End If
            Dim Row As DataGridViewRow
            Dim RowNumber As Integer
            ' Adds one dataset row per grid row, in grid order. Rows.Add fills columns by
            ' position, so the argument order must match the column order of dtProductType.
            For RowNumber = 0 To dgvData.RowCount - 1
                Row = Me.dgvData.Rows(RowNumber)

                ' With MCu18 equal to "1" the row carries the cost, the cost total and Pcost.Text;
                ' otherwise those three places get Empty_Value. Form totals such as Pprice.Text,
                ' Bwarn1.Text, Bwarn2.Text and qty.Text repeat on every row. The last value is the
                ' date in format_dateDMY, three spaces, then the long time.
                If MCu18 = "1" Then
                    comSet.dtProductType.Rows.Add(MTname, str_search, Row.Cells("Pcode").Value, Row.Cells("type_name").Value, Row.Cells("Pname1").Value, Row.Cells("Pqty").Value, Row.Cells("Punit").Value, Row.Cells("Pprice").Value, Row.Cells("Pprice_sum").Value, Row.Cells("Pcost").Value, Row.Cells("Pcost_sum").Value, Pprice.Text, Pcost.Text, Bwarn1.Text, Bwarn2.Text, qty.Text, login_name, Now.Date.ToString(format_dateDMY, dten) & "   " & Now.ToLongTimeString)
                Else
                    comSet.dtProductType.Rows.Add(MTname, str_search, Row.Cells("Pcode").Value, Row.Cells("type_name").Value, Row.Cells("Pname1").Value, Row.Cells("Pqty").Value, Row.Cells("Punit").Value, Row.Cells("Pprice").Value, Row.Cells("Pprice_sum").Value, Empty_Value, Empty_Value, Pprice.Text, Empty_Value, Bwarn1.Text, Bwarn2.Text, qty.Text, login_name, Now.Date.ToString(format_dateDMY, dten) & "   " & Now.ToLongTimeString)
                End If
            Next
            comReport = New rptDataProductType
            ' The report is bound to the whole dataset and shown in a new preview window on each
            ' print.
            comReport.SetDataSource(comSet)

            Dim frm1 As New rptfrmPreview
            frm1.crvPreview.ReportSource = comReport
            frm1.Show()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' F1 is read twice. The first read consumes the "pressed since the last read"
        ' low bit. The second value then equals -32768 only while the key is held. Timer1 keeps
        ' ticking, so holding the key can trigger the add-product button on several ticks.
        Dim keyState = GetAsyncKeyState(Keys.F1)
        keyState = GetAsyncKeyState(Keys.F1)
        If keyState = "-32768" Then
            MENUBAR_addproduct.PerformClick()
        End If
    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Started by MENUBAR_addproduct_Click, this timer turns the F1 poll back on after one
        ' interval and stops itself, so it fires once per opening.
        Timer1.Enabled = True
        Timer2.Enabled = False
    End Sub

    Private Sub qty_TextChanged(sender As Object, e As EventArgs) Handles qty.TextChanged
        ' The count shows red while it reads str_processing and goes back to dark grey (64, 64,
        ' 64) once any other text replaces it.
        If qty.Text = str_processing Then
            qty.ForeColor = Color.Red
        Else
            qty.ForeColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub

    Private Sub CMS_addSN_Click(sender As Object, e As EventArgs) Handles CMS_addSN.Click
        ' The same rights check as product_right, written inline.
        If MCu2 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu2.Text, MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Psn From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                Dr = .ExecuteReader()
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    ' A Psn of "0" means the product has no serial numbers or IMEI, so only a
                    ' notice is shown. Any other value opens frmProductSN for the current code,
                    ' and a code with no product row just closes the reader.
                    If dt.Rows(0).Item(0).ToString = "0" Then
                        MsgBox("สินค้านี้ไม่ได้กำหนดให้มี Serial Number / IMEI", MsgBoxStyle.Information, msgbox_info)
                    Else
                        frmProductSN.Show()
                        frmProductSN.Activate()
                        frmProductSN.Lcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
                        frmProductSN.showProduct_Detail(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                    End If

                Else
                    Dr.Close()
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub MENUBAR_addstock_Click(sender As Object, e As EventArgs) Handles MENUBAR_addstock.Click, CMS_addstock.Click
        ' Serves the toolbar, the context menu and the Paddstock grid column through
        ' dgvData_CellContentClick. The rights check comes before the lot screen opens as an MDI
        ' child of frmMain.
        If MCu2 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu2.Text, MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        frmProductLot.MdiParent = frmMain
        frmProductLot.Show()
        frmProductLot.Activate()
        frmProductLot.WindowState = FormWindowState.Normal
        frmProductLot.WindowState = FormWindowState.Maximized
        frmProductLot.showProduct_Detail()
    End Sub

    Private Sub CMS_nosale_Click(sender As Object, e As EventArgs) Handles CMS_nosale.Click
        ' The menu text, set in CMS_product_Opening from the row's Pnosale, picks the action.
        ' Pnosale "0" shows ProNoSaleOrSale(0), and a confirmed click writes '1'; Pnosale "1"
        ' shows ProNoSaleOrSale(1), and a confirmed click writes '0'.
        If CMS_nosale.Text = ProNoSaleOrSale(0) Then
            If MsgBox("ต้องการทำรายการยกเลิกการจำหน่ายสินค้า : " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = vbYes Then
                Try
                    With Cmd
                        ' A single update runs in a transaction. On success the message appears
                        ' and Bsearch reloads the list, so the row shows its new state.
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "update product set Pnosale='1' Where Pcode=@Pcode"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Pcode", dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                        .Transaction = Tr
                        .ExecuteNonQuery() 'ประกาศให้ใช้ Transaction
                        Tr.Commit() 'หากไม่ error
                        MsgBox("ทำรายการยกเลิกการจำหน่ายสินค้าเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
                        Bsearch.PerformClick()
                    End With
                Catch ex As Exception
                    ' An error at begin, update or commit hands the same Tr to rollback_tr.
                    rollback_tr(Tr)
                    MsgBox("การทำรายการผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                End Try
            End If

        ElseIf CMS_nosale.Text = ProNoSaleOrSale(1) Then
            If MsgBox("ต้องการทำรายการจำหน่ายสินค้าตามปกติ : " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = vbYes Then
                Try
                    With Cmd
                        Tr = Conn.BeginTransaction
                        .CommandType = CommandType.Text
                        .CommandText = "update product set Pnosale='0' Where Pcode=@Pcode"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Pcode", dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                        .Transaction = Tr
                        .ExecuteNonQuery() 'ประกาศให้ใช้ Transaction
                        Tr.Commit() 'หากไม่ error
                        MsgBox("ทำรายการจำหน่ายสินค้าตามปกติเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
                        Bsearch.PerformClick()
                    End With
                Catch ex As Exception
                    rollback_tr(Tr)
                    MsgBox("การทำรายการผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                End Try
            End If
        End If
    End Sub


    Private Sub dgvList_type_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvList_type.CellContentClick

    End Sub

    Private Sub MENUBAR_stock_log2_Click(sender As Object, e As EventArgs) Handles MENUBAR_stock_log2.Click
        frmStockLog2.MdiParent = frmMain
        frmStockLog2.Show()
        frmStockLog2.Activate()
        frmStockLog2.WindowState = FormWindowState.Normal
        frmStockLog2.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENUBAR_stock_logTrans_Click(sender As Object, e As EventArgs) Handles MENUBAR_stock_logTrans.Click
        frmStockLogTrans.MdiParent = frmMain
        frmStockLogTrans.Show()
        frmStockLogTrans.Activate()
        frmStockLogTrans.WindowState = FormWindowState.Normal
        frmStockLogTrans.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub CMS_SplitUnit_Click(sender As Object, e As EventArgs) Handles CMS_SplitUnit.Click
        ' Closing the default instance first means the next reference opens a new one, so the unit
        ' screen starts fresh before ShowProductDetail loads the current code.
        frmProductUnit.Close()
        frmProductUnit.Show()
        frmProductUnit.Activate()
        frmProductUnit.ShowProductDetail(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
    End Sub


    Private Sub type_name_GotFocus(sender As Object, e As EventArgs) Handles type_name.GotFocus
        ' Clicking the type name switches to type search, which fills the type list through
        ' Rtype_CheckedChanged, and moves focus to the type search box.
        Rtype.Checked = True
        Tsearch_type.Focus()
    End Sub

    Private Sub type_name_TextChanged(sender As Object, e As EventArgs) Handles type_name.TextChanged

    End Sub

    ''' <summary>
    ''' MCu2 ("0" = refused) guards the jobs that change product data.
    ''' </summary>
    Private Function product_right() As Boolean
        If MCu2 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu2.Text, MsgBoxStyle.Exclamation, msgbox_warning)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Opens the add-product screen empty (Flag_Product False); its Badd starts a new product. F1
    ''' comes here through Timer1, which stops until Timer2 starts it again, so a held key opens it
    ''' once. A product screen already open is brought to the front as it is.
    ''' </summary>
    Private Sub MENUBAR_addproduct_Click(sender As Object, e As EventArgs) Handles MENUBAR_addproduct.Click
        ' Timer1 stops before the rights check, so Timer2 turns it back on even when the user is
        ' refused or the screen is already open.
        Timer1.Enabled = False
        Timer2.Enabled = True
        If product_right() = False Then Exit Sub
        If Application.OpenForms("frmAddProduct") IsNot Nothing Then frmAddProduct.Activate() : Exit Sub
        Flag_Product = False
        frmAddProduct.Show()
        frmAddProduct.Activate()
    End Sub

    ''' <summary>
    ''' Opens the current product in the add-product screen to view and edit (Flag_Product True).
    ''' </summary>
    Private Sub CMS_edit_Click(sender As Object, e As EventArgs) Handles CMS_edit.Click
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        If product_right() = False Then Exit Sub
        ' An add-product screen already open is only brought forward. It is not switched to this
        ' product, and edit_product is not called.
        If Application.OpenForms("frmAddProduct") IsNot Nothing Then frmAddProduct.Activate() : Exit Sub
        Flag_Product = True
        frmAddProduct.Show()
        frmAddProduct.Activate()
        frmAddProduct.edit_product(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
    End Sub

    ''' <summary>
    ''' Deletes the current product with its stock lots, promotion, serial numbers and unit groups,
    ''' after the user confirms.
    ''' </summary>
    Private Sub CMS_del_Click(sender As Object, e As EventArgs) Handles CMS_del.Click
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        If product_right() = False Then Exit Sub
        If MsgBox("ต้องการลบสินค้า : " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & " ใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) <> vbYes Then Exit Sub
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .Connection = Conn
                .Transaction = Tr
                .Parameters.Clear()
                ' One @Pcode parameter serves all five deletes; only CommandText changes. The
                ' table names come from the fixed list, not from input.
                .Parameters.AddWithValue("@Pcode", dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                ' All five deletes share Tr, so a failure in any of them rolls back the others
                ' too. A table with no row for the code simply deletes nothing.
                For Each table As String In New String() {"product", "stocklog", "promotion", "productsn", "productunit"}
                    .CommandText = "delete from " & table & " where Pcode=@Pcode"
                    .ExecuteNonQuery()
                Next
                Tr.Commit()
                ' Detaching the committed transaction keeps it off the next command that uses Cmd.
                .Transaction = Nothing
            End With
            MsgBox("ลบสินค้าเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
            ' The list reloads through the search button, so the deleted product leaves the grid.
            Bsearch.PerformClick()
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox("การทำรายการผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The menu names the product of the row and offers to stop or to resume selling it, as its
    ''' Pnosale stands; an empty list opens no menu.
    ''' </summary>
    Private Sub CMS_product_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CMS_product.Opening
        If dgvData.CurrentRow Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        ' The first menu item names the product of the current row.
        CMS_product_data.Text = dgvData.CurrentRow.Cells("Pname1").Value.ToString
        If dgvData.CurrentRow.Cells("Pnosale").Value.ToString = "1" Then CMS_nosale.Text = ProNoSaleOrSale(1) Else CMS_nosale.Text = ProNoSaleOrSale(0)
    End Sub

    ''' <summary>
    ''' From BStype, frmProductType writes the type chosen into type_id and type_name and lists its
    ''' products; from the toolbar it only lists the types.
    ''' </summary>
    Private Sub BStype_Click(sender As Object, e As EventArgs) Handles BStype.Click, MENUBAR_protype.Click
        ' This is True only for the BStype button, since the menu item passes its own sender. The
        ' other two target flags are cleared, so neither stays set from an earlier opening.
        Type_to_Product = (sender Is BStype)
        Type_to_AddProduct = False
        Type_to_ProductPromo = False
        frmProductType.Show()
        frmProductType.Activate()
    End Sub

    Private Sub Rqty_CheckedChanged(sender As Object, e As EventArgs) Handles Rqty.CheckedChanged
        ' The quantity box and the comparison list work only in quantity mode. Turning that mode
        ' on with no comparison chosen selects the first one.
        Tqty.Enabled = Rqty.Checked
        Ccomp.Enabled = Rqty.Checked
        If Rqty.Checked And Ccomp.SelectedIndex < 0 Then Ccomp.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Searching by type fills the type list; its first type is listed at once.
    ''' </summary>
    Private Sub Rtype_CheckedChanged(sender As Object, e As EventArgs) Handles Rtype.CheckedChanged
        ' The type picker button appears and works only in type mode.
        BStype.Enabled = Rtype.Checked
        BStype.Visible = Rtype.Checked
        If Rtype.Checked Then show_type()
    End Sub

    Private Sub dgvData_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        ' The edit and add-stock button columns reuse the menu handlers. Neither uses sender or e,
        ' so passing the grid's arguments changes nothing.
        If dgvData.Columns(e.ColumnIndex).Name = "Pedit" Then
            CMS_edit_Click(sender, e)
        ElseIf dgvData.Columns(e.ColumnIndex).Name = "Paddstock" Then
            MENUBAR_addstock_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opened by another screen (a Pro_to_* flag), a double-click sends the product there as
    ''' Ctrl+Enter does; opened from the menu, it opens the product to view and edit.
    ''' </summary>
    Private Sub dgvData_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        ' Header double-clicks (row -1) do nothing.
        If e.RowIndex < 0 Then Exit Sub
        If Pro_to_sale Or Pro_to_PO Or Pro_to_QU Or Pro_to_StockIn Or Pro_to_Barcode2 Then
            ' Keys.Return Or Keys.Control builds the key data of Ctrl+Enter, so the double-click
            ' takes the same path as the keyboard shortcut.
            frmProduct_KeyDown(Me, New KeyEventArgs(Keys.Return Or Keys.Control))
        Else
            CMS_edit_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Sends the current product to the purchase order, quotation, stock-in or barcode screen that
    ''' opened the list (the sale has its own path in frmProduct_KeyDown).
    ''' </summary>
    Sub product_to_target()
        ' The code is read once from the current row. The first flag found set, in the order PO,
        ' QU, StockIn, Barcode2, decides the target.
        Dim code As String = dgvData.CurrentRow.Cells("Pcode").Value.ToString
        If Pro_to_PO Then
            frmPO.product_to_PO(code)
        ElseIf Pro_to_QU Then
            frmQU.product_to_QU(code)
        ElseIf Pro_to_StockIn Then
            frmStockIn.product_to_stockin(code)
        ElseIf Pro_to_Barcode2 Then
            ' The price is converted with CDbl and formatted with grouping and two decimals, so
            ' 1234.5 is sent as "1,234.50".
            frmBarcode2.target_barcode(code, dgvData.CurrentRow.Cells("Pname1").Value.ToString, CDbl(dgvData.CurrentRow.Cells("Pprice").Value).ToString("#,##0.00"))
        End If
        play_panel_slide()
    End Sub

End Class
