' Saves the product rows typed into the dgvData grid and shapes how they are edited. Bsave_Click
' leaves out blocked rows, gives marked rows generated codes and copies the rest into a typed
' DataTable. It then inserts product, stocklog and promotion rows for each one in a single
' transaction held in Tr, and on success removes the saved rows from the grid. The grid's event
' handlers attach a keystroke filter to each edit by column, copy values with Shift+arrow keys and
' open the unit search panel under an empty unit cell. LinksetAutoCode writes AutoProCodeText into
' selected code cells, and Bsave_Click later swaps that marker for generated codes.
Imports MySql.Data.MySqlClient
Partial Public Class frmAddProductList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Transaction opened by Bsave_Click on the shared Conn and given to every insert, so product,
    ''' stock and promotion rows are either committed together after the promotion loop or rolled
    ''' back through rollback_tr.
    ''' </summary>
    Private Tr As MySqlTransaction
    ''' <summary>
    ''' Per-row scratch that holds the code written into the DataTable; it is set again for each
    ''' grid row inside Bsave_Click's loop.
    ''' </summary>
    Private row_code As String

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses below, such as
    ''' LinksetAutoCode.LinkClicked, can bind to them.
    ''' </summary>
    Friend WithEvents Lcurrentcell As System.Windows.Forms.Label
    Friend WithEvents LinksetAutoCode As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelUnitView As System.Windows.Forms.Panel
    Friend WithEvents Tsearch_unit As System.Windows.Forms.TextBox
    Friend WithEvents LsaveInfo As System.Windows.Forms.Label

    ''' <summary>
    ''' Saving runs in a fixed order: four helper calls, building the ready-row table, three insert
    ''' passes in one transaction, then removing saved rows from the grid. Each failure shows a
    ''' message and returns early, and the grid is left as it was.
    ''' </summary>
    Private Sub Bsave_Click(sender As System.Object, e As System.EventArgs) Handles Bsave.Click
        ' An empty grid only shows the summary label with zero counts, and nothing is checked or
        ' written.
        If dgvData.RowCount < 1 Then
            LsaveInfo.Text = "รายการทั้งหมด : 0      รายการที่พร้อม : 0"
            LsaveInfo.Visible = True
            Return
        End If

        ' The four helpers are called in this order before any grid row is copied, and no result
        ' from them is tested here.
        Call get_product_in_db()
        Call check_code_and_name()
        Call check_complete()
        Call auto_code()

        ' The column types drive conversion: Rows.Add turns each cell string into a Double,
        ' Decimal or Integer. A non-numeric quantity, price or warning value therefore throws, and
        ' the Catch stops the whole save.
        Dim dtabelProcode As New DataTable
        dtabelProcode.Clear()
        Try
            dtabelProcode.Columns.Add("Pcode", GetType(String))
            dtabelProcode.Columns.Add("type_id", GetType(String))
            dtabelProcode.Columns.Add("Pname1", GetType(String))
            dtabelProcode.Columns.Add("Pqty", GetType(Double))
            dtabelProcode.Columns.Add("Punit", GetType(String))
            dtabelProcode.Columns.Add("Pcost", GetType(Decimal))
            dtabelProcode.Columns.Add("Pprice", GetType(Decimal))
            dtabelProcode.Columns.Add("Pprice1", GetType(Decimal))
            dtabelProcode.Columns.Add("Pprice2", GetType(Decimal))
            dtabelProcode.Columns.Add("Pprice3", GetType(Decimal))
            dtabelProcode.Columns.Add("Pprice4", GetType(Decimal))
            dtabelProcode.Columns.Add("Pwarn1", GetType(Integer))
            dtabelProcode.Columns.Add("Pwarn2", GetType(Integer))

            ' Auto codes are numbered upward from iMaxIDINT in grid order, and only rows that hold
            ' the marker take a number.
            Dim iMaxNum As Integer = iMaxIDINT
            For i As Integer = 0 To dgvData.RowCount - 1
                ' A row with either block column checked is left out of the table, so it is not
                ' saved. It is also not removed later unless a saved row has the same name. CBool
                ' of a Nothing cell gives False.
                If CBool(dgvData.Rows(i).Cells("Cblock").Value) Or CBool(dgvData.Rows(i).Cells("Cblock2").Value) Then Continue For
                ' A row is auto-numbered only when its code cell holds exactly the marker text
                ' placed by LinksetAutoCode. An empty cell makes ToString throw, and the Catch
                ' below then returns so no row is saved.
                If dgvData.Rows(i).Cells("Ccode").Value.ToString = AutoProCodeText Then
                    ' The code is the two-digit year in the Module1.dten format followed by the
                    ' counter padded to five digits. With iMaxNum at 37 the suffix is 00037 and
                    ' the next marked row gets 00038. Past 99999 the counter simply prints more
                    ' digits.
                    Me.row_code = Now.Date.ToString("yy", Module1.dten) & iMaxNum.ToString("00000")
                    iMaxNum += 1
                Else
                    row_code = dgvData.Rows(i).Cells("Ccode").Value.ToString
                End If

                ' Code, type id, name and unit go in as raw cell values, while every numeric cell
                ' is first passed through CommaCut as a string.
                dtabelProcode.Rows.Add(row_code, _
                                       dgvData.Rows(i).Cells("Ctype_id").Value, _
                                       dgvData.Rows(i).Cells("Cname").Value, _
                                       CommaCut(dgvData.Rows(i).Cells("Cqty").Value.ToString), _
                                       dgvData.Rows(i).Cells("Cunit").Value, _
                                       CommaCut(dgvData.Rows(i).Cells("Ccost").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("Cprice").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("CpriceA").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("CpriceB").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("CpriceC").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("CpriceD").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("Cwarn1").Value.ToString), _
                                       CommaCut(dgvData.Rows(i).Cells("Cwarn2").Value.ToString))
            Next
        Catch ex As Exception
            MsgBox("กรุณาตรวจสอบความถูกต้องของรายการสินค้า" & vbNewLine & CStr(Err.Number) & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return
        End Try
        ' This is reached when every row was blocked; the label then reports the grid total
        ' against zero ready rows.
        If dtabelProcode.Rows.Count < 1 Then
            LsaveInfo.Text = "รายการทั้งหมด : " & dgvData.RowCount.ToString & "      รายการที่พร้อม : " & dtabelProcode.Rows.Count.ToString
            LsaveInfo.Visible = True
            Return
        End If

        ' Each counter rises only after its ExecuteNonQuery returns, with one counter for each
        ' table pass.
        Dim save_success As Integer = 0, save_success_stock As Integer = 0, save_success_promo As Integer = 0
        Dim sql As String
        Try
            ' One transaction holds the products, their stock and their promotion rows, and it is
            ' committed after the last promotion row. A failure anywhere rolls every row back, so
            ' the grid keeps only unsaved rows.
            Tr = Conn.BeginTransaction
            ' Cmd and Conn are shared and the command is set up again on every iteration, so
            ' Parameters.Clear stops the previous row's parameters from carrying over.
            With Cmd
                For i As Integer = 0 To dtabelProcode.Rows.Count - 1
                    .CommandType = CommandType.Text
                    ' Code, type, name, unit and adder go through parameters. Quantities, prices,
                    ' warnings, date and time are placed in the SQL as quoted text from the typed
                    ' table's ToString. Pname2 is written empty, and Psn and Ppromotion are
                    ' written as 0.
                    sql = "insert into product(Pcode, type_id, Pname1, Pname2, Pqty, Punit, Pcost, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Pwarn1, Pwarn2, Psn, Paddby, Pdate, Ptime, Ppromotion)"
                    sql &= "Values(@Pcode,"
                    sql &= "@type_id,"
                    sql &= "@Pname1,"
                    sql &= "'" & "" & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pqty").ToString & "',"
                    sql &= "@Punit,"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pcost").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pprice").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pprice1").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pprice2").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pprice3").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pprice4").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pwarn1").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pwarn2").ToString & "',"
                    sql &= "'" & "0" & "',"
                    sql &= "@Paddby,"
                    ' The date uses the Module1.dten format with a four-digit year, and the time
                    ' is the current culture's short time string.
                    sql &= "'" & Now.Date.ToString("yyyy-MM-dd", Module1.dten) & "',"
                    sql &= "'" & Now.ToShortTimeString & "',"
                    sql &= "'" & "0" & "')"
                    .CommandText = sql
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", dtabelProcode.Rows(i).Item("Pcode").ToString)
                    .Parameters.AddWithValue("@type_id", dtabelProcode.Rows(i).Item("type_id").ToString)
                    .Parameters.AddWithValue("@Pname1", dtabelProcode.Rows(i).Item("Pname1").ToString)
                    .Parameters.AddWithValue("@Punit", dtabelProcode.Rows(i).Item("Punit").ToString)
                    ' Every row records the name in Module1.login_name as the one who added it.
                    .Parameters.AddWithValue("@Paddby", Module1.login_name)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    save_success += 1
                Next
            End With
        Catch ex As Exception
            ' rollback_tr receives the open transaction, so product rows already inserted in this
            ' loop are discarded.
            rollback_tr(Tr)
            MsgBox("บันทึกสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            ' A product failure returns here, so no stock or promotion rows are written for any
            ' row.
            Return
        End Try

        '-----------add to stock------------------------------
        Try
            With Cmd
                For i As Integer = 0 To dtabelProcode.Rows.Count - 1
                    .CommandType = CommandType.Text
                    ' Each product gets one stock entry in lot 00001, with the entered quantity
                    ' written both as the quantity received and as the balance. A new product
                    ' therefore starts with a balance equal to its intake.
                    sql = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus)"
                    sql &= "Values(@Pcode,"
                    sql &= "'" & "00001" & "',"   '# lot_id
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pqty").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pcost").ToString & "',"
                    sql &= "'" & dtabelProcode.Rows(i).Item("Pqty").ToString & "',"
                    sql &= "@Paddby,"
                    sql &= "'" & Now.Date.ToString("yyyy-MM-dd", Module1.dten) & "',"
                    sql &= "'" & Now.ToShortTimeString & "',"
                    sql &= "'" & "0" & "')"
                    .CommandText = sql
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", dtabelProcode.Rows(i).Item("Pcode").ToString)
                    .Parameters.AddWithValue("@Paddby", Module1.login_name)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    save_success_stock += 1
                Next
            End With
        Catch ex As Exception
            ' Rolling back here also removes every product row from the first pass, because they
            ' share Tr and nothing has been committed yet.
            rollback_tr(Tr)
            MsgBox("บันทึกสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return
        End Try

        '------------add to promotion---------------------
        Try
            With Cmd
                For i As Integer = 0 To dtabelProcode.Rows.Count - 1
                    .CommandType = CommandType.Text
                    ' Each new product gets one promotion row with zero discount and rate, type
                    ' "%", an empty promotion code and zero quantities, starting and ending on the
                    ' save date.
                    sql = "insert into promotion(Pcode, PdateBegin, PdateEnd, Pdiscount, Pdis_rate, Pdis_type, Pdis, Pproduct, Pmyproduct, Pprocode, Pbuy_qty, Ppromo_qty)"
                    sql &= "Values(@Pcode,"
                    sql &= "'" & Now.Date.ToString("yyyy-MM-dd", Module1.dten) & "',"
                    sql &= "'" & Now.Date.ToString("yyyy-MM-dd", Module1.dten) & "',"
                    sql &= "'" & "0" & "',"
                    sql &= "'" & "0.00" & "',"
                    sql &= "'" & "%" & "',"
                    sql &= "'" & "0.00" & "',"
                    sql &= "'" & "0" & "',"   '# Pproduct
                    sql &= "'" & "0" & "',"   '# Pmyproduct
                    sql &= "'" & "" & "',"   '# Pprocode
                    sql &= "'" & "0" & "',"   '# Pbuy_qty
                    sql &= "'" & "0" & "')"   '# Ppromo_qty
                    .CommandText = sql
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@Pcode", dtabelProcode.Rows(i).Item("Pcode").ToString)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    save_success_promo += 1
                Next
            End With
            ' This is the only commit and it runs after all three passes succeed, so the database
            ' gets either all rows or none.
            Tr.Commit()
        Catch ex As Exception
            ' A failure in the promotion pass or in Commit itself rolls back the product and stock
            ' rows written earlier.
            rollback_tr(Tr)
            MsgBox("บันทึกสินค้าใหม่ผิดพลาด" & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            Return
        End Try

        ' Success needs all three counters to equal the number of ready rows. Otherwise the grid
        ' keeps every row.
        If save_success = dtabelProcode.Rows.Count And save_success_stock = dtabelProcode.Rows.Count _
            And save_success_promo = dtabelProcode.Rows.Count Then
            LsaveInfo.Text = "รายการทั้งหมด : " & dgvData.RowCount.ToString & "      รายการที่บันทึกสำเร็จ : " & dtabelProcode.Rows.Count.ToString
            LsaveInfo.Visible = True
            MsgBox("[" & dtabelProcode.Rows.Count & " รายการ]" & vbNewLine & vbNewLine & "บันทึกข้อมูลสินค้าเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)

            Try
                ' Grid rows are matched to saved rows by name rather than by code, because
                ' auto-coded rows in the grid still hold the marker text and not the generated
                ' code.
                Dim arrDelIndex As New ArrayList
                arrDelIndex.Clear()
                For dgi As Integer = 0 To dgvData.RowCount - 1
                    For dti As Integer = 0 To dtabelProcode.Rows.Count - 1
                        If dgvData.Rows(dgi).Cells("Cname").Value.ToString = dtabelProcode.Rows(dti).Item("Pname1").ToString Then
                            arrDelIndex.Add(dgi)
                        End If
                    Next
                Next

                ' Indices were collected in ascending order, so removal runs from the end
                ' backwards to keep the remaining indices pointing at the same rows.
                For i As Integer = arrDelIndex.Count - 1 To 0 Step -1
                    dgvData.Rows.RemoveAt(CInt(arrDelIndex(i)))
                Next
            Catch ex As Exception
            End Try
            Return
        Else
            MsgBox("บันทึกสินค้าใหม่ผิดพลาด", MsgBoxStyle.Critical, msgbox_error)
            Return
        End If

    End Sub

    ''' <summary>
    ''' Any row state change, such as selecting or editing, hides the save summary, so it never
    ''' describes a grid that has since changed.
    ''' </summary>
    Private Sub dgvData_RowStateChanged(sender As Object, e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles dgvData.RowStateChanged
        LsaveInfo.Visible = False
    End Sub

    ''' <summary>
    ''' The grid reuses its editing control between cells, so all four KeyPress handlers are
    ''' detached first; otherwise handlers from earlier columns would pile up on the same TextBox.
    ''' Exactly one filter is then attached, chosen by column.
    ''' </summary>
    Private Sub dgvData_EditingControlShowing(sender As System.Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgvData.EditingControlShowing
        If dgvData.RowCount < 1 Then Return
        Try
            Dim columnIndex As Integer = dgvData.CurrentCell.ColumnIndex
            ' CType throws when the editing control is not a TextBox, for example in a combo box
            ' column; the Catch shows this as a message and no filter is attached.
            RemoveHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_pcode_keyPress
            RemoveHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_qty_price_keyPress
            RemoveHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_lock_single_quote_keyPress
            RemoveHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_clear_keyPress
            If columnIndex = dgvData.Columns("Ccode").Index Then
                AddHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_pcode_keyPress
            ElseIf (columnIndex = dgvData.Columns("Cqty").Index) OrElse _
                   (columnIndex = dgvData.Columns("Ccost").Index) OrElse _
                   (columnIndex = dgvData.Columns("Cprice").Index) OrElse _
                   (columnIndex = dgvData.Columns("CpriceA").Index) OrElse _
                   (columnIndex = dgvData.Columns("CpriceB").Index) OrElse _
                   (columnIndex = dgvData.Columns("CpriceC").Index) OrElse _
                   (columnIndex = dgvData.Columns("CpriceD").Index) OrElse _
                   (columnIndex = dgvData.Columns("Cwarn1").Index) OrElse _
                   (columnIndex = dgvData.Columns("Cwarn2").Index) Then
                AddHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_qty_price_keyPress
            ElseIf (columnIndex = dgvData.Columns("Cname").Index) OrElse _
                   (columnIndex = dgvData.Columns("Cunit").Index) Then
                AddHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_lock_single_quote_keyPress
            Else
                ' Any column not listed above gets a handler that accepts every key, which
                ' replaces a filter left over from a previous cell.
                AddHandler CType(e.Control, TextBox).KeyPress, AddressOf Me.cell_clear_keyPress
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub cell_pcode_keyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Setting Handled to True drops the keystroke, so the value CheckNum_UpperChar returns for
        ' the character code decides whether the key reaches the code cell.
        e.Handled = CheckNum_UpperChar(Asc(e.KeyChar))
    End Sub

    Private Sub cell_qty_price_keyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' This filter serves quantity, cost, the five prices and both warning columns;
        ' CheckDigitOnly's result decides whether each key is dropped.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub cell_lock_single_quote_keyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Name and unit text pass through Check_lock_single_quote, which decides for each key code
        ' whether it is dropped.
        e.Handled = Check_lock_single_quote(Asc(e.KeyChar))
    End Sub

    Private Sub cell_clear_keyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = False
    End Sub

    ''' <summary>
    ''' Shift+Right copies a price into the next price column along Cprice, CpriceA, CpriceB,
    ''' CpriceC and CpriceD. Shift+Down copies unit or type to the row below, and Tab in quantity or
    ''' unit moves one cell right.
    ''' </summary>
    Private Sub dgvData_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgvData.KeyDown
        Try
            With dgvData
                If .RowCount < 1 Then Return
                If .CurrentCell.ColumnIndex = .Columns("Cprice").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Right Then
                        ' Shift+Right on Cprice copies its value into CpriceA, and the checks
                        ' below do the same one step further along. The current cell does not
                        ' change, so only one of them applies per key press.
                        .CurrentRow.Cells(.Columns("CpriceA").Index).Value = .CurrentRow.Cells(.Columns("Cprice").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("CpriceA").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Right Then
                        .CurrentRow.Cells(.Columns("CpriceB").Index).Value = .CurrentRow.Cells(.Columns("CpriceA").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("CpriceB").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Right Then
                        .CurrentRow.Cells(.Columns("CpriceC").Index).Value = .CurrentRow.Cells(.Columns("CpriceB").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("CpriceC").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Right Then
                        .CurrentRow.Cells(.Columns("CpriceD").Index).Value = .CurrentRow.Cells(.Columns("CpriceC").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("Cunit").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Down Then
                        ' On the last row there is no row below, and Return leaves the whole
                        ' handler, so the Tab checks are skipped too.
                        If .CurrentRow.Index >= .RowCount - 1 Then Return
                        .Rows(.CurrentCell.RowIndex + 1).Cells(.Columns("Cunit").Index).Value = .CurrentRow.Cells(.Columns("Cunit").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("Ctype_name").Index Then
                    If e.Shift = True And e.KeyCode = System.Windows.Forms.Keys.Down Then
                        If .CurrentRow.Index >= .RowCount - 1 Then Return
                        ' Type id and type name are copied together, so the row below keeps a
                        ' matching pair.
                        .Rows(.CurrentCell.RowIndex + 1).Cells(.Columns("Ctype_id").Index).Value = .CurrentRow.Cells(.Columns("Ctype_id").Index).Value
                        .Rows(.CurrentCell.RowIndex + 1).Cells(.Columns("Ctype_name").Index).Value = .CurrentRow.Cells(.Columns("Ctype_name").Index).Value
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("Cqty").Index Then
                    If e.KeyCode = System.Windows.Forms.Keys.Tab Then
                        ' Tab is replaced by a Right arrow sent to the active window, and the
                        ' original key is marked handled. Focus therefore moves to the
                        ' neighbouring cell instead of following the grid's own Tab order.
                        My.Computer.Keyboard.SendKeys("{right}")
                        e.Handled = True
                    End If
                End If

                If .CurrentCell.ColumnIndex = .Columns("Cunit").Index Then
                    If e.KeyCode = System.Windows.Forms.Keys.Tab Then
                        My.Computer.Keyboard.SendKeys("{right}")
                        e.Handled = True
                    End If
                End If

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvData_SelectionChanged(sender As Object, e As System.EventArgs) Handles dgvData.SelectionChanged
        If dgvData.RowCount < 1 Then Return
        Try
            ' The label shows the current cell's ToString text; a Nothing CurrentCell throws and
            ' the Catch reports it.
            Lcurrentcell.Text = dgvData.CurrentCell.ToString
            ' The auto-code link can be used only while the current cell is in the code column,
            ' which fits LinksetAutoCode_LinkClicked acting on selected code cells.
            If dgvData.CurrentCell.ColumnIndex = dgvData.Columns("Ccode").Index Then
                LinksetAutoCode.Enabled = True
            Else
                LinksetAutoCode.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

        Try
            If dgvData.CurrentCell.ColumnIndex = dgvData.Columns("Cunit").Index Then
                ' A Nothing cell is set to "" first, so the ToString on the next line cannot
                ' throw.
                If dgvData.CurrentRow.Cells("Cunit").Value Is Nothing Then dgvData.CurrentRow.Cells("Cunit").Value = ""
                ' A unit that is already filled in leaves the panel as it is; the search panel
                ' opens only for an empty unit cell.
                If dgvData.CurrentRow.Cells("Cunit").Value.ToString <> "" Then Return
                PanelUnitView.Visible = True
                Tsearch_unit.Clear()
                Tsearch_unit.Focus()
                ' unit_view_to_dt is called with empty search text, right after the search box has
                ' been cleared.
                Call unit_view_to_dt("")

                Dim dgvH As Integer = dgvData.CurrentRow.Height
                Dim rect As Rectangle = dgvData.GetCellDisplayRectangle(dgvData.Columns("Cunit").Index, dgvData.CurrentRow.Index, False)
                rect.X += dgvData.Left
                rect.Y += (dgvData.Top + dgvH)
                ' The panel is centred under the cell. With a cell rectangle X of 200 and width
                ' 100, grid Left 10 and panel width 300, X is 210 - 150 + 50 = 110. Y is the cell
                ' top plus grid Top plus one row height, so the panel sits just below the cell.
                PanelUnitView.Location = New Point(CInt(rect.X - PanelUnitView.Width / 2 + rect.Width / 2), rect.Y)
            Else
                ' Moving to any other column closes the panel.
                PanelUnitView.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Private Sub dgvData_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dgvData.MouseClick
        Try
            ' A click that hits no cell, header or scroll bar counts as a click on empty space and
            ' closes the unit panel.
            If dgvData.HitTest(e.X, e.Y).Type = System.Windows.Forms.DataGridViewHitTestType.None Then
                If PanelUnitView.Visible = True Then PanelUnitView.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Each selected code cell receives AutoProCodeText, the exact text Bsave_Click tests for. The
    ''' cell is also made read-only and italic, so the marker cannot be typed over and stands out
    ''' from real codes.
    ''' </summary>
    Private Sub LinksetAutoCode_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinksetAutoCode.LinkClicked
        Try
            For i As Integer = 0 To dgvData.RowCount - 1
                If dgvData.Rows(i).Cells("Ccode").Selected Then
                    dgvData.Rows(i).Cells("Ccode").Value = AutoProCodeText
                    dgvData.Rows(i).Cells("Ccode").ReadOnly = True
                    dgvData.Rows(i).Cells("Ccode").Style.Font = New Font(dgvData.Font.Name, dgvData.Font.Size, FontStyle.Italic)
                End If
            Next
            ' Focus goes back to the grid after the link click took it.
            dgvData.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

End Class
