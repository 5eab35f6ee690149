Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Imports System.Data
Imports System.Security.Cryptography

Partial Public Class frmSale
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccostsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Csn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cpromotion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpromoStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BCodeUnit_input As System.Windows.Forms.Button
    Friend WithEvents cbox_printdate As System.Windows.Forms.CheckBox
    Friend WithEvents SerialPortCusDisplay As System.IO.Ports.SerialPort
    Friend WithEvents TimerCusDisplay As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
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

    Private Sub frmSale_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' This runs outside the Try, so an error while closing the port stops the database
        ' connection from being closed.
        Close_Port_CusDisplay()
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub
    Sub db_conn_now()
        Try
            With Conn
                ' The connection is closed first because its connection string cannot be changed
                ' while it is open.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmSale_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.F6 Then
            ' The multi-quantity panel cannot be opened while Bsave is disabled.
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
        End If
    End Sub
    Private Sub frmSale_Load(sender As System.Object, e As System.EventArgs)
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        Pprint1.BringToFront()
        Call sale_standby()
        For i As Integer = 0 To dgvSale.ColumnCount - 1
            dgvSale.Columns(i).HeaderCell.Style.Font = fontdgv
        Next
        CMS_serial.Text = column_sn_show
        Tprice.Items.AddRange(PriceLevel)
        ' PriceLevel, DisType and Print_topic_bill_vat must each hold at least one item; this part
        ' of Load is outside any Try.
        Tprice.Text = PriceLevel(0)
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)
        Ctopic_bill_vat.Items.AddRange(Print_topic_bill_vat)
        Ctopic_bill_vat.Text = Print_topic_bill_vat(0)
        dgvSale.Columns("Cserial").HeaderCell.Style.BackColor = Color.Yellow
        dgvSale.Columns("Cserial").HeaderCell.Style.ForeColor = Color.Black
        Timer1.Enabled = True
        Timer1.Interval = 1
        If CashDrawer = "0" Then BopenCashD.Visible = False
        ' When MCu31 is "0", price and discount cannot be edited in the grid.
        If MCu31 = "0" Then
            dgvSale.Columns("Cprice").ReadOnly = True
            dgvSale.Columns("Cdiscount").ReadOnly = True
        End If
        ' The serial port is opened only when CusDisplay is "1"; the form-closed handler closes
        ' it.
        If CusDisplay = "1" Then Call Open_Port_CusDisplay()
        PmultiQty.Size = New Size(370, 327)
        PanelQtyWarning.Size = New Size(580, 320)
    End Sub
    Sub show_remark()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select re_row1,re_row2,re_row3 From remarksale where Sid=@sid"
                .Parameters.AddWithValue("@sid", Tid.Text)
                ' Dr is closed on both paths before the method ends, because Conn can have only
                ' one open reader and the shared Cmd and Conn are used by other commands.
                Dr = .ExecuteReader
                ' Only the first row is read; with no row, Tre1 to Tre3 keep whatever text they
                ' already had.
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
    Private Sub BScus_Click(sender As System.Object, e As System.EventArgs) Handles BScus.Click
        ' Only cus_to_sale is set to True and every other target flag is cleared, so exactly one
        ' target is left True for frmCustomer.
        cus_to_sale = True : cus_to_sale_data = False : cus_to_sale_credit = False : cus_to_QU = False : cus_to_QU_data = False
        cus_to_INVbill = False : cus_to_INVbill_data = False : cus_to_cheque_data = False : cus_to_sale_list = False
        frmCustomer.Show() : frmCustomer.Activate()
    End Sub
    Private Sub Bbrowse_pro_Click(sender As System.Object, e As System.EventArgs) Handles Bbrowse_pro.Click
        ' Only Pro_to_sale is set to True; every other target flag is cleared.
        Pro_to_sale = True : Pro_to_PO = False : Pro_to_StockIn = False : Pro_to_QU = False : Pro_to_Barcode = False : Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False
        frmProduct.Show() : frmProduct.Activate()
    End Sub
    Private Sub Tbarcode_GotFocus(sender As Object, e As EventArgs) Handles Tbarcode.GotFocus
        Try
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(dten)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Tbarcode_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tbarcode.KeyPress
        ' The key is dropped when CheckNum_UpperChar returns True; the Enter test below still runs
        ' whatever Handled holds.
        e.Handled = CheckNum_UpperChar(Asc(e.KeyChar))
        If e.KeyChar = ChrW(13) Then
            ' An empty barcode opens the product browser instead of a lookup.
            If Tbarcode.Text.Trim = "" Then
                Bbrowse_pro.PerformClick()
                Exit Sub
            End If
            product_to_sale(Tbarcode.Text.Trim)
        End If
    End Sub
    Private Sub dgvSale_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvSale.CellBeginEdit
        Try
            With dgvSale
                ' Only edits in column indexes 4 and 6 take a snapshot; the same indexes are
                ' checked in CellEndEdit, so both lists must change together or a restore uses
                ' values left from an earlier edit.
                If .RowCount > 0 And (e.ColumnIndex = 4 Or e.ColumnIndex = 6) Then
                    ' Quantity and price are both saved whichever of the two cells is being
                    ' edited, so either can be put back.
                    qty_org = .CurrentRow.Cells("Cqty").Value
                    price_org = .CurrentRow.Cells("Cprice").Value
                Else
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgvSale_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSale.CellEndEdit
        Try
            With dgvSale
                If .RowCount > 0 And (e.ColumnIndex = 4 Or e.ColumnIndex = 6) Then
                    ' If either cell is not numeric, both cells go back to their values from
                    ' before the edit, not just the one that was edited.
                    If IsNumeric(.CurrentRow.Cells("Cqty").Value) = True And IsNumeric(.CurrentRow.Cells("Cprice").Value) = True Then
                    Else
                        MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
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
    Dim serial_input As String = ""
    Dim loop_count As Integer
    Dim qty_org As Double
    Dim price_org As Double

    ''' <summary>
    ''' The idle state between bills: only Bopen can start a new sale. The last bill stays on the
    ''' screen, read-only, so it can still be printed.
    ''' </summary>
    Sub sale_standby()
        Bopen.Enabled = True
        Bsave.Enabled = False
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
        Tvat_rate.Text = Val(MTvat_rate).ToString("#,##0.00")
        serial_input = ""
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
        If Bsave.Enabled = False Then Exit Sub
        If pro_code = "" Then Exit Sub
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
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
                Dim qty_in_bill As Double = 0
                Dim row_same As Integer = -1
                For r As Integer = 0 To dgvSale.RowCount - 1
                    If dgvSale.Rows(r).Cells("Ccode").Value.ToString = .Item("Pcode").ToString Then
                        qty_in_bill += CDbl(dgvSale.Rows(r).Cells("Cqty").Value)
                        If serial_input <> "" And dgvSale.Rows(r).Cells("Cserial").Value.ToString = serial_input Then
                            MsgBox("Serial Number / IMEI : " & serial_input & " มีอยู่ในรายการขายแล้ว", MsgBoxStyle.Exclamation, msgbox_warning)
                            Tbarcode.Clear()
                            Tbarcode.Focus()
                            Exit Sub
                        End If
                        If .Item("Psn").ToString <> "1" And dgvSale.Rows(r).Cells("Cserial").Value.ToString = "" Then row_same = r
                    End If
                Next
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

                If row_same >= 0 Then
                    With dgvSale.Rows(row_same)
                        Dim qty As Double = CDbl(.Cells("Cqty").Value) + 1
                        .Cells("Cqty").Value = qty
                        .Cells("Cpricesum").Value = qty * (CDbl(.Cells("Cprice").Value) - CDbl(.Cells("Cdiscount").Value))
                        .Cells("Ccostsum").Value = qty * CDbl(.Cells("Ccost").Value)
                        .Cells("Chave").Value = qty_have
                        price = CDbl(.Cells("Cprice").Value)
                    End With
                Else
                    ' Values go in the designer's column order, as the held-bill copy reads them.
                    dgvSale.Rows.Add(.Item("Pcode").ToString, .Item("type_name").ToString, .Item("Pname1").ToString, serial_input,
                                     1, .Item("Punit").ToString, price, 0, price, qty_have, cost, cost, .Item("Psn").ToString,
                                     .Item("Ppromotion").ToString, "0")
                    row_same = dgvSale.RowCount - 1
                End If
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
End Class
