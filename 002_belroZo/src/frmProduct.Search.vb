' Lists products with their summed stock balance from a MySQL database and lets the user pick one
' for the sale, order, quotation, stock-in or barcode screen that opened the form, as signalled by
' the shared Pro_to_* flags. Load opens the form's own connection Conn, applies colours and calls
' showProduct. showProduct builds one query from either a one-shot show_* flag or the search mode,
' then fills dgvData, the totals and the warning counts. In sale mode, Ctrl+Enter sends the
' current row's code to frmSale and plays a notice that slides up under TimerPmsg, waits on
' TimerPmsgDelay and slides back down. Closing the form clears seven Pro_to_* flags and closes
' Conn.
Imports MySql.Data.MySqlClient

Partial Public Class frmProduct
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsearch_type As System.Windows.Forms.TextBox
    Friend WithEvents Bclear_search As System.Windows.Forms.Button
    Friend WithEvents MENUBAR_print As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_addSN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_addstock As System.Windows.Forms.ToolStripButton
    Friend WithEvents CMS_nosale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_nosale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_stock_log2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_stock_logTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_SplitUnit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerPmsg As System.Windows.Forms.Timer
    Friend WithEvents TimerPmsgDelay As System.Windows.Forms.Timer

#Region "DISPlAY SETTING"
    ''' <summary>
    ''' The form's own connection. Load and db_conn_now open it, FormClosed closes it, and
    ''' showProduct runs Cmd over it, so a search made while it is closed fails into showProduct's
    ''' error message.
    ''' </summary>
    Dim Conn As New MySqlConnection
    ''' <summary>
    ''' Direction of the notice slide: False while it rises, True while it falls. TimerPmsgDelay
    ''' sets it to True, and TimerPmsg sets it back to False once the notice is hidden.
    ''' </summary>
    Private msg_slide_close As Boolean

    ''' <summary>
    ''' Clears the target flags, which live outside this form, so the next opening starts with no
    ''' target. Any error while closing the connection is swallowed.
    ''' </summary>
    Private Sub frmProduct_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Pro_to_sale = False
        Pro_to_PO = False
        Pro_to_StockIn = False
        Pro_to_QU = False
        Pro_to_Barcode = False
        Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False

        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on Ctrl+Enter with at least one row listed. Any exception in the handler is
    ''' swallowed, so a failed pick shows nothing unless a message box is reached first.
    ''' </summary>
    Private Sub frmProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            'กำหนดให้ กด Ctrl+Enter
            If Pro_to_sale Then 'ถ้าอยู่หน้าสำหรับขายสินค้า
                If dgvData.RowCount > 0 Then
                    If e.KeyCode = Keys.Return And e.Control Then
                        If frmSale.Bopen.Enabled Then Exit Sub 'ถ้าสถานะปิดหน้านี้ (ไม่อยู่หน้าขาย) จะไม่สามารถใช้คำสั่งนี้ได้

                        'เลือกสินค้า
                        If CDbl(dgvData.CurrentRow.Cells("Pqty").Value) > 0 Then 'ตรวจสอบ stock ให้ต้อง >0 ถ้าตัด stock ถึงจะให้ดำเนินการต่อ (--disable stock--)

                            'ยิง function สำหรับแสดง msg
                            play_panel_slide()

                            'ยิงส่งรหัสสินค้าและเรียก function frmSale.product_to_sale 
                            frmSale.Tbarcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
                            ' Tbarcode receives the raw cell text, but product_to_sale is given
                            ' the trimmed text.
                            frmSale.product_to_sale(frmSale.Tbarcode.Text.Trim)

                            'ถ้่าเปิดให้แสดงข้อความถาม เมื่อเลือกสินค้าแล้วให้ปิดหรือไม่?
                            If ShowDlgQuestion_prod = True Then 'ถ้าเปิดการใช้งาน msg
                                ' The question is asked once. Setting ShowDlgQuestion_prod to
                                ' False keeps the answer in ResultDlg_prod, and that answer
                                ' decides every later pick without asking again.
                                If MsgBox("ปิดหน้าจอรายการสินค้าทันทีเมื่อเลือกสินค้าเสร็จแล้ว", vbQuestion + vbYesNo + vbDefaultButton2, msgbox_confirm) = vbYes Then
                                    'Yes
                                    ResultDlg_prod = True
                                Else
                                    'No
                                    ResultDlg_prod = False
                                End If
                                ShowDlgQuestion_prod = False
                            End If

                            ' Closing here raises FormClosed, which clears Pro_to_sale and the
                            ' other target flags along with the connection.
                            If ResultDlg_prod = True Then
                                Me.Close()
                            End If
                        Else
                            ' Reached for any summed balance of 0 or below; the product is not
                            ' sent to the sale screen.
                            MsgBox("สินค้า: " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & vbCrLf & "จำนวนไม่เพียงพอต่อการจำหน่าย กรุณาระบุจำนวนสินค้าใหม่อีกครั้ง" & vbCrLf & "(จำนวนคงเหลือ: 0)" _
                                   , vbExclamation, msgbox_warning)
                        End If
                    End If
                End If
            ElseIf (Pro_to_PO Or Pro_to_QU Or Pro_to_StockIn Or Pro_to_Barcode2) And dgvData.RowCount > 0 And e.KeyCode = Keys.Return And e.Control Then
                ' These modes need the same keys and at least one row, but there is no stock
                ' check. Pro_to_Barcode and Pro_to_Barcode_Label are not in this list, so
                ' Ctrl+Enter does nothing for them.
                product_to_target()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Disabling both timers first stops any slide or wait still running, so a new pick restarts
    ''' the rising slide from the bottom position.
    ''' </summary>
    Sub play_panel_slide()
        'แสดง msg ที่กำลังเลือกรายการ
        TimerPmsg.Enabled = False 'กำหนดค่าของ timer เป็นปิดก่อน เพื่อป้องกันบัค
        TimerPmsgDelay.Enabled = False

        TimerPmsg.Enabled = True 'เปิด timer สำหรับสไลด์ msg

        'กำหนดค่าเริ่มต้นให้ msg ซ่อนไว้ด้านล่าง
        Pmsg.Location = New Point(0, qty.Location.Y + 19)
        Pmsg.Visible = True
    End Sub

    Private Sub TimerPmsg_Tick(sender As System.Object, e As System.EventArgs) Handles TimerPmsg.Tick
        If msg_slide_close = False Then
            ' The notice starts at qty.Y+19 and rises 4 pixels per tick until it is 44 pixels
            ' higher. With qty at Y=500 it goes from 519 to 475 in 11 moves, and the 12th tick
            ' hands over to the delay timer.
            If Pmsg.Location.Y > ((qty.Location.Y + 19) - 44) Then
                Pmsg.Location = New Point(0, Pmsg.Location.Y - 4)
            Else 'เมื่อสไลด์จนสุดแล้ว
                'เปิด timer delay การแสดงผลให้นานขึ้น
                TimerPmsgDelay.Enabled = True

                'สั่งปิด Timer สไลด์นี้ สั่งรอ TimerPmsgDelay แทน
                TimerPmsg.Enabled = False
            End If
        End If

        ' Checked in the same tick as the rising branch, but that branch never changes
        ' msg_slide_close, so only one of the two runs per tick.
        If msg_slide_close = True Then
            ' Falls 4 pixels per tick back to qty.Y+19, which takes 11 moves from the top
            ' position, and is then hidden.
            If Pmsg.Location.Y < ((qty.Location.Y + 19)) Then
                Pmsg.Location = New Point(0, Pmsg.Location.Y + 4)
            Else 'ทำงานจนสุดแล้ว
                'สั่งปิด Timer สไลด์นี้
                TimerPmsg.Enabled = False

                'Hide the notice once it is fully down
                Pmsg.Visible = False
                ' Restores the rising direction for the next notice.
                msg_slide_close = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires once per wait: it switches TimerPmsg to the falling direction and turns itself off.
    ''' </summary>
    Private Sub TimerPmsgDelay_Tick(sender As System.Object, e As System.EventArgs) Handles TimerPmsgDelay.Tick
        msg_slide_close = True

        TimerPmsg.Enabled = True
        TimerPmsgDelay.Enabled = False
    End Sub

    ''' <summary>
    ''' Reopens Conn with strconn, closing it first if it is open. Failures are swallowed silently,
    ''' unlike in Load, which reports them.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A failed connection is reported but loading goes on. showProduct then fails on the closed
    ''' connection and shows its own error.
    ''' </summary>
    Private Sub frmProduct_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, vbExclamation, msgbox_error)
        End Try

        MenuToolBar.BackColor = colorMenuToolBar
        SearchBar.BackColor = colorSearchBar
        ' showProduct compares this text with column_price_hind to decide whether the four extra
        ' price columns are visible.
        CMS_PriceAll.Text = column_price_show

        'เรียกแสดงค่า settings ต่าง ๆ - เรียกรายการสินค้าประจำ

        showProduct()

        Timer1.Enabled = True
        Timer1.Interval = 1

        dgvList_type.RowTemplate.Height = 23
    End Sub


#End Region

#Region "-------------------------Search Product--------------------------"
    Private Sub Bsearch_Click(sender As System.Object, e As System.EventArgs) Handles Bsearch.Click
        Call showProduct()
    End Sub
    ''' <summary>
    ''' Lists the products with their stock balance from stocklog. A show_* flag set by a menu item
    ''' picks its own list over all products and is cleared here; otherwise the search mode decides:
    ''' Rcode matches code or name, Rtype the type in type_id, Rqty compares the balance with Tqty.
    ''' Products withdrawn from sale (Pnosale '1') appear only in their own list. The totals, the
    ''' row count and the counts of the two warning levels cover the rows listed.
    ''' </summary>
    Sub showProduct()
        ' Both dates are passed as yyyy-MM-dd text formatted under dten, so the local culture's
        ' calendar does not change the digits sent to the query.
        Dim str_today As String = Now.Date.ToString("yyyy-MM-dd", dten)
        ' Movement lists look back 30 days.
        Dim str_since As String = Now.Date.AddDays(-30).ToString("yyyy-MM-dd", dten)
        ' The default filter excludes withdrawn products. The no-sale list replaces this filter
        ' instead of adding to it.
        Dim str_where As String = "(p.Pnosale IS NULL OR p.Pnosale='0')"
        Dim str_having As String = ""
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Exactly one branch applies. The show_* flags are tested before the radio
                ' buttons, so a flag set by a menu item overrides the search mode for this one
                ' run.
                If show_NoSale = 1 Then
                    str_where = "p.Pnosale='1'"
                ElseIf show_date = 1 Then
                    str_where &= " AND p.Pdate=@today"
                ElseIf show_promo_InDate = 1 Then
                    str_where &= " AND p.Ppromotion='1' AND p.Pcode IN(SELECT Pcode FROM promotion WHERE PdateBegin<=@today AND PdateEnd>=@today)"
                ElseIf show_promo_OutDate = 1 Then
                    str_where &= " AND p.Ppromotion='1' AND p.Pcode IN(SELECT Pcode FROM promotion WHERE PdateEnd<@today)"
                ElseIf show_NoActive = 1 Then
                    ' Products with no sale on or after @since, leaving out sales whose Sid
                    ' appears in salecancel. show_TimeSale below lists the opposite set.
                    str_where &= " AND p.Pcode NOT IN(SELECT Pcode FROM salelist WHERE Sdate>=@since AND Sid NOT IN(select Sid from salecancel))"
                ElseIf show_TimeSale = 1 Then
                    str_where &= " AND p.Pcode IN(SELECT Pcode FROM salelist WHERE Sdate>=@since AND Sid NOT IN(select Sid from salecancel))"
                ElseIf show_warn1 = 1 Then
                    ' HAVING filters after grouping, so the test uses the summed balance. With
                    ' Pwarn1=10 and Pwarn2=3, a balance of 5 is listed here, while 3 belongs to
                    ' the show_warn2 list.
                    str_having = " HAVING Sum(sl.Pqty_balance)<=p.Pwarn1 AND Sum(sl.Pqty_balance)>p.Pwarn2"
                ElseIf show_warn2 = 1 Then
                    str_having = " HAVING Sum(sl.Pqty_balance)<=p.Pwarn2"
                ElseIf Rtype.Checked = True Then
                    str_where &= " AND p.type_id=@type_id"
                    what_search.Text = Rtype.Text & ": " & type_name.Text
                ElseIf Rqty.Checked = True Then
                    ' Only the three signs of Ccomp reach the SQL text.
                    Dim str_comp As String = "="
                    If Ccomp.Text = ">" Or Ccomp.Text = "<" Then str_comp = Ccomp.Text
                    str_having = " HAVING Sum(sl.Pqty_balance)" & str_comp & "@qty"
                    what_search.Text = Rqty.Text & " " & str_comp & " " & Tqty.Text
                Else
                    str_where &= " AND (p.Pcode LIKE @keyword OR p.Pname1 LIKE @keyword)"
                    what_search.Text = Rcode.Text & ": " & Pcode.Text.Trim
                End If
                ' The inner join to stocklog drops any product with no stocklog row. Pprice_sum
                ' uses the product's price, but Pcost_sum uses each stocklog row's own cost: rows
                ' with balances 4 and 6, price 10 and costs 5 and 7 give Pqty 10, Pprice_sum 100
                ' and Pcost_sum 62.
                .CommandText = "SELECT p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, sum(p.Pprice * sl.Pqty_balance) AS Pprice_sum, p.Pcost, sum(sl.Pcost * sl.Pqty_balance) AS Pcost_sum, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale " &
                               "FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id " &
                               "WHERE " & str_where & " " &
                               "GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale" &
                               str_having & " ORDER BY p.type_id, p.Pcode"
                ' All five parameters are added whatever filter was chosen; the ones the text does
                ' not name are simply unused.
                .Parameters.AddWithValue("@today", str_today)
                .Parameters.AddWithValue("@since", str_since)
                .Parameters.AddWithValue("@type_id", type_id.Text.Trim)
                ' Val reads only the leading number, so "12x" compares as 12 and non-numeric text
                ' compares as 0.
                .Parameters.AddWithValue("@qty", Val(Tqty.Text))
                ' Wrapping the keyword in % matches it anywhere in the code or the first name.
                .Parameters.AddWithValue("@keyword", "%" & Pcode.Text.Trim & "%")

                ' The withdrawn list offers to resume selling; every other list offers to stop.
                If show_NoSale = 1 Then CMS_nosale.Text = ProNoSaleOrSale(1) Else CMS_nosale.Text = ProNoSaleOrSale(0)
                ' The flags are cleared before the query runs, so even a failing query leaves them
                ' cleared and the next search falls back to the radio-button mode.
                show_date = 0 : show_promo_InDate = 0 : show_promo_OutDate = 0 : show_warn1 = 0 : show_warn2 = 0
                show_NoActive = 0 : show_TimeSale = 0 : show_NoSale = 0

                ' Refresh repaints the processing text now, because the UI thread does not paint
                ' while the reader blocks.
                qty.Text = str_processing
                qty.Refresh()
                Dr = .ExecuteReader
                Dim dt As New DataTable
                ' The whole result is loaded into the table and the reader is closed before the
                ' grid is touched, which frees the connection for other commands.
                dt.Load(Dr)
                Dr.Close()
                With dgvData
                    ' Clearing the columns first removes the two button columns from the last run
                    ' so they are not added twice. The button columns added after binding end up
                    ' right of the data columns.
                    .Columns.Clear()
                    .DataSource = dt
                    ' The row's own buttons: view/edit and adjust stock (dgvData_CellContentClick).
                    .Columns.Add(New DataGridViewButtonColumn With {.Name = "Pedit", .HeaderText = "แก้ไข", .Text = "แก้ไข", .UseColumnTextForButtonValue = True, .Width = 60})
                    .Columns.Add(New DataGridViewButtonColumn With {.Name = "Paddstock", .HeaderText = "ปรับสต๊อก", .Text = "ปรับสต๊อก", .UseColumnTextForButtonValue = True, .Width = 80})
                    ' Hidden columns stay in the grid because the colouring loop below reads
                    ' Pwarn1 and Pwarn2 from each row.
                    .Columns("type_id").Visible = False
                    .Columns("type_name").Visible = False
                    .Columns("Pname2").Visible = False
                    .Columns("Pwarn1").Visible = False
                    .Columns("Pwarn2").Visible = False
                    .Columns("Psn").Visible = False
                    .Columns("Ppromotion").Visible = False
                    .Columns("Pnosale").Visible = False
                    ' The four price levels follow the toggle of CMS_PriceAll.
                    .Columns("Pprice1").Visible = (CMS_PriceAll.Text = column_price_hind)
                    .Columns("Pprice2").Visible = (CMS_PriceAll.Text = column_price_hind)
                    .Columns("Pprice3").Visible = (CMS_PriceAll.Text = column_price_hind)
                    .Columns("Pprice4").Visible = (CMS_PriceAll.Text = column_price_hind)
                    ' Cost is shown only to users whose MCu18 is not "0".
                    If MCu18 = "0" Then
                        .Columns("Pcost").Visible = False
                        .Columns("Pcost_sum").Visible = False
                    End If
                    .Columns("Pcode").Width = 120
                    .Columns("Pname1").Width = 282
                    ' Only these numeric columns get right alignment and two decimals with
                    ' thousands separators.
                    For Each col As String In New String() {"Pqty", "Pprice", "Pprice1", "Pprice2", "Pprice3", "Pprice4", "Pprice_sum", "Pcost", "Pcost_sum"}
                        .Columns(col).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns(col).DefaultCellStyle.Format = "#,##0.00"
                    Next
                    .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns("Pcode").HeaderText = "รหัสสินค้า"
                    .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                    .Columns("Pqty").HeaderText = "จำนวนคงเหลือ"
                    .Columns("Punit").HeaderText = "หน่วยนับ"
                    .Columns("Pprice_sum").HeaderText = "มูลค่าคงเหลือ"
                    .Columns("Pcost").HeaderText = "ต้นทุน"
                    .Columns("Pcost_sum").HeaderText = "ต้นทุนรวม"
                    .Columns("Pprice").HeaderText = PriceLevel(0)
                    .Columns("Pprice1").HeaderText = PriceLevel(1)
                    .Columns("Pprice2").HeaderText = PriceLevel(2)
                    .Columns("Pprice3").HeaderText = PriceLevel(3)
                    .Columns("Pprice4").HeaderText = PriceLevel(4)
                End With

                ' A balance at or below Pwarn2 is the lowest level (red), one at or below Pwarn1
                ' the low level (amber), matching the colours of Bwarn2 and Bwarn1.
                Dim n_warn1 As Integer = 0, n_warn2 As Integer = 0
                Dim sum_price As Double = 0, sum_cost As Double = 0
                For rec As Integer = 0 To dgvData.RowCount - 1
                    With dgvData.Rows(rec)
                        ' A NULL summed balance counts as 0 for the warning tests.
                        Dim pqty As Double = If(IsDBNull(.Cells("Pqty").Value), 0, CDbl(.Cells("Pqty").Value))
                        ' Pwarn2 is tested first, so a row at or below both levels counts once, as
                        ' red. With Pwarn1=10 and Pwarn2=3, a balance of 2 is red, 7 is amber and
                        ' 11 keeps the default colour.
                        If pqty <= Val(.Cells("Pwarn2").Value.ToString) Then
                            n_warn2 += 1
                            .DefaultCellStyle.ForeColor = Color.FromArgb(208, 26, 26)
                            .DefaultCellStyle.SelectionForeColor = Color.FromArgb(208, 26, 26)
                        ElseIf pqty <= Val(.Cells("Pwarn1").Value.ToString) Then
                            n_warn1 += 1
                            .DefaultCellStyle.ForeColor = Color.FromArgb(234, 187, 0)
                            .DefaultCellStyle.SelectionForeColor = Color.FromArgb(234, 187, 0)
                        End If
                        ' NULL sums are skipped, so the totals cover only rows that have a value.
                        If Not IsDBNull(.Cells("Pprice_sum").Value) Then sum_price += CDbl(.Cells("Pprice_sum").Value)
                        If Not IsDBNull(.Cells("Pcost_sum").Value) Then sum_cost += CDbl(.Cells("Pcost_sum").Value)
                    End With
                Next
                Bwarn1.Text = n_warn1.ToString
                Bwarn2.Text = n_warn2.ToString
                Pprice.Text = sum_price.ToString("#,##0.00")
                ' The cost total is blanked on the same condition that hides the cost columns.
                If MCu18 = "0" Then Pcost.Text = "" Else Pcost.Text = sum_cost.ToString("#,##0.00")
                ' Replaces the processing text with the number of rows listed.
                qty.Text = "[จำนวน : " & dgvData.RowCount.ToString & " รายการ]"
            End With
        Catch ex As Exception
            ' On failure the processing text is cleared and the error is shown; the warning counts
            ' and totals are not recalculated.
            qty.Text = ""
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
#End Region
End Class
