Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Threading 'Thread

Partial Public Class frmSale
    Inherits System.Windows.Forms.Form

    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    Dim Dr As MySqlDataReader

    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "QtyWarning"
    ''' <summary>
    ''' A vertical gradient from fully transparent white at the top to light gray at the bottom.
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
    End Sub
    ''' <summary>
    ''' Focus goes back to the barcode box so scanning can continue.
    ''' </summary>
    Private Sub BcloseQtyWarning_Click(sender As System.Object, e As System.EventArgs) Handles BcloseQtyWarning.Click
        PanelQtyWarning.Visible = False
        Tbarcode.Focus()
    End Sub
    ''' <summary>
    ''' The close button gets focus so Enter or Space can close the warning. Any error here is
    ''' ignored.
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
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    ''' <summary>
    ''' The cursor offset from the panel corner is kept so that the panel does not jump to the
    ''' cursor when dragging starts.
    ''' </summary>
    Private Sub LtitleQtyWarning_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseDown
        drag = True
        mousex = MousePosition.X - PanelQtyWarning.Left
        mousey = MousePosition.Y - PanelQtyWarning.Top
    End Sub
    Private Sub LtitleQtyWarning_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseMove
        If drag Then
            ' Example: Left 100 and cursor X 130 give offset 30, so moving the cursor to 200 puts
            ' Left at 170.
            PanelQtyWarning.Top = MousePosition.Y - mousey
            PanelQtyWarning.Left = MousePosition.X - mousex
            ' These lines keep the whole panel inside the form's outer Width and Height.
            If PanelQtyWarning.Top < 0 Then PanelQtyWarning.Top = 0
            If PanelQtyWarning.Left < 0 Then PanelQtyWarning.Left = 0
            If PanelQtyWarning.Top > Me.Height - PanelQtyWarning.Height Then PanelQtyWarning.Top = Me.Height - PanelQtyWarning.Height
            If PanelQtyWarning.Left > Me.Width - PanelQtyWarning.Width Then PanelQtyWarning.Left = Me.Width - PanelQtyWarning.Width
        End If
    End Sub
    Private Sub LtitleQtyWarning_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LtitleQtyWarning.MouseUp
        drag = False
    End Sub
    Private Sub PanelQtyWarning_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelQtyWarning.Paint, PanelBodyPanelQtyWarning.Paint, Lqtyunit.Paint
        BorderRadius(sender)
    End Sub
#End Region

