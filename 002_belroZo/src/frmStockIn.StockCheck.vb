' Compares each line of the stock-in grid against the stocklog table and colours each line by the
' result. It also opens the product picker panel, recalculates prices when grid rows are added,
' and rounds the corners of the form's buttons and panel. check_compare_qty reuses the form-level
' Conn, Cmd and Dr, so Conn must already be open when it runs. The show_warn_lot flag carries the
' outcome from both passes to the warning panel.
Imports MySql.Data.MySqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Drawing2D

Partial Public Class frmStockIn
    Inherits System.Windows.Forms.Form

    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    Dim Dr As MySqlDataReader
    ''' <summary>
    ''' Set by either pass of check_compare_qty when any line lacks a stocklog row or has a
    ''' differing quantity; it is reset at the start of each check.
    ''' </summary>
    Dim show_warn_lot As Boolean
    '========= UC productbar

    Dim frmUCpro As New frmUCproductBar


#Region "ตรวจสอบจำนวนที่ Stock balance คงเหลือ ใน stocklog"
    ''' <summary>
    ''' Runs in two passes. The first collects the stocklog balance for each grid line's code and
    ''' lot. The second colours each line: dark blue if the quantity equals the balance, red if it
    ''' differs. Lines with no stocklog row are marked orange in the first pass and are not touched
    ''' by the second.
    ''' </summary>
    Public Sub check_compare_qty()
        Try
            show_warn_lot = False
            Dim dt_stocklog As New DataTable
            dt_stocklog.Clear()
            dt_stocklog.Columns.Add("code")
            dt_stocklog.Columns.Add("qty_in")
            dt_stocklog.Columns.Add("qty_balance")
            dt_stocklog.Columns.Add("lot")
            Dim ar As Integer
            For ar = 0 To dgvData.RowCount - 1
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    ' One query per grid line, filtered by product code and lot id.
                    .CommandText = "Select Pcode, Pqty_in, Pqty_balance From stocklog where Pcode=@Pcode and Plot_id=@Plot_id"
                    .Parameters.AddWithValue("@Pcode", dgvData.Rows(ar).Cells("Ccode").Value.ToString)
                    .Parameters.AddWithValue("@Plot_id", dgvData.Rows(ar).Cells("Clot_id").Value.ToString)
                    Dr = .ExecuteReader
                    If Dr.HasRows Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close()
                        ' Only the first returned row is kept, tagged with the grid's lot id so
                        ' the second pass can match on it.
                        dt_stocklog.Rows.Add(dt.Rows(0).Item("Pcode").ToString, dt.Rows(0).Item("Pqty_in").ToString, dt.Rows(0).Item("Pqty_balance").ToString, dgvData.Rows(ar).Cells("Clot_id").Value.ToString)
                    Else
                        Dr.Close()
                        dgvData.Rows(ar).DefaultCellStyle.ForeColor = Color.Orange
                        dgvData.Rows(ar).DefaultCellStyle.SelectionForeColor = Color.Orange
                        show_warn_lot = True
                    End If
                End With
            Next
            ' A line appears here only if its stocklog row was found, e.g. code A lot 2 with
            ' quantity 10 against balance 8 turns red.
            Dim ar2, ac2 As Integer
            ' This pass matches on code and lot, so two lines of one product each meet their own lot.
            For ar2 = 0 To dgvData.RowCount - 1
                For ac2 = 0 To dt_stocklog.Rows.Count - 1
                    If dgvData.Rows(ar2).Cells("Ccode").Value.ToString = dt_stocklog.Rows(ac2)("code").ToString And dgvData.Rows(ar2).Cells("Clot_id").Value.ToString = dt_stocklog.Rows(ac2)("lot").ToString Then
                        ' The values are compared as numbers, so 10 against 10.00 is a match.
                        If num_value(dgvData.Rows(ar2).Cells("Cqty").Value) = num_value(dt_stocklog.Rows(ac2)("qty_balance")) Then
                            dgvData.Rows(ar2).DefaultCellStyle.ForeColor = Color.FromArgb(0, 0, 64)
                            dgvData.Rows(ar2).DefaultCellStyle.SelectionForeColor = Color.FromArgb(0, 0, 64)
                        Else
                            dgvData.Rows(ar2).DefaultCellStyle.ForeColor = Color.Red
                            dgvData.Rows(ar2).DefaultCellStyle.SelectionForeColor = Color.Red
                            show_warn_lot = True
                        End If
                    End If
                Next
            Next
            ' Any orange or red line opens the warning panel at a fixed height and triggers the
            ' Bcancel button's Click handlers.
            If show_warn_lot Then
                PstockWarning.Visible = True
                PstockWarning.Height = 126
                Bcancel.PerformClick()
            End If
        Catch ex As Exception
            ' A null cell value or a failed query ends the whole check here, so later lines stay
            ' uncoloured.
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
#End Region

    Private Sub Bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclose.Click
        PstockWarning.Visible = False
    End Sub

    ''' <summary>
    ''' Each added row triggers cal_price; any exception it throws is discarded so adding rows is
    ''' not interrupted.
    ''' </summary>
    Private Sub dgvData_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvData.RowsAdded
        Try
            If dgvData.RowCount > 0 Then
                cal_price()
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "BshowPproduct_Click"
    ''' <summary>
    ''' Docks the shared product picker control into the panel. The Pro_to_* flags are set so that,
    ''' among these, only Pro_to_StockIn is True.
    ''' </summary>
    Private Sub BshowPproduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BshowPproduct.Click
        PanelUCproduct.Visible = True
        PanelUCproduct.Width = Me.Width - 1018
        PanelUCproduct.Controls.Add(frmUCpro)
        frmUCpro.Width = PanelUCproduct.Width
        frmUCpro.Dock = DockStyle.Fill
        BshowPproduct.SendToBack()
        frmUCpro.Pcode_name.Focus()
        Pro_to_sale = False
        Pro_to_PO = False
        Pro_to_StockIn = True
        Pro_to_QU = False
        Pro_to_Barcode = False
        Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False
    End Sub
