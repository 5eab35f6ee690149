' Runs the point-of-sale screen. A bill is opened with a fresh number, products are added by
' barcode or from the product list into dgvSale, lines are checked against stock and priced by
' level, promotion and discount, and the bill is saved to salelist in one MySQL transaction that
' also draws down the stocklog lots. All database work goes through the shared Conn and Cmd, so
' each method clears Cmd's parameters and sets its own text and connection before running.
' Controls switch between two states: sale_standby locks the bill and Bopen_Click opens it, and
' most handlers act only while Bsave is enabled. Grid edits flow through CellValueChanged into
' line sums and then into cal_total, where the bill's totals are worked out.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Imports System.Data
Imports System.Security.Cryptography

Partial Public Class frmSale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid columns and controls are declared WithEvents so the Handles clauses below can bind to
    ''' them; the code reaches the grid columns by name.
    ''' </summary>
    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccostsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Csn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cpromotion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpromoStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BCodeUnit_input As System.Windows.Forms.Button
    Friend WithEvents cbox_printdate As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Port for the customer display, opened on load when CusDisplay is "1" and closed when the
    ''' form closes.
    ''' </summary>
    Friend WithEvents SerialPortCusDisplay As System.IO.Ports.SerialPort
    Friend WithEvents TimerCusDisplay As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Quantity entry panel that F6 toggles while a bill is open; the load handler sets its size.
    ''' </summary>
    Friend WithEvents PmultiQty As System.Windows.Forms.Panel
    Friend WithEvents BclosePMultiQty As System.Windows.Forms.Button
    Friend WithEvents TbarcodeMultiQty As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TmultiQty As System.Windows.Forms.TextBox
    Friend WithEvents LalertQty As System.Windows.Forms.Label
    Friend WithEvents PanelQtyWarning As System.Windows.Forms.Panel
    Friend WithEvents LtitleQtyWarning As System.Windows.Forms.Label
    Friend WithEvents PanelBodyPanelQtyWarning As System.Windows.Forms.Panel
    Friend WithEvents LiconQtyWarning As System.Windows.Forms.Label
    Friend WithEvents BcloseQtyWarning As System.Windows.Forms.Button
    Friend WithEvents LmsgQtyWarning As System.Windows.Forms.Label
    Friend WithEvents Lqtyunit As System.Windows.Forms.Label
    Friend WithEvents PanelProduct As System.Windows.Forms.Panel
    Friend WithEvents SearchBar As System.Windows.Forms.Panel
    Friend WithEvents BrefreshProduct As System.Windows.Forms.Button
    Friend WithEvents Pcode_name As System.Windows.Forms.TextBox
    Friend WithEvents LtopicPanelProduct As System.Windows.Forms.Label
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    Friend WithEvents BshowPproduct As System.Windows.Forms.Button

    ''' <summary>
    ''' The display port is closed first, so a failure while closing the connection cannot leave the
    ''' port open; errors from closing the connection are swallowed.
    ''' </summary>
    Private Sub frmSale_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Close_Port_CusDisplay()
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Closes and reopens the shared connection with strconn, so a connection dropped since the
    ''' last use is replaced before a new bill is numbered. A failure is only reported, and the
    ''' connection is left closed.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts for the sale screen. Each one presses a button only when that button is
    ''' enabled or visible, so a shortcut never does more than the mouse could in the current state.
    ''' </summary>
    Private Sub frmSale_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F6 toggles the quantity panel, but only on an open bill. Opening the panel resets it to
        ' quantity 1 and an empty barcode, with the quantity selected so typing replaces it;
        ' pressing F6 again closes it through its close button.
        If e.KeyCode = Keys.F6 Then
            If Bsave.Enabled = False Then Exit Sub
            If PmultiQty.Visible = False Then
                PmultiQty.Visible = True
                LalertQty.Text = ""
                PmultiQty.Height = 137
                TmultiQty.Text = "1"
                TbarcodeMultiQty.Text = ""
                TmultiQty.Focus()
                TmultiQty.SelectAll()
            Else
                BclosePMultiQty.PerformClick()
            End If
        ElseIf e.KeyCode = Keys.P And e.Control = True Then
            BshowPproduct.PerformClick()
        ElseIf e.KeyCode = Keys.F1 Then
            If Bopen.Enabled Then Bopen.PerformClick()
        ElseIf e.KeyCode = Keys.F2 Then
            If Bbrowse_pro.Enabled Then Bbrowse_pro.PerformClick()
        ElseIf e.KeyCode = Keys.F5 Then
            If Bsave.Enabled Then Bsave.PerformClick()
        ElseIf e.KeyCode = Keys.F8 Then
            If Bclose.Enabled Then Bclose.PerformClick()
        ElseIf e.KeyCode = Keys.F12 Then
            If BopenCashD.Visible Then BopenCashD.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Opens the shared connection, puts the screen in standby, and fills the price level, discount
    ''' type and VAT title lists, each starting at its first entry.
    ''' </summary>
    Private Sub frmSale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        ' Pprint1 is brought forward before standby, so the print panel sits above overlapping
        ' controls.
        Pprint1.BringToFront()
        Call sale_standby()
        For i As Integer = 0 To dgvSale.ColumnCount - 1
            dgvSale.Columns(i).HeaderCell.Style.Font = fontdgv
        Next
        CMS_serial.Text = column_sn_show
        Tprice.Items.AddRange(PriceLevel)
        Tprice.Text = PriceLevel(0)
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)
        Ctopic_bill_vat.Items.AddRange(Print_topic_bill_vat)
        Ctopic_bill_vat.Text = Print_topic_bill_vat(0)
        ' The serial column header is highlighted in yellow with black text so it stands apart
        ' from the other columns.
        dgvSale.Columns("Cserial").HeaderCell.Style.BackColor = Color.Yellow
        dgvSale.Columns("Cserial").HeaderCell.Style.ForeColor = Color.Black
        ' A 1 ms one-shot timer moves focus to Bopen once the form has finished showing; focusing
        ' it during Load itself would come too early.
        Timer1.Enabled = True
        Timer1.Interval = 1
        ' The cash drawer button shows only when CashDrawer is other than "0"; F12 checks the same
        ' visibility.
        If CashDrawer = "0" Then BopenCashD.Visible = False
        ' When MCu31 is "0", the price and unit discount cells cannot be edited, so lines keep the
        ' product's price level and any promotion discount.
        If MCu31 = "0" Then
            dgvSale.Columns("Cprice").ReadOnly = True
            dgvSale.Columns("Cdiscount").ReadOnly = True
        End If
        If CusDisplay = "1" Then Call Open_Port_CusDisplay()
        ' The two overlay panels get fixed sizes here. The F6 handler later shrinks the quantity
        ' panel's height to 137.
        PmultiQty.Size = New Size(370, 327)
        PanelQtyWarning.Size = New Size(580, 320)
    End Sub
    ''' <summary>
    ''' Fills the three remark boxes from remarksale for the bill in Tid. With no row for that bill,
    ''' the boxes keep whatever they held.
    ''' </summary>
    Sub show_remark()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select re_row1,re_row2,re_row3 From remarksale where Sid=@sid"
                .Parameters.AddWithValue("@sid", Tid.Text)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Tre1.Text = dt.Rows(0).Item("re_row1").ToString
                    Tre2.Text = dt.Rows(0).Item("re_row2").ToString
                    Tre3.Text = dt.Rows(0).Item("re_row3").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Raises cus_to_sale and lowers every other destination flag, then shows the customer list, so
    ''' among these flags only the sale one is set while it is open.
    ''' </summary>
    Private Sub BScus_Click(sender As System.Object, e As System.EventArgs) Handles BScus.Click
        cus_to_sale = True : cus_to_sale_data = False : cus_to_sale_credit = False : cus_to_QU = False : cus_to_QU_data = False
        cus_to_INVbill = False : cus_to_INVbill_data = False : cus_to_cheque_data = False : cus_to_sale_list = False
        frmCustomer.Show() : frmCustomer.Activate()
    End Sub
    ''' <summary>
    ''' Raises Pro_to_sale and lowers the other product destination flags before showing the product
    ''' list; F2 and Enter on an empty barcode both lead here.
    ''' </summary>
    Private Sub Bbrowse_pro_Click(sender As System.Object, e As System.EventArgs) Handles Bbrowse_pro.Click
        Pro_to_sale = True : Pro_to_PO = False : Pro_to_StockIn = False : Pro_to_QU = False : Pro_to_Barcode = False : Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False
        frmProduct.Show() : frmProduct.Activate()
    End Sub
    ''' <summary>
    ''' Switches the keyboard to the dten culture's layout when scanning starts. A layout that
    ''' cannot be selected is ignored and the current one stays.
    ''' </summary>
    Private Sub Tbarcode_GotFocus(sender As Object, e As EventArgs) Handles Tbarcode.GotFocus
        Try
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(dten)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Enter on the barcode box adds the product. Enter on an empty box opens the product list
    ''' instead, so the cashier can search.
    ''' </summary>
    Private Sub Tbarcode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tbarcode.KeyPress
        ' The character filter decides whether the key is dropped. Enter is still seen below,
        ' because KeyChar is read after Handled is set.
        e.Handled = CheckNum_UpperChar(Asc(e.KeyChar))
        If e.KeyChar = ChrW(13) Then
            If Tbarcode.Text.Trim = "" Then
                Bbrowse_pro.PerformClick()
                Exit Sub
            End If
            product_to_sale(Tbarcode.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Before the quantity or price cell is edited, the line's quantity and price are saved in
    ''' qty_org and price_org. Indexes 4 and 6 are those cells in the order that rows are added.
    ''' </summary>
    Private Sub dgvSale_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvSale.CellBeginEdit
        Try
            With dgvSale
                If .RowCount > 0 And (e.ColumnIndex = 4 Or e.ColumnIndex = 6) Then
                    qty_org = .CurrentRow.Cells("Cqty").Value
                    price_org = .CurrentRow.Cells("Cprice").Value
                Else
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' After the quantity or price is edited, a value that is not numeric puts both cells back to
    ''' what they held when the edit began.
    ''' </summary>
    Private Sub dgvSale_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSale.CellEndEdit
        Try
            With dgvSale
                If .RowCount > 0 And (e.ColumnIndex = 4 Or e.ColumnIndex = 6) Then
                    If IsNumeric(.CurrentRow.Cells("Cqty").Value) = True And IsNumeric(.CurrentRow.Cells("Cprice").Value) = True Then
                    Else
                        MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
                        ' Writing these values raises CellValueChanged again, which recomputes the
                        ' line from the restored numbers.
                        .CurrentRow.Cells("Cqty").Value = qty_org
                        .CurrentRow.Cells("Cprice").Value = price_org
                    End If
                Else
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Dim get_qty As Double
    ''' <summary>
    ''' Serial that the next added product carries. sale_standby empties it, and product_to_sale
    ''' compares it with serials already on the bill.
    ''' </summary>
    Dim serial_input As String = ""
    Dim loop_count As Integer
    ''' <summary>
    ''' Quantity and price as they were when an edit began. CellValueChanged falls back to qty_org,
    ''' or to 1 when qty_org is not positive.
    ''' </summary>
    Dim qty_org As Double
    Dim price_org As Double

    ''' <summary>
    ''' The idle state between bills: only Bopen can start a new sale. The last bill stays on the
    ''' screen, read-only, so it can still be printed.
    ''' </summary>
    Sub sale_standby()
        Bopen.Enabled = True
        Bsave.Enabled = False
        Bopen.BringToFront()
        Bclose.Enabled = False
        BbillBreak.Enabled = False
        BScus.Enabled = False
        Tbarcode.Enabled = False
        Bbrowse_pro.Enabled = False
        BSerial_input.Enabled = False
        BCodeUnit_input.Enabled = False
        Tprice.Enabled = False
        dtpdate.Enabled = False
        Rcash.Enabled = False
        Rcredit.Enabled = False
        Rtransfer.Enabled = False
        Rcheque.Enabled = False
        dtpdue_date.Enabled = False
        Tdis_rate.Enabled = False
        dis_type.Enabled = False
        RvatIn.Enabled = False
        RvatOut.Enabled = False
        Tvat_rate.Enabled = False
        cbox_remark.Enabled = False
        Tre1.Enabled = False
        Tre2.Enabled = False
        Tre3.Enabled = False
        PmultiQty.Visible = False
        PanelQtyWarning.Visible = False
        ' The VAT rate returns to the shop's rate (MTvat_rate), formatted with two decimals, e.g.
        ' 7 becomes "7.00".
        Tvat_rate.Text = Val(MTvat_rate).ToString("#,##0.00")
        serial_input = ""
        ' Stopping Timer2 freezes Ttime at the time the bill was closed or saved.
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' True when the serial has been sold before: a salelist row of a bill that was not cancelled
    ''' carries it.
    ''' </summary>
    Function check_sn_in_salelist(ByVal sn As String) As Boolean
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Only bills that appear in salelist but not in salecancel count, so a serial from
                ' a cancelled bill can be sold again.
                .CommandText = "Select Ssn From salelist where Ssn=@Ssn and Sid NOT IN(select Sid from salecancel)"
                .Parameters.AddWithValue("@Ssn", sn)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dr.Close()
                    Return True
                Else
                    Dr.Close()
                    Return False
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            ' If the query fails, the error is shown and the serial is reported as not sold.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds one unit of the product to the bill at the price level in Tprice. A product without
    ''' serial numbers adds to its row already on the bill; a serial product takes a row of its own,
    ''' with serial_input as its serial. The stock balance in stocklog must cover the units on the
    ''' bill.
    ''' </summary>
    Public Sub product_to_sale(ByVal pro_code As String)
        ' Nothing is added unless a bill is open; a scan made in standby is ignored.
        If Bsave.Enabled = False Then Exit Sub
        If pro_code = "" Then Exit Sub
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The balance is summed over all of the product's stocklog lots. IFNULL turns "no
                ' lots" into 0, so a product that was never stocked fails the balance check below.
                .CommandText = "SELECT p.Pcode, pt.type_name, p.Pname1, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Psn, p.Ppromotion, p.Pnosale, " &
                               "IFNULL((SELECT SUM(sl.Pqty_balance) FROM stocklog sl WHERE sl.Pcode = p.Pcode), 0) AS Pqty_balance " &
                               "FROM product p LEFT JOIN producttype pt ON p.type_id = pt.type_id WHERE p.Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", pro_code)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    dt.Load(Dr)
                    Dr.Close()
                Else
                    Dr.Close()
                    MsgBox("ไม่มีรหัสสินค้า : " & pro_code & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                    Tbarcode.Clear()
                    Tbarcode.Focus()
                    Exit Sub
                End If
            End With

            With dt.Rows(0)
                If .Item("Pnosale").ToString = "1" Then
                    MsgBox("สินค้า : " & .Item("Pname1").ToString & " ยกเลิกการจำหน่ายแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
                    Tbarcode.Clear()
                    Tbarcode.Focus()
                    Exit Sub
                End If

                ' Units of this product already on the bill count against the balance.
                Dim qty_have As Double = CDbl(.Item("Pqty_balance"))
                ' Adds up the quantity of every line with this code, serial lines included. The
                ' loop also refuses a serial already on the bill and looks for a line the unit can
                ' join.
                Dim qty_in_bill As Double = 0
                Dim row_same As Integer = -1
                For r As Integer = 0 To dgvSale.RowCount - 1
                    If dgvSale.Rows(r).Cells("Ccode").Value.ToString = .Item("Pcode").ToString Then
                        qty_in_bill += CDbl(dgvSale.Rows(r).Cells("Cqty").Value)
                        ' Only a non-empty serial is compared, so plain products never trip this
                        ' check on their empty serial cells.
                        If serial_input <> "" And dgvSale.Rows(r).Cells("Cserial").Value.ToString = serial_input Then
                            MsgBox("Serial Number / IMEI : " & serial_input & " มีอยู่ในรายการขายแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
                            Tbarcode.Clear()
                            Tbarcode.Focus()
                            Exit Sub
                        End If
                        ' A non-serial product joins its line that has no serial. If several such
                        ' lines exist, the last one found wins.
                        If .Item("Psn").ToString <> "1" And dgvSale.Rows(r).Cells("Cserial").Value.ToString = "" Then row_same = r
                    End If
                Next
                ' Example: balance 3. With 2 units already on the bill, 2+1 is not above 3, so the
                ' unit is added. With 3 units on the bill, 4 is above 3, so it is refused.
                If qty_in_bill + 1 > qty_have Then
                    show_msgbox(LiconQtyWarning.Image, .Item("Pname1").ToString & vbNewLine & "(จำนวนคงเหลือ = " & qty_have.ToString("#,##0.##") & ")" & vbNewLine & vbNewLine &
                                "จำนวนไม่เพียงพอต่อการจำหน่าย")
                    Tbarcode.Clear()
                    Exit Sub
                End If

                ' PriceLevel(0) sells at Pprice, PriceLevel(1) to (4) at Pprice1 to Pprice4.
                Dim level As Integer = Array.IndexOf(PriceLevel, Tprice.Text)
                Dim price As Double
                If level < 1 Then
                    price = CDbl(.Item("Pprice"))
                Else
                    price = CDbl(.Item("Pprice" & level.ToString))
                End If
                Dim cost As Double = CDbl(.Item("Pcost"))

                ' A unit joining an existing line keeps that line's own price, which may have been
                ' edited or set by level, instead of the freshly read one.
                If row_same >= 0 Then
                    With dgvSale.Rows(row_same)
                        ' Setting the quantity raises CellValueChanged, which checks it against
                        ' the stock held in Chave and may apply the promotion, before the sums
                        ' below are set.
                        Dim qty As Double = CDbl(.Cells("Cqty").Value) + 1
                        .Cells("Cqty").Value = qty
                        .Cells("Cpricesum").Value = qty * (CDbl(.Cells("Cprice").Value) - CDbl(.Cells("Cdiscount").Value))
                        .Cells("Ccostsum").Value = qty * CDbl(.Cells("Ccost").Value)
                        .Cells("Chave").Value = qty_have
                        ' The price label shows the line's kept price rather than the level price
                        ' that was looked up.
                        price = CDbl(.Cells("Cprice").Value)
                    End With
                Else
                    ' Values go in the designer's column order, as the held-bill copy reads them. Quantity
                    ' and discount go in as Double, so the grid parses later edits of them as Double.
                    dgvSale.Rows.Add(.Item("Pcode").ToString, .Item("type_name").ToString, .Item("Pname1").ToString, serial_input,
                                     1.0, .Item("Punit").ToString, price, 0.0, price, qty_have, cost, cost, .Item("Psn").ToString,
                                     .Item("Ppromotion").ToString, "0")
                    ' The new row is last in the grid, so its index is RowCount - 1. Adding it
                    ' raises RowsAdded, and that updates the totals.
                    row_same = dgvSale.RowCount - 1
                End If
                ' Making the name cell current scrolls the grid to the line that just changed.
                dgvSale.CurrentCell = dgvSale.Rows(row_same).Cells("Cname")
                LproductName.Text = .Item("Pname1").ToString
                LproductPrice.Text = price.ToString("#,##0.00")
            End With
            Tbarcode.Clear()
            Tbarcode.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Transaction of the save in progress. Bsave_Click opens it and attaches it to Cmd, so
    ''' take_stock's commands run inside it without naming it.
    ''' </summary>
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' The sum of the lines' amounts before the bill discount, as cal_total last found it.
    ''' </summary>
    Dim sum_all_list As Double
    ''' <summary>
    ''' True while a grid edit is checked or put back, so the put-back value is not checked again.
    ''' </summary>
    Dim edit_restore As Boolean

    ''' <summary>
    ''' A cell or box value as a number: thousands commas dropped, empty or text gives 0.
    ''' </summary>
    Function cell_num(ByVal v As Object) As Double
        ' Example: "1,234.50" gives 1234.5. Nothing becomes "" and gives 0, and Val reads leading
        ' digits only, so "12abc" gives 12.
        Return Val(CommaCut(Convert.ToString(v)))
    End Function

    ''' <summary>
    ''' The next number of a sale document kept in salelist (col Sid, SIV or STI): the prefix, yyMM- of
    ''' today in the Gregorian year and a six-digit running number after the highest one in col,
    ''' whatever its month, as frmStockIn.run_id numbers the receipts. "" when the database fails.
    ''' </summary>
    Function next_bill_no(ByVal prefix As String, ByVal col As String) As String
        Try
            Cmd.Connection = Conn
            ' col is written into the SQL text itself, not passed as a parameter; the callers here
            ' pass "Sid". With fixed six-digit numbers, the text MAX of the last six characters
            ' matches the numeric highest.
            Return run_doc_id(Cmd, "SELECT MAX(RIGHT(" & col & ",6)) FROM salelist WHERE " & col & "<>''", prefix)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Starts a new bill: its number, date, time and seller, a cash sale to the cash customer at the
    ''' normal price, the shop's VAT rate and default remarks; the bill's controls open for scanning.
    ''' </summary>
    Private Sub Bopen_Click(sender As Object, e As EventArgs) Handles Bopen.Click
        ' The connection is renewed before the number is read, so numbering works on a fresh
        ' connection.
        db_conn_now()
        ' This number only shows on the screen while the bill is open.
        Dim new_id As String = next_bill_no(Bill_SALE, "Sid")
        If new_id = "" Then Exit Sub
        Tid.Text = new_id
        TIV.Text = "" : TTI.Text = ""
        dtpdate.Value = Now
        dtpdue_date.Value = Now
        Ttime.Text = Now.ToLongTimeString
        Tuser.Text = login_name
        dgvSale.Rows.Clear()
        LproductName.Text = "" : LproductPrice.Text = ""
        Pprint1.Visible = False : Pprint2.Visible = False
        Bopen.Enabled = False
        Bsave.Enabled = True
        Bsave.BringToFront()
        Bclose.Enabled = True
        BbillBreak.Enabled = True
        BScus.Enabled = True
        Tbarcode.Enabled = True
        Bbrowse_pro.Enabled = True
        BSerial_input.Enabled = True
        BCodeUnit_input.Enabled = True
        Tprice.Enabled = True
        dtpdate.Enabled = True
        Rcash.Enabled = True
        Rcredit.Enabled = True
        Rtransfer.Enabled = True
        Rcheque.Enabled = True
        Tdis_rate.Enabled = True
        dis_type.Enabled = True
        RvatIn.Enabled = True
        RvatOut.Enabled = True
        Tvat_rate.Enabled = True
        cbox_remark.Enabled = True
        Rcash.Checked = True
        ' Setting the cash customer code raises Tcus_id_TextChanged, which loads that customer's
        ' details and balance.
        Tcus_id.Text = str_cash(0)
        Tprice.Text = PriceLevel(0)
        dis_type.Text = DisType(0)
        Tdis_rate.Text = "0.00"
        Tvat_rate.Text = Val(MTvat_rate).ToString("#,##0.00")
        cbox_remark.Checked = True
        ' Checked = True raises no event when the box was already checked, so both handlers are
        ' called directly to refresh the remarks and the due date for the new bill.
        Call cbox_remark_CheckedChanged(cbox_remark, EventArgs.Empty)
        Call Rcash_CheckedChanged(Rcash, EventArgs.Empty)
        ' Timer2 keeps Ttime current, and cal_total on the empty grid sets every total to zero.
        Timer2.Enabled = True
        Call cal_total()
        Tbarcode.Focus()
    End Sub

    ''' <summary>
    ''' Checked: the bill takes the shop's default sale remarks and they cannot be edited; unchecked:
    ''' the three remark lines are open for this bill.
    ''' </summary>
    Private Sub cbox_remark_CheckedChanged(sender As Object, e As EventArgs) Handles cbox_remark.CheckedChanged
        If cbox_remark.Checked Then
            Tre1.Text = remark_def_SALE(0)
            Tre2.Text = remark_def_SALE(1)
            Tre3.Text = remark_def_SALE(2)
        End If
        ' Bsave is enabled here, so remark boxes unlock only on an open bill whose default is
        ' unchecked. Unchecking keeps the default text as a starting point.
        Tre1.Enabled = Bsave.Enabled And Not cbox_remark.Checked
        Tre2.Enabled = Tre1.Enabled
        Tre3.Enabled = Tre1.Enabled
    End Sub

    ''' <summary>
    ''' A credit sale shows its due date.
    ''' </summary>
    Private Sub Rcash_CheckedChanged(sender As Object, e As EventArgs) Handles Rcash.CheckedChanged, Rcredit.CheckedChanged
        dtpdue_date.Visible = Rcredit.Checked
        ' The due date is shown for any credit sale, even a saved one, but it can be edited only
        ' while the bill is open.
        dtpdue_date.Enabled = Rcredit.Checked And Bsave.Enabled
    End Sub

    ''' <summary>
    ''' Loads the customer's details and what the customer still owes (paidsum of bills not
    ''' cancelled).
    ''' </summary>
    Private Sub Tcus_id_TextChanged(sender As Object, e As EventArgs) Handles Tcus_id.TextChanged
        ' No query runs until the shared connection is open, since this text can change before
        ' Load has opened it.
        If Conn.State <> ConnectionState.Open Then Exit Sub
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Only positive remaining amounts from bills that were not cancelled are summed.
                ' IFNULL gives 0 to a customer with none.
                .CommandText = "SELECT c.cus_name, c.cus_address1, c.cus_address2, c.cus_tel, c.cus_fax, c.cus_taxid, " &
                               "IFNULL((SELECT SUM(ps.Pafterpaid) FROM paidsum ps WHERE ps.cus_id=c.cus_id AND ps.Pafterpaid>0 AND ps.Sid NOT IN(select Sid from salecancel)), 0) AS Pafterpaid " &
                               "FROM customer c WHERE c.cus_id=@cus_id"
                .Parameters.AddWithValue("@cus_id", Tcus_id.Text)
                Dr = .ExecuteReader
                dt.Load(Dr)
                Dr.Close()
            End With
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    Tcus_name.Text = .Item("cus_name").ToString
                    Tcus_address1.Text = .Item("cus_address1").ToString
                    Tcus_address2.Text = .Item("cus_address2").ToString
                    Tcus_tel.Text = .Item("cus_tel").ToString
                    Tcus_fax.Text = .Item("cus_fax").ToString
                    Tcus_tax_id.Text = .Item("cus_taxid").ToString
                    Tcredit.Text = CDbl(.Item("Pafterpaid")).ToString("#,##0.00")
                End With
            Else
                ' An unknown code, such as a partly typed one, blanks the details and shows 0.00
                ' owed.
                Tcus_name.Text = "" : Tcus_address1.Text = "" : Tcus_address2.Text = ""
                Tcus_tel.Text = "" : Tcus_fax.Text = "" : Tcus_tax_id.Text = ""
                Tcredit.Text = "0.00"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The bill's totals from its lines: Tdis the bill discount (Tdis_rate percent or baht by
    ''' dis_type), Tsum_row what is left after it, Tvat and Ttotal with VAT inside (vat_div) or added
    ''' at Tvat_rate percent, as the sale summaries read salelist back; Lqtyunit counts lines and units.
    ''' </summary>
    Sub cal_total()
        ' Example: lines with Cpricesum 100 and 50 and quantities 2 and 1 give sum_all 150 and
        ' qty_all 3; the label then counts 2 lines and 3 units.
        Dim sum_all As Double = 0
        Dim qty_all As Double = 0
        For r As Integer = 0 To dgvSale.RowCount - 1
            sum_all += cell_num(dgvSale.Rows(r).Cells("Cpricesum").Value)
            qty_all += cell_num(dgvSale.Rows(r).Cells("Cqty").Value)
        Next
        ' Kept so check_dis_rate can compare a baht discount with the lines' sum.
        sum_all_list = sum_all
        ' The percent flag is true when the discount type is DisType(0); RvatIn chooses VAT inside
        ' the price over VAT added on top.
        cal_bill(sum_all, cell_num(Tdis_rate.Text), dis_type.Text = DisType(0), RvatIn.Checked, cell_num(Tvat_rate.Text), Tdis, Tsum_row, Tvat, Ttotal)
        Lqtyunit.Text = "รายการ: " & dgvSale.RowCount.ToString & "   จำนวนชิ้น: " & qty_all.ToString("#,##0.##")
    End Sub

    ''' <summary>
    ''' A change to the VAT type or rate recalculates the totals at once.
    ''' </summary>
    Private Sub VAT_Changed(sender As Object, e As EventArgs) Handles RvatIn.CheckedChanged, RvatOut.CheckedChanged, Tvat_rate.TextChanged
        Call cal_total()
    End Sub

    ''' <summary>
    ''' Adding or removing lines, including a delete from the menu, refreshes the totals.
    ''' </summary>
    Private Sub dgvSale_RowsAdded(sender As Object, e As EventArgs) Handles dgvSale.RowsAdded, dgvSale.RowsRemoved
        Call cal_total()
    End Sub

    Private Sub Tdis_rate_GotFocus(sender As Object, e As EventArgs) Handles Tdis_rate.GotFocus
        ' Commas are stripped on entry, so "1,500.00" is edited as "1500.00" and the whole value
        ' is selected for retyping.
        Tdis_rate.Text = CommaCut(Tdis_rate.Text)
        Tdis_rate.SelectAll()
    End Sub

    Private Sub Tdis_rate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tdis_rate.KeyPress
        ' Only keys that pass CheckDigitOnly reach the box. Enter checks the rate and sends the
        ' cashier back to scanning.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
        If e.KeyChar = ChrW(13) Then
            Call check_dis_rate()
            Tbarcode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box by any route also checks the rate, so a value typed without Enter is still
    ''' held to the limits.
    ''' </summary>
    Private Sub Tdis_rate_LostFocus(sender As Object, e As EventArgs) Handles Tdis_rate.LostFocus
        Call check_dis_rate()
    End Sub

    Private Sub dis_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dis_type.SelectedIndexChanged
        Call check_dis_rate()
    End Sub

    ''' <summary>
    ''' The bill discount may not pass 100 percent nor, in baht, the sum of the lines; a larger one
    ''' goes back to 0.
    ''' </summary>
    Sub check_dis_rate()
        ' The rate is read before recalculating, and cal_total runs first so that sum_all_list
        ' reflects the current lines.
        Dim rate As Double = cell_num(Tdis_rate.Text)
        Call cal_total()
        ' Example: percent 120 is reset, and so is 500 baht when the lines sum to 400; percent
        ' 100, or exactly 400 baht, is kept.
        If (dis_type.Text = DisType(0) And rate > 100) Or (dis_type.Text <> DisType(0) And rate > sum_all_list) Then
            MsgBox("ส่วนลดต้องไม่เกินยอดรวมของรายการสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            rate = 0
        End If
        ' The accepted rate is shown with two decimals and thousands commas, e.g. 1500 becomes
        ' "1,500.00", and the last cal_total applies it.
        Tdis_rate.Text = rate.ToString("#,##0.00")
        Call cal_total()
    End Sub

    ''' <summary>
    ''' A changed quantity, price or unit discount gives the line its amounts again. The quantity
    ''' must be above 0 and within the stock (Chave), the discount within the price; a value that
    ''' breaks this is put back.
    ''' </summary>
    Private Sub dgvSale_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSale.CellValueChanged
        ' Header cells (index -1) and other columns are skipped; only quantity, price and unit
        ' discount change a line's amounts.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim col As String = dgvSale.Columns(e.ColumnIndex).Name
        If col <> "Cqty" And col <> "Cprice" And col <> "Cdiscount" Then Exit Sub
        With dgvSale.Rows(e.RowIndex)
            ' A recalled bill fills its cells one by one: a line is checked once its stock is in.
            If edit_restore = False And IsNumeric(.Cells("Chave").Value) Then
                ' Setting the flag before any value is put back means that the event raised by the
                ' put-back skips these checks; Finally clears the flag even when a check throws.
                edit_restore = True
                Try
                    ' A quantity that is not numeric is left to CellEndEdit, which restores it.
                    If col = "Cqty" And IsNumeric(.Cells("Cqty").Value) Then
                        If CDbl(.Cells("Cqty").Value) <= 0 Then
                            MsgBox("กรุณาระบุจำนวนมากกว่า 0", MsgBoxStyle.Exclamation, msgbox_warning)
                            ' Example: qty_org 2 and a typed 0 put back 2; when qty_org is 0, the
                            ' line goes back to 1.
                            .Cells("Cqty").Value = If(qty_org > 0, qty_org, 1)
                        ElseIf CDbl(.Cells("Cqty").Value) > CDbl(.Cells("Chave").Value) Then
                            show_msgbox(LiconQtyWarning.Image, .Cells("Cname").Value.ToString & vbNewLine & "(จำนวนคงเหลือ = " & CDbl(.Cells("Chave").Value).ToString("#,##0.##") & ")" & vbNewLine & vbNewLine &
                                        "จำนวนไม่เพียงพอต่อการจำหน่าย")
                            .Cells("Cqty").Value = If(qty_org > 0, qty_org, 1)
                        End If
                    ElseIf col = "Cdiscount" Then
                        ' The discount must lie between 0 and the line's price; e.g. price 100
                        ' with discount 120 becomes 0.
                        If cell_num(.Cells("Cdiscount").Value) < 0 Or cell_num(.Cells("Cdiscount").Value) > cell_num(.Cells("Cprice").Value) Then
                            MsgBox("ส่วนลดต่อหน่วยต้องไม่เกินราคาขาย", MsgBoxStyle.Exclamation, msgbox_warning)
                            .Cells("Cdiscount").Value = 0
                        End If
                    End If
                    ' Promotions are looked at only when the quantity changes, and only for
                    ' products flagged "1" in Cpromotion.
                    If col = "Cqty" And Convert.ToString(.Cells("Cpromotion").Value) = "1" Then apply_promotion(e.RowIndex)
                Finally
                    edit_restore = False
                End Try
            End If
            ' The sums are worked out even when the checks were skipped. Example: quantity 3,
            ' price 100 and discount 10 give Cpricesum 270; cost 60 gives Ccostsum 180.
            Dim qty As Double = cell_num(.Cells("Cqty").Value)
            .Cells("Cpricesum").Value = qty * (cell_num(.Cells("Cprice").Value) - cell_num(.Cells("Cdiscount").Value))
            .Cells("Ccostsum").Value = qty * cell_num(.Cells("Ccost").Value)
        End With
        Call cal_total()
    End Sub

    ''' <summary>
    ''' A product on promotion (Cpromotion "1") with a discount promotion running today gets the
    ''' promotion's discount per unit (Pdis) once the line reaches its buying quantity; CpromoStatus
    ''' "1" marks the line, and a line that falls below loses it again.
    ''' </summary>
    Sub apply_promotion(ByVal r As Integer)
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' CURDATE is the database server's date, and both ends of the date range count.
                ' Only the first row found is used if several promotions match.
                .CommandText = "SELECT Pdis, Pbuy_qty FROM promotion WHERE Pcode=@Pcode AND Pdiscount='1' AND CURDATE() BETWEEN PdateBegin AND PdateEnd"
                .Parameters.AddWithValue("@Pcode", dgvSale.Rows(r).Cells("Ccode").Value.ToString)
                Dr = .ExecuteReader
                dt.Load(Dr)
                Dr.Close()
            End With
            With dgvSale.Rows(r)
                ' Example: Pbuy_qty 3 and Pdis 5. At quantity 3 the line gets discount 5 and
                ' status "1"; dropping back to 2 resets both, which raises CellValueChanged and
                ' recomputes the sum.
                If dt.Rows.Count > 0 AndAlso cell_num(.Cells("Cqty").Value) >= CDbl(dt.Rows(0).Item("Pbuy_qty")) Then
                    .Cells("CpromoStatus").Value = "1"
                    .Cells("Cdiscount").Value = CDbl(dt.Rows(0).Item("Pdis"))
                ElseIf Convert.ToString(.Cells("CpromoStatus").Value) = "1" Then
                    .Cells("CpromoStatus").Value = "0"
                    .Cells("Cdiscount").Value = 0
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvSale_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSale.CellContentClick
        ' The clicked line shows as the latest item.
        If e.RowIndex < 0 Then Exit Sub
        ' Clicking a line shows that line's name and price in the last-item labels.
        LproductName.Text = Convert.ToString(dgvSale.Rows(e.RowIndex).Cells("Cname").Value)
        LproductPrice.Text = cell_num(dgvSale.Rows(e.RowIndex).Cells("Cprice").Value).ToString("#,##0.00")
    End Sub

    Private Sub dgvSale_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSale.CellDoubleClick
        ' A double-click on a line of an open bill edits its quantity.
        If e.RowIndex < 0 Or Bsave.Enabled = False Then Exit Sub
        dgvSale.CurrentCell = dgvSale.Rows(e.RowIndex).Cells("Cqty")
        ' BeginEdit(True) selects the quantity text, so a typed number replaces it.
        dgvSale.BeginEdit(True)
    End Sub

    Private Sub Tbarcode_TextChanged(sender As Object, e As EventArgs) Handles Tbarcode.TextChanged
        ' Codes are upper case, as the key filter lets through; pasted text follows the same rule.
        If Tbarcode.Text <> Tbarcode.Text.ToUpper Then
            ' Setting Text raises this event once more, but the text is already upper case by
            ' then, so it stops. The caret moves to the end, so scanning continues after it.
            Tbarcode.Text = Tbarcode.Text.ToUpper
            Tbarcode.SelectionStart = Tbarcode.TextLength
        End If
    End Sub

    ''' <summary>
    ''' The product's five prices (PriceLevel 0 to 4), or Nothing when the code is unknown.
    ''' </summary>
    Function product_prices(ByVal pro_code As String) As DataRow
        ' There is no error handling here, so a failed query reaches the caller; both callers
        ' catch it.
        Dim dt As New DataTable
        With Cmd
            .CommandType = CommandType.Text
            .Parameters.Clear()
            .Connection = Conn
            .CommandText = "SELECT Pprice, Pprice1, Pprice2, Pprice3, Pprice4 FROM product WHERE Pcode=@Pcode"
            .Parameters.AddWithValue("@Pcode", pro_code)
            Dr = .ExecuteReader
            dt.Load(Dr)
            Dr.Close()
        End With
        ' The five columns come back in level order, so a caller can read the price for a level by
        ' its index.
        If dt.Rows.Count > 0 Then Return dt.Rows(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' Sets the line's price to the product's price at PriceLevel(level).
    ''' </summary>
    Sub set_price_level(ByVal r As Integer, ByVal level As Integer)
        ' A level of -1 means the price text matched no level, and the line is left unchanged.
        If level < 0 Then Exit Sub
        Try
            Dim prices As DataRow = product_prices(dgvSale.Rows(r).Cells("Ccode").Value.ToString)
            ' Only the price changes and the unit discount stays. The write raises
            ' CellValueChanged, which recomputes the line's amounts.
            If prices IsNot Nothing Then dgvSale.Rows(r).Cells("Cprice").Value = CDbl(prices.Item(level))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Tprice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tprice.SelectedIndexChanged
        ' The whole open bill goes to the chosen price level.
        If Bsave.Enabled = False Then Exit Sub
        ' Each line reads its product's prices again, one query per line. A level not in
        ' PriceLevel changes nothing.
        For r As Integer = 0 To dgvSale.RowCount - 1
            set_price_level(r, Array.IndexOf(PriceLevel, Tprice.Text))
        Next
    End Sub

    Private Sub CMS_sale_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CMS_sale.Opening
        ' The menu does not open in standby or without a current line, so price changes and
        ' deletions only happen on an open bill.
        If Bsave.Enabled = False Or dgvSale.CurrentRow Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        CMS_pro_name.Text = Convert.ToString(dgvSale.CurrentRow.Cells("Cname").Value)
        ' The five items match price levels 0 to 4 by position; each shows its level's name and,
        ' for a known product, that price.
        Dim items() As ToolStripMenuItem = {CMS_price, CMS_price1, CMS_price2, CMS_price3, CMS_price4}
        Try
            Dim prices As DataRow = product_prices(dgvSale.CurrentRow.Cells("Ccode").Value.ToString)
            For i As Integer = 0 To 4
                items(i).Text = PriceLevel(i)
                If prices IsNot Nothing Then items(i).Text &= " = " & CDbl(prices.Item(i)).ToString("#,##0.00")
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The serial item's check mark follows whether the serial column is visible, since
        ' CMS_serial_Click toggles that column.
        CMS_serial.Checked = dgvSale.Columns("Cserial").Visible
    End Sub

    Private Sub CMS_price_Click(sender As Object, e As EventArgs) Handles CMS_price.Click, CMS_price1.Click, CMS_price2.Click, CMS_price3.Click, CMS_price4.Click
        If dgvSale.CurrentRow Is Nothing Or Bsave.Enabled = False Then Exit Sub
        ' The clicked item's position in the array is the level; e.g. CMS_price2 gives 2, which is
        ' the product's Pprice2.
        set_price_level(dgvSale.CurrentRow.Index, Array.IndexOf(New Object() {CMS_price, CMS_price1, CMS_price2, CMS_price3, CMS_price4}, sender))
    End Sub

    Private Sub CMS_serial_Click(sender As Object, e As EventArgs) Handles CMS_serial.Click
        ' This works in either state, because it only shows or hides the column.
        dgvSale.Columns("Cserial").Visible = Not dgvSale.Columns("Cserial").Visible
    End Sub

    Private Sub CMS_del_Click(sender As Object, e As EventArgs) Handles CMS_del.Click
        If dgvSale.CurrentRow Is Nothing Or Bsave.Enabled = False Then Exit Sub
        If MsgBox("ต้องการลบรายการ " & Convert.ToString(dgvSale.CurrentRow.Cells("Cname").Value) & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.No Then Exit Sub
        ' Removing the line raises RowsRemoved, which recomputes the totals.
        dgvSale.Rows.Remove(dgvSale.CurrentRow)
        Tbarcode.Focus()
    End Sub

    ''' <summary>
    ''' Cancels the open bill: its lines go and the screen waits for the next bill.
    ''' </summary>
    Private Sub Bclose_Click(sender As Object, e As EventArgs) Handles Bclose.Click
        If MsgBox("ต้องการยกเลิกการขายนี้ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.No Then Exit Sub
        ' Nothing has been written for this bill. Its number is read again from salelist on the
        ' next open, so no number is used up.
        dgvSale.Rows.Clear()
        Tid.Text = ""
        LproductName.Text = "" : LproductPrice.Text = ""
        Tdis_rate.Text = "0.00"
        Call cal_total()
        Pprint1.Visible = False : Pprint2.Visible = False
        ' Standby locks the controls and stops the clock; the lines and number were cleared above,
        ' so nothing stays to print.
        Call sale_standby()
        Bopen.Focus()
    End Sub

    ''' <summary>
    ''' Saves the open bill in one transaction: a salelist row per line (the bill's header on each),
    ''' stock taken from the product's lots, oldest first, the remarks in remarksale and, for a credit
    ''' sale, what the customer owes in paidsum. Then the print panel, the cash drawer and standby.
    ''' </summary>
    Private Sub Bsave_Click(sender As Object, e As EventArgs) Handles Bsave.Click
        ' A bill needs at least one line, and a credit sale needs a customer other than the cash
        ' one.
        If dgvSale.RowCount < 1 Then
            MsgBox("ไม่มีรายการสินค้าสำหรับบันทึกการขาย", MsgBoxStyle.Exclamation, msgbox_warning)
            Tbarcode.Focus()
            Exit Sub
        End If
        ' str_cash(0) is the cash customer's code that Bopen_Click puts in Tcus_id.
        If Rcredit.Checked And Tcus_id.Text = str_cash(0) Then
            MsgBox("การขายเงินเชื่อ กรุณาเลือกลูกค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' Totals are recomputed so the check and the saved figures use the current lines; a
        ' negative Tsum_row means the discount is more than the lines' sum.
        Call cal_total()
        If cell_num(Tsum_row.Text) < 0 Then
            MsgBox("ส่วนลดต้องไม่เกินยอดรวมของรายการสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' Every product's units over all its lines must be in stock now.
        Dim need As New Dictionary(Of String, Double)
        ' Units are totalled per code across all of its lines, so a product that sits on several
        ' lines is checked against its combined quantity.
        For r As Integer = 0 To dgvSale.RowCount - 1
            Dim code As String = dgvSale.Rows(r).Cells("Ccode").Value.ToString
            If need.ContainsKey(code) = False Then need(code) = 0
            need(code) += cell_num(dgvSale.Rows(r).Cells("Cqty").Value)
        Next
        ' Each code is checked once, at its first line, and then dropped. Example: lines of code A
        ' for 2 and 1 need 3; if get_pro_qty gives 2, the save stops there.
        For r As Integer = 0 To dgvSale.RowCount - 1
            Dim code As String = dgvSale.Rows(r).Cells("Ccode").Value.ToString
            If need.ContainsKey(code) AndAlso get_pro_qty(code) < need(code) Then
                show_msgbox(LiconQtyWarning.Image, dgvSale.Rows(r).Cells("Cname").Value.ToString & vbNewLine & "(จำนวนคงเหลือ = " & get_qty.ToString("#,##0.##") & ")" & vbNewLine & vbNewLine &
                            "จำนวนไม่เพียงพอต่อการจำหน่าย")
                Exit Sub
            End If
            need.Remove(code)
        Next
        ' The payment type is stored as "0" cash, "1" credit, "2" transfer or "3" cheque.
        Dim cash_credit As String = "0"
        If Rcredit.Checked Then
            cash_credit = "1"
        ElseIf Rtransfer.Checked Then
            cash_credit = "2"
        ElseIf Rcheque.Checked Then
            cash_credit = "3"
        End If
        ' The number is taken again, so a bill saved meanwhile on another machine keeps its own.
        Dim new_id As String = next_bill_no(Bill_SALE, "Sid")
        ' If numbering fails, nothing is written and the bill stays open so it can be saved again.
        If new_id = "" Then Exit Sub
        Tid.Text = new_id
        Try
            ' Everything below is one unit of work: any failed insert or stock shortfall undoes
            ' all of the bill's rows.
            Tr = Conn.BeginTransaction
            With Cmd
                .CommandType = CommandType.Text
                .Connection = Conn
                ' The transaction is set on the shared Cmd, so take_stock, which uses Cmd
                ' directly, runs inside it.
                .Transaction = Tr
                For r As Integer = 0 To dgvSale.RowCount - 1
                    .Parameters.Clear()
                    .CommandText = "INSERT INTO salelist (Sid, SIV, Sdate, Stime, Sdue_date, cus_id, Pcode, Ssn, Sqty, Sunit, Sprice, Sdiscount, Scost, Sdis_rate, Sdis_type, Sdis, Svattype, Svat, Scash_credit, Sstatus, Saddby) " &
                                   "VALUES (@Sid, @SIV, @Sdate, @Stime, @Sdue_date, @cus_id, @Pcode, @Ssn, @Sqty, @Sunit, @Sprice, @Sdiscount, @Scost, @Sdis_rate, @Sdis_type, @Sdis, @Svattype, @Svat, @Scash_credit, '0', @Saddby)"
                    ' Every line repeats the bill's header: number, date, time, customer, bill
                    ' discount and VAT.
                    .Parameters.AddWithValue("@Sid", Tid.Text)
                    .Parameters.AddWithValue("@SIV", TIV.Text)
                    .Parameters.AddWithValue("@Sdate", dtpdate.Value.Date)
                    .Parameters.AddWithValue("@Stime", Ttime.Text)
                    ' The due date is stored only for credit sales; other payment types store
                    ' NULL.
                    .Parameters.AddWithValue("@Sdue_date", If(Rcredit.Checked, CObj(dtpdue_date.Value.Date), DBNull.Value))
                    .Parameters.AddWithValue("@cus_id", Tcus_id.Text)
                    .Parameters.AddWithValue("@Pcode", dgvSale.Rows(r).Cells("Ccode").Value.ToString)
                    .Parameters.AddWithValue("@Ssn", Convert.ToString(dgvSale.Rows(r).Cells("Cserial").Value))
                    .Parameters.AddWithValue("@Sqty", cell_num(dgvSale.Rows(r).Cells("Cqty").Value))
                    .Parameters.AddWithValue("@Sunit", Convert.ToString(dgvSale.Rows(r).Cells("Cunit").Value))
                    .Parameters.AddWithValue("@Sprice", cell_num(dgvSale.Rows(r).Cells("Cprice").Value))
                    .Parameters.AddWithValue("@Sdiscount", cell_num(dgvSale.Rows(r).Cells("Cdiscount").Value))
                    .Parameters.AddWithValue("@Scost", cell_num(dgvSale.Rows(r).Cells("Ccost").Value))
                    .Parameters.AddWithValue("@Sdis_rate", cell_num(Tdis_rate.Text))
                    .Parameters.AddWithValue("@Sdis_type", dis_type.Text)
                    .Parameters.AddWithValue("@Sdis", cell_num(Tdis.Text))
                    ' The VAT type is saved as 0 for VAT included and 1 for VAT added.
                    .Parameters.AddWithValue("@Svattype", If(RvatIn.Checked, 0, 1))
                    .Parameters.AddWithValue("@Svat", cell_num(Tvat_rate.Text))
                    .Parameters.AddWithValue("@Scash_credit", cash_credit)
                    .Parameters.AddWithValue("@Saddby", Tuser.Text)
                    .ExecuteNonQuery()
                    ' Each line's stock is taken right after that line is inserted; a shortfall
                    ' throws into the Catch below.
                    take_stock(dgvSale.Rows(r).Cells("Ccode").Value.ToString, cell_num(dgvSale.Rows(r).Cells("Cqty").Value))
                Next
                ' The remarks row is written once per bill, whether or not it holds the default
                ' text.
                .Parameters.Clear()
                .CommandText = "INSERT INTO remarksale (Sid, re_row1, re_row2, re_row3) VALUES (@Sid, @re_row1, @re_row2, @re_row3)"
                .Parameters.AddWithValue("@Sid", Tid.Text)
                .Parameters.AddWithValue("@re_row1", Tre1.Text)
                .Parameters.AddWithValue("@re_row2", Tre2.Text)
                .Parameters.AddWithValue("@re_row3", Tre3.Text)
                .ExecuteNonQuery()
                If Rcredit.Checked Then
                    .Parameters.Clear()
                    ' A credit bill starts out fully owed: both the prepaid and the remaining
                    ' amount are the total, and the paid amount is 0. Tcus_id_TextChanged adds up
                    ' these remaining amounts.
                    .CommandText = "INSERT INTO paidsum (Sid, cus_id, Pprepaid, Ppaid, Pafterpaid) VALUES (@Sid, @cus_id, @Pprepaid, 0, @Pafterpaid)"
                    .Parameters.AddWithValue("@Sid", Tid.Text)
                    .Parameters.AddWithValue("@cus_id", Tcus_id.Text)
                    .Parameters.AddWithValue("@Pprepaid", cell_num(Ttotal.Text))
                    .Parameters.AddWithValue("@Pafterpaid", cell_num(Ttotal.Text))
                    .ExecuteNonQuery()
                End If
            End With
            ' Cmd.Transaction is cleared after the commit, so later queries on Cmd do not try to
            ' use the finished transaction.
            Tr.Commit()
            Cmd.Transaction = Nothing
        Catch ex As Exception
            ' The bill stays open with its lines, so the cashier can fix the problem and save
            ' again.
            rollback_tr(Tr)
            Cmd.Transaction = Nothing
            MsgBox("บันทึกการขายไม่สำเร็จ " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Exit Sub
        End Try
        ' After a save, the print panel is shown and standby leaves the saved bill on screen so it
        ' can be printed.
        Pprint1.Visible = True
        Pprint1.BringToFront()
        Pprint2.Visible = False
        ' The drawer opens only after a successful commit, and only when CashDrawer is "1".
        If CashDrawer = "1" Then Call open_cashdrawer()
        Call sale_standby()
        Bopen.Focus()
    End Sub

    ''' <summary>
    ''' Takes qty units of the product from its stock lots, the oldest lot (lowest Plot_id) first, in
    ''' the save's transaction; throws when the lots hold too few.
    ''' </summary>
    Sub take_stock(ByVal pro_code As String, ByVal qty As Double)
        Dim lots As New DataTable
        With Cmd
            .Parameters.Clear()
            ' FOR UPDATE locks the lots inside the save's transaction, so another save of the same
            ' product waits until this one ends. Lots with a zero balance are skipped.
            .CommandText = "SELECT Plot_id, Pqty_balance FROM stocklog WHERE Pcode=@Pcode AND Pqty_balance>0 ORDER BY Plot_id FOR UPDATE"
            .Parameters.AddWithValue("@Pcode", pro_code)
            Dr = .ExecuteReader
            lots.Load(Dr)
            Dr.Close()
            ' Example: lots 1 and 2 hold 2 and 5, and 4 units are needed. Lot 1 gives 2, lot 2
            ' gives 2 and keeps 3, and qty reaches 0.
            For Each lot As DataRow In lots.Rows
                If qty <= 0 Then Exit For
                ' A lot gives no more than it holds, and no more than is still needed.
                Dim take As Double = Math.Min(qty, CDbl(lot.Item("Pqty_balance")))
                .Parameters.Clear()
                .CommandText = "UPDATE stocklog SET Pqty_balance=Pqty_balance-@take WHERE Pcode=@Pcode AND Plot_id=@Plot_id"
                .Parameters.AddWithValue("@take", take)
                .Parameters.AddWithValue("@Pcode", pro_code)
                .Parameters.AddWithValue("@Plot_id", lot.Item("Plot_id").ToString)
                .ExecuteNonQuery()
                ' The loop stops early once qty reaches 0, so later lots are not touched.
                qty -= take
            Next
        End With
        ' If the lots hold less than the line's quantity, this throws, and Bsave_Click rolls the
        ' whole bill back.
        If qty > 0 Then Throw New Exception("สินค้า " & pro_code & " จำนวนไม่เพียงพอต่อการจำหน่าย")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs once after the screen opens: the first key goes to Bopen.
        Timer1.Enabled = False
        ' The timer disables itself first, so this runs only once.
        Bopen.Focus()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The open bill's time runs until it is saved.
        Ttime.Text = Now.ToLongTimeString
    End Sub

    Private Sub Bcal_Click(sender As Object, e As EventArgs) Handles Bcal.Click
        Try
            ' This starts the calculator program; if it cannot be started, a warning is shown and
            ' nothing else happens.
            Process.Start("calc")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
        End Try
    End Sub
End Class