#Region "PanelFind"
    Public Sub showProductPside(ByVal pside_keyword As String) 'ค้นหา
        db_conn_now()
        Try

            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn

                ' The inner join with stocklog leaves out products that have no stocklog rows.
                ' Rows with Pnosale other than NULL or '0' are also left out. Pprice_sum adds
                ' price times each balance, e.g. price 10 with balances 3 and 2 gives 50.
                .CommandText = "SELECT DISTINCTROW p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, sum(p.Pprice * sl.Pqty_balance) AS Pprice_sum, p.Pcost, sum(sl.Pcost * sl.Pqty_balance) AS Pcost_sum, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion " &
                               "FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id " &
                               "GROUP BY p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion, p.Pnosale " &
                               "HAVING (((p.Pcode) LIKE @pside_keyword OR (p.Pname1) LIKE @pside_keyword)) AND (p.Pnosale IS NULL OR p.Pnosale='0') " &
                               "ORDER BY p.type_id"
                ' The keyword is wrapped in % for a substring match, and the same parameter serves
                ' both the code and the name test.
                .Parameters.AddWithValue("@pside_keyword", "%" & pside_keyword & "%")

                ' The reader is closed in both branches so that Conn can run another command
                ' afterwards.
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim DtB As New DataTable
                    DtB.Clear()
                    DtB.Load(Dr)
                    Dr.Close()
                    With dgvData
                        ' Old columns are cleared before binding so settings from an earlier
                        ' result are not kept.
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
                        ' Price headers come from PriceLevel by index, 0 for Pprice up to 4 for
                        ' Pprice4.
                        .Columns("Pprice").HeaderText = PriceLevel(0)
                        .Columns("Pprice1").HeaderText = PriceLevel(1)
                        .Columns("Pprice2").HeaderText = PriceLevel(2)
                        .Columns("Pprice3").HeaderText = PriceLevel(3)
                        .Columns("Pprice4").HeaderText = PriceLevel(4)

                        ' The value and cost totals are loaded but kept hidden on this screen.
                        .Columns("Pprice_sum").Visible = False
                        .Columns("Pcost").Visible = False
                        .Columns("Pcost_sum").Visible = False

                        For rec = 0 To .RowCount - 1 Step 1
                            ' A row is marked red when CInt of its balance is 0, so a fractional
                            ' balance that rounds to 0 (for example 0.4) is marked as well.
                            If CInt(.Rows(rec).Cells("Pqty").Value.ToString) = 0 Then
                                .Rows(rec).DefaultCellStyle.BackColor = Color.White
                                .Rows(rec).DefaultCellStyle.ForeColor = Color.FromArgb(208, 26, 26)
                                .Rows(rec).DefaultCellStyle.SelectionForeColor = Color.FromArgb(208, 26, 26)
                            End If
                        Next
                    End With
                Else
                    ' With no match the grid is emptied, so results from an earlier search do not
                    ' stay on screen.
                    Dr.Close()
                    dgvData.DataSource = Nothing
                    dgvData.Columns.Clear()
                End If
            End With
        Catch ex As Exception
            ' Search errors are only shown to the user and are not passed on.
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    Private Sub Pcode_name_GotFocus(sender As Object, e As System.EventArgs) Handles Pcode_name.GotFocus
        ' The box is cleared only when it holds exactly the placeholder, so a real keyword is
        ' kept.
        If Pcode_name.Text.Trim = "ค้นหารหัส ชื่อสินค้า..." Then
            Pcode_name.Text = ""
            Pcode_name.ForeColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
    Private Sub Pcode_name_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Pcode_name.KeyPress
        ' Enter starts the search, and an empty box is ignored.
        If e.KeyChar = Chr(13) Then
            If Pcode_name.Text.Trim = "" Then
            Else
                showProductPside(Pcode_name.Text.Trim)
            End If
        End If
    End Sub
    Private Sub Pcode_name_LostFocus(sender As Object, e As System.EventArgs) Handles Pcode_name.LostFocus
        ' An empty box gets the gray placeholder back when it loses focus.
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
        ' While Bsave is disabled a double-click does nothing, which matches the read-only sale
        ' columns set in Bsave_EnabledChanged.
        If Bsave.Enabled = False Then
        Else
            ' RowIndex -1 is the header row.
            If e.RowIndex = -1 Then
            Else
                ' Only a product with a balance above 0 goes into the sale; otherwise the shared
                ' message form is shown and nothing is added.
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
                    ' The product code goes through Tbarcode, so product_to_sale gets the same
                    ' trimmed code as a scanned barcode.
                    Tbarcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
                    product_to_sale(Tbarcode.Text.Trim)
                End If
            End If
        End If
    End Sub
    Private Sub BrefreshProduct_Click(sender As System.Object, e As System.EventArgs) Handles BrefreshProduct.Click
        showProductPside(Pcode_name.Text.Trim) 'ค้นหาสินค้า
    End Sub
    ''' <summary>
    ''' This sets the control's region to a rectangle with rounded corners of 5 pixels. Because it
    ''' runs on Paint, the region follows any size change.
    ''' </summary>
    Private Sub BorderRadius5(obj As Control)
        Dim ctrl As Control
        ctrl = DirectCast(obj, Control)
        Dim p As New System.Drawing.Drawing2D.GraphicsPath
        p.StartFigure()
        p.AddArc(New Rectangle(0, 0, 5, 5), 180, 90) 'มุนซ้ายบน
        p.AddLine(5, 0, ctrl.Width - 5, 0)
        p.AddArc(New Rectangle(ctrl.Width - 5, 0, 5, 10), -90, 90) 'มุนบนขวา
        p.AddLine(ctrl.Width, 5, ctrl.Width, ctrl.Height - 5)
        p.AddArc(New Rectangle(ctrl.Width - 5, ctrl.Height - 5, 5, 5), 0, 90) 'มุนขวาล่าง
        p.AddLine(ctrl.Width - 5, ctrl.Height, 5, ctrl.Height)
        p.AddArc(New Rectangle(0, ctrl.Height - 5, 5, 5), 90, 90) 'มุนล่างซ้าย
        p.CloseFigure()
        ctrl.Region = New Region(p)
    End Sub
    Private Sub PanelProduct_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelProduct.Paint, BshowPproduct.Paint
        BorderRadius5(sender)
    End Sub
    ''' <summary>
    ''' A click on the picture acts the same as a click on BshowPproduct.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        BshowPproduct.PerformClick()
    End Sub
    Private Sub BshowPproduct_Click(sender As System.Object, e As System.EventArgs) Handles BshowPproduct.Click
        If PanelProduct.Visible = False Then
            PanelProduct.Visible = True
            ' The toggle button goes behind the open panel and comes back to the front when the
            ' panel is hidden.
            BshowPproduct.SendToBack()
            Pcode_name.Focus()
            ' The panel takes the form width minus 1018, e.g. a form 1366 wide gives 348.
            PanelProduct.Width = Me.Width - 1018
        Else
            PanelProduct.Visible = False
            BshowPproduct.BringToFront()
            Tbarcode.Focus()
        End If
    End Sub
    Private Sub Bsave_EnabledChanged(sender As Object, e As System.EventArgs) Handles Bsave.EnabledChanged
        ' Qty can be edited whenever Bsave is enabled. Price and discount can be edited only when
        ' MCu31 is not "0".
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
            ' With Bsave disabled all three sale columns are locked.
            dgvSale.Columns("Cqty").ReadOnly = True
            dgvSale.Columns("Cprice").ReadOnly = True
            dgvSale.Columns("Cdiscount").ReadOnly = True
        End If
    End Sub
#End Region

End Class