#End Region

#Region "Function BorderRadius5"
    ''' <summary>
    ''' Builds a closed path of four 5-pixel corner arcs joined by straight edges, then clips the
    ''' control to it. For a 100×30 control, the arcs sit at (0,0), (95,0), (95,25) and (0,25). The
    ''' previous region is disposed only after the new one is assigned.
    ''' </summary>
    Private Sub BorderRadius5(ByVal obj As Control)
        With obj
            Dim path As New Drawing2D.GraphicsPath
            path.StartFigure()
            path.AddArc(New Rectangle(0, 0, 5, 5), 180, 90)
            path.AddLine(5, 0, .Width - 5, 0)
            path.AddArc(New Rectangle(.Width - 5, 0, 5, 5), -90, 90)
            path.AddLine(.Width, 5, .Width, .Height - 5)
            path.AddArc(New Rectangle(.Width - 5, .Height - 5, 5, 5), 0, 90)
            path.AddLine(.Width - 5, .Height, 5, .Height)
            path.AddArc(New Rectangle(0, .Height - 5, 5, 5), 90, 90)
            path.CloseFigure()
            Dim oldRegion As Region = .Region
            .Region = New Region(path)
            If oldRegion IsNot Nothing Then oldRegion.Dispose()
            path.Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Reapplies the rounded region on every paint of the listed buttons and panel, so the shape
    ''' follows any size change.
    ''' </summary>
    Private Sub PanelUCproduct_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
                                     Badd.Paint, _
                                     Badd_Row.Paint, _
                                     Badd_PO.Paint, _
                                     Bedit.Paint, _
                                     Bdel.Paint, _
                                     Bsave.Paint, _
                                     Bprint.Paint, _
                                     Bcancel.Paint, _
                                     BshowPproduct.Paint, _
                                     PanelUCproduct.Paint
        BorderRadius5(sender)
    End Sub
#End Region

End Class
