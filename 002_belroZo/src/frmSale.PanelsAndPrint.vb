' Adds the sale form's floating quantity warning panel, product search panel, bill printing and
' cash drawer kick. The search runs one grouped query into dgvData, and double-clicking a row that
' has stock puts its code in Tbarcode and passes it to product_to_sale. print_bill first checks
' that the bill is saved and gets a delivery note number when one is needed. It then sends slip
' paper to a Crystal report and any other paper to PrnDoc, whose PrintPage handler reads the
' shared print_kind and print_row. Conn and Cmd are shared by the search and by save_bill_no,
' which stores the numbers that print_bill and Lsave_vat obtain.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Threading 'Thread

Partial Public Class frmSale
    Inherits System.Windows.Forms.Form

    Dim Conn As New MySqlConnection
    ''' <summary>
    ''' Cmd is reused by showProductPside and save_bill_no. Each use clears its parameters and
    ''' resets its text and connection, so no value carries over between them.
    ''' </summary>
    Dim Cmd As New MySqlCommand
    Dim Dr As MySqlDataReader

    ''' <summary>
    ''' dgvSale's quantity, price and discount columns, which Bsave_EnabledChanged switches between
    ''' editable and read-only by name.
    ''' </summary>
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "QtyWarning"
    ''' <summary>
    ''' Fills the whole group box with a vertical gradient: fully transparent white at the top,
    ''' fading to opaque light grey at the bottom. The brush is disposed after each paint because a
    ''' new one is made on every call.
    ''' </summary>
    Private Sub GroupBox2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles GroupBox2.Paint
        Dim ctrl as Control, r As Rectangle, gb As Brush
        ctrl = CType(sender, Control)
        r = New Rectangle(0, 0, ctrl.Width, ctrl.Height)
        gb = New System.Drawing.Drawing2D.LinearGradientBrush(r, _
             Color.FromArgb(0, 255, 255, 255), _
             Color.FromArgb(220, 220, 220), _
             System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(gb, r)
        gb.Dispose()
    End Sub
    Private Sub BcloseQtyWarning_Click(sender As System.Object, e As System.EventArgs) Handles BcloseQtyWarning.Click
        ' Hiding the panel hands the focus back to Tbarcode so scanning can go on at once.
        PanelQtyWarning.Visible = False
        Tbarcode.Focus()
    End Sub
    ''' <summary>
    ''' Shows the quantity warning panel with the given icon and text, brings it above other
    ''' controls and plays the system exclamation sound. Focus goes to the close button, so pressing
    ''' Enter dismisses it. Any exception in these steps is caught and dropped, so the panel may
    ''' already be visible when it happens.
    ''' </summary>
    Public Sub show_msgbox(img As Image, datatext as String)
        Try
            PanelQtyWarning.Visible = True
            BcloseQtyWarning.Focus()
            PanelQtyWarning.BringToFront()
            LiconQtyWarning.Image = img
            LmsgQtyWarning.Text = datatext

            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drag state for moving the warning panel by its title label: drag is set between MouseDown
    ''' and MouseUp, and mousex and mousey hold the pointer's offset from the panel's top-left
    ''' corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    Private Sub LtitleQtyWarning_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseDown
        drag = True
        ' The offset is taken in screen coordinates. If the panel's Left is 100 and the pointer is
        ' at 130, mousex is 30; when the pointer later reaches 200, MouseMove sets Left to 170.
        mousex = MousePosition.X - PanelQtyWarning.Left
        mousey = MousePosition.Y - PanelQtyWarning.Top
    End Sub
    Private Sub LtitleQtyWarning_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseMove
        If drag Then
            PanelQtyWarning.Top = MousePosition.Y - mousey
            PanelQtyWarning.Left = MousePosition.X - mousex
            ' These lines keep the whole panel inside the form's client area.
            If PanelQtyWarning.Top < 0 Then PanelQtyWarning.Top = 0
            If PanelQtyWarning.Left < 0 Then PanelQtyWarning.Left = 0
            ' The lowest allowed Top is the client height minus the panel height. For example,
            ' with a client height of 700 and a panel 250 high, Top is held at 450 or less.
            If PanelQtyWarning.Top > Me.ClientSize.Height - PanelQtyWarning.Height Then PanelQtyWarning.Top = Me.ClientSize.Height - PanelQtyWarning.Height
            If PanelQtyWarning.Left > Me.ClientSize.Width - PanelQtyWarning.Width Then PanelQtyWarning.Left = Me.ClientSize.Width - PanelQtyWarning.Width
        End If
    End Sub
    Private Sub LtitleQtyWarning_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseUp
        drag = False
    End Sub
    Private Sub PanelQtyWarning_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelQtyWarning.Paint, PanelBodyPanelQtyWarning.Paint, Lqtyunit.Paint
        ' BorderRadius is applied on every paint of the panel, its body and Lqtyunit, so their
        ' rounded shape follows any change in size.
        BorderRadius(sender)
    End Sub
#End Region

#Region "PanelFind"
    ''' <summary>
    ''' Searches products whose code or first name contains the keyword and lists them in dgvData.
    ''' Each row shows the stock balance summed over stocklog, the value and cost of that balance,
    ''' and the price levels. A keyword of "AB" becomes the pattern "%AB%". An empty keyword gives
    ''' "%%", which matches every product, and BrefreshProduct relies on this.
    ''' </summary>
    Public Sub showProductPside(ByVal pside_keyword As String) 'ค้นหา
        ' db_conn_now is called before the command is set up on the form's Conn.
        db_conn_now()
        Try

            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                ' The join with stocklog yields one row per stock entry, which GROUP BY folds into
                ' one row per product. Pqty is the sum of Pqty_balance, and Pprice_sum and
                ' Pcost_sum weight the price and each entry's cost by that balance. Products with
                ' no stocklog row drop out of the inner join. Those with Pnosale set to anything
                ' other than NULL or '0' are filtered out by HAVING.
                .CommandText = "SELECT DISTINCTROW p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, sum(p.Pprice * sl.Pqty_balance) AS Pprice_sum, p.Pcost, sum(sl.Pcost * sl.Pqty_balance) AS Pcost_sum, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion " &
                               "FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id " &
                               "GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale " &
                               "HAVING (((p.Pcode) LIKE @pside_keyword OR (p.Pname1) LIKE @pside_keyword)) AND (p.Pnosale IS NULL OR p.Pnosale='0') " &
                               "ORDER BY p.type_id"
                .Parameters.AddWithValue("@pside_keyword", "%" & pside_keyword & "%")

                Dr = .ExecuteReader
                If Dr.HasRows Then
                    ' The reader is loaded into a DataTable and closed before binding, so Cmd's
                    ' connection is free for the next command.
                    Dim DtB As New DataTable
                    DtB.Clear()
                    DtB.Load(Dr)
                    Dr.Close()
                    With dgvData
                        ' The old columns are cleared before binding so that the grid builds its
                        ' columns again from this result. The settings below then find each column
                        ' by its SQL alias.
                        dgvData.Columns.Clear()
                        .DataSource = DtB
                        .Columns("type_id").Visible = False
                        .Columns("type_name").Visible = False
                        .Columns("Pname2").Visible = False
                        .Columns("Pwarn1").Visible = False
                        .Columns("Pwarn2").Visible = False
                        .Columns("Psn").Visible = False
                        .Columns("Ppromotion").Visible = False

                        .Columns("Pcode").Width = 120
                        .Columns("Pname1").Width = 282
                        .Columns("Pqty").Width = 100
                        .Columns("Punit").Width = 100
                        .Columns("Pprice_sum").Width = 100
                        .Columns("Pcost").Width = 100
                        .Columns("Pcost_sum").Width = 100
                        .Columns("Pprice").Width = 100
                        .Columns("Pprice1").Visible = False
                        .Columns("Pprice2").Visible = False
                        .Columns("Pprice3").Visible = False
                        .Columns("Pprice4").Visible = False

                        .Columns("Pqty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("Pprice_sum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pcost_sum").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                        .Columns("Pqty").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice_sum").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost_sum").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice1").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice2").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice3").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice4").DefaultCellStyle.Format = "#,##0.00"

                        .Columns("Pcode").HeaderText = "รหัสสินค้า"
                        .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                        .Columns("Pqty").HeaderText = "จำนวนคงเหลือ"
                        .Columns("Punit").HeaderText = "หน่วยนับ"
                        .Columns("Pprice_sum").HeaderText = "มูลค่าคงเหลือ"
                        .Columns("Pcost").HeaderText = "ต้นทุน"
                        .Columns("Pcost_sum").HeaderText = "ต้นทุนรวม"
                        ' Price headings come from PriceLevel entries 0 to 4, in the same order as
                        ' Pprice to Pprice4.
                        .Columns("Pprice").HeaderText = PriceLevel(0)
                        .Columns("Pprice1").HeaderText = PriceLevel(1)
                        .Columns("Pprice2").HeaderText = PriceLevel(2)
                        .Columns("Pprice3").HeaderText = PriceLevel(3)
                        .Columns("Pprice4").HeaderText = PriceLevel(4)

                        .Columns("Pprice_sum").Visible = False
                        .Columns("Pcost").Visible = False
                        .Columns("Pcost_sum").Visible = False

                        ' Rows whose summed balance is exactly 0 get red text, including while
                        ' selected, so sold-out items stand out in the list.
                        For rec = 0 To .RowCount - 1 Step 1
                            If CInt(.Rows(rec).Cells("Pqty").Value.ToString) = 0 Then
                                .Rows(rec).DefaultCellStyle.BackColor = Color.White
                                .Rows(rec).DefaultCellStyle.ForeColor = Color.FromArgb(208, 26, 26)
                                .Rows(rec).DefaultCellStyle.SelectionForeColor = Color.FromArgb(208, 26, 26)
                            End If
                        Next
                    End With
                Else
                    Dr.Close()
                    ' When nothing matches, the grid is emptied rather than left showing the
                    ' previous search.
                    dgvData.DataSource = Nothing
                    dgvData.Columns.Clear()
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    Private Sub Pcode_name_GotFocus(sender As Object, e As System.EventArgs) Handles Pcode_name.GotFocus
        ' The grey search hint sits in the box as real text. Gaining focus clears it and sets the
        ' dark text colour, and LostFocus puts it back if the box is left empty.
        If Pcode_name.Text.Trim = "ค้นหารหัส ชื่อสินค้า..." Then
            Pcode_name.Text = ""
            Pcode_name.ForeColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
    Private Sub Pcode_name_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Pcode_name.KeyPress
        ' Enter with a non-blank box runs the search on the trimmed text. Enter with a blank box
        ' does nothing.
        If e.KeyChar = Chr(13) Then
            If Pcode_name.Text.Trim = "" Then
            Else
                showProductPside(Pcode_name.Text.Trim)
            End If
        End If
    End Sub
    Private Sub Pcode_name_LostFocus(sender As Object, e As System.EventArgs) Handles Pcode_name.LostFocus
        If Pcode_name.Text.Trim = "" Then
            Pcode_name.Text = "ค้นหารหัส ชื่อสินค้า..."
            Pcode_name.ForeColor = Color.FromArgb(128, 128, 128)
        End If
    End Sub
    Private Sub Pcode_name_TextChanged(sender As Object, e As System.EventArgs) Handles Pcode_name.TextChanged
    End Sub
    Private Sub dgvData_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellContentClick
    End Sub
    Private Sub dgvData_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        ' Double-clicking adds a product only while Bsave is enabled, the same state in which
        ' print_bill refuses to print. Header clicks, where RowIndex is -1, are ignored.
        If Bsave.Enabled = False Then
        Else
            If e.RowIndex = -1 Then
            Else
                ' Items with a balance of 0 or less are not added. Instead the shared frmmsgbox_
                ' values are set, focus returns to Tbarcode, and frmMsgBox is shown topmost over
                ' frmBackground.
                If (CDbl(dgvData.CurrentRow.Cells("Pqty").Value) > 0) Then 'สินค้า
                Else
                    frmmsgbox_text = dgvData.CurrentRow.Cells("Pname1").Value.ToString & vbNewLine & vbNewLine & "(จำนวนคงเหลือ = 0)" & vbNewLine & vbNewLine & vbNewLine & "จำนวนไม่เพียงพอต่อการจำหน่าย กรุณาระบุจำนวนสินค้าใหม่อีกครั้ง"
                    frmmsgbox_ok_show = False
                    frmmsgbox_ok_number = 2
                    Tbarcode.Focus()
                    frmBackground.Show()
                    frmMsgBox.Show()
                    frmMsgBox.TopMost = True
                    Exit Sub
                End If
                If dgvData.RowCount > 0 Then 'สินค้า
                    ' The chosen code goes through Tbarcode, so product_to_sale receives the same
                    ' input as a scanned barcode.
                    Tbarcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
                    product_to_sale(Tbarcode.Text.Trim)
                End If
            End If
        End If
    End Sub
    Private Sub BrefreshProduct_Click(sender As System.Object, e As System.EventArgs) Handles BrefreshProduct.Click
        ' The hint text counts as an empty keyword, so refreshing without a search lists every
        ' product.
        showProductPside(If(Pcode_name.Text.Trim = "ค้นหารหัส ชื่อสินค้า...", "", Pcode_name.Text.Trim)) 'ค้นหาสินค้า
    End Sub
    ''' <summary>
    ''' Clips the control to a rectangle with 5-pixel rounded corners. Arcs and straight edges are
    ''' joined clockwise from the top-left. For a control 200 by 40, the top edge runs from x 5 to
    ''' 195 and the right edge from y 5 to 35. The previous Region is disposed only after the new
    ''' one is assigned, and the path is disposed at the end.
    ''' </summary>
    Private Sub BorderRadius5(obj As Control)
        Dim p As New System.Drawing.Drawing2D.GraphicsPath
        p.StartFigure()
        p.AddArc(New Rectangle(0, 0, 5, 5), 180, 90) 'มุนซ้ายบน
        p.AddLine(5, 0, obj.Width - 5, 0)
        p.AddArc(New Rectangle(obj.Width - 5, 0, 5, 5), -90, 90) 'มุนบนขวา
        p.AddLine(obj.Width, 5, obj.Width, obj.Height - 5)
        p.AddArc(New Rectangle(obj.Width - 5, obj.Height - 5, 5, 5), 0, 90) 'มุนขวาล่าง
        p.AddLine(obj.Width - 5, obj.Height, 5, obj.Height)
        p.AddArc(New Rectangle(0, obj.Height - 5, 5, 5), 90, 90) 'มุนล่างซ้าย
        p.CloseFigure()
        Dim oldRegion As Region = obj.Region
        obj.Region = New Region(p)
        If oldRegion IsNot Nothing Then oldRegion.Dispose()
        p.Dispose()
    End Sub
    Private Sub PanelProduct_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelProduct.Paint, BshowPproduct.Paint
        BorderRadius5(sender)
    End Sub
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        BshowPproduct.PerformClick()
    End Sub
    Private Sub BshowPproduct_Click(sender As System.Object, e As System.EventArgs) Handles BshowPproduct.Click
        ' Toggles the search panel. Opening it sends the toggle button behind it, focuses the
        ' search box and sizes the panel from the form width: on a form 1366 wide the panel
        ' becomes 348 wide. Closing it brings the button back in front and returns focus to
        ' Tbarcode.
        If PanelProduct.Visible = False Then
            PanelProduct.Visible = True
            BshowPproduct.SendToBack()
            Pcode_name.Focus()
            PanelProduct.Width = Me.Width - 1018
        Else
            PanelProduct.Visible = False
            BshowPproduct.BringToFront()
            Tbarcode.Focus()
        End If
    End Sub
    Private Sub Bsave_EnabledChanged(sender As Object, e As System.EventArgs) Handles Bsave.EnabledChanged
        ' While a bill is being entered the quantity is always editable. Price and discount are
        ' editable only when MCu31 is not "0". Once Bsave is disabled, all three columns are
        ' locked.
        If Bsave.Enabled = True Then
            dgvSale.Columns("Cqty").ReadOnly = False
            If MCu31 = "0" Then
                dgvSale.Columns("Cprice").ReadOnly = True
                dgvSale.Columns("Cdiscount").ReadOnly = True
            Else
                dgvSale.Columns("Cprice").ReadOnly = False
                dgvSale.Columns("Cdiscount").ReadOnly = False
            End If
        Else
            dgvSale.Columns("Cqty").ReadOnly = True
            dgvSale.Columns("Cprice").ReadOnly = True
            dgvSale.Columns("Cdiscount").ReadOnly = True
        End If
    End Sub
#End Region

#Region "Print"
    ''' <summary>
    ''' The document PrnDoc draws: 0 receipt, 1 delivery note, 2 tax invoice (also the slot of its
    ''' printer settings), and the next line it draws.
    ''' </summary>
    Dim print_kind As Integer
    Dim print_row As Integer

    ''' <summary>
    ''' Kind 1 gives the delivery note title and kind 2 the tax invoice heading from
    ''' Ctopic_bill_vat. Any other value falls through to the receipt heading, and print_no follows
    ''' the same mapping.
    ''' </summary>
    Function print_title(ByVal kind As Integer) As String
        If kind = 1 Then Return "ใบส่งของ"
        If kind = 2 Then Return Ctopic_bill_vat.Text
        Return HeadBillReceipt
    End Function

    Function print_no(ByVal kind As Integer) As String
        If kind = 1 Then Return TIV.Text
        If kind = 2 Then Return TTI.Text
        Return Tid.Text
    End Function

    ''' <summary>
    ''' Writes a document number of the saved bill into salelist (col SIV or STI).
    ''' </summary>
    Function save_bill_no(ByVal col As String, ByVal bill_no As String) As Boolean
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The column name is joined into the statement text, while the number and the bill
                ' id Sid (taken from Tid) are passed as parameters. Callers in this file pass only
                ' "SIV" or "STI".
                .CommandText = "UPDATE salelist SET " & col & "=@bill_no WHERE Sid=@Sid"
                .Parameters.AddWithValue("@bill_no", bill_no)
                .Parameters.AddWithValue("@Sid", Tid.Text)
                .ExecuteNonQuery()
            End With
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prints a document of the saved bill on the shop's printer settings of its kind (Printer_name,
    ''' Paper_size, Copy_type, Print_preview): a slip (paper 4 = 58 mm, 5 = 80 mm) through the slip
    ''' report, any other paper through PrnDoc. The delivery note takes its number (Bill_IV) the first
    ''' time it is printed; the tax invoice needs its number from Lsave_vat.
    ''' </summary>
    Sub print_bill(ByVal kind As Integer)
        ' Any of these three conditions stops printing: a bill still being edited (Bsave enabled),
        ' no bill id, or no lines in dgvSale.
        If Bsave.Enabled Or Tid.Text = "" Or dgvSale.RowCount < 1 Then
            MsgBox("ไม่มีบิลขายที่บันทึกแล้วสำหรับการพิมพ์", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        If kind = 2 And TTI.Text = "" Then
            MsgBox("กรุณาออกใบกำกับภาษีก่อนพิมพ์", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        If kind = 1 And TIV.Text = "" Then
            ' If next_bill_no returns "" or the update fails, TIV stays empty and nothing is
            ' printed. The next attempt to print the delivery note asks for a number again. Once
            ' TIV holds a number, it is reused on every later print.
            Dim iv_no As String = next_bill_no(Bill_IV, "SIV")
            If iv_no = "" OrElse save_bill_no("SIV", iv_no) = False Then Exit Sub
            TIV.Text = iv_no
        End If
        ' print_kind and stringTOTAL are set before either path runs, because PrnDoc_PrintPage
        ' reads both while drawing.
        print_kind = kind
        stringTOTAL = "(" & ThaiBaht(cell_num(Ttotal.Text)) & ")"
        Dim copies As Integer = 1
        ' Copy_type "1" gives two copies; any other value gives one.
        If Copy_type(kind) = "1" Then copies = 2
        Try
            If Paper_size(kind) = "4" Or Paper_size(kind) = "5" Then
                Dim crdreport As DSSALE = New DSSALE()
                ' qty_all is summed over every line first because each report row carries it. Each
                ' dtSlip58 row repeats the shop, title, number, date and totals next to one sale
                ' line. The quantity format "#,##0.##" shows 2.5 as "2.5" and 3 as "3".
                Dim qty_all As Double = 0
                For r As Integer = 0 To dgvSale.RowCount - 1
                    qty_all += cell_num(dgvSale.Rows(r).Cells("Cqty").Value)
                Next
                For r As Integer = 0 To dgvSale.RowCount - 1
                    crdreport.dtSlip58.Rows.Add(MTname, MTaddress1, MTaddress2, "โทรศัพท์  " & MTtel, "เลขประจำตัวผู้เสียภาษี  " & MTvat_no, print_title(kind), Tcus_name.Text, print_no(kind),
                                                dtpdate.Value.ToString(format_dateDMY, dten) & "  " & Ttime.Text, dgvSale.Rows(r).Cells("Cname").Value.ToString,
                                                cell_num(dgvSale.Rows(r).Cells("Cqty").Value).ToString("#,##0.##"), cell_num(dgvSale.Rows(r).Cells("Cpricesum").Value),
                                                cell_num(Tsum_row.Text), cell_num(Tdis.Text), cell_num(Tvat.Text), cell_num(Ttotal.Text), cell_num(Ttotal.Text), 0,
                                                stringTOTAL, dgvSale.RowCount.ToString, qty_all.ToString("#,##0.##"), Tuser.Text)
                Next
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument
                If Paper_size(kind) = "4" Then
                    report = New rptSlip58A4()
                Else
                    report = New rptSlip80A4()
                End If
                report.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
                report.SetDataSource(crdreport)
                report.PrintOptions.PrinterName = Printer_name(kind)
                report.SetParameterValue("ThankYou", Text_footer)
                ' With preview on, the report stays open and goes to the preview form. Otherwise
                ' it is printed and then closed and disposed, even if printing throws.
                If Print_preview(kind) = "1" Then
                    Dim crv As New rptfrmPreview
                    crv.crvPreview.ReportSource = report
                    crv.Show()
                Else
                    Try
                        report.PrintToPrinter(copies, False, 0, 0)
                    Finally
                        report.Close()
                        report.Dispose()
                    End Try
                End If
            Else
                With PrnDoc
                    .DocumentName = print_title(kind) & " " & print_no(kind)
                    ' An empty Printer_name keeps PrnDoc's current printer.
                    If Printer_name(kind) <> "" Then .PrinterSettings.PrinterName = Printer_name(kind)
                    .PrinterSettings.Copies = CShort(copies)
                    ' 2 is paper 9 x 5.5 inches, 3 is 9 x 11; any other is A4 (hundredths of an inch).
                    If Paper_size(kind) = "2" Then
                        .DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("9 x 5.5", 900, 550)
                    ElseIf Paper_size(kind) = "3" Then
                        .DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("9 x 11", 900, 1100)
                    Else
                        .DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("A4", 827, 1169)
                    End If
                End With
                ' print_row is reset so that the page handler starts from the first sale line.
                print_row = 0
                If Print_preview(kind) = "1" Then
                    PrnPreDlg.Document = PrnDoc
                    PrnPreDlg.ShowDialog()
                Else
                    PrnDoc.Print()
                End If
            End If
        Catch ex As Exception
            MsgBox(str_print_error & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the document print_kind of the bill on the screen: shop, title and number, customer,
    ''' the lines (as many pages as they take), the totals, the amount in words, remarks and seller.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage
        Dim g As Graphics = e.Graphics
        Dim x As Single = e.MarginBounds.Left
        Dim x_end As Single = e.MarginBounds.Right
        Dim y As Single = e.MarginBounds.Top
        ' h is the line step used everywhere on the page: the height of font9 plus 3.
        Dim h As Single = font9.GetHeight(g) + 3
        Dim right_align As New StringFormat With {.Alignment = StringAlignment.Far}
        g.DrawString(MTname, font8B, Brushes.Black, x, y)
        g.DrawString(print_title(print_kind), font8B, Brushes.Black, x_end, y, right_align)
        y += h
        g.DrawString(MTaddress1 & " " & MTaddress2, font8, Brushes.Black, x, y)
        g.DrawString("เลขที่: " & print_no(print_kind), font8, Brushes.Black, x_end, y, right_align)
        y += h
        g.DrawString("โทรศัพท์ " & MTtel & "   เลขประจำตัวผู้เสียภาษี " & MTvat_no, font8, Brushes.Black, x, y)
        g.DrawString("วันที่: " & dtpdate.Value.ToString(format_dateDMY, dten), font8, Brushes.Black, x_end, y, right_align)
        y += h * 1.5F
        g.DrawString("ลูกค้า: " & Tcus_name.Text & "   " & Tcus_address1.Text & " " & Tcus_address2.Text & "   " & Tcus_tel.Text, font8, Brushes.Black, x, y)
        y += h
        ' Only the tax invoice prints the customer's tax id and the sale bill it refers to, which
        ' pushes the table one line lower.
        If print_kind = 2 Then
            g.DrawString("เลขประจำตัวผู้เสียภาษี: " & Tcus_tax_id.Text & "   อ้างอิงบิลขาย: " & Tid.Text, font8, Brushes.Black, x, y)
            y += h
        End If
        ' Columns: code, name, then quantity, unit, price, discount and amount ending at these x.
        Dim w As Single = x_end - x
        ' Each entry is the right edge where a column's text ends, and the headings and values are
        ' drawn right-aligned to it. For example, with x 50 and w 700, quantity ends at 470, unit
        ' at 526, price at 610, discount at 680 and amount at 750. The code starts at x, and the
        ' name starts at x + 0.15w, which is 155.
        Dim col_end() As Single = {x + w * 0.6F, x + w * 0.68F, x + w * 0.8F, x + w * 0.9F, x_end}
        g.DrawLine(Pens.Black, x, y, x_end, y)
        g.DrawString("รหัสสินค้า", font8B, Brushes.Black, x, y)
        g.DrawString("รายการ", font8B, Brushes.Black, x + w * 0.15F, y)
        Dim heads() As String = {"จำนวน", "หน่วย", "ราคา/หน่วย", "ส่วนลด", "จำนวนเงิน"}
        For c As Integer = 0 To 4
            g.DrawString(heads(c), font8B, Brushes.Black, col_end(c), y, right_align)
        Next
        y += h
        g.DrawLine(Pens.Black, x, y, x_end, y)
        Do While print_row < dgvSale.RowCount
            ' The totals need about nine lines under the last line of items.
            If y + h * 10 > e.MarginBounds.Bottom And print_row > 0 Then
                e.HasMorePages = True
                Exit Sub
            End If
            With dgvSale.Rows(print_row)
                g.DrawString(.Cells("Ccode").Value.ToString, font8, Brushes.Black, x, y)
                ' A serial number, when the line has one, is appended to the name in brackets.
                g.DrawString(.Cells("Cname").Value.ToString & If(Convert.ToString(.Cells("Cserial").Value) <> "", " (S/N " & .Cells("Cserial").Value.ToString & ")", ""), font8, Brushes.Black, x + w * 0.15F, y)
                Dim vals() As String = {cell_num(.Cells("Cqty").Value).ToString("#,##0.##"), Convert.ToString(.Cells("Cunit").Value), cell_num(.Cells("Cprice").Value).ToString("#,##0.00"),
                                        cell_num(.Cells("Cdiscount").Value).ToString("#,##0.00"), cell_num(.Cells("Cpricesum").Value).ToString("#,##0.00")}
                For c As Integer = 0 To 4
                    g.DrawString(vals(c), font8, Brushes.Black, col_end(c), y, right_align)
                Next
            End With
            y += h
            print_row += 1
        Loop
        g.DrawLine(Pens.Black, x, y, x_end, y)
        Dim dis_text As String = "ส่วนลด"
        ' The discount label shows the rate only when dis_type matches DisType(0).
        If dis_type.Text = DisType(0) Then dis_text &= " " & Tdis_rate.Text & "%"
        Dim vat_text As String = "ภาษีมูลค่าเพิ่ม " & Tvat_rate.Text & "%"
        If RvatIn.Checked Then vat_text &= " (รวมในราคาสินค้า)"
        ' Labels are drawn right-aligned at the end of the discount column and values at the right
        ' margin. On the last row, the grand total, the value is bold and the amount in words is
        ' drawn at the left on the same line.
        Dim totals(,) As String = {{"รวมเงิน", sum_all_list.ToString("#,##0.00")}, {dis_text, Tdis.Text}, {"ยอดหลังหักส่วนลด", Tsum_row.Text},
                                   {vat_text, Tvat.Text}, {"รวมเงินทั้งสิ้น", Ttotal.Text}}
        For t As Integer = 0 To 4
            g.DrawString(totals(t, 0), font8, Brushes.Black, col_end(3), y, right_align)
            g.DrawString(totals(t, 1), If(t = 4, font8B, font8), Brushes.Black, x_end, y, right_align)
            If t = 4 Then g.DrawString(stringTOTAL, font8B, Brushes.Black, x, y)
            y += h
        Next
        y += h / 2
        ' Blank remark lines are skipped, so they take no space.
        For Each re As String In New String() {Tre1.Text, Tre2.Text, Tre3.Text}
            If re <> "" Then
                g.DrawString(re, font8, Brushes.Black, x, y)
                y += h
            End If
        Next
        g.DrawString("พนักงานขาย: " & Tuser.Text, font8, Brushes.Black, x, y)
        e.HasMorePages = False
        ' print_row goes back to 0 after the last page, so a later run of the same document, such
        ' as printing from the preview dialog, starts from the first line again.
        print_row = 0
    End Sub

    Private Sub bttnprintReceipt_Click(sender As Object, e As EventArgs) Handles bttnprintReceipt.Click
        print_bill(0)
    End Sub

    Private Sub bttnprintSend_Click(sender As Object, e As EventArgs) Handles bttnprintSend.Click
        print_bill(1)
    End Sub

    Private Sub BprintTax_Click(sender As Object, e As EventArgs) Handles BprintTax.Click
        print_bill(2)
    End Sub

    ''' <summary>
    ''' Issues the tax invoice of the saved bill: its number (Bill_TI, in the program's numbering)
    ''' goes into salelist.STI once; then the tax invoice panel opens.
    ''' </summary>
    Private Sub Lsave_vat_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lsave_vat.LinkClicked
        ' The same saved-bill check as print_bill. Confirmation and numbering happen only while
        ' TTI is empty, and a bill that already has a number opens the panel directly.
        If Bsave.Enabled Or Tid.Text = "" Or dgvSale.RowCount < 1 Then
            MsgBox("ไม่มีบิลขายที่บันทึกแล้วสำหรับการออกใบกำกับภาษี", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        If TTI.Text = "" Then
            If MsgBox("ต้องการออกใบกำกับภาษีสำหรับบิลขายเลขที่ " & Tid.Text & " ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.No Then Exit Sub
            Dim ti_no As String = next_bill_no(Bill_TI, "STI")
            ' If no number is obtained or stored, TTI stays empty and the panel does not open.
            If ti_no = "" OrElse save_bill_no("STI", ti_no) = False Then Exit Sub
            TTI.Text = ti_no
        End If
        Bopen_Panel2.PerformClick()
    End Sub

    Private Sub Bopen_Panel2_Click(sender As Object, e As EventArgs) Handles Bopen_Panel2.Click
        Pprint2.Visible = True
        Pprint2.BringToFront()
    End Sub

    Private Sub Bclose_panel2_Click(sender As Object, e As EventArgs) Handles Bclose_panel2.Click
        ' Closing the tax invoice panel brings Pprint1 to the front in its place.
        Pprint2.Visible = False
        Pprint1.BringToFront()
    End Sub
#End Region

#Region "CashDrawer"
    ''' <summary>
    ''' Kicks the cash drawer on the port the settings name (CashPortName, a COM or USB serial port):
    ''' ESC p 0 with pulse times 25 and 250.
    ''' </summary>
    Sub open_cashdrawer()
        ' These bytes are written unchanged, first to the serial port and, if that fails on a
        ' /dev/ path, to the device file.
        Dim kick() As Byte = {27, 112, 0, 25, 250}
        Try
            Try
                ' The serial port is opened with its default settings, and Using disposes it even
                ' if Open or Write throws.
                Using port As New System.IO.Ports.SerialPort(CashPortName)
                    port.Open()
                    port.Write(kick, 0, kick.Length)
                    port.Close()
                End Using
            Catch ex As System.IO.IOException When CashPortName.StartsWith("/dev/")
                ' Mono cannot set the modem lines of a pseudo-terminal: its device file takes the bytes.
                Using dev As New System.IO.FileStream(CashPortName, System.IO.FileMode.Open, System.IO.FileAccess.Write)
                    dev.Write(kick, 0, kick.Length)
                End Using
            End Try
        Catch ex As Exception
            MsgBox("ไม่สามารถเปิดลิ้นชักเก็บเงินได้ " & ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
        End Try
    End Sub

    Private Sub BopenCashD_Click(sender As Object, e As EventArgs) Handles BopenCashD.Click
        Call open_cashdrawer()
        ' Focus returns to Tbarcode so that the next scan goes straight into the sale.
        Tbarcode.Focus()
    End Sub
#End Region

End Class
