' Validates rows of a product-entry grid before they are saved as new products. Cell events draw
' icons on the copy and delete button cells, show a hand cursor over clickable cells and force a
' numeric quantity. When a code or name changes, check_code_and_name rescans every row: it clears
' the marks, then sets Cblock on rows with an empty or repeated code or name and colours the
' repeats, checking against both the grid and dt_prod. check_complete works on its own: it fills
' empty number cells with defaults and sets Cblock2 on rows whose fields break their length
' limits. auto_code uses the shared Conn and Cmd to find the next free number for automatic codes.
Imports MySql.Data.MySqlClient

Partial Public Class frmAddProductList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the queries in this class; auto_code attaches it to Cmd, so it must already be
    ''' open when auto_code runs.
    ''' </summary>
    Dim Conn As New MySqlConnection
    ''' <summary>
    ''' Reused for each query, which is why auto_code clears its parameters before adding new ones.
    ''' </summary>
    Dim Cmd As New MySqlCommand
    ''' <summary>What a code cell holds while Bsave is to give the row the next automatic code.</summary>
    Dim AutoProCodeText As String = "รหัสอัตโนมัติ"
    ''' <summary>
    ''' Pink marks a code or name that repeats another row of the grid; the darker select-back
    ''' variant keeps the mark visible while the cell is selected.
    ''' </summary>
    Dim dup_in_grid As Color = Color.FromArgb(255, 200, 200)
    Dim dup_in_grid_select_back As Color = Color.FromArgb(240, 150, 150)
    ''' <summary>
    ''' Amber marks a code or name that already exists in dt_prod, again with a darker shade for
    ''' selected cells.
    ''' </summary>
    Dim dup_in_db As Color = Color.FromArgb(255, 230, 160)
    Dim dup_in_db_select_back As Color = Color.FromArgb(240, 200, 110)
    ''' <summary>
    ''' Existing products; check_code_and_name compares grid codes with its Pcode column and grid
    ''' names with its Pname1 column.
    ''' </summary>
    Dim dt_prod As New DataTable
    Dim Dr As MySqlDataReader
    ''' <summary>Units that match the search, laid out by unit_to_dgv.</summary>
    Dim dt_unit As New DataTable
    ''' <summary>Rows of the unit list: 30 matches at six a row.</summary>
    Dim unit_row As Integer = 5
    ''' <summary>True while Badd inserts a copy under the current row instead of adding one.</summary>
    Dim add_copy As Boolean
    Dim PinPanelType As Boolean
    ''' <summary>
    ''' Next number for an automatic code, set by auto_code: a highest existing suffix of 00041
    ''' gives 42, and no matching code gives 1.
    ''' </summary>
    Dim iMaxIDINT As Integer

    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Set True by check_code_and_name when the row's code or name is empty or repeated.
    ''' </summary>
    Friend WithEvents Cblock As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Set True by check_complete when any field of the row is outside its length range.
    ''' </summary>
    Friend WithEvents Cblock2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Cdup As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpriceA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpriceB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpriceC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CpriceD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cwarn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cwarn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdelete As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' Row index -1 is the header row, so header cells never get the hand cursor; any error from
    ''' the column lookups is ignored.
    ''' </summary>
    Private Sub dgvData_CellMouseMove(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseMove
        If e.RowIndex = -1 Then Exit Sub
        Try
            If e.ColumnIndex = dgvData.Columns("Cdup").Index Or e.ColumnIndex = dgvData.Columns("Cdelete").Index Or e.ColumnIndex = dgvData.Columns("Cunit").Index Then
                dgvData.Cursor = Cursors.Hand
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each Cdup or Cdelete data cell is painted normally first, then its icon is drawn centred.
    ''' For a cell 60 wide at X=100 with a 16-pixel icon, the left edge is 60/2-16/2+100 = 122. CInt
    ''' rounds halves to even, so a cell 45 wide gives 14.5, which becomes 14. Setting Handled stops
    ''' the grid from painting over the icon.
    ''' </summary>
    Private Sub dgvData_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvData.CellPainting
        Try
            ' Row-header cells come with column index -1, so this lookup throws, and the empty
            ' Catch then leaves those cells to default painting.
            If dgvData.Columns(e.ColumnIndex).Name = "Cdup" AndAlso e.RowIndex >= 0 Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                e.Graphics.DrawImage(My.Resources.Resources.copy_16, CInt(e.CellBounds.Width / 2 - My.Resources.Resources.copy_16.Width / 2) + e.CellBounds.X, CInt(e.CellBounds.Height / 2 - My.Resources.Resources.copy_16.Height / 2) + e.CellBounds.Y, My.Resources.Resources.copy_16.Width, My.Resources.Resources.copy_16.Height)
                e.Handled = True
            End If

            If dgvData.Columns(e.ColumnIndex).Name = "Cdelete" AndAlso e.RowIndex >= 0 Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                e.Graphics.DrawImage(My.Resources.Resources.delete2_16, CInt(e.CellBounds.Width / 2 - My.Resources.Resources.delete2_16.Width / 2) + e.CellBounds.X, CInt(e.CellBounds.Height / 2 - My.Resources.Resources.delete2_16.Height / 2) + e.CellBounds.Y, My.Resources.Resources.delete2_16.Width, My.Resources.Resources.delete2_16.Height)
                e.Handled = True
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Edits to Cqty and to Ccode or Cname are handled separately; other columns are ignored here.
    ''' </summary>
    Private Sub dgvData_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellValueChanged
        If dgvData.RowCount < 1 Then Exit Sub
        Try
            If e.ColumnIndex = dgvData.Columns("Cqty").Index Then
                With dgvData
                    ' Reads e.RowIndex, so it checks the row whose value changed.
                    If Not IsNumeric(.Rows(e.RowIndex).Cells("Cqty").Value) Then
                        ' Writing 0 fires this event again for the same cell, but 0 is numeric, so
                        ' the second pass does nothing.
                        MsgBox("กรุณาระบุจำนวนเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
                        .Rows(e.RowIndex).Cells("Cqty").Value = 0
                    End If
                End With
            End If

            ' Any code or name edit reruns the whole-grid check, because changing one row can
            ' create or clear a duplicate in another row.
            If e.ColumnIndex = dgvData.Columns("Ccode").Index Or e.ColumnIndex = dgvData.Columns("Cname").Index Then
                check_code_and_name()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the code and name marks from scratch on each call. The order matters: reset, then
    ''' emptiness, then duplicates within the grid, then duplicates in the database. Each duplicate
    ''' pass compares every pair of rows, so its cost grows with the square of the row count.
    ''' </summary>
    Private Sub check_code_and_name()
        If dgvData.RowCount < 1 Then Exit Sub
        With dgvData
            For i As Integer = 0 To .RowCount - 1
                ' Clearing the colours and Cblock first ensures a duplicate the user has just
                ' fixed loses its mark.
                .Rows(i).Cells("Ccode").Style.BackColor = Color.Empty
                .Rows(i).Cells("Ccode").Style.SelectionBackColor = Color.Empty
                .Rows(i).Cells("Cname").Style.BackColor = Color.Empty
                .Rows(i).Cells("Cname").Style.SelectionBackColor = Color.Empty
                .Rows(i).Cells("Cblock").Value = False

                ' A null cell is replaced with an empty string so the ToString calls below cannot
                ' fail on it.
                If .Rows(i).Cells("Ccode").Value Is Nothing Then
                    .Rows(i).Cells("Ccode").Value = ""
                    .Rows(i).Cells("Cblock").Value = True
                End If
                ' Trimming makes a code of spaces only count as empty.
                If .Rows(i).Cells("Ccode").Value.ToString.Trim = "" Then
                    .Rows(i).Cells("Cblock").Value = True
                End If
                If .Rows(i).Cells("Cname").Value Is Nothing Then
                    .Rows(i).Cells("Cname").Value = ""
                    .Rows(i).Cells("Cblock").Value = True
                End If
                If .Rows(i).Cells("Cname").Value.ToString.Trim = "" Then
                    .Rows(i).Cells("Cblock").Value = True
                End If
            Next

            'ตรวจสอบรหัสสินค้าที่ใส่ลงในตารางซ้ำกัน
            Try
                ' Each pair is compared from both sides, so both rows of a repeated code get
                ' marked. Rows holding AutoProCodeText are skipped, so several rows waiting for
                ' automatic codes do not count as duplicates. Example: codes A01, A01 and the
                ' automatic text mark rows 0 and 1 only.
                For i As Integer = 0 To .RowCount - 1
                    If .Rows(i).Cells("Ccode").Value.ToString.Trim = AutoProCodeText Then Continue For
                    For Y As Integer = 0 To .RowCount - 1
                        If .Rows(Y).Cells("Ccode").Value.ToString.Trim = AutoProCodeText Then Continue For
                        If Not i = Y AndAlso .Rows(i).Cells("Ccode").Value.ToString.Trim = .Rows(Y).Cells("Ccode").Value.ToString.Trim Then
                            .Rows(i).Cells("Ccode").Style.BackColor = dup_in_grid
                            .Rows(i).Cells("Ccode").Style.SelectionBackColor = dup_in_grid_select_back
                            .Rows(i).Cells("Cblock").Value = True
                        End If
                    Next
                Next

                'ตรวจสอบชื่อสินค้าซ้ำที่คีย์ลงในตาราง
                For i As Integer = 0 To .RowCount - 1
                    ' Names have no skip rule, so two empty names also match each other and turn
                    ' pink, on rows already blocked for being empty.
                    For Y As Integer = 0 To .RowCount - 1
                        If Not i = Y AndAlso .Rows(i).Cells("Cname").Value.ToString.Trim = .Rows(Y).Cells("Cname").Value.ToString.Trim Then
                            .Rows(i).Cells("Cname").Style.BackColor = dup_in_grid
                            .Rows(i).Cells("Cname").Style.SelectionBackColor = dup_in_grid_select_back
                            .Rows(i).Cells("Cblock").Value = True
                        End If
                    Next
                Next
            Catch ex As Exception
                ' One Try covers both in-grid passes, so an error in the code pass skips the name
                ' pass.
                MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try

            ''''ตรวจสอบรายการสินค้าที่ซ้ำ
            Try
                ' This runs after the in-grid check. A cell that repeats both another row and an
                ' existing product ends up with the dup_in_db colours.
                For i As Integer = 0 To .RowCount - 1
                    ' A code that matches an existing Pcode after trimming gets the amber colours,
                    ' which replace any pink set above.
                    If .Rows(i).Cells("Ccode").Value.ToString.Trim = AutoProCodeText Then Continue For
                    For Y As Integer = 0 To dt_prod.Rows.Count - 1
                        If .Rows(i).Cells("Ccode").Value.ToString.Trim = dt_prod.Rows(Y).Item("Pcode").ToString.Trim Then
                            .Rows(i).Cells("Ccode").Style.BackColor = dup_in_db
                            .Rows(i).Cells("Ccode").Style.SelectionBackColor = dup_in_db_select_back
                            .Rows(i).Cells("Cblock").Value = True
                        End If
                    Next
                Next

                ' Names are checked against Pname1 the same way, with no skip for automatic rows.
                For i As Integer = 0 To .RowCount - 1
                    For Y As Integer = 0 To dt_prod.Rows.Count - 1
                        If .Rows(i).Cells("Cname").Value.ToString.Trim = dt_prod.Rows(Y).Item("Pname1").ToString.Trim Then
                            .Rows(i).Cells("Cname").Style.BackColor = dup_in_db
                            .Rows(i).Cells("Cname").Style.SelectionBackColor = dup_in_db_select_back
                            .Rows(i).Cells("Cblock").Value = True
                        End If
                    Next
                Next
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try

        End With
    End Sub
    ''' <summary>
    ''' Clears Cblock2 on every row first, so only the current contents decide the flags. Limits are
    ''' on trimmed text length, not on numeric value: code 1–25, type id exactly 4, name 1–80,
    ''' quantity and both warning fields 1–10, unit and each cost or price 1–12. A cost of
    ''' 1234567890.50 is 13 characters, so its row is blocked.
    ''' </summary>
    Private Sub check_complete()
        Try
            With dgvData
                For i As Integer = 0 To .RowCount - 1
                    .Rows(i).Cells("Cblock2").Value = False
                Next
                For i As Integer = 0 To .RowCount - 1
                    If .Rows(i).Cells("Ccode").Value Is Nothing Then .Rows(i).Cells("Ccode").Value = ""
                    ' Uses And rather than AndAlso, so both lengths are evaluated; the null
                    ' replacement above keeps this from failing.
                    If Not (.Rows(i).Cells("Ccode").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Ccode").Value.ToString.Trim.Length <= 25) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    ' The type id must be exactly four characters after trimming; an empty one
                    ' fails too.
                    If .Rows(i).Cells("Ctype_id").Value Is Nothing Then .Rows(i).Cells("Ctype_id").Value = ""
                    If Not .Rows(i).Cells("Ctype_id").Value.ToString.Trim.Length = 4 Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If .Rows(i).Cells("Cname").Value Is Nothing Then .Rows(i).Cells("Cname").Value = ""
                    If Not (.Rows(i).Cells("Cname").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cname").Value.ToString.Trim.Length <= 80) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    ' Only a null or empty quantity gets the default 0. A quantity of spaces stays
                    ' as it is, trims to length 0 and blocks the row.
                    If .Rows(i).Cells("Cqty").Value Is Nothing OrElse .Rows(i).Cells("Cqty").Value.ToString = "" Then .Rows(i).Cells("Cqty").Value = "0"
                    If Not (.Rows(i).Cells("Cqty").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cqty").Value.ToString.Trim.Length <= 10) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If .Rows(i).Cells("Cunit").Value Is Nothing Then .Rows(i).Cells("Cunit").Value = ""
                    If Not (.Rows(i).Cells("Cunit").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cunit").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    ' Empty cost and price cells default to 0.00, four characters, so they pass
                    ' their length checks.
                    If .Rows(i).Cells("Ccost").Value Is Nothing OrElse .Rows(i).Cells("Ccost").Value.ToString = "" Then .Rows(i).Cells("Ccost").Value = "0.00"
                    If .Rows(i).Cells("Cprice").Value Is Nothing OrElse .Rows(i).Cells("Cprice").Value.ToString = "" Then .Rows(i).Cells("Cprice").Value = "0.00"
                    If .Rows(i).Cells("CpriceA").Value Is Nothing OrElse .Rows(i).Cells("CpriceA").Value.ToString = "" Then .Rows(i).Cells("CpriceA").Value = "0.00"
                    If .Rows(i).Cells("CpriceB").Value Is Nothing OrElse .Rows(i).Cells("CpriceB").Value.ToString = "" Then .Rows(i).Cells("CpriceB").Value = "0.00"
                    If .Rows(i).Cells("CpriceC").Value Is Nothing OrElse .Rows(i).Cells("CpriceC").Value.ToString = "" Then .Rows(i).Cells("CpriceC").Value = "0.00"
                    If .Rows(i).Cells("CpriceD").Value Is Nothing OrElse .Rows(i).Cells("CpriceD").Value.ToString = "" Then .Rows(i).Cells("CpriceD").Value = "0.00"
                    If Not (.Rows(i).Cells("Ccost").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Ccost").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("Cprice").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cprice").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("CpriceA").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("CpriceA").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("CpriceB").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("CpriceB").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("CpriceC").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("CpriceC").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("CpriceD").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("CpriceD").Value.ToString.Trim.Length <= 12) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    ' Empty warning fields default to 0 before their length checks.
                    If .Rows(i).Cells("Cwarn1").Value Is Nothing OrElse .Rows(i).Cells("Cwarn1").Value.ToString = "" Then .Rows(i).Cells("Cwarn1").Value = "0"
                    If .Rows(i).Cells("Cwarn2").Value Is Nothing OrElse .Rows(i).Cells("Cwarn2").Value.ToString = "" Then .Rows(i).Cells("Cwarn2").Value = "0"
                    If Not (.Rows(i).Cells("Cwarn1").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cwarn1").Value.ToString.Trim.Length <= 10) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                    If Not (.Rows(i).Cells("Cwarn2").Value.ToString.Trim.Length > 0 And .Rows(i).Cells("Cwarn2").Value.ToString.Trim.Length <= 10) Then
                        .Rows(i).Cells("Cblock2").Value = True
                    End If
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Considers only codes whose length equals len_id_code and takes the maximum of their last
    ''' five characters. RIGHT returns text, so MAX compares strings, which matches numeric order
    ''' only when the suffixes are all digits. Example: P00041 gives 00041, and the result is 42.
    ''' </summary>
    Private Sub auto_code()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT MAX((RIGHT(Pcode,5))) FROM product where LENGTH(Pcode) = @len_id_code"
                .Parameters.AddWithValue("@len_id_code", CStr(len_id_code))
                ' MAX returns NULL when no code has the required length, so numbering starts at 1.
                If IsDBNull(.ExecuteScalar) Then
                    iMaxIDINT = 1
                Else
                    ' CInt throws if the highest suffix is not numeric. The Catch then shows the
                    ' message and iMaxIDINT keeps its previous value.
                    Me.iMaxIDINT = CInt(.ExecuteScalar) + 1
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
End Class
