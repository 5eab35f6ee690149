' Runs a form for grouping products that share a pack-size relationship: each group number lists
' product codes with their pack quantity, and the grid shows cost per packed unit. The user
' searches products, picks one, and the form shows its stock lots and, if the code already has a
' group, every member of that group. If the code has no group, the form proposes the next free
' group number, and the Badd button alternates between opening the search panel and saving the
' selection. All queries share one open OleDb connection, one command object, one reader and one
' transaction field, so each reader must be closed before the next query runs.
Imports System.Data.OleDb
Public Class frmProductUnit
    ''' <summary>
    ''' Opened once in the form's Load handler and never reopened; every later query and transaction
    ''' depends on it still being open.
    ''' </summary>
    Dim Conn As New OleDbConnection
    ''' <summary>
    ''' Reused by every query in the form, so each method resets CommandType, clears Parameters and
    ''' sets Connection before adding its own positional "?" values.
    ''' </summary>
    Dim Cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' Shared by the insert in Badd_Click and the delete in CMS_del_Click; a new transaction is
    ''' begun for each write and handed to rollback_tr when that write fails.
    ''' </summary>
    Dim Tr As OleDbTransaction ' ตั้งตัวแปร Transaction
    ''' <summary>
    ''' Only one reader can be open on the connection, so every branch that calls ExecuteReader
    ''' closes Dr before any other command runs.
    ''' </summary>
    Dim Dr As OleDbDataReader
    ''' <summary>
    ''' The search box's placeholder caption; the focus handlers compare against it exactly, so
    ''' changing it here changes both the hint and the test.
    ''' </summary>
    Dim PlaceHolderSrc As String = "ค้นหารหัสหรือชื่อสินค้า" 'ข้อความใน box ใส่สินค้า
    ''' <summary>
    ''' Group number found for the current product code; written by check_code_already and read by
    ''' ShowProductDetail right after that call returns True.
    ''' </summary>
    Dim Ugroup As String = ""
    Private Sub frmProductUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ติดต่อฐานข้อมูล -----------------
        Try
            With Conn
                ' Closing an already open connection first lets the Load handler run again without
                ' an exception from opening an open connection.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, vbExclamation, msgbox_error)
        End Try
        '----------------
        Me.Text = program_name
        ' Shows the hint at startup; the GotFocus handler clears it before the user types.
        TsearchPro.Text = PlaceHolderSrc
    End Sub

    ''' <summary>
    ''' Fills dgvProduct with products whose name or code contains the keyword, along with their
    ''' summed lot balance; pressing Enter in the search box calls it.
    ''' </summary>
    Public Sub Search_Product(ByVal keyword1 As String) 'ค้นหาสินค้า หมายเหตุ ก่อนค้นต้องแยก Keyword แล้ว
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The inner join to stocklog means a product with no stock lot rows never appears
                ' in the results; Sum adds Pqty_balance across all of the product's lots.
                .CommandText = "SELECT DISTINCTROW p.Pcode, pt.type_name, p.Pname1, p.Pname2," _
                & " Sum(sl.Pqty_balance) AS Pqty_balance, p.Punit, p.Pcost, p.Pprice" _
                & " FROM (producttype pt" _
                & " INNER JOIN product p ON pt.type_id = p.type_id)" _
                & " INNER JOIN stocklog sl ON p.Pcode = sl.Pcode" _
                & " GROUP BY p.Pcode, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice" _
                & " HAVING ((p.Pname1 like ?) OR p.Pcode like ?)"
                ' OleDb binds parameters by position, so the first value fills the Pname1 LIKE and
                ' the second fills the Pcode LIKE; a keyword "ab" becomes "%ab%", and an empty
                ' keyword becomes "%%", which matches every row.
                .Parameters.AddWithValue("?", "%" & keyword1 & "%")
                .Parameters.AddWithValue("?", "%" & keyword1 & "%")

                Dr = .ExecuteReader
                With dgvProduct
                    If Dr.HasRows() Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close() ' ปิด Data 
                        .DataSource = dt
                        ' Hidden columns still hold their values, and dgvProduct_SelectionChanged
                        ' reads type_name, Pname2 and Pqty_balance from them, so they must stay in
                        ' the query even though they are not displayed.
                        .Columns("type_name").Visible = False
                        .Columns("Pcode").HeaderText = "รหัส"
                        .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                        .Columns("Pname2").Visible = False
                        .Columns("Pqty_balance").HeaderText = "จำนวน"
                        .Columns("Pqty_balance").Visible = False
                        .Columns("Punit").HeaderText = "หน่วยนับ"
                        .Columns("Pcost").HeaderText = "ราคาต้นทุน"
                        .Columns("Pcost").Visible = False
                        .Columns("Pprice").HeaderText = "ราคาขาย"

                        '/////// ปรับความกว้าง column ใน gridview /////
                        .Columns("Pcode").Width = 120
                        .Columns("Pname1").Width = 300
                        .Columns("Pqty_balance").Width = 100
                        .Columns("Punit").Width = 100
                        .Columns("Pcost").Width = 100
                        .Columns("Pprice").Width = 100

                        '///////Set Datagridview ให้เป็นกึ่งกลาง //////
                        .Columns("Pqty_balance").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                        '///////// การแสดงผลแบบมีคอมม่า ใน datagridview (เป็นค่า decimal)/////
                        .Columns("Pqty_balance").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice").DefaultCellStyle.Format = "#,##0.00"

                    Else
                        Dr.Close() ' ปิด Data reader
                        ' Clearing the columns as well as the source makes the next successful
                        ' search rebuild them, so the column settings above are applied again.
                        dgvProduct.DataSource = Nothing
                        dgvProduct.Columns.Clear()
                    End If
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every receiving lot of one product code in Plot_id order in dgvProductLot; it is
    ''' called each time the selected row in dgvProduct changes.
    ''' </summary>
    Public Sub showStock_list(ByVal keycode As String) 'แสดงรายการรับเข้า lot 
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pdate,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pstatus From stocklog where Pcode=? order by Plot_id"
                .Parameters.AddWithValue("?", keycode)
                Dr = .ExecuteReader
                With dgvProductLot
                    If Dr.HasRows() Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close() ' ปิด Data 
                        .DataSource = dt
                        ' Sorting is turned off so the lot order from the query's ORDER BY stays
                        ' as shown.
                        For col As Integer = 0 To .Columns.Count - 1
                            .Columns(col).SortMode = DataGridViewColumnSortMode.NotSortable
                        Next
                        .Columns("Pdate").HeaderText = "วันที่รับ"
                        .Columns("Pdate").Visible = False
                        .Columns("Plot_id").HeaderText = "LOT NO."
                        .Columns("Pqty_in").HeaderText = "จำนวนรับ"
                        .Columns("Pcost").HeaderText = "ราคาต้นทุน"
                        .Columns("Pqty_balance").HeaderText = "จำนวนคงเหลือ"
                        .Columns("Paddby").HeaderText = "ผู้ทำรายการ"
                        .Columns("Paddby").Visible = False
                        .Columns("Pstatus").Visible = False
                        '/////// ปรับความกว้าง column ใน gridview /////
                        .Columns("Pdate").FillWeight = 120
                        .Columns("Plot_id").FillWeight = 110
                        .Columns("Pqty_in").FillWeight = 110
                        .Columns("Pcost").FillWeight = 110
                        .Columns("Pqty_balance").FillWeight = 120
                        .Columns("Paddby").FillWeight = 200
                        '/////// ปรับรูป ใน gridview /////
                        .Columns("Pdate").DefaultCellStyle.Format = format_dateDMY
                        .Columns("Pqty_in").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight ' พอยตำเหนง
                        .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight ' พอยตำเหนง
                        .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pqty_balance").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pqty_balance").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight ' พอยตำเหนง
                    Else
                        Dr.Close() ' ปิด Data reader
                        dgvProductLot.DataSource = Nothing
                    End If
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads one product by exact code into the detail labels and input boxes, and then shows its
    ''' group if it has one; Badd_Click calls it after a save to refresh the form.
    ''' </summary>
    Public Sub ShowProductDetail(ByVal keyword1 As String)
        'ชื่อ/ประเภท ของสินค้า ที่เราคลิกเลือก
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT DISTINCTROW p.Pcode, pt.type_name, p.Pname1, p.Pname2," _
                & " Sum(sl.Pqty_balance) AS Pqty_balance, p.Punit, p.Pcost, p.Pprice" _
                & " FROM (producttype pt" _
                & " INNER JOIN product p ON pt.type_id = p.type_id)" _
                & " INNER JOIN stocklog sl ON p.Pcode = sl.Pcode" _
                & " GROUP BY p.Pcode, pt.type_name, p.Pname1, p.Pname2, p.Punit, p.Pcost, p.Pprice" _
                & " HAVING ((p.Pcode=?))"
                .Parameters.AddWithValue("?", keyword1)
                Dr = .ExecuteReader
                ' The HAVING on an exact Pcode returns at most one grouped row, so only Rows(0) is
                ' read below.
                If Dr.HasRows() Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close() ' ปิด Data 
                    Tcode.Text = dt.Rows(0).Item("Pcode").ToString
                    type_name.Text = dt.Rows(0).Item("type_name").ToString
                    Lname1.Text = dt.Rows(0).Item("Pname1").ToString
                    Lname2.Text = dt.Rows(0).Item("Pname2").ToString
                    Lqty_now.Text = dt.Rows(0).Item("Pqty_balance").ToString
                    Lunit.Text = dt.Rows(0).Item("Punit").ToString
                    ' ใส่ข้อมูลในซ่อง input 
                    TunitCode.Text = Tcode.Text
                    TunitPro.Text = Lname1.Text
                    TunitName.Text = Lunit.Text

                    'ตรวจสอบว่ารหัสนี้ ลงกลุ่มแล้ว
                    If check_code_already(Tcode.Text) = True Then
                        ShowUnitByGroup(Ugroup)
                    End If
                Else
                    ' An unknown code blanks the detail labels but leaves the input boxes and the
                    ' group grid as they were.
                    Dr.Close() ' ปิด Data reader
                    Tcode.Text = ""
                    type_name.Text = ""
                    Lname1.Text = ""
                    Lname2.Text = ""
                    Lqty_now.Text = ""
                    Lunit.Text = ""

                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the code already belongs to a group, after storing that group in Ugroup
    ''' and TunitGroup and collapsing the search panel. It returns False for an ungrouped code after
    ''' emptying the group grid, setting Badd to save mode and proposing a new group number through
    ''' runID.
    ''' </summary>
    Public Function check_code_already(ByVal procode As String) As Boolean
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "SELECT UnitGroup, Pcode From productunit where Pcode=?"
                .Parameters.AddWithValue("?", procode)

                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim DT As New DataTable
                    DT.Clear()
                    DT.Load(Dr)
                    Dr.Close()
                    ' A code is expected to have one productunit row; if it has several, the first
                    ' row's UnitGroup is used.
                    Ugroup = DT.Rows(0)("UnitGroup").ToString

                    'ทำการ update ค่าใน textbox
                    TunitGroup.Text = Ugroup
                    ' Runs the close handler's panel layout and caption reset, so the grid that
                    ' ShowProductDetail shows next gets the larger area.
                    BcloseProduct.PerformClick()
                    Return True ' พบค่าซ้ำ
                Else
                    'พบรหัสนี้ในระบบยังไม่ได้ลงกรุ๊ป
                    Dr.Close()
                    Ugroup = ""
                    dgvData.DataSource = Nothing
                    BcloseProduct.PerformClick()
                    ' Setting the caption after PerformClick overrides the reset that handler
                    ' made, leaving the button ready to save the code into the new group.
                    Badd.Text = "บันทึก"
                    runID() ' หาเลข running
                    Return False
                End If
            End With
        Catch e As Exception
            ' On any query error the caller gets True, so ShowProductDetail goes on to call
            ' ShowUnitByGroup with the blank group.
            Ugroup = ""
            MsgBox(e.Message, MsgBoxStyle.Critical, msgbox_error)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Shows every member of one group in dgvData, with each member's cost divided by its pack
    ''' quantity.
    ''' </summary>
    Public Sub ShowUnitByGroup(ByVal UnitGroup As String)
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Grouping on every product and unit column leaves one productunit row per result
                ' row, so the Sum only ever adds one value: Pcost 120 with UnitUnit 12 gives
                ' AVGcost 10.00. Badd_Click rejects pack quantities of zero or less, which keeps
                ' this division defined for rows added through this form.
                .CommandText = "SELECT DISTINCTROW u.UnitGroup, u.Pcode, p.Pname1, p.Punit, u.UnitUnit, p.Pcost, Sum(p.Pcost/u.UnitUnit) AS AVGcost, p.Pprice FROM product AS p INNER JOIN productunit AS u ON p.Pcode = u.Pcode" _
                    & " GROUP BY u.UnitGroup, u.Pcode, p.Pname1, p.Punit, u.UnitUnit, p.Pcost, p.Pprice" _
                    & " HAVING (((u.UnitGroup)=?))"
                .Parameters.AddWithValue("?", UnitGroup)

                Dr = .ExecuteReader
                With dgvData
                    If Dr.HasRows() Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close() ' ปิด Data 
                        .DataSource = dt
                        .Columns("UnitGroup").HeaderText = "กลุ่ม"
                        .Columns("Pcode").HeaderText = "รหัสสินค้า"
                        .Columns("Pname1").HeaderText = "ชื่อสินค้า"
                        .Columns("Punit").HeaderText = "หน่วยนับ"
                        .Columns("UnitUnit").HeaderText = "จำนวนบรรจุ"
                        .Columns("Pcost").HeaderText = "ต้นทุน"
                        .Columns("AVGcost").HeaderText = "ต้นทุน/จำนวนบรรจุ"
                        .Columns("Pprice").HeaderText = "ราคาขาย"
                        ' Alert ของต้นทุน ต่อชิ้น อาจจะสูญหาย เลยทำใน code
                        .Columns("AVGcost").HeaderCell.Style.BackColor = Color.Red
                        '/////// ปรับความกว้าง column ใน gridview /////
                        .Columns("UnitGroup").FillWeight = 80
                        ' FillWeight values are relative, so Pname1 at 200 gets two and a half
                        ' times the width of each 80-weight column.
                        .Columns("Pcode").FillWeight = 80
                        .Columns("Pname1").FillWeight = 200
                        .Columns("Punit").FillWeight = 80
                        .Columns("UnitUnit").FillWeight = 80
                        .Columns("Pcost").FillWeight = 80
                        .Columns("AVGcost").FillWeight = 80
                        .Columns("Pprice").FillWeight = 80
                        '///////Set Datagridview ให้เป็นกึ่งกลาง //////
                        .Columns("Punit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("UnitUnit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Columns("Pcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("AVGcost").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        .Columns("Pprice").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        '///////// การแสดงผลแบบมีคอมม่า ใน datagridview (เป็นค่า decimal)/////
                        .Columns("UnitUnit").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("AVGcost").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pprice").DefaultCellStyle.Format = "#,##0.00"

                    Else
                        Dr.Close() ' ปิด Data reader
                        dgvData.DataSource = Nothing
                    End If
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the detail labels and input boxes straight from the selected grid row and loads its
    ''' lots; unlike ShowProductDetail it does not look up the group, and any error here is dropped
    ''' without a message.
    ''' </summary>
    Private Sub dgvProduct_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvProduct.SelectionChanged
        Try
            ' Rebinding or clearing the grid also raises SelectionChanged, so the row count is
            ' checked before CurrentRow is read.
            If dgvProduct.RowCount > 0 Then
                With dgvProduct
                    Tcode.Text = .CurrentRow.Cells("Pcode").Value.ToString
                    type_name.Text = .CurrentRow.Cells("type_name").Value.ToString
                    Lname1.Text = .CurrentRow.Cells("Pname1").Value.ToString
                    Lname2.Text = .CurrentRow.Cells("Pname2").Value.ToString
                    Lqty_now.Text = .CurrentRow.Cells("Pqty_balance").Value.ToString
                    Lunit.Text = .CurrentRow.Cells("Punit").Value.ToString

                    ' ใส่ข้อมูลในซ่อง input 
                    TunitCode.Text = .CurrentRow.Cells("Pcode").Value.ToString
                    TunitPro.Text = .CurrentRow.Cells("Pname1").Value.ToString
                    TunitName.Text = .CurrentRow.Cells("Punit").Value.ToString

                    ' Cells("Pcode") returns the plain code even though the column header is
                    ' renamed, because the lookup uses the column name and not the header text.
                    showStock_list(.CurrentRow.Cells("Pcode").Value.ToString)
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The box is cleared only when it holds the exact placeholder, so text the user typed survives
    ''' focus changes.
    ''' </summary>
    Private Sub TsearchPro_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TsearchPro.GotFocus
        If TsearchPro.Text = PlaceHolderSrc Then
            TsearchPro.Clear()
            TsearchPro.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Trim treats an all-space entry as empty, so the hint comes back in grey.
    ''' </summary>
    Private Sub TsearchPro_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TsearchPro.LostFocus
        If TsearchPro.Text.Trim = "" Then
            TsearchPro.Text = PlaceHolderSrc
            TsearchPro.ForeColor = Color.Silver
        End If
    End Sub
    ''' <summary>
    ''' Chr(13) is the Enter key; the search uses the trimmed text, so surrounding spaces do not
    ''' become part of the LIKE pattern.
    ''' </summary>
    Private Sub TsearchPro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TsearchPro.KeyPress
        If e.KeyChar = (Chr(13)) Then
            Search_Product(TsearchPro.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Clears the default pack-quantity value on entry so the user does not have to delete it
    ''' first; any other value is kept.
    ''' </summary>
    Private Sub TunitUnit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TunitUnit.GotFocus
        If TunitUnit.Text = "0.00" Or TunitUnit.Text = "0" Then
            TunitUnit.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the key, so keys for which CheckDigitOnly returns True never
    ''' reach the box.
    ''' </summary>
    Private Sub TunitUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TunitUnit.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))

    End Sub
    ''' <summary>
    ''' An empty or "0" entry becomes "0.00", which the save check in Badd_Click still rejects
    ''' because it requires a value above zero.
    ''' </summary>
    Private Sub TunitUnit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TunitUnit.LostFocus
        If TunitUnit.Text = "" Or TunitUnit.Text = "0" Then
            TunitUnit.Text = "0.00"
        End If
    End Sub

    Private Sub TunitUnit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TunitUnit.TextChanged

    End Sub

    ''' <summary>
    ''' Proposes a new group number, one above the largest stored UnitGroup, as five zero-padded
    ''' digits in TunitGroup.
    ''' </summary>
    Public Sub runID() ' เพิ่มสินค้าให้ ค้นหาเลขสุดท้าย (รายบุคคล)
        Dim Valnumber As Integer ' หาค่าสูงสุด
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' MAX is taken over the stored group values; with "00007" as the largest, CInt
                ' gives 7, and the next group becomes 8, shown as "00008".
                .CommandText = "SELECT MAX(Unitgroup) FROM productunit"
                ' A table with no rows makes MAX return DBNull, so the first group becomes
                ' "00001". The scalar query runs a second time in the other branch to read the
                ' number.
                If IsDBNull(.ExecuteScalar) Then ' ถ้าเป็น null คือครั้งแรก
                    Valnumber = 1
                    TunitGroup.Text = Valnumber.ToString("00000")
                Else
                    Valnumber = CInt(.ExecuteScalar()) + 1
                    TunitGroup.Text = Valnumber.ToString("00000")
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Collapses the search area and returns Badd to its select caption, which Badd_Click tests to
    ''' choose its mode.
    ''' </summary>
    Private Sub BcloseProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BcloseProduct.Click
        Panel2.Visible = False
        ' Panel3 starts at y 203 with height 385 and so ends at 588, the same bottom edge as the
        ' expanded layout in Badd_Click (366 + 222).
        Panel3.Location = New Point(3, 203)
        Panel3.Size = New Size(Panel1.Width, 385)
        Badd.Text = "เลือกสินค้าเข้ากลุ่ม"
    End Sub

    ''' <summary>
    ''' The button's caption acts as its mode: with the select caption it opens the search panel and
    ''' switches to save mode; with any other caption it validates the entry and inserts the product
    ''' into the group.
    ''' </summary>
    Private Sub Badd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Badd.Click
        If Badd.Text = "เลือกสินค้าเข้ากลุ่ม" Then
            Panel2.Visible = True
            Panel3.Location = New Point(3, 366)
            Panel3.Size = New Size(Panel1.Width, 222)
            Badd.Text = "บันทึก"
            TsearchPro.Focus()
        Else
            Try
                ' VB converts the text for the comparison, so "12" passes; "0", "-3" and
                ' non-numeric text are refused before anything is saved.
                If IsNumeric(TunitUnit.Text) AndAlso TunitUnit.Text > 0 Then
                Else
                    MsgBox("กรุณากำหนด > จำนวนบรรจุ ให้มากกว่า 0", vbExclamation, msgbox_warning)
                    TunitUnit.Focus()
                    Exit Sub
                End If
                '------------------------ ไม่ให้ ใส่รหัสซ้ำ-------------------
                If dgvData.RowCount > 0 Then ' เท็คสินค้า ว่าอยู่ในตารางหรือยัง
                    ' The first duplicate check looks only at codes already shown for the current
                    ' group.
                    For i As Integer = 0 To dgvData.RowCount - 1
                        ' เช็คจาก database หริอ datagridview ก็ได้
                        If TunitCode.Text = dgvData.Rows(i).Cells("Pcode").Value.ToString Then
                            MsgBox("รหัสสินค้านี้ถูกเพิ่มเข้าระบบแล้ว", vbExclamation, msgbox_warning)
                            Exit Sub
                        End If
                    Next
                End If
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    ' The second duplicate check searches the whole table, so a code that belongs
                    ' to any group, not just the one shown, is refused. An exception in either
                    ' check is caught by the empty handler below, and the insert still runs.
                    .CommandText = "SELECT COUNT(*) FROM productunit where Pcode=?"
                    .Parameters.AddWithValue("?", TunitCode.Text.Trim)
                    If CInt(.ExecuteScalar()) > 0 Then
                        MsgBox("รหัสสินค้านี้ถูกเพิ่มเข้าระบบแล้ว", vbExclamation, msgbox_warning)
                        Exit Sub
                    End If
                End With

            Catch ex As Exception

            End Try
            '--------------------------------------------------------------------
            Try
                With Cmd
                    ' The transaction is assigned to the command below; with an OleDb connection a
                    ' command must be enlisted in the connection's pending transaction to execute.
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    Dim StrAdd As String
                    StrAdd = "insert into productunit(UnitGroup, Pcode, UnitUnit)"
                    StrAdd += "Values(?,"
                    StrAdd += "?,"
                    StrAdd += "?)"
                    .CommandText = StrAdd
                    .Connection = Conn
                    .Parameters.Clear()
                    ' The parameters are added in the order of the column list: group number,
                    ' product code, then pack quantity.
                    .Parameters.AddWithValue("?", TunitGroup.Text.Trim)
                    .Parameters.AddWithValue("?", TunitCode.Text.Trim)
                    .Parameters.AddWithValue("?", TunitUnit.Text.Trim)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit() ' ยอมรับคำสั่ง sql
                    ' Re-reading the product now finds its productunit row, so check_code_already
                    ' returns True and the group grid refreshes with the new member.
                    ShowProductDetail(Tcode.Text)
                    Badd.Text = "เลือกสินค้าเข้ากลุ่ม"
                    Panel2.Visible = False

                    MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, msgbox_info)

                End With
            Catch ex As Exception
                ' Any failure in the insert, or in the refresh that follows the commit, reaches
                ' this handler and is passed to rollback_tr along with the transaction.
                rollback_tr(Tr) ' ไม่สำเร็จ
                MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
        End If
    End Sub

    Private Sub dgvProduct_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProduct.CellContentClick

    End Sub

    Private Sub dgvProduct_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProduct.CellDoubleClick
    End Sub

    Private Sub dgvProduct_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvProduct.CellPainting
    End Sub

    Private Sub dgvData_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvData.CellContentClick
    End Sub

    ''' <summary>
    ''' A right-click moves the current cell to the clicked row, so the context menu and the delete
    ''' act on that row rather than the previous selection.
    ''' </summary>
    Private Sub dgvData_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Header cells report an index of -1 and are ignored.
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
                    Exit Sub
                End If
                dgvData.CurrentCell = dgvData.Item(e.ColumnIndex, e.RowIndex)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgvData_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvData.SelectionChanged


    End Sub
   
    Private Sub Panel2_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.VisibleChanged

    End Sub

    ''' <summary>
    ''' Builds the context menu from the current row, showing the Pname1 header and the product
    ''' name; with an empty grid the menu is disabled and shows a placeholder caption.
    ''' </summary>
    Private Sub CMS_DataPro_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_DataPro.Opening
        Try
            If dgvData.RowCount > 0 Then
                CMS_DataPro.Enabled = True
                CMS_product_data.Text = dgvData.Columns("Pname1").HeaderText & ": " & dgvData.CurrentRow.Cells("Pname1").Value.ToString
                CMS_del.Enabled = True
            Else
                CMS_product_data.Text = "(ว่าง)"
                CMS_DataPro.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes one product from its group after confirmation, deleting by both group and code so
    ''' that only this membership row goes.
    ''' </summary>
    Private Sub CMS_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMS_del.Click
        If MsgBox("ต้องการลบรายการสินค้า : " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & "ออกจากกลุ่มใช่หรือไม่?", MsgBoxStyle.Question + vbYesNo, msgbox_confirm) = vbYes Then
            Try
                With Cmd
                    ' The transaction makes the delete part of a unit that rollback_tr can undo if
                    ' the delete or the refresh fails.
                    Tr = Conn.BeginTransaction
                    .CommandType = CommandType.Text
                    .CommandText = "delete from productunit where UnitGroup = ? AND Pcode = ?"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("?", dgvData.CurrentRow.Cells("UnitGroup").Value.ToString)
                    .Parameters.AddWithValue("?", dgvData.CurrentRow.Cells("Pcode").Value.ToString)
                    .Transaction = Tr
                    .ExecuteNonQuery()
                    Tr.Commit() ' ยอมรับคำสั่ง sql
                    ' The refresh uses the group in TunitGroup rather than the deleted row's own
                    ' group value, so the grid reloads whatever group the form currently holds.
                    ShowUnitByGroup(TunitGroup.Text)
                    MsgBox("ลบข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, msgbox_info)
                End With
            Catch ex As Exception
                rollback_tr(Tr) ' ไม่สำเร็จ
                MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
        End If
    End Sub

    Private Sub TsearchPro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TsearchPro.TextChanged

    End Sub
End Class
