' Adds hover and painting behaviour to the product-list form. A button fills the data grid with
' fixed sample rows. Mouse handlers give grid cells hover feedback, and a panel is painted solid
' gold with rounded corners. The panel's Paint handler calls BorderRadius before filling, so the
' control's clipping region is replaced each time it paints. The move and leave handlers on
' dgvUnitView must test the same columns, so that every highlighted cell is reset.
Partial Public Class frmAddProductList
    Inherits System.Windows.Forms.Form

    Friend WithEvents dgvList_type As System.Windows.Forms.DataGridView
    Friend WithEvents dgvUnitView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Clears dgvData and adds six hard-coded rows. Each Rows.Add fills columns by position, so the
    ''' 18 values must match the grid's column order. The code "AAA" appears twice, because nothing
    ''' here rejects duplicates.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        dgvData.Rows.Clear()

        dgvData.Rows.Add(False, False, "", "AAA", "", "ปากกาน้ำเงิน", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
        dgvData.Rows.Add(False, False, "", "BBB", "", "ดินสอ", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
        dgvData.Rows.Add(False, False, "", "CCC", "", "ยางลบ", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")

        dgvData.Rows.Add(False, False, "", "AAA", "", "ปากกาแดง", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
        dgvData.Rows.Add(False, False, "", "4902430561365", "", "แพนทีนครีมนวด 70 มล.", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
        dgvData.Rows.Add(False, False, "", "4902430624534", "", "แพนทีน 3 ทรีมินิท มิลาเคิล คอนดิชั่นเนอร์", "0", "กก", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")

    End Sub

    Private Sub dgvUnitView_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvUnitView.CellMouseMove
        Try
            ' Only columns 0 to 5 react to hover.
            If e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2 Or e.ColumnIndex = 3 Or e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then

                ' Empty-text cells get no highlight. A Nothing value or a header row index throws
                ' here, and the empty Catch turns that into no highlight as well.
                If dgvUnitView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString <> "" Then
                    dgvUnitView.Cursor = Cursors.Hand
                    dgvUnitView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.FromArgb(200, 200, 200)

                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvUnitView_CellMouseLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgvUnitView.CellMouseLeave
        Try
            If e.ColumnIndex = 0 Or e.ColumnIndex = 1 Or e.ColumnIndex = 2 Or e.ColumnIndex = 3 Or e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then

                dgvUnitView.Cursor = Cursors.Default
                ' Resets to a lighter grey whether or not the cell was highlighted.
                dgvUnitView.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = Color.FromArgb(224, 224, 224)

            End If


        Catch ex As Exception
        End Try

    End Sub

    Private Sub PanelUnitView_Paint(sender As Object, e As PaintEventArgs) Handles PanelUnitView.Paint
        '//BorderRadius panel
        BorderRadius(sender)

        'Declare Control
        Dim ctl As Control = DirectCast(sender, Control)
        Dim shape As New Rectangle(0, 0, ctl.Width, ctl.Height)

        ' Both gradient stops are Gold, so the fill is one flat colour.
        Dim gradient As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(shape, Color.Gold, Color.Gold, Drawing2D.LinearGradientMode.Vertical)
        e.Graphics.FillRectangle(gradient, shape)
        gradient.Dispose()

    End Sub

    ''' <summary>
    ''' Traces the outline clockwise from the top-left, joining four 90-degree arcs in 10×10 corner
    ''' squares with straight edges. For a 200×50 panel, the top edge runs from x=10 to x=190. The
    ''' previous region is disposed only after the new one is assigned.
    ''' </summary>
    Private Sub BorderRadius(ByVal obj As Control)
        'Declare Control
        Dim ctl As Control = obj
        Const Radius As Integer = 10
        Dim gps As New System.Drawing.Drawing2D.GraphicsPath

        gps.StartFigure()
        gps.AddArc(New Rectangle(0, 0, Radius, Radius), 180, 90)
        gps.AddLine(Radius, 0, ctl.Width - Radius, 0)
        gps.AddArc(New Rectangle(ctl.Width - Radius, 0, Radius, Radius), -90, 90)
        gps.AddLine(ctl.Width, Radius, ctl.Width, ctl.Height - Radius)
        gps.AddArc(New Rectangle(ctl.Width - Radius, ctl.Height - Radius, Radius, Radius), 0, 90)
        gps.AddLine(ctl.Width - Radius, ctl.Height, Radius, ctl.Height)
        gps.AddArc(New Rectangle(0, ctl.Height - Radius, Radius, Radius), 90, 90)
        gps.CloseFigure()
        Dim oldRegion As Region = ctl.Region
        ctl.Region = New Region(gps)
        If oldRegion IsNot Nothing Then oldRegion.Dispose()
        gps.Dispose()

    End Sub

    Private Sub dgvList_type_MouseMove(sender As Object, e As MouseEventArgs) Handles dgvList_type.MouseMove
        Try
            ' Converts the screen cursor position to grid coordinates. Only a hit on a cell
            ' selects its row, and header hits are ignored.
            Dim cp As Point = dgvList_type.PointToClient(Cursor.Position)
            Dim hti As DataGridView.HitTestInfo = dgvList_type.HitTest(cp.X, cp.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                dgvList_type.Rows(hti.RowIndex).Selected = True
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class
