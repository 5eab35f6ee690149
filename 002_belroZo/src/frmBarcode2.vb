' A form for laying out barcode labels on a grid, one cell per label, for two sheet families
' (Rtype1 or not) and three layouts (RcolumnType1 to 3). Each grid has three equal column groups:
' A holds the visible barcodes, and hidden groups B and C hold the name and price for the same
' cell, found by adding one or two group widths to A's column index. AddCellType1 and AddCellType2
' build those groups and fill the measure boxes from the matching margin array. A double-click
' opens frmProduct, and target_barcode then writes the picked product into the grid. row_height
' must be set before either builder adds rows.
Option Explicit On
Partial Public Class frmBarcode2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the A columns are shown. The B and C columns keep names and prices in the same row, so
    ''' each group must follow the one before it directly.
    ''' </summary>
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' When checked, picked products fill the first empty A cell. When unchecked, they go to the
    ''' cell the user double-clicked last.
    ''' </summary>
    Friend WithEvents CautoTarget As System.Windows.Forms.CheckBox
    Friend WithEvents RcolumnType1 As System.Windows.Forms.RadioButton
    Friend WithEvents RcolumnType2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The eight measure boxes are filled from margin array indexes 0 to 7, in this order: left,
    ''' right, top, bottom, box width, box height, column space, row space.
    ''' </summary>
    Friend WithEvents Ttop As System.Windows.Forms.TextBox
    Friend WithEvents Tleft As System.Windows.Forms.TextBox
    Friend WithEvents Tright As System.Windows.Forms.TextBox
    Friend WithEvents Tbottom As System.Windows.Forms.TextBox
    Friend WithEvents Tspace_row As System.Windows.Forms.TextBox
    Friend WithEvents Tspace_col As System.Windows.Forms.TextBox
    Friend WithEvents Tbox_height As System.Windows.Forms.TextBox
    Friend WithEvents Tbox_width As System.Windows.Forms.TextBox
    Friend WithEvents Lsave As System.Windows.Forms.LinkLabel
    Friend WithEvents Rtype1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RcolumnType3 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Every row the builders add takes this height. Load sets it to 26 before anything fills the
    ''' grid.
    ''' </summary>
    Dim row_height As Integer

    ''' <summary>
    ''' Opens the form's connection (Lsave), loads the saved measures (show_barcode) and builds the
    ''' grid and the measure boxes for the sheet family and layout that are checked.
    ''' </summary>
    Private Sub frmBarcode2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If opening the connection fails, a message is shown and loading still carries on with
        ' the rest of the form setup.
        Try
            With Conn
                ' The connection is closed first so that its connection string can be set again
                ' even if it was left open.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        Me.Text = program_name
        lblPrinterName.Text = DefaultPrinterName()
        ' CBzoom gives the zoom of Bprint2's preview in percent (PrnPreDlg_Load).
        If CBzoom.Items.Count = 0 Then CBzoom.Items.AddRange(New String() {"50", "75", "100", "150", "200"})
        CBzoom.Text = "100"
        ' This must come before the grid rebuild below, because the builders read row_height for
        ' each new row.
        row_height = 26
        show_barcode()
        Bclear_Click(Bclear, EventArgs.Empty)
        ' The layout handler is called directly, as if RcolumnType1 had changed, so the form
        ' matches the checked buttons at load.
        RcolumnType1_CheckedChanged(RcolumnType1, EventArgs.Empty)
        ' The preview option panel is shown only for the Rtype2 family.
        PprnpreviewOption.Visible = Rtype2.Checked
    End Sub
    ''' <summary>
    ''' Builds the grid for the family other than Rtype1. Only RcolumnType1 gives four columns per
    ''' group; the other two layouts give three. RcolumnType1 and RcolumnType2 get 10 rows and
    ''' RcolumnType3 gets 8. For example, RcolumnType1 gives 12 columns, with B starting at index 4
    ''' and C at index 8, which is why target_barcode's matching branch uses the offsets j + 4 and j
    ''' + 8.
    ''' </summary>
    Sub AddCellType2()

        ' The tinted panel tells this family apart from Rtype1, whose builder sets the panel to
        ' transparent.
        Panel1.BackColor = Color.FromArgb(227, 225, 255)

        dgvData.Columns.Add("A1", "คอลัมน์ที่ 1")
        dgvData.Columns.Add("A2", "คอลัมน์ที่ 2")
        dgvData.Columns.Add("A3", "คอลัมน์ที่ 3")
        If RcolumnType1.Checked = True Then
            dgvData.Columns.Add("A4", "คอลัมน์ที่ 4")
        End If
        dgvData.Columns.Add("B1", "Column 1")
        dgvData.Columns.Add("B2", "Column 2")
        dgvData.Columns.Add("B3", "Column 3")
        If RcolumnType1.Checked = True Then
            dgvData.Columns.Add("B4", "Column 4")
        End If
        dgvData.Columns.Add("C1", "Column 1")
        dgvData.Columns.Add("C2", "Column 2")
        dgvData.Columns.Add("C3", "Column 3")
        If RcolumnType1.Checked = True Then
            dgvData.Columns.Add("C4", "Column 4")
        End If

        ' B and C are hidden but still addressed by index, so they must stay in the grid with the
        ' same widths as A.
        dgvData.Columns("B1").Visible = False
        dgvData.Columns("B2").Visible = False
        dgvData.Columns("B3").Visible = False
        If RcolumnType1.Checked = True Then
            dgvData.Columns("B4").Visible = False
        End If

        dgvData.Columns("C1").Visible = False
        dgvData.Columns("C2").Visible = False
        dgvData.Columns("C3").Visible = False
        If RcolumnType1.Checked = True Then
            dgvData.Columns("C4").Visible = False
        End If

        ' With sorting off, rows stay in the order they were filled, since target_barcode and
        ' cell_select_barcode work by row index.
        dgvData.Columns("A1").SortMode = DataGridViewColumnSortMode.NotSortable
        dgvData.Columns("A2").SortMode = DataGridViewColumnSortMode.NotSortable
        dgvData.Columns("A3").SortMode = DataGridViewColumnSortMode.NotSortable
        If RcolumnType1.Checked = True Then
            dgvData.Columns("A4").SortMode = DataGridViewColumnSortMode.NotSortable
        End If

        ' If no layout button is checked, no rows are added. Rows(i) assumes the grid starts
        ' empty, so the i-th added row sits at index i.
        If RcolumnType1.Checked = True Or RcolumnType2.Checked = True Then
            For i As Integer = 0 To 9
                dgvData.Rows.Add()
                dgvData.Rows(i).Height = row_height
            Next
        ElseIf RcolumnType3.Checked = True Then
            For i As Integer = 0 To 7
                dgvData.Rows.Add()
                dgvData.Rows(i).Height = row_height
            Next
        End If

        ' The same three buttons are relabelled per family: names 3 to 5 are used here and names 0
        ' to 2 in AddCellType1.
        RcolumnType1.Text = BarCodeTypeName(3)
        RcolumnType2.Text = BarCodeTypeName(4)
        RcolumnType3.Text = BarCodeTypeName(5)

        If RcolumnType1.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(3)
        ElseIf RcolumnType2.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(4)
        ElseIf RcolumnType3.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(5)
        End If

        ' Each layout has its own margin array, read in the same index order as the measure boxes.
        If RcolumnType1.Checked = True Then 'and A7
            Tleft.Text = margin_barcodeA7(0).ToString
            Tright.Text = margin_barcodeA7(1).ToString
            Ttop.Text = margin_barcodeA7(2).ToString
            Tbottom.Text = margin_barcodeA7(3).ToString
            Tbox_width.Text = margin_barcodeA7(4).ToString
            Tbox_height.Text = margin_barcodeA7(5).ToString
            Tspace_col.Text = margin_barcodeA7(6).ToString
            Tspace_row.Text = margin_barcodeA7(7).ToString
        ElseIf RcolumnType2.Checked = True Then 'and A9
            Tleft.Text = margin_barcodeA9(0).ToString
            Tright.Text = margin_barcodeA9(1).ToString
            Ttop.Text = margin_barcodeA9(2).ToString
            Tbottom.Text = margin_barcodeA9(3).ToString
            Tbox_width.Text = margin_barcodeA9(4).ToString
            Tbox_height.Text = margin_barcodeA9(5).ToString
            Tspace_col.Text = margin_barcodeA9(6).ToString
            Tspace_row.Text = margin_barcodeA9(7).ToString
        ElseIf RcolumnType3.Checked = True Then 'and A10
            Tleft.Text = margin_barcodeA10(0).ToString
            Tright.Text = margin_barcodeA10(1).ToString
            Ttop.Text = margin_barcodeA10(2).ToString
            Tbottom.Text = margin_barcodeA10(3).ToString
            Tbox_width.Text = margin_barcodeA10(4).ToString
            Tbox_height.Text = margin_barcodeA10(5).ToString
            Tspace_col.Text = margin_barcodeA10(6).ToString
            Tspace_row.Text = margin_barcodeA10(7).ToString
        End If
    End Sub
    ''' <summary>
    ''' Builds the grid for the A4 sheets (Rtype1): group A of barcodes, and hidden groups B (names)
    ''' and C (prices), with 3, 4 or 5 columns each for RcolumnType1, 2 or 3. These counts and the
    ''' row counts (10, 15 and 15) match the loops in target_barcode and the offsets in CMS_del.
    ''' </summary>
    Sub AddCellType1()

        Panel1.BackColor = Color.Transparent

        ' The defaults of 3 and 10 also cover the case where no layout button is checked. For
        ' example, RcolumnType2 gives 4 columns in each of the three groups, 12 columns in all,
        ' and 15 rows.
        Dim col_count As Integer = 3
        Dim row_count As Integer = 10
        If RcolumnType2.Checked = True Then
            col_count = 4
            row_count = 15
        ElseIf RcolumnType3.Checked = True Then
            col_count = 5
            row_count = 15
        End If

        ' The columns are named A1 to An, B1 to Bn and C1 to Cn so that later code can reach them
        ' by name as well as by index.
        For c As Integer = 1 To col_count
            dgvData.Columns.Add("A" & c, "คอลัมน์ที่ " & c)
        Next
        For c As Integer = 1 To col_count
            dgvData.Columns.Add("B" & c, "Column " & c)
        Next
        For c As Integer = 1 To col_count
            dgvData.Columns.Add("C" & c, "Column " & c)
        Next
        For c As Integer = 1 To col_count
            dgvData.Columns("B" & c).Visible = False
            dgvData.Columns("C" & c).Visible = False
            dgvData.Columns("A" & c).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        For i As Integer = 0 To row_count - 1
            dgvData.Rows.Add()
            dgvData.Rows(i).Height = row_height
        Next

        RcolumnType1.Text = BarCodeTypeName(0)
        RcolumnType2.Text = BarCodeTypeName(1)
        RcolumnType3.Text = BarCodeTypeName(2)

        If RcolumnType1.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(0)
        ElseIf RcolumnType2.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(1)
        ElseIf RcolumnType3.Checked = True Then
            Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(2)
        End If

        If RcolumnType1.Checked = True Then 'and 3
            Tleft.Text = margin_barcode3(0).ToString
            Tright.Text = margin_barcode3(1).ToString
            Ttop.Text = margin_barcode3(2).ToString
            Tbottom.Text = margin_barcode3(3).ToString
            Tbox_width.Text = margin_barcode3(4).ToString
            Tbox_height.Text = margin_barcode3(5).ToString
            Tspace_col.Text = margin_barcode3(6).ToString
            Tspace_row.Text = margin_barcode3(7).ToString
        ElseIf RcolumnType2.Checked = True Then 'and 4
            Tleft.Text = margin_barcode4(0).ToString
            Tright.Text = margin_barcode4(1).ToString
            Ttop.Text = margin_barcode4(2).ToString
            Tbottom.Text = margin_barcode4(3).ToString
            Tbox_width.Text = margin_barcode4(4).ToString
            Tbox_height.Text = margin_barcode4(5).ToString
            Tspace_col.Text = margin_barcode4(6).ToString
            Tspace_row.Text = margin_barcode4(7).ToString
        ElseIf RcolumnType3.Checked = True Then 'and 5
            Tleft.Text = margin_barcode5(0).ToString
            Tright.Text = margin_barcode5(1).ToString
            Ttop.Text = margin_barcode5(2).ToString
            Tbottom.Text = margin_barcode5(3).ToString
            Tbox_width.Text = margin_barcode5(4).ToString
            Tbox_height.Text = margin_barcode5(5).ToString
            Tspace_col.Text = margin_barcode5(6).ToString
            Tspace_row.Text = margin_barcode5(7).ToString
        End If
    End Sub
    Private Sub dgvData_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellClick

    End Sub
    Private Sub SelectorClick(sender As Object, e As EventArgs)
        MsgBox("Command...")
    End Sub

    ''' <summary>
    ''' Pro_to_Barcode2 is set as the only true flag among the seven before frmProduct is shown.
    ''' </summary>
    Private Sub dgvData_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvData.CellDoubleClick
        Pro_to_sale = False
        Pro_to_PO = False
        Pro_to_StockIn = False
        Pro_to_QU = False
        Pro_to_Barcode = False
        Pro_to_Barcode2 = True
        Pro_to_Barcode_Label = False
        frmProduct.Show()
        frmProduct.Activate()
        ' The row is stored at index 0 and the column at index 1. In auto mode the stored cell is
        ' left as it was.
        If CautoTarget.Checked = False Then
            cell_select_barcode.SetValue(dgvData.CurrentRow.Index, 0)
            cell_select_barcode.SetValue(dgvData.CurrentCell.ColumnIndex, 1)
        End If

    End Sub
    ''' <summary>
    ''' Places one product's barcode, name and price in the grid. In auto mode it scans group A row
    ''' by row and left to right, and stops at the first cell whose value equals "". A never-filled
    ''' cell holds Nothing, which compares equal to "" here, so it counts as empty. If every A cell
    ''' is filled, nothing is written and no message is shown.
    ''' </summary>
    Sub target_barcode(ByVal barcode As String, ByVal barcodeName As String, ByVal barcodePrice As String)
        ' With CautoTarget unchecked, the product goes into the cell double-clicked last
        ' (cell_select_barcode); its name and price go one and two groups of columns to the right.
        If CautoTarget.Checked = False Then
            ' Integer division gives the width of one group. For example, 12 columns give a group
            ' of 4, so a barcode in column 1 puts the name in column 5 and the price in column 9.
            Dim group As Integer = dgvData.ColumnCount \ 3
            With dgvData.Rows(cell_select_barcode(0))
                .Cells(cell_select_barcode(1)).Value = barcode
                .Cells(cell_select_barcode(1) + group).Value = barcodeName
                .Cells(cell_select_barcode(1) + group * 2).Value = barcodePrice
            End With
            Exit Sub
        End If
        ' These branches match AddCellType1's sizes: 3 columns by 10 rows, 4 by 15, and 5 by 15.
        ' In each one the name and price offsets equal the column count per group.
        If Rtype1.Checked = True Then
            If RcolumnType1.Checked = True Then
                For i As Integer = 0 To 9
                    For j As Integer = 0 To 2
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 3).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 6).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            ElseIf RcolumnType2.Checked = True Then
                For i As Integer = 0 To 14
                    For j As Integer = 0 To 3
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 4).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 8).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            ElseIf RcolumnType3.Checked = True Then
                For i As Integer = 0 To 14
                    For j As Integer = 0 To 4
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 5).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 10).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            End If
        Else
            ' These branches match AddCellType2's sizes: 4 columns by 10 rows, then 3 by 10, then
            ' 3 by 8.
            If RcolumnType1.Checked = True Then
                For i As Integer = 0 To 9
                    For j As Integer = 0 To 3
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 4).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 8).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            ElseIf RcolumnType2.Checked = True Then
                For i As Integer = 0 To 9
                    For j As Integer = 0 To 2
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 3).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 6).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            ElseIf RcolumnType3.Checked = True Then
                ' Only 8 rows are scanned here because AddCellType2 adds 8 rows for RcolumnType3.
                ' Scanning further would index rows that don't exist.
                For i As Integer = 0 To 7
                    For j As Integer = 0 To 2
                        If dgvData.Rows(i).Cells(j).Value = "" Then
                            dgvData.Rows(i).Cells(j).Value = barcode
                            dgvData.Rows(i).Cells(j + 3).Value = barcodeName
                            dgvData.Rows(i).Cells(j + 6).Value = barcodePrice
                            Exit Sub
                        End If
                    Next
                Next
            End If
        End If
    End Sub

End Class
