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
End Class
