' Handles a sales form's extra inputs and its customer-facing display. Serial or IMEI lookup,
' multi-quantity entry and unit breakdown all look up a product code through the shared
' Cmd/Conn/Dr objects, then hand the code to product_to_sale or to another form. Parking a bill
' copies the sale grid into one of five slot tables, which the Flag_BillBreak, BillBreak_cus_id
' and BillBreak_cus_name arrays track. A serial-port pole display shows an animated welcome loop
' on TimerCusDisplay; any change to the price or total stops the loop and writes both values
' instead. The multi-quantity panel is drawn with rounded corners and a gradient, and can be
' dragged inside the form.
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Formatters.Binary
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Partial Public Class frmSale
    Inherits System.Windows.Forms.Form

    Private Sub BSerial_input_Click(sender As Object, e As EventArgs) Handles BSerial_input.Click
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both leave
        ' through the empty check after trimming.
        serial_input = InputBox("Serial Number / IMEI:", "กรุณาใส่ Serial Number ของสินค้า", "")
        serial_input = serial_input.Trim
        If serial_input = "" Then Exit Sub

        ' A serial already on a past sale can still be sold, but only after the user confirms it.
        If check_sn_in_salelist(serial_input) = True Then
            If MsgBox("Serial Number / IMEI : " & serial_input & " ได้ขายไปแล้ว" & vbNewLine & vbNewLine &
                      "กรุณายืนยันการขายสินค้านี้", MsgBoxStyle.YesNo + MsgBoxStyle.Question,
                      msgbox_warning) = MsgBoxResult.No Then Exit Sub
        End If


        ' Cmd, Conn and Dr are shared with the form's other lookups, so parameters are cleared
        ' before each use and the reader is closed on each branch before another command runs.
        Try
            Dim DT As DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pcode, Psn From productsn where Psn=@Psn"
                .Parameters.AddWithValue("@Psn", serial_input)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    DT = New DataTable
                    DT.Clear()
                    DT.Load(Dr)
                    Dr.Close()
                    'หากมี S/N ที่เหมือนกัน
                    If DT.Rows.Count > 1 Then
                        frmSaleSearchSN.TSN.Text = DT.Rows(0).Item(1).ToString
                        serial_input = DT.Rows(0).Item(1).ToString
                        frmSaleSearchSN.ShowDialog()
                        product_to_sale(Tbarcode.Text.Trim)
                    Else
                        ' With exactly one match, its product code goes into the barcode box and
                        ' is sold as if it had been scanned.
                        Tbarcode.Text = DT.Rows(0).Item(0).ToString
                        serial_input = DT.Rows(0).Item(1).ToString
                        product_to_sale(Tbarcode.Text.Trim)
                    End If

                Else
                    Dr.Close()
                    MsgBox("ไม่มีข้อมูล Serial Number : " & serial_input & " อยู่ในระบบ", MsgBoxStyle.Information,
                           msgbox_info)
                End If
                ' serial_input keeps the stored serial only while product_to_sale runs in this
                ' block. It is blanked afterwards, on both the found and not-found paths.
                serial_input = ""
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Parks the current sale in the first free slot of five, then resets the form for a new cash
    ''' sale.
    ''' </summary>
    Private Sub BbillBreak_Click(sender As Object, e As EventArgs) Handles BbillBreak.Click
        If dgvSale.RowCount < 1 Then
            MsgBox("ไม่มีรายการสินค้าสำหรับการพักบิล", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        ElseIf Flag_BillBreak(0) = "1" And Flag_BillBreak(1) = "1" And Flag_BillBreak(2) = "1" And _
            Flag_BillBreak(3) = "1" And Flag_BillBreak(4) = "1" Then
            MsgBox("เพิ่มรายการพักบิลได้สูงสุดไม่เกิน 5 บิล", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        Else
            If MsgBox("ต้องการพักบิลใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Closes any open held-bill list window before the slots change. Errors from closing
            ' are ignored.
            Try
                frmSaleBillBreak.Close()
            Catch ex As Exception

            End Try
            ' The 15-column string schema is built only the first time. Later calls keep the
            ' columns and just empty the rows with Clear.
            With BillBreak_dtMain
                If .Columns.Count < 1 Then
                    .Columns.Clear()
                    .Rows.Clear()
                    .Columns.Add(New DataColumn("Ccode", GetType(System.String)))
                    .Columns.Add(New DataColumn("Ctype_name", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cname", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cserial", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cqty", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cunit", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cprice", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cdiscount", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cpricesum", GetType(System.String)))
                    .Columns.Add(New DataColumn("Chave", GetType(System.String)))
                    .Columns.Add(New DataColumn("Ccost", GetType(System.String)))
                    .Columns.Add(New DataColumn("Ccostsum", GetType(System.String)))
                    .Columns.Add(New DataColumn("Csn", GetType(System.String)))
                    .Columns.Add(New DataColumn("Cpromotion", GetType(System.String)))
                    .Columns.Add(New DataColumn("CpromoStatus", GetType(System.String)))
                Else
                    .Clear()
                End If
            End With

            ' Every cell is copied as text with ToString, in the same column order as the schema,
            ' so a held bill stores display strings rather than typed values.
            For R As Integer = 0 To dgvSale.RowCount - 1
                With BillBreak_dtMain.Rows
                    .Add(dgvSale.Rows(R).Cells("Ccode").Value.ToString,
                        dgvSale.Rows(R).Cells("Ctype_name").Value.ToString,
                        dgvSale.Rows(R).Cells("Cname").Value.ToString,
                        dgvSale.Rows(R).Cells("Cserial").Value.ToString,
                        dgvSale.Rows(R).Cells("Cqty").Value.ToString,
                        dgvSale.Rows(R).Cells("Cunit").Value.ToString,
                        dgvSale.Rows(R).Cells("Cprice").Value.ToString,
                        dgvSale.Rows(R).Cells("Cdiscount").Value.ToString,
                        dgvSale.Rows(R).Cells("Cpricesum").Value.ToString,
                        dgvSale.Rows(R).Cells("Chave").Value.ToString,
                        dgvSale.Rows(R).Cells("Ccost").Value.ToString,
                        dgvSale.Rows(R).Cells("Ccostsum").Value.ToString,
                        dgvSale.Rows(R).Cells("Csn").Value.ToString,
                        dgvSale.Rows(R).Cells("Cpromotion").Value.ToString,
                        dgvSale.Rows(R).Cells("CpromoStatus").Value.ToString)
                End With
            Next
            ' The first slot whose flag is "0" gets its own Copy of the staging table, so
            ' refilling BillBreak_dtMain on a later park does not change parked bills. Example:
            ' with slots 0 and 1 occupied, the bill lands in slot 2 and BillBreak_dt3.
            If Flag_BillBreak(0) = "0" Then
                Flag_BillBreak.SetValue("1", 0)
                BillBreak_cus_id.SetValue(Tcus_id.Text, 0)
                BillBreak_cus_name.SetValue(Tcus_name.Text, 0)
                BillBreak_dt1 = BillBreak_dtMain.Copy
            ElseIf Flag_BillBreak(1) = "0" Then
                Flag_BillBreak.SetValue("1", 1)
                BillBreak_cus_id.SetValue(Tcus_id.Text, 1)
                BillBreak_cus_name.SetValue(Tcus_name.Text, 1)
                BillBreak_dt2 = BillBreak_dtMain.Copy
            ElseIf Flag_BillBreak(2) = "0" Then
                Flag_BillBreak.SetValue("1", 2)
                BillBreak_cus_id.SetValue(Tcus_id.Text, 2)
                BillBreak_cus_name.SetValue(Tcus_name.Text, 2)
                BillBreak_dt3 = BillBreak_dtMain.Copy
            ElseIf Flag_BillBreak(3) = "0" Then
                Flag_BillBreak.SetValue("1", 3)
                BillBreak_cus_id.SetValue(Tcus_id.Text, 3)
                BillBreak_cus_name.SetValue(Tcus_name.Text, 3)
                BillBreak_dt4 = BillBreak_dtMain.Copy
            ElseIf Flag_BillBreak(4) = "0" Then
                Flag_BillBreak.SetValue("1", 4)
                BillBreak_cus_id.SetValue(Tcus_id.Text, 4)
                BillBreak_cus_name.SetValue(Tcus_name.Text, 4)
                BillBreak_dt5 = BillBreak_dtMain.Copy
            End If
            ' After parking, the form returns to the default cash customer and the first price
            ' level, and the grid and product labels are emptied.
            Rcash.Checked = True
            Tcus_id.Text = str_cash(0)
            Tprice.Text = PriceLevel(0)
            dgvSale.Rows.Clear()
            LproductName.Text = "" : LproductPrice.Text = ""
            ' The button caption counts the slot tables that have rows, not the flags. Example:
            ' two parked bills show "2", and none shows an empty caption.
            Dim C As Integer = 0
            If BillBreak_dt1.Rows.Count > 0 Then
                C += 1
            End If
            If BillBreak_dt2.Rows.Count > 0 Then
                C += 1
            End If
            If BillBreak_dt3.Rows.Count > 0 Then
                C += 1
            End If
            If BillBreak_dt4.Rows.Count > 0 Then
                C += 1
            End If
            If BillBreak_dt5.Rows.Count > 0 Then
                C += 1
            End If
            If C > 0 Then
                BbillBreak.Text = C.ToString
            Else
                BbillBreak.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the held-bill list only when at least one slot flag is "1".
    ''' </summary>
    Private Sub BbillBreakList_Click(sender As Object, e As EventArgs) Handles BbillBreakList.Click
        If Flag_BillBreak(0) = "0" And Flag_BillBreak(1) = "0" And Flag_BillBreak(2) = "0" And
            Flag_BillBreak(3) = "0" And Flag_BillBreak(4) = "0" Then
            MsgBox("ไม่มีรายการพักบิล", MsgBoxStyle.Exclamation, msgbox_warning)
        Else
            frmSaleBillBreak.Show()
            frmSaleBillBreak.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Shows the discount as a percentage of the cell one column to its left. Example: a discount
    ''' of 50 next to 500 gives (50/500)*100 = 10, shown as "10%".
    ''' </summary>
    Private Sub dgvSale_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvSale.CellFormatting
        ' A value that CDbl cannot convert raises an error here. It is swallowed, so that cell
        ' simply gets no tooltip.
        Try
            'กำหนด Tool tips เปอร์เซ็นส่วนลดของสินค้า
            If e.ColumnIndex = dgvSale.Columns("Cdiscount").Index AndAlso e.Value IsNot Nothing Then
                Dim celTips As DataGridViewCell = dgvSale.Rows(e.RowIndex).Cells(e.ColumnIndex)
                Dim Discount_Percent As Double = (CDbl(e.Value) / CDbl(dgvSale.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Value)) * 100
                celTips.ToolTipText = Discount_Percent & "%"
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The seller can be changed only while Bsave is enabled, and focus then goes back to the
    ''' barcode box for the next scan.
    ''' </summary>
    Private Sub Tuser_DoubleClick(sender As Object, e As EventArgs) Handles Tuser.DoubleClick
        If Bsave.Enabled Then
            frmDialogSeller.ShowDialog()
            Tbarcode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Moves the current cell to the cell under a right-click, so actions started from that click
    ''' apply to the clicked row. Header clicks give index -1 and are ignored.
    ''' </summary>
    Private Sub dgvSale_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvSale.CellMouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
                dgvSale.CurrentCell = dgvSale(e.ColumnIndex, e.RowIndex)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks that the entered code exists in product before opening the unit-breakdown form for
    ''' it. Unknown codes only raise a warning.
    ''' </summary>
    Private Sub BCodeUnit_input_Click(sender As Object, e As EventArgs) Handles BCodeUnit_input.Click
        Dim code_inp As String = ""
        code_inp = InputBox("กรุณาใส่รหัสของสินค้าที่ต้องการแตกหน่วย", "กรุณาใส่รหัสของสินค้า", "")
        code_inp = code_inp.Trim
        If code_inp = "" Then
            Exit Sub
        End If
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pcode From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", code_inp)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dr.Close()
                    ' The form is shown before ShowProductDetail is called with the code, so the
                    ' details load into a visible instance.
                    frmProductUnit.Show()
                    frmProductUnit.Activate()
                    frmProductUnit.ShowProductDetail(code_inp)
                Else
                    Dr.Close()
                    MsgBox("ไม่มีรหัสสินค้า : " & code_inp & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                End If
                code_inp = ""

            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the port first if it is already open, then opens it again. The welcome animation is
    ''' started only when the open succeeds; any error leaves both the port and the timer as they
    ''' were.
    ''' </summary>
    Public Sub Open_Port_CusDisplay()

        Try
            SerialPortCusDisplay.PortName = CusDisplayPortName
            If SerialPortCusDisplay.IsOpen = True Then SerialPortCusDisplay.Close()
            SerialPortCusDisplay.Open()
            If SerialPortCusDisplay.IsOpen = True Then
                TimerCusDisplay.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Stops the animation and leaves a final welcome frame on the display before closing the port.
    ''' Nothing happens if the port is already closed.
    ''' </summary>
    Public Sub Close_Port_CusDisplay()
        Try
            If SerialPortCusDisplay.IsOpen = False Then Exit Sub
            TimerCusDisplay.Enabled = False
            ' Each frame starts with a form-feed character (ASCII 12), followed by two
            ' 20-character lines.
            SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
            SerialPortCusDisplay.Write(" >>>> WELCOME <<<<  ")
            SerialPortCusDisplay.Write("                    ")
            SerialPortCusDisplay.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Right-aligns priceword inside the fixed-width lineword by cutting as many characters off the
    ''' end of lineword as priceword holds, then appending it. Example: "TOTAL:" padded to 20
    ''' characters with price "1,250.00" (8 characters) keeps 12 characters, and the result is still
    ''' 20 characters long.
    ''' </summary>
    Public Function Push_CusDisplay(lineword As String, priceword As String) As String
        Dim len_price As Integer = priceword.Length
        ' If priceword is longer than lineword, lineword becomes empty and the next Mid call gets
        ' a negative length and raises an error. The display handlers' Try blocks absorb it.
        While len_price >= 1
            lineword = Mid(lineword, 1, lineword.Length - 1)
            len_price -= 1
        End While
        Return lineword & priceword
    End Function

    ''' <summary>
    ''' Any change to the total stops the welcome loop, then redraws the last item price and the
    ''' total. The timer is not restarted here.
    ''' </summary>
    Private Sub Ttotal_TextChanged(sender As Object, e As EventArgs) Handles Ttotal.TextChanged
        TimerCusDisplay.Enabled = False
        Try
            If SerialPortCusDisplay.IsOpen = False Then Exit Sub
            SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
            SerialPortCusDisplay.Write(Push_CusDisplay("->>                 ", LproductPrice.Text))
            SerialPortCusDisplay.Write(Push_CusDisplay("TOTAL:              ", Ttotal.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same redraw as for the total, so the display follows whichever of the two values changed
    ''' last.
    ''' </summary>
    Private Sub LproductPrice_TextChanged(sender As Object, e As EventArgs) Handles LproductPrice.TextChanged
        TimerCusDisplay.Enabled = False
        Try
            If SerialPortCusDisplay.IsOpen = False Then Exit Sub
            SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
            SerialPortCusDisplay.Write(Push_CusDisplay("->>                 ", LproductPrice.Text))
            SerialPortCusDisplay.Write(Push_CusDisplay("TOTAL:              ", Ttotal.Text))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each tick shows the next of four welcome frames with one more arrow on each side. loop_count
    ''' goes 0→1→2→3 and back to 0.
    ''' </summary>
    Private Sub TimerCusDisplay_Tick(sender As Object, e As EventArgs) Handles TimerCusDisplay.Tick
        Try
            If SerialPortCusDisplay.IsOpen = False Then Exit Sub
            If loop_count = 0 Then
                SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
                SerialPortCusDisplay.Write(" >    WELCOME    <  ")
                SerialPortCusDisplay.Write("                    ")
                loop_count = 1
            ElseIf loop_count = 1 Then
                SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
                SerialPortCusDisplay.Write(" >>   WELCOME   <<  ")
                SerialPortCusDisplay.Write("                    ")
                loop_count = 2
            ElseIf loop_count = 2 Then
                SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
                SerialPortCusDisplay.Write(" >>>  WELCOME  <<<  ")
                SerialPortCusDisplay.Write("                    ")
                loop_count = 3
            ElseIf loop_count = 3 Then
                SerialPortCusDisplay.Write(Convert.ToString(Chr(&HC)))
                SerialPortCusDisplay.Write(" >>>> WELCOME <<<<  ")
                SerialPortCusDisplay.Write("                    ")
                loop_count = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only digits are let through by CheckDigitOnly. On Enter, a panel height of 137 means no
    ''' stock alert is showing, so focus just moves to the code box.
    ''' </summary>
    Private Sub TmultiQty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TmultiQty.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
        If e.KeyChar = Chr(13) Then
            If PmultiQty.Height = 137 Then
                TbarcodeMultiQty.Focus()
            Else
                ' When the alert is showing (height 237), Enter moves focus and runs the code
                ' box's Enter handling at once with the same key, so the corrected quantity is
                ' checked again without a second key press.
                TbarcodeMultiQty.Focus()
                TbarcodeMultiQty_KeyPress(sender, e)
            End If
        End If
    End Sub

    Private Sub TmultiQty_TextChanged(sender As Object, e As EventArgs) Handles TmultiQty.TextChanged

    End Sub

    ''' <summary>
    ''' On Enter, checks that both boxes are filled and that stock covers the quantity before adding
    ''' the item. CInt on a bad quantity raises an error, which the Catch reports.
    ''' </summary>
    Private Sub TbarcodeMultiQty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TbarcodeMultiQty.KeyPress
        e.Handled = CheckNum_UpperChar(Asc(e.KeyChar))
        If e.KeyChar = Chr(13) Then
            'ตรวจสอบ ปริมาณ
            Try
                If TmultiQty.Text.Trim = "" Then
                    MsgBox("กรุณาใส่จำนวนสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
                    TmultiQty.Focus()
                    Exit Sub
                ElseIf TbarcodeMultiQty.Text.Trim = "" Then
                    MsgBox("กรุณาใส่รหัสสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
                    TbarcodeMultiQty.Focus()
                    Exit Sub
                ElseIf get_pro_qty(TbarcodeMultiQty.Text.Trim) < CInt(TmultiQty.Text) Then
                    PmultiQty.Height = 237
                    LalertQty.Text = "จำนวนคงเหลือ = " & get_qty & vbNewLine & "---------------------------" & vbNewLine &
                        "กรุณาใส่จำนวนใหม่อีกครั้ง"
                    TmultiQty.Focus()
                    TmultiQty.SelectAll()
                    Exit Sub
                End If
                PmultiQty.Height = 137
                LalertQty.Text = ""
                show_msgbox(My.Resources.question_info, "กำลังประมวลผล... โปรดรอสักครู่")
                PanelQtyWarning.Refresh()
                ' The same code is passed to product_to_sale once per unit of quantity. Example:
                ' quantity 3 means three calls, each after the code is copied into Tbarcode.
                For C As Integer = 1 To CInt(TmultiQty.Text)
                    Tbarcode.Text = TbarcodeMultiQty.Text
                    product_to_sale(Tbarcode.Text.Trim)
                Next
                ' Closing through the buttons' click handlers resets the panel to quantity "1",
                ' empties the code box and hides the wait message.
                BclosePMultiQty.PerformClick()
                BcloseQtyWarning.PerformClick()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the stock balance of a code as the sum of Pqty_balance over its stocklog rows, and
    ''' copies the same value into get_qty for callers that read it later. No rows, or any error,
    ''' gives 0, so a failed lookup looks like zero stock to the quantity check.
    ''' </summary>
    Public Function get_pro_qty(key_barcode As String) As Double
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT DISTINCTROW s.Pcode, Sum(s.Pqty_balance) AS Pqty_balance FROM stocklog AS s GROUP BY s.Pcode HAVING (((s.Pcode)=@Pcode))"
                .Parameters.AddWithValue("@Pcode", key_barcode)
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim DT As New DataTable
                    DT.Clear()
                    DT.Load(Dr)
                    Dr.Close()
                    get_qty = CDbl(DT.Rows(0).Item("Pqty_balance").ToString)
                    Return CDbl(DT.Rows(0).Item("Pqty_balance").ToString)

                Else
                    Dr.Close()
                    get_qty = 0
                    Return 0
                End If
            End With

        Catch ex As Exception
            get_qty = 0
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return 0
        End Try
    End Function

    Private Sub TbarcodeMultiQty_TextChanged(sender As Object, e As EventArgs) Handles TbarcodeMultiQty.TextChanged

    End Sub

    ''' <summary>
    ''' Clips the control to a rounded rectangle. Each corner arc sits in a 10×10 box, which gives a
    ''' radius of 5 pixels, and straight edges join the arcs.
    ''' </summary>
    Private Sub BorderRadius(ByVal obj As Control)
        Dim ctrlpath As New System.Drawing.Drawing2D.GraphicsPath
        ctrlpath.StartFigure()
        ctrlpath.AddArc(New Rectangle(0, 0, 10, 10), 180, 90)
        ctrlpath.AddLine(10, 0, obj.Width - 10, 0)
        ctrlpath.AddArc(New Rectangle(obj.Width - 10, 0, 10, 10), -90, 90)
        ctrlpath.AddLine(obj.Width, 10, obj.Width, obj.Height - 10)
        ctrlpath.AddArc(New Rectangle(obj.Width - 10, obj.Height - 10, 10, 10), 0, 90)
        ctrlpath.AddLine(obj.Width - 10, obj.Height, 10, obj.Height)
        ctrlpath.AddArc(New Rectangle(0, obj.Height - 10, 10, 10), 90, 90)
        ctrlpath.CloseFigure()
        ' The new region is assigned before the old one is disposed, so the control never refers
        ' to a disposed region. Since Paint calls this on every repaint, disposing also stops old
        ' regions from piling up.
        Dim oldRegion As Region = obj.Region
        obj.Region = New Region(ctrlpath)
        ctrlpath.Dispose()
        If oldRegion IsNot Nothing Then oldRegion.Dispose()
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the panel's top-left corner, so the panel moves with the
    ''' grab point rather than jumping to the cursor.
    ''' </summary>
    Private Sub PmultiQty_MouseDown(sender As Object, e As MouseEventArgs) Handles PmultiQty.MouseDown
        drag = True
        mousex = MousePosition.X - PmultiQty.Left
        mousey = MousePosition.Y - PmultiQty.Top
    End Sub

    ''' <summary>
    ''' Moves the panel by the stored offset, then clamps it to the form's Width and Height.
    ''' Example: offset 50 with the cursor at 20 gives Left = -30, which is clamped to 0.
    ''' </summary>
    Private Sub PmultiQty_MouseMove(sender As Object, e As MouseEventArgs) Handles PmultiQty.MouseMove
        If drag Then
            PmultiQty.Top = MousePosition.Y - mousey
            PmultiQty.Left = MousePosition.X - mousex
            If PmultiQty.Top < 0 Then PmultiQty.Top = 0
            If PmultiQty.Left < 0 Then PmultiQty.Left = 0
            If PmultiQty.Top > Me.Height - PmultiQty.Height Then PmultiQty.Top = Me.Height - PmultiQty.Height
            If PmultiQty.Left > Me.Width - PmultiQty.Width Then PmultiQty.Left = Me.Width - PmultiQty.Width
        End If
    End Sub

    Private Sub PmultiQty_MouseUp(sender As Object, e As MouseEventArgs) Handles PmultiQty.MouseUp
        drag = False

    End Sub

    ''' <summary>
    ''' Reapplies the rounded region, then fills the whole client area with a diagonal grey gradient
    ''' from (110,110,110) to (88,88,88).
    ''' </summary>
    Private Sub PmultiQty_Paint(sender As Object, e As PaintEventArgs) Handles PmultiQty.Paint
        Call BorderRadius(sender)
        With CType(sender, Control)
            Dim rect As New Rectangle(0, 0, .Width, .Height)
            Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.FromArgb(110, 110, 110), Color.FromArgb(88, 88, 88), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            brush.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Hides the panel and returns both boxes to their defaults, quantity "1" and an empty code, so
    ''' the next opening starts fresh.
    ''' </summary>
    Private Sub BclosePMultiQty_Click(sender As Object, e As EventArgs) Handles BclosePMultiQty.Click
        PmultiQty.Visible = False
        TmultiQty.Text = "1"
        TbarcodeMultiQty.Text = ""
        Tbarcode.Focus()
    End Sub

    ''' <summary>
    ''' Gives the close button the same rounded clipping as its panel on every repaint.
    ''' </summary>
    Private Sub BclosePMultiQty_Paint(sender As Object, e As PaintEventArgs) Handles BclosePMultiQty.Paint
        Call BorderRadius(sender)
    End Sub
End Class
