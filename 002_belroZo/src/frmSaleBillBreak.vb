''' <summary>
''' Held bills of frmSale (up to five slots: Flag_BillBreak, BillBreak_cus_id/_cus_name and
''' BillBreak_dt1..5, filled by frmSale's BbillBreak). Brecall puts the selected bill back into the
''' open sale and frees its slot.
''' </summary>
Public Class frmSaleBillBreak

    Private Sub frmSaleBillBreak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = program_name
        show_billbreak()
    End Sub

    Function BillBreak_dt(ByVal slot As Integer) As DataTable
        Select Case slot
            Case 0 : Return BillBreak_dt1
            Case 1 : Return BillBreak_dt2
            Case 2 : Return BillBreak_dt3
            Case 3 : Return BillBreak_dt4
            Case Else : Return BillBreak_dt5
        End Select
    End Function

    Sub show_billbreak()
        Dim dt As New DataTable
        dt.Columns.Add("slot")
        dt.Columns.Add("cus_id")
        dt.Columns.Add("cus_name")
        dt.Columns.Add("qty")
        dt.Columns.Add("total")
        For i As Integer = 0 To 4
            If Flag_BillBreak(i) = "1" Then
                Dim total As Double = 0
                For Each r As DataRow In BillBreak_dt(i).Rows
                    If IsNumeric(CommaCut(r("Cpricesum").ToString)) Then total += CDbl(CommaCut(r("Cpricesum").ToString))
                Next
                dt.Rows.Add((i + 1).ToString, BillBreak_cus_id(i), BillBreak_cus_name(i), BillBreak_dt(i).Rows.Count.ToString, total.ToString("#,##0.00"))
            End If
        Next
        With dgvData
            .DataSource = dt
            .Columns("slot").HeaderText = "บิลที่"
            .Columns("cus_id").HeaderText = "รหัสลูกค้า"
            .Columns("cus_name").HeaderText = "ชื่อลูกค้า"
            .Columns("qty").HeaderText = "จำนวนรายการ"
            .Columns("total").HeaderText = "ยอดรวม"
            .Columns("slot").Width = 60
            .Columns("cus_name").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns("qty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With
    End Sub

    Sub recall_bill()
        If dgvData.CurrentRow Is Nothing Then Exit Sub
        ' An enabled Bopen on the sale screen means no sale is open.
        If frmSale.Bopen.Enabled Then
            MsgBox("กรุณาเปิดบิลขายก่อนเรียกรายการพักบิล", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        If frmSale.dgvSale.RowCount > 0 Then
            MsgBox("มีรายการสินค้าอยู่ในบิลขาย กรุณาพักบิลหรือลบรายการก่อนเรียกรายการพักบิล", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        Dim slot As Integer = CInt(dgvData.CurrentRow.Cells("slot").Value) - 1
        Dim dt As DataTable = BillBreak_dt(slot)
        ' The held table has the sale grid's 15 column names, so values go back cell by cell; the
        ' quantities and amounts, held as text, go back as the numbers product_to_sale put in.
        Dim nums() As String = {"Cqty", "Cprice", "Cdiscount", "Cpricesum", "Chave", "Ccost", "Ccostsum"}
        With frmSale.dgvSale
            For Each r As DataRow In dt.Rows
                Dim n As Integer = .Rows.Add()
                For Each col As DataColumn In dt.Columns
                    .Rows(n).Cells(col.ColumnName).Value = If(nums.Contains(col.ColumnName), CObj(frmSale.cell_num(r(col.ColumnName))), r(col.ColumnName))
                Next
            Next
        End With
        frmSale.Tcus_id.Text = BillBreak_cus_id(slot)
        frmSale.Tcus_name.Text = BillBreak_cus_name(slot)
        Flag_BillBreak.SetValue("0", slot)
        BillBreak_cus_id.SetValue("", slot)
        BillBreak_cus_name.SetValue("", slot)
        dt.Clear()
        ' The badge counts the held tables with rows, as frmSale's BbillBreak does.
        Dim C As Integer = 0
        For i As Integer = 0 To 4
            If BillBreak_dt(i).Rows.Count > 0 Then C += 1
        Next
        If C > 0 Then
            frmSale.BbillBreak.Text = C.ToString
            show_billbreak()
        Else
            frmSale.BbillBreak.Text = ""
            Me.Close()
        End If
        frmSale.Activate()
        frmSale.Tbarcode.Focus()
    End Sub

    Private Sub dgvData_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        recall_bill()
    End Sub

    Private Sub Brecall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brecall.Click
        recall_bill()
    End Sub
End Class
