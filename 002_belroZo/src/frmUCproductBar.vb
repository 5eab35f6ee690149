''' <summary>
''' Side product list of frmStockIn (the host puts it in PanelUCproduct and sets Pro_to_StockIn).
''' Pcode_name searches by code or name; a double-click adds the product as a new line of the host's
''' grid at quantity 1 and the product's cost.
''' </summary>
Public Class frmUCproductBar
    ''' <summary>
    ''' The connection opens at Load, showProductPside reopens it whenever it is not open, and
    ''' Disposed closes it.
    ''' </summary>
    Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
    Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
    Dim Dr As MySql.Data.MySqlClient.MySqlDataReader
    ''' <summary>
    ''' The placeholder sits in the search box as real text, shown in grey, so code compares against
    ''' it to tell an empty search from a typed one.
    ''' </summary>
    Dim PlaceHolderSrc As String = "ค้นหารหัส ชื่อสินค้า..."

    Private Sub frmUCproductBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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

    Private Sub frmUCproductBar_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Sub showProductPside(ByVal pside_keyword As String)
        Try
            ' This covers a failed open at Load or a connection that has since closed.
            If Conn.State <> ConnectionState.Open Then
                Conn.ConnectionString = strconn
                Conn.Open()
            End If
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Because stocklog is inner-joined, a product with no stock log rows is not
                ' listed. Pqty sums the balances of all its lots, so lots of 3 and 2.5 show as
                ' 5.50. A product whose type_id has no producttype row is dropped as well.
                .CommandText = "SELECT p.Pcode, pt.type_name, p.Pname1, Sum(sl.Pqty_balance) AS Pqty, p.Punit, p.Pcost " &
                               "FROM (product p INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) INNER JOIN producttype pt ON p.type_id = pt.type_id " &
                               "WHERE p.Pcode LIKE @pside_keyword OR p.Pname1 LIKE @pside_keyword " &
                               "GROUP BY p.Pcode, pt.type_name, p.Pname1, p.Punit, p.Pcost ORDER BY p.Pcode"
                ' Wildcards on both sides let the keyword match anywhere in the code or the first
                ' name.
                .Parameters.AddWithValue("@pside_keyword", "%" & pside_keyword & "%")
                Dr = .ExecuteReader
                Dim dt As New DataTable
                dt.Load(Dr)
                Dr.Close()
                With dgvData
                    .DataSource = dt
                    ' type_name and Pcost stay in the table, only hidden from view.
                    .Columns("type_name").Visible = False
                    .Columns("Pcost").Visible = False
                    .Columns("Pcode").HeaderText = "รหัสสินค้า"
                    .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                    .Columns("Pqty").HeaderText = "จำนวนคงเหลือ"
                    .Columns("Punit").HeaderText = "หน่วยนับ"
                    ' The format changes only how Pqty is displayed, not the value held in the
                    ' table.
                    .Columns("Pqty").DefaultCellStyle.Format = "#,##0.00"
                    .Columns("Pqty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End With
            End With
        Catch ex As Exception
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Pcode_name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pcode_name.GotFocus
        ' Focus clears the placeholder and switches to the darker colour used for typed text.
        If Pcode_name.Text.Trim = PlaceHolderSrc Then
            Pcode_name.Text = ""
            Pcode_name.ForeColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub

    Private Sub Pcode_name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pcode_name.LostFocus
        ' A box left blank gets the grey placeholder back.
        If Pcode_name.Text.Trim = "" Then
            Pcode_name.Text = PlaceHolderSrc
            Pcode_name.ForeColor = Color.FromArgb(128, 128, 128)
        End If
    End Sub

    Private Sub Pcode_name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Pcode_name.KeyPress
        ' Chr(13) is the Enter key; a blank box starts no search.
        If e.KeyChar = Chr(13) Then
            If Pcode_name.Text.Trim <> "" Then showProductPside(Pcode_name.Text.Trim)
        End If
    End Sub

    Private Sub BrefreshProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrefreshProduct.Click
        ' While the placeholder shows, refresh searches with no keyword, so only the wildcards
        ' remain.
        If Pcode_name.Text.Trim = PlaceHolderSrc Then
            showProductPside("")
        Else
            showProductPside(Pcode_name.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' The shared flags choose the target in a fixed order: quotation, then purchase order, then
    ''' stock-in. With none of them set, a double-click does nothing.
    ''' </summary>
    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        If Pro_to_QU Then
            ' FindForm returns the form that holds this control. When that is not a frmQU, the
            ' default instance is used instead, and the PO and stock-in branches below do the
            ' same.
            Dim qu As frmQU = TryCast(Me.FindForm, frmQU)
            If qu Is Nothing Then qu = frmQU
            qu.product_to_QU(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
            Exit Sub
        End If
        If Pro_to_PO Then
            Dim po As frmPO = TryCast(Me.FindForm, frmPO)
            If po Is Nothing Then po = frmPO
            po.product_to_PO(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
            Exit Sub
        End If
        If Pro_to_StockIn = False Then Exit Sub
        Dim host As frmStockIn = TryCast(Me.FindForm, frmStockIn)
        If host Is Nothing Then host = frmStockIn
        ' The host adds nothing while its Bsave is disabled.
        host.product_to_stockin(dgvData.CurrentRow.Cells("Pcode").Value.ToString)
    End Sub
End Class
