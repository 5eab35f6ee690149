' Lets the user build a list of new products in the grid dgvData, backed by a MySQL connection
' held in the form-level Conn, with Cmd and Dr reused by every query. Load opens the connection,
' fills the product-type list, styles the grid, adds a link column for the type and reads existing
' products into dt_prod before adding the first empty row. Typing in Tsearch_unit reruns a unit
' query and lays up to 30 matching units out in a six-column grid, and picking one writes it into
' the current row's Cunit cell. Clicking a row's type link slides dgvData right to reveal the type
' list, and double-clicking a type writes its id and name into the selected type cells. Each query
' closes Dr before any later query reuses Cmd, and the add_copy flag tells Badd_Click whether to
' append a row or insert one below the current row.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions

Partial Public Class frmAddProductList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F1 without Ctrl adds a row through the same path as the Add button. Escape closes the unit
    ''' picker if it is open and always returns focus to the product grid.
    ''' </summary>
    Private Sub frmAddProductList_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        With Me
            If e.Control = False And e.KeyCode = Keys.F1 Then
                Badd.PerformClick()
            End If
            '
            If e.KeyCode = Keys.Escape Then
                If PanelUnitView.Visible = True Then
                    PanelUnitView.Visible = False
                End If
                dgvData.Focus()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The order matters: the connection must be open before get_product_in_db runs, and the grid
    ''' columns must be styled and extended before Badd adds the first row.
    ''' </summary>
    Private Sub frmAddProductList_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            With Conn
                ' An open connection is closed first because ADO.NET does not allow
                ' ConnectionString to be changed while the connection is open.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        '
        Me.Text = program_name
        '
        show_type()
        dgvData.RowTemplate.Height = 26
        set_dgv_header()
        ' Adds the type link column at runtime, so it must exist before any row is added.
        add_column_product_type()
        '
        get_product_in_db()
        ' Starts the form with one empty row whose Ccode cell is already in edit mode.
        Badd.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads the units matching the keyword into dt_unit and redraws the unit grid. The LIKE
    ''' pattern wraps the keyword in % so it matches anywhere in the unit, GROUP BY gives each unit
    ''' once, and ORDER BY COUNT(*) DESC puts the most used units first. LIMIT 0,30 caps the result
    ''' at the 30 cells that unit_to_dgv can place.
    ''' </summary>
    Private Sub unit_view_to_dt(ByVal xkeyword As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Rows with an empty unit are excluded so the picker never offers a blank choice.
                .CommandText = "SELECT Punit FROM product WHERE Punit !='' AND Punit like @keyword GROUP BY Punit ORDER BY COUNT(*) DESC LIMIT 0,30"
                .Parameters.AddWithValue("@keyword", "%" & xkeyword & "%")
                Dr = .ExecuteReader
                ' Both branches end in unit_to_dgv, so the grid is redrawn even when nothing
                ' matches; with no match dt_unit is empty and every cell stays blank.
                If Dr.HasRows Then
                    dt_unit.Clear()
                    dt_unit.Load(Dr)
                    Dr.Close()
                    '
                    unit_to_dgv()
                Else
                    Dr.Close()
                    dt_unit.Clear()
                    dgvUnitView.DataSource = Nothing
                    unit_to_dgv()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the unit grid by hand instead of binding it: unit_row empty rows are added, then
    ''' unit number u goes to row Floor(u / 6), column u Mod 6. For example u = 13 lands in row 2,
    ''' column 1, and u = 29 in row 4, column 5, so unit_row must provide at least five rows when 30
    ''' units match.
    ''' </summary>
    Private Sub unit_to_dgv()
        '
        dgvUnitView.Rows.Clear()
        For i As Integer = 1 To unit_row
            dgvUnitView.Rows.Add()
        Next
        '
        Dim _row As Integer = 0
        Dim _column As Integer = 0
        For u As Integer = 0 To 29
            ' Stops early when fewer than 30 units matched, leaving the remaining cells empty.
            If u >= dt_unit.Rows.Count Then Exit For
            _row = Math.Floor(u / 6)
            _column = u Mod 6
            dgvUnitView.Rows(_row).Cells(_column).Value = dt_unit.Rows(u)(0).ToString
        Next
    End Sub

    ''' <summary>
    ''' Down arrow moves from the search box into the unit grid. Left, Right, Up or Tab with an
    ''' empty box closes the picker and returns to the product grid.
    ''' </summary>
    Private Sub Tsearch_unit_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Tsearch_unit.KeyDown
        Try
            With Tsearch_unit
                If e.KeyCode = Keys.Down Then
                    dgvUnitView.Focus()
                End If
                '
                If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Tab Then
                    If Tsearch_unit.Text.Trim = "" Then
                        If PanelUnitView.Visible = True Then
                            PanelUnitView.Visible = False
                            dgvData.Focus()
                        End If
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Tab normally moves focus before KeyDown sees it; marking it as an input key here lets an
    ''' empty box hand focus straight to dgvData.
    ''' </summary>
    Private Sub Tsearch_unit_PreviewKeyDown(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Tsearch_unit.PreviewKeyDown
        With Tsearch_unit
            If e.KeyCode = Keys.Tab Then
                If Tsearch_unit.Text.Trim = "" Then
                    e.IsInputKey = True
                    dgvData.Focus()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns True only for character code 39, the single quote. The result is assigned to
    ''' e.Handled, so that keystroke is discarded.
    ''' </summary>
    Private Function Check_lock_single_quote(ByVal index As Integer) As Boolean
        Select Case index
            Case 39
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Returns False for digits, backspace (8), '-', '.', '/', ASCII letters and the two Thai
    ''' ranges marked below, and True for every other code.
    ''' </summary>
    Private Function Check_NumberEngThai(ByVal index As Integer) As Boolean
        If index >= 48 And index <= 57 Then '0-9
            Return False
        End If
        '
        Select Case index
            Case 8, 45, 46
                Return False
        End Select
        '
        If index >= 65 And index <= 90 Then 'A-Z
            Return False
        ElseIf index >= 97 And index <= 122 Then 'a-z
            Return False
        ElseIf index >= 161 And index <= 218 Then 'ก-ฮ
            Return False
        ElseIf index >= 223 And index <= 250 Then 'ะ-ู
            Return False
        ElseIf index = 47 Then '/
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Single quotes are blocked by Check_lock_single_quote. Enter accepts a unit only when exactly
    ''' one unit matched; that unit is in row 0, column 0 because u = 0 maps there in unit_to_dgv.
    ''' </summary>
    Private Sub Tsearch_unit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch_unit.KeyPress
        e.Handled = Check_lock_single_quote(Asc(e.KeyChar))
        '
        If e.KeyChar = Chr(13) Then
            If dt_unit.Rows.Count = 1 Then
                dgvData.CurrentRow.Cells("Cunit").Value = dgvUnitView.Rows(0).Cells(0).Value.ToString
                PanelUnitView.Visible = False
                dgvData.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every text change reruns the unit query, so the picker always reflects the current keyword.
    ''' </summary>
    Private Sub Tsearch_unit_TextChanged(sender As Object, e As System.EventArgs) Handles Tsearch_unit.TextChanged
        unit_view_to_dt(Tsearch_unit.Text)
    End Sub

    ''' <summary>
    ''' Clicking an empty cell, where no unit was placed, does nothing; any other cell copies its
    ''' unit into the Cunit cell of the product grid's current row and closes the picker.
    ''' </summary>
    Private Sub dgvUnitView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvUnitView.CellClick
        Try
            If dgvUnitView.CurrentRow.Cells(e.ColumnIndex).Value Is Nothing Then Exit Sub
            dgvData.CurrentRow.Cells("Cunit").Value = dgvUnitView.CurrentRow.Cells(dgvUnitView.CurrentCell.ColumnIndex).Value.ToString
            PanelUnitView.Visible = False
            dgvData.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Up from the top row goes back to the search box. Enter picks the current cell only while the
    ''' picker is visible. On an empty cell Value is Nothing, ToString throws, and the empty catch
    ''' leaves the row unchanged.
    ''' </summary>
    Private Sub dgvUnitView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgvUnitView.KeyDown
        Try
            With dgvUnitView
                If e.KeyCode = Keys.Up Then
                    If dgvUnitView.CurrentCell.RowIndex = 0 Then
                        Tsearch_unit.Focus()
                    End If
                ElseIf e.KeyCode = Keys.Enter Then
                    If PanelUnitView.Visible = False Then Exit Sub
                    dgvData.CurrentRow.Cells("Cunit").Value = dgvUnitView.CurrentRow.Cells(dgvUnitView.CurrentCell.ColumnIndex).Value.ToString
                    PanelUnitView.Visible = False
                    dgvData.Focus()
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the code and first name of every product with a non-empty Pname1 into the form-level
    ''' dt_prod. When no rows come back, dt_prod keeps whatever it held before.
    ''' </summary>
    Sub get_product_in_db()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pcode, Pname1" & _
                   " From product" & _
                   " where length(Pname1) > 0"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    dt_prod.Clear()
                    dt_prod.Load(Dr)
                    Dr.Close()
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets two-line headers by joining the words with vbNewLine and gives the cost, price and
    ''' block columns their header colours. Any missing column name throws, and the empty catch then
    ''' skips the remaining settings.
    ''' </summary>
    Private Sub set_dgv_header()
        Try
            With dgvData
                .Columns("Ccost").HeaderText = "ราคา" & vbNewLine & "ต้นทุน"
                '
                .Columns("CpriceA").HeaderText = "ราคาขาย" & vbNewLine & "A"
                .Columns("CpriceB").HeaderText = "ราคาขาย" & vbNewLine & "B"
                .Columns("CpriceC").HeaderText = "ราคาขาย" & vbNewLine & "C"
                .Columns("CpriceD").HeaderText = "ราคาขาย" & vbNewLine & "D"
                '
                .Columns("Cwarn1").HeaderText = "เตือน" & vbNewLine & "ต่ำ"
                .Columns("Cwarn2").HeaderText = "เตือน" & vbNewLine & "ต่ำสุด"
                '
                .Columns("Ccost").HeaderCell.Style.BackColor = Color.FromArgb(222, 66, 66)
                '
                .Columns("Cprice").HeaderCell.Style.BackColor = Color.FromArgb(0, 150, 51)
                '
                .Columns("CpriceA").HeaderCell.Style.BackColor = Color.FromArgb(0, 160, 51)
                .Columns("CpriceB").HeaderCell.Style.BackColor = Color.FromArgb(0, 165, 51)
                .Columns("CpriceC").HeaderCell.Style.BackColor = Color.FromArgb(0, 170, 51)
                .Columns("CpriceD").HeaderCell.Style.BackColor = Color.FromArgb(0, 175, 51)
                '
                .Columns("Cblock").HeaderCell.Style.BackColor = Color.FromArgb(222, 33, 33)
                .Columns("Cblock2").HeaderCell.Style.BackColor = Color.FromArgb(222, 66, 66)
                '
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The Contains check makes this safe to call more than once without duplicating the column.
    ''' The column is added first and named afterwards, so later lookups by "Ctype_name" find it.
    ''' </summary>
    Private Sub add_column_product_type()
        Try
            With dgvData
                If .Columns.Contains("Ctype_name") = False Then
                    Dim Ctype_name As New DataGridViewLinkColumn
                    .Columns.Add(Ctype_name)
                    Ctype_name.Name = "Ctype_name"
                    Ctype_name.HeaderText = "ประเภท"
                    Ctype_name.LinkBehavior = LinkBehavior.HoverUnderline
                    ' All three link colours are the same, so a clicked or visited link looks no
                    ' different from an unvisited one.
                    Ctype_name.LinkColor = Color.FromArgb(0, 90, 160)
                    Ctype_name.VisitedLinkColor = Color.FromArgb(0, 90, 160)
                    Ctype_name.ActiveLinkColor = Color.FromArgb(0, 90, 160)
                    Ctype_name.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Ctype_name.FillWeight = 120
                    ' DisplayIndex 5 shows the column sixth from the left, whatever position Add
                    ' gave it in the collection.
                    Ctype_name.DisplayIndex = 5
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles pinning of the type panel. Unpinning runs play_panel_slide at once; pinning only
    ''' swaps the icon, and play_panel_slide does nothing while pinned.
    ''' </summary>
    Private Sub BpinType_Click(sender As System.Object, e As System.EventArgs) Handles BpinType.Click
        If PinPanelType = True Then
            PinPanelType = False
            BpinType.Image = My.Resources.left_panel
            play_panel_slide()
        Else
            PinPanelType = True
            BpinType.Image = My.Resources.left_panel_black
        End If
    End Sub

    ''' <summary>
    ''' Toggles the type panel by moving dgvData, not the panel. Moving right, X grows by 3 and
    ''' Width shrinks by 3 so the right edge stays put; starting at X = 3 it takes 78 steps to reach
    ''' 237. Moving left by 2 from 237 takes 117 steps and stops at exactly 3. Padd moves by the
    ''' same amount each step to stay aligned with the grid.
    ''' </summary>
    Sub play_panel_slide()
        If PinPanelType = True Then Exit Sub
        If dgvData.Location.X < 236 Then ' dgvData Move Right
            Do Until dgvData.Location.X >= 236
                dgvData.Location = New Point(dgvData.Location.X + 3, dgvData.Location.Y)
                dgvData.Width -= 3
                Padd.Location = New Point(Padd.Location.X + 3, Padd.Location.Y)
            Loop
            Ppro_type.Visible = True
            ' Focusing the search box fires its GotFocus handler, which clears the placeholder
            ' text.
            Tsearch_type.Focus()
        Else ' dgvData Move Left
            Do Until dgvData.Location.X <= 3
                dgvData.Location = New Point(dgvData.Location.X - 2, dgvData.Location.Y)
                dgvData.Width += 2
                Padd.Location = New Point(Padd.Location.X - 2, Padd.Location.Y)
            Loop
            Ppro_type.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Tsearch_type uses its own text as a placeholder: gaining focus clears the placeholder and
    ''' restores normal text colour, and losing focus while empty puts the placeholder back in grey.
    ''' </summary>
    Private Sub Tsearch_type_GotFocus(sender As Object, e As System.EventArgs) Handles Tsearch_type.GotFocus
        If Tsearch_type.Text.Trim = "ค้นหาประเภทสินค้า" Then
            Tsearch_type.Clear()
            Tsearch_type.ForeColor = Color.FromArgb(64, 64, 64)
        End If
    End Sub
    Private Sub Tsearch_type_LostFocus(sender As Object, e As System.EventArgs) Handles Tsearch_type.LostFocus
        If Tsearch_type.Text.Trim = "" Then
            Tsearch_type.Text = "ค้นหาประเภทสินค้า"
            Tsearch_type.ForeColor = Color.DarkGray
        End If
    End Sub
    ''' <summary>
    ''' Clearing the box reloads the full type list; otherwise a search runs only when Enter is
    ''' pressed, through the KeyPress handler.
    ''' </summary>
    Private Sub Tsearch_type_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Tsearch_type.KeyUp
        If Tsearch_type.Text.Trim.Length = 0 Then show_type()
    End Sub
    Private Sub Tsearch_type_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tsearch_type.KeyPress
        If e.KeyChar = Chr(13) Then
            show_type()
        End If
    End Sub
    ''' <summary>
    ''' This always closes and reopens Conn; a failure is shown to the user.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With

        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Reopens the connection, then lists the types whose name contains the search text. The
    ''' placeholder is treated as an empty search, so "%%" matches every type. CONVERT(type_name
    ''' USING tis620) sorts names by the Thai TIS-620 character set rather than the column's own.
    ''' </summary>
    Sub show_type()
        db_conn_now()
        Dim xTxt = Tsearch_type.Text
        If xTxt = "ค้นหาประเภทสินค้า" Then xTxt = ""
        '
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select type_id,type_name" & _
                    " From producttype" & _
                    " where type_name Like @type_name" & _
                    " order by CONVERT(type_name USING tis620) ASC"
                .Parameters.AddWithValue("@type_name", "%" & xTxt & "%")
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    ' A new table is bound on each call, and the column settings below are applied
                    ' after binding because the grid builds its columns from the DataTable.
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    '
                    With dgvList_type
                        .DataSource = dt
                        dgvList_type.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                        dgvList_type.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                        .Columns("type_id").Visible = False
                        .Columns("type_name").HeaderText = "ประเภทสินค้า"
                    End With
                Else
                    Dr.Close()
                    ' With no matches the list is unbound, leaving it empty.
                    dgvList_type.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the double-clicked type's id and name into every product row whose type cell is
    ''' selected, so one double-click can set the type of several rows at once.
    ''' </summary>
    Private Sub dgvList_type_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvList_type.CellDoubleClick
        Try
            If dgvList_type.RowCount > 0 Then
                For i = 0 To dgvData.RowCount - 1
                    If dgvData.Rows(i).Cells("Ctype_name").Selected = True Then
                        dgvData.Rows(i).Cells("Ctype_id").Value = dgvList_type.CurrentRow.Cells("type_id").Value.ToString
                        dgvData.Rows(i).Cells("Ctype_name").Value = dgvList_type.CurrentRow.Cells("type_name").Value.ToString
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The 18 values are positional and must follow the grid's column order. In add mode the row is
    ''' appended; in copy mode it is inserted directly below the current row and add_copy is reset,
    ''' so the next click appends again. Either way the new row's Ccode cell becomes current and
    ''' enters edit mode.
    ''' </summary>
    Private Sub Badd_Click(sender As System.Object, e As System.EventArgs) Handles Badd.Click
        Try
            If add_copy = False Then ' add
                dgvData.Rows.Add(False, False, "", "", "", "", "0", "", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
                dgvData.CurrentCell = dgvData.Rows(dgvData.RowCount - 1).Cells("Ccode")
                dgvData.BeginEdit(False)
            Else ' add copy
                dgvData.Rows.Insert(dgvData.CurrentRow.Index + 1, False, False, "", "", "", "", "0", "", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0", "0", "", "เลือก")
                add_copy = False
                '
                dgvData.CurrentCell = dgvData.Rows(dgvData.CurrentRow.Index + 1).Cells("Ccode")
                dgvData.BeginEdit(False)
            End If
            dgvData_SelectionChanged(sender, e)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

        Try
            ' Switches the keyboard to the input language for the dten culture for code entry; if
            ' that fails, the layout is left as it was.
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(dten)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clicks on the header row (index -1) are ignored. The Cdup column duplicates a row, the
    ''' Cdelete column removes it.
    ''' </summary>
    Private Sub dgvData_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellClick
        If e.RowIndex = -1 Then Exit Sub
        '
        Try
            If e.ColumnIndex = dgvData.Columns("Cdup").Index Then
                ' The source row index is saved before Badd inserts the copy, so after the insert
                ' _thatindex is _currInt + 1; clicking Cdup on row 2, for example, fills row 3
                ' from row 2.
                Dim _currInt As Integer = dgvData.CurrentRow.Index
                add_copy = True
                Badd.PerformClick()
                '
                Dim _thatindex As Integer = dgvData.CurrentRow.Index
                Dim _copyValue() As String = _
                                {"Ctype_id", "Ctype_name", "Cname", "Cunit", "Ccost", "Cprice", _
                                 "CpriceA", "CpriceB", "CpriceC", "CpriceD", "Cwarn1", "Cwarn2"}
                ' Copies the listed fields only; Ccode is not copied, so the copy needs its own
                ' code unless the source uses the auto-code text.
                For j As Integer = 0 To _copyValue.Length - 1
                    dgvData.Rows(_thatindex).Cells(_copyValue(j)).Value = dgvData.Rows(_currInt).Cells(_copyValue(j)).Value
                Next
                ' A source row holding the auto-code text passes it on, locked and italic like the
                ' source, and editing jumps to Cname because Ccode needs no input.
                If dgvData.Rows(_currInt).Cells("Ccode").Value.ToString = AutoProCodeText Then
                    dgvData.Rows(_thatindex).Cells("Ccode").Value = AutoProCodeText
                    dgvData.Rows(_thatindex).Cells("Ccode").ReadOnly = True
                    dgvData.Rows(_thatindex).Cells("Ccode").Style.Font = New Font(dgvData.Font.Name, dgvData.Font.Size, FontStyle.Italic)
                    dgvData.CurrentCell = dgvData.Rows(_thatindex).Cells("Cname")
                    dgvData.BeginEdit(False)
                End If
                '
                check_code_and_name()
            End If
            '
            If e.ColumnIndex = dgvData.Columns("Cqty").Index Then
                If CDbl(dgvData.CurrentRow.Cells("Cqty").Value) = 0 Then
                End If
            End If
            '
            If e.ColumnIndex = dgvData.Columns("Cdelete").Index Then
                ' The clicked cell is already current when CellClick fires, so CurrentRow is the
                ' row whose delete cell was clicked. RowsRemoved then resets the cursor and hides
                ' the unit picker.
                dgvData.Rows.RemoveAt(dgvData.CurrentRow.Index)
                check_code_and_name()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub Bclear_Click(sender As System.Object, e As System.EventArgs) Handles Bclear.Click
        ' Removes every row; RowsRemoved fires and hides the unit picker.
        dgvData.Rows.Clear()
    End Sub

    Private Sub dgvData_RowsRemoved(sender As Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dgvData.RowsRemoved
        dgvData.Cursor = Cursors.Default
        PanelUnitView.Visible = False
    End Sub
    ''' <summary>
    ''' Fires only when the link text itself is clicked. Because play_panel_slide picks its
    ''' direction from the grid's position, a second click closes the panel.
    ''' </summary>
    Private Sub dgvData_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellContentClick
        If e.RowIndex = -1 Then Exit Sub
        If e.ColumnIndex = dgvData.Columns("Ctype_name").Index Then
            play_panel_slide()
        End If
    End Sub
    ''' <summary>
    ''' Validates a code after editing. Nothing becomes an empty string; a trimmed length of 1 to 25
    ''' is either rejected with a warning when it equals len_id_code or upper-cased, so "ab12"
    ''' becomes "AB12". Empty codes and codes longer than 25 are left unchanged.
    ''' </summary>
    Private Sub dgvData_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellEndEdit
        Try
            If e.ColumnIndex = dgvData.Columns("Ccode").Index Then
                If dgvData.CurrentRow.Cells("Ccode").Value Is Nothing Then dgvData.CurrentRow.Cells("Ccode").Value = ""
                If dgvData.CurrentRow.Cells("Ccode").Value.ToString.Trim.Length > 0 And dgvData.CurrentRow.Cells("Ccode").Value.ToString.Trim.Length <= 25 Then
                    If dgvData.CurrentRow.Cells("Ccode").Value.ToString.Trim.Length = len_id_code Then
                        dgvData.CurrentRow.Cells("Ccode").Value = ""
                        MsgBox("รหัสสินค้าที่กำหนดเองต้องมีความยาวไม่เท่ากับ 7 ตัวอักษร", MsgBoxStyle.Exclamation, msgbox_warning)
                    Else
                        dgvData.CurrentRow.Cells("Ccode").Value = UCase(dgvData.CurrentRow.Cells("Ccode").Value.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' A right click makes the clicked cell current so the context menu acts on that row; right
    ''' clicks on headers are ignored.
    ''' </summary>
    Private Sub dgvData_CellMouseDown(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
                '
                dgvData.CurrentCell = dgvData.Item(e.ColumnIndex, e.RowIndex)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The menu is cancelled when no row is current. The check mark is set from whether the current
    ''' Ccode holds AutoProCodeText, ignoring surrounding spaces.
    ''' </summary>
    Private Sub cmsAutoProCode_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles cmsAutoProCode.Opening
        If dgvData.CurrentRow Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        If dgvData.CurrentRow.Cells("Ccode").Value.ToString.Trim = AutoProCodeText Then
            cmsSetAutoProCode.Checked = True
        Else
            cmsSetAutoProCode.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' With the item checked, the code cell is emptied, unlocked, set to regular font and put into
    ''' edit mode for manual entry. Unchecked, the cell gets AutoProCodeText, is locked and shown in
    ''' italics, matching the style used when a row is copied.
    ''' </summary>
    Private Sub cmsSetAutoProCode_Click(sender As System.Object, e As System.EventArgs) Handles cmsSetAutoProCode.Click
        Try
            If cmsSetAutoProCode.Checked = True Then
                dgvData.CurrentRow.Cells("Ccode").Value = ""
                dgvData.CurrentRow.Cells("Ccode").ReadOnly = False
                dgvData.BeginEdit(False)
                dgvData.CurrentRow.Cells("Ccode").Style.Font = New Font(dgvData.Font.Name, dgvData.Font.Size, FontStyle.Regular)
            Else
                dgvData.CurrentRow.Cells("Ccode").Value = AutoProCodeText
                dgvData.CurrentRow.Cells("Ccode").ReadOnly = True
                dgvData.CurrentRow.Cells("Ccode").Style.Font = New Font(dgvData.Font.Name, dgvData.Font.Size, FontStyle.Italic)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Leaving a cell in the Cdup, Cdelete or Cunit column puts the grid's cursor back to the
    ''' default arrow.
    ''' </summary>
    Private Sub dgvData_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellMouseLeave
        Try
            If e.ColumnIndex = dgvData.Columns("Cdup").Index Or _
                e.ColumnIndex = dgvData.Columns("Cdelete").Index Or _
                e.ColumnIndex = dgvData.Columns("Cunit").Index _
                Then
                dgvData.Cursor = Cursors.Default
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
