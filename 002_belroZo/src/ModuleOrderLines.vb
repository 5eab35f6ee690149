''' <summary>
''' The per-unit discount of the document screens' line grids (Cdiscount, an amount a unit, and
''' price_col, the unit price or cost it is taken from): the percent helper and the tooltip.
''' </summary>
Module ModuleOrderLines

    ''' <summary>
    ''' Asks a percent for the current line's discount and stores it as an amount of its price_col
    ''' (250 and 10 stores 25). Empty or Cancel leaves it unchanged.
    ''' </summary>
    Sub discount_percent_input(ByVal dgv As DataGridView, ByVal price_col As String)
        With dgv
            Dim sDis As String = InputBox("ชื่อสินค้า: " & .CurrentRow.Cells("Cname").Value.ToString & vbCrLf & vbCrLf & "ใส่เปอร์เซ็นต์ส่วนลด" & vbCrLf & "(เฉพาะตัวเลข ไม่ต้องใส่เครื่องหมาย %)", "ใส่เปอร์เซ็นต์ส่วนลด")
            If sDis = "" Then Exit Sub
            If IsNumeric(sDis) Then
                .CurrentRow.Cells("Cdiscount").Value = (num_value(.CurrentRow.Cells(price_col).Value) / 100) * CDbl(sDis)
                .EndEdit()
            Else
                MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_info)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shows a Cdiscount cell's amount as a percent of its line's price_col in its tooltip.
    ''' </summary>
    Sub discount_tooltip(ByVal dgv As DataGridView, ByVal e As DataGridViewCellFormattingEventArgs, ByVal price_col As String)
        If e.RowIndex < 0 Or e.ColumnIndex <> dgv.Columns("Cdiscount").Index Then Exit Sub
        Dim price As Double = num_value(dgv.Rows(e.RowIndex).Cells(price_col).Value)
        If price = 0 Then Exit Sub
        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = Math.Round(num_value(e.Value) / price * 100, 2) & "%"
    End Sub
End Module
