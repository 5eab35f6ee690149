''' <summary>
''' What the purchase order (frmPO) and stock-in (frmStockIn) screens share: the same order grid
''' (Cqty, Ccost, Cdiscount as an amount a unit, Ccostsum), the same totals and the same rounded
''' buttons.
''' </summary>
Module ModuleOrderLines

    ''' <summary>
    ''' Clips the control to a rectangle with 5-pixel rounded corners, using its current size.
    ''' </summary>
    Sub BorderRadius5(ByVal obj As Control)
        With obj
            Dim path As New Drawing2D.GraphicsPath
            path.StartFigure()
            path.AddArc(New Rectangle(0, 0, 5, 5), 180, 90)
            path.AddLine(5, 0, .Width - 5, 0)
            path.AddArc(New Rectangle(.Width - 5, 0, 5, 10), -90, 90)
            path.AddLine(.Width, 5, .Width, .Height - 5)
            path.AddArc(New Rectangle(.Width - 5, .Height - 5, 5, 5), 0, 90)
            path.AddLine(.Width - 5, .Height, 5, .Height)
            path.AddArc(New Rectangle(0, .Height - 5, 5, 5), 90, 90)
            path.CloseFigure()
            .Region = New Region(path)
        End With
    End Sub

    ''' <summary>
    ''' A cell or box as a number; empty or non-numeric text counts as 0.
    ''' </summary>
    Function num_value(ByVal value As Object) As Double
        If IsNumeric(value) Then Return CDbl(value) Else Return 0
    End Function

    ''' <summary>
    ''' Works the totals out from the lines: each line's Ccostsum is quantity times cost less its
    ''' discount; the bill discount is dis_rate percent of the lines' sum when dis_type is "%", else
    ''' an amount. With VAT included the VAT is taken out of what is left through vat_div and the
    ''' total stays; with VAT apart it is added at vat_rate. Returns the discount, the amount after
    ''' it, the VAT and the total.
    ''' </summary>
    Function order_totals(ByVal dgv As DataGridView, ByVal dis_rate As String, ByVal dis_type As String, ByVal vat_in As Boolean, ByVal vat_rate As String) As Double()
        Dim sum_all As Double = 0
        For r As Integer = 0 To dgv.RowCount - 1
            With dgv.Rows(r)
                Dim line_sum As Double = num_value(.Cells("Cqty").Value) * (num_value(.Cells("Ccost").Value) - num_value(.Cells("Cdiscount").Value))
                .Cells("Ccostsum").Value = line_sum
                sum_all += line_sum
            End With
        Next
        Dim dis As Double = num_value(dis_rate)
        If dis_type = "%" Then dis = sum_all * dis / 100
        Dim after_dis As Double = sum_all - dis
        If vat_in Then
            Return {dis, after_dis, after_dis - (after_dis / vat_div) * 100, after_dis}
        End If
        Dim vat As Double = after_dis * num_value(vat_rate) / 100
        Return {dis, after_dis, vat, after_dis + vat}
    End Function

    ''' <summary>
    ''' The discount-percent helper of the grid's Cdiscount cell: the percent typed is stored as an
    ''' amount of the line's cost (cost 250 and 10 stores 25). Empty or Cancel leaves it unchanged.
    ''' </summary>
    Sub discount_percent_input(ByVal dgv As DataGridView)
        With dgv
            Dim sDis As String = InputBox("ชื่อสินค้า: " & .CurrentRow.Cells("Cname").Value.ToString & vbCrLf & vbCrLf & "ใส่เปอร์เซ็นต์ส่วนลด" & vbCrLf & "(เฉพาะตัวเลข ไม่ต้องใส่เครื่องหมาย %)", "ใส่เปอร์เซ็นต์ส่วนลด")
            If sDis = "" Then Exit Sub
            If IsNumeric(sDis) Then
                .CurrentRow.Cells("Cdiscount").Value = (CDbl(.CurrentRow.Cells("Ccost").Value) / 100) * CDbl(sDis)
                .EndEdit()
            Else
                MsgBox("ค่านี้ไม่ใช่ตัวเลข กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_info)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Shows a Cdiscount cell's amount as a percent of the cost (the column just before it) in its
    ''' tooltip; a cell that is not a number leaves the tooltip as it is.
    ''' </summary>
    Sub discount_tooltip(ByVal dgv As DataGridView, ByVal e As DataGridViewCellFormattingEventArgs)
        If e.ColumnIndex = dgv.Columns("Cdiscount").Index AndAlso e.Value IsNot Nothing Then
            Dim cost As Object = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Value
            If IsNumeric(e.Value) And IsNumeric(cost) Then
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = (CDbl(e.Value) / CDbl(cost)) * 100 & "%"
            End If
        End If
    End Sub
End Module
