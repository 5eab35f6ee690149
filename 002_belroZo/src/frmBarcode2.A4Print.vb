' Prints barcode labels on an A4 sheet from the rows of dgvData, either by drawing them itself in
' the PrnDoc page handler or by running one of three reports picked by the column-type radio
' buttons. Each grid row feeds three or four labels across, with codes in the A columns, names in
' B and prices in C, and RcolumnType1 (four across) or RcolumnType2/3 (three across) decides how
' many are read and drawn. A left or right click on a cell stores its position in col_idx and
' row_idx. The CMS_input_text menu then opens the draggable PinputBox panel, whose button or the
' Enter key saves the typed text into Module1's arr_data at that position and marks the cell red.
' The page handler reads those saved texts back, so a cell must be clicked before the menu item is
' used.
Partial Public Class frmBarcode2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Floating edit panel that CMS_input_text_Click shows and set_arr_data hides; it can be
    ''' dragged by itself or by LinputTopic.
    ''' </summary>
    Friend WithEvents PinputBox As System.Windows.Forms.Panel
    Friend WithEvents LinputName As System.Windows.Forms.Label
    Friend WithEvents LinputCode As System.Windows.Forms.Label
    Friend WithEvents TinputBox As System.Windows.Forms.TextBox
    Friend WithEvents BinputBox As System.Windows.Forms.Button
    ''' <summary>
    ''' Filled with the default printer's name each time Bprint3 is clicked, before any report runs.
    ''' </summary>
    Friend WithEvents lblPrinterName As System.Windows.Forms.Label

    'Input Text
    Private drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the panel's top-left corner, taken on mouse-down so the grab point
    ''' stays under the cursor while drag is set.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Draws every grid row as one band of boxes, top to bottom, on a single page. HasMorePages is
    ''' never set, so the print job ends after this page. For each row it fills a flat string array,
    ''' draws one gray box for each label, and then writes four text lines inside each box: barcode,
    ''' plain code, name, and price line.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage
        Try
            Dim left As Double = 0.0
            Dim right As Double = 0.0
            Dim top As Double = 0.0
            Dim bottom As Double = 0.0
            Dim space_col As Double = 0.0
            Dim space_row As Double = 0.0
            Dim box_w As Double = 0.0
            Dim box_h As Double = 0.0
            Dim graphic_space As Double = 2.0
            Dim box_l As Double = 0.0
            Dim show_price_str As String = ""

            ' The text boxes hold millimetres and are converted to drawing units here; text that
            ' is not a number raises, and the Catch below reports it.
            left = Tleft.Text * mm_Unit
            right = Tright.Text * mm_Unit
            top = Ttop.Text * mm_Unit
            bottom = Tbottom.Text * mm_Unit

            space_col = Tspace_col.Text * mm_Unit
            space_row = Tspace_row.Text * mm_Unit
            box_w = Tbox_width.Text * mm_Unit
            box_h = Tbox_height.Text * mm_Unit
            ' Fixed 2 mm gap, used both below a box's top edge and as the indent of the name and
            ' price lines.
            graphic_space = 2 * mm_Unit

            'A1..A4 is code
            'B1..B4 - name
            'C1..C4 - price

            Dim code1 As String
            Dim code2 As String
            Dim code3 As String
            Dim price_label1 As String
            Dim price_label2 As String
            Dim price_label3 As String
            Dim price1 As String
            Dim price2 As String
            Dim price3 As String
            ' Reused for every text line: it holds the x start of each label before that line is
            ' drawn, so it is refilled before each DrawString loop.
            Dim arr_pos_col() As Double = {0.0#, 0.0#, 0.0#, 0.0#}

            Dim pos_col_1 As Double = 0 * mm_Unit
            Dim pos_col_2 As Double = 0 * mm_Unit
            Dim pos_col_3 As Double = 0 * mm_Unit
            Dim pos_col_4 As Double = 0 * mm_Unit

            Dim page_width As Double
            page_width = PrnDoc.DefaultPageSettings.PaperSize.Width
            ' Starts at the top margin and moves down through each band; box_l keeps the band's
            ' top edge so the next band can be placed exactly.
            Dim y As Single = 0
            y = top
            Dim A4_1 As String = Empty_Value
            Dim A4_2 As String = Empty_Value
            Dim A4_3 As String = Empty_Value
            Dim A4_4 As String = Empty_Value

            Dim arr_data() As String
            ' Three-across layout: six groups of three slots, holding barcode text (0-2), code
            ' (3-5), name (6-8), price (9-11), price label (12-14) and unit (15-17).
            arr_data = {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

            Dim arr_data2() As String
            ' Four-across layout: the same six groups with four slots each, at 0, 4, 8, 12, 16 and
            ' 20.
            arr_data2 = {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

            Dim my_type As Integer

            ' my_type is the last label index, not a count: 3 gives indexes 0..3 (four labels) and
            ' 2 gives 0..2 (three labels).
            If RcolumnType1.Checked = True Then
                my_type = 3
            ElseIf RcolumnType2.Checked = True Or RcolumnType3.Checked = True Then
                my_type = 2
            End If

            ' Each pass prints one grid row as one band of boxes; rows are never split across
            ' pages.
            For i As Integer = 0 To dgvData.RowCount - 1 Step + 1
                With dgvData.Rows(i)
                    'For Sale 2
                    'รหัสสินค้าแต่ละช่อง
                    'A1,A2,A3,A4
                    If .Cells("A1").Value = "" Then
                        code1 = ""
                    Else
                        ' Asterisks are wrapped around the code only for the barcode line; the
                        ' plain code line below uses the raw cell value.
                        code1 = "*" & .Cells("A1").Value & "*"
                    End If

                    If .Cells("A2").Value = "" Then
                        code2 = ""
                    Else
                        code2 = "*" & .Cells("A2").Value & "*"
                    End If

                    If .Cells("A3").Value = "" Then
                        code3 = ""
                    Else
                        code3 = "*" & .Cells("A3").Value & "*"
                    End If

                    ' The fourth label is read only in the four-across layout, so the A4_ values
                    ' keep their old contents otherwise and are not used there.
                    If RcolumnType1.Checked = True Then
                        If .Cells("A4").Value = "" Then
                            A4_1 = ""
                        Else
                            A4_1 = "*" & .Cells("A4").Value & "*"
                        End If
                    End If

                    'ป้ายราคาแต่ละช่อง
                    'ราคา,ราคา,ราคา,ราคา
                    If .Cells("A1").Value = "" Then
                        price_label1 = ""
                    Else
                        price_label1 = "ราคา"
                    End If

                    If .Cells("A2").Value = "" Then
                        price_label2 = ""
                    Else
                        price_label2 = "ราคา"
                    End If

                    If .Cells("A3").Value = "" Then
                        price_label3 = ""
                    Else
                        price_label3 = "ราคา"
                    End If


                    If RcolumnType1.Checked = True Then
                        If .Cells("A4").Value = "" Then
                            A4_2 = ""
                        Else
                            A4_2 = "ราคา"
                        End If
                    End If

                    'ราคา
                    'C1,C2,C3,C4
                    If .Cells("A1").Value = "" Then
                        price1 = ""
                    Else
                        ' The price is formatted with grouping and two decimals, e.g. 1234.5
                        ' becomes "1,234.50"; a price cell that cannot be read as a number raises
                        ' and stops the page.
                        price1 = CDbl(.Cells("C1").Value).ToString("#,##0.00")
                    End If

                    If .Cells("A2").Value = "" Then
                        price2 = ""
                    Else
                        price2 = CDbl(.Cells("C2").Value).ToString("#,##0.00")
                    End If

                    If .Cells("A3").Value = "" Then
                        price3 = ""
                    Else
                        price3 = CDbl(.Cells("C3").Value).ToString("#,##0.00")
                    End If

                    If RcolumnType1.Checked = True Then
                        If .Cells("A4").Value = "" Then
                            A4_3 = ""
                        Else
                            A4_3 = CDbl(.Cells("C4").Value).ToString("#,##0.00")
                        End If
                    End If

                    'หน่วย
                    Dim m1 As String
                    Dim m2 As String
                    Dim m3 As String
                    If .Cells("A1").Value = "" Then
                        m1 = ""
                    Else
                        ' Money_unit is printed after the price on the last line of each filled
                        ' label.
                        m1 = Money_unit
                    End If

                    If .Cells("A2").Value = "" Then
                        m2 = ""
                    Else
                        m2 = Money_unit
                    End If

                    If .Cells("A3").Value = "" Then
                        m3 = ""
                    Else
                        m3 = Money_unit
                    End If

                    If RcolumnType1.Checked = True Then
                        If .Cells("A4").Value = "" Then
                            A4_4 = ""
                        Else
                            A4_4 = Money_unit
                        End If
                    End If
                    ' End ราคา
                    'For Sale 2

                    If RcolumnType1.Checked = True Then
                        ' Slot order has to match the offsets used when drawing: +0 barcode, +4
                        ' code, +8 name, +12 price, +16 label, +20 unit.
                        arr_data2.SetValue(code1, 0)
                        arr_data2.SetValue(code2, 1)
                        arr_data2.SetValue(code3, 2)
                        arr_data2.SetValue(A4_1, 3)
                        arr_data2.SetValue(.Cells("A1").Value, 4)
                        arr_data2.SetValue(.Cells("A2").Value, 5)
                        arr_data2.SetValue(.Cells("A3").Value, 6)
                        arr_data2.SetValue(.Cells("A4").Value, 7)
                        arr_data2.SetValue(.Cells("B1").Value, 8)
                        arr_data2.SetValue(.Cells("B2").Value, 9)
                        arr_data2.SetValue(.Cells("B3").Value, 10)
                        arr_data2.SetValue(.Cells("B4").Value, 11)
                        arr_data2.SetValue(price1, 12)
                        arr_data2.SetValue(price2, 13)
                        arr_data2.SetValue(price3, 14)
                        arr_data2.SetValue(A4_3, 15)
                        arr_data2.SetValue(price_label1, 16)
                        arr_data2.SetValue(price_label2, 17)
                        arr_data2.SetValue(price_label3, 18)
                        arr_data2.SetValue(A4_2, 19)
                        arr_data2.SetValue(m1, 20)
                        arr_data2.SetValue(m2, 21)
                        arr_data2.SetValue(m3, 22)
                        arr_data2.SetValue(A4_4, 23)
                    Else
                        arr_data.SetValue(code1, 0)
                        arr_data.SetValue(code2, 1)
                        arr_data.SetValue(code3, 2)
                        arr_data.SetValue(.Cells("A1").Value, 3)
                        arr_data.SetValue(.Cells("A2").Value, 4)
                        arr_data.SetValue(.Cells("A3").Value, 5)
                        arr_data.SetValue(.Cells("B1").Value, 6)
                        arr_data.SetValue(.Cells("B2").Value, 7)
                        arr_data.SetValue(.Cells("B3").Value, 8)
                        arr_data.SetValue(price1, 9)
                        arr_data.SetValue(price2, 10)
                        arr_data.SetValue(price3, 11)
                        arr_data.SetValue(price_label1, 12)
                        arr_data.SetValue(price_label2, 13)
                        arr_data.SetValue(price_label3, 14)
                        arr_data.SetValue(m1, 15)
                        arr_data.SetValue(m2, 16)
                        arr_data.SetValue(m3, 17)
                    End If
                    ' A price text typed over a label (CMS_input_text) prints in place of its price.
                    ' The local arr_data above hides the global one, which is therefore named in full.
                    For idx As Integer = 0 To my_type Step + 1
                        ' A saved text for row i at label idx overwrites that label's price slot
                        ' (12+idx or 9+idx). It therefore shows even when the code cell is empty,
                        ' but only while CshowPrice is ticked.
                        If Module1.arr_data(idx, i) <> "" Then
                            If RcolumnType1.Checked = True Then
                                arr_data2.SetValue(Module1.arr_data(idx, i), idx + 12)
                            Else
                                arr_data.SetValue(Module1.arr_data(idx, i), idx + 9)
                            End If
                        End If
                    Next


                    ' ปริ๊น ทุกๆแถว แถวละ 1 ประโยค
                    'For sale 2
                    Dim g As Graphics
                    g = e.Graphics
                    ' Column x starts step by box width plus gap: with left 20, box_w 180 and
                    ' space_col 10, the columns begin at 20, 210, 400 and 590.
                    pos_col_1 = left + (box_w + space_col) * 0
                    pos_col_2 = left + (box_w + space_col) * 1
                    pos_col_3 = left + (box_w + space_col) * 2
                    pos_col_4 = left + (box_w + space_col) * 3


                    'Draw Rect
                    g.DrawRectangle(Pens.Gray, CInt(pos_col_1), y, CInt(box_w), CInt(box_h))
                    g.DrawRectangle(Pens.Gray, CInt(pos_col_2), y, CInt(box_w), CInt(box_h))
                    g.DrawRectangle(Pens.Gray, CInt(pos_col_3), y, CInt(box_w), CInt(box_h))

                    If RcolumnType1.Checked = True Then
                        g.DrawRectangle(Pens.Gray, CInt(pos_col_4), y, CInt(box_w), CInt(box_h))
                    End If


                    ' Band top is kept here because the text steps below move y by fixed amounts
                    ' that have nothing to do with box_h.
                    box_l = y
                    y = y + graphic_space

                    'CODE
                    If RcolumnType1.Checked = True Then

                        'จัดกึ่งกลาง
                        For idx As Integer = 0 To my_type Step + 1
                            ' Each barcode is centred in its box: column start plus half the box
                            ' width, minus half the measured text width. With a column at 210,
                            ' box_w 180 and text 60 wide, it starts at 270.
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx + (box_w / 2) - g.MeasureString(arr_data2(idx + 0), font3of9_Tesco).Width / 2, idx)
                        Next

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data2(idx), font3of9_Tesco, Brushes.Black, CSng(arr_pos_col(idx)), y)
                        Next
                        ' Fixed step below the barcode line, in page units rather than
                        ' millimetres, so the lines keep the same spacing whatever box_h is set
                        ' to.
                        y = y + 24
                        'or below barcode
                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx + (box_w / 2) - g.MeasureString(arr_data2(idx + 4), font9).Width / 2, idx)

                        Next

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data2(idx + 4), font9, Brushes.Black, CSng(arr_pos_col(idx)), y)
                        Next
                        y = y + 16

                        'NAME

                        For idx As Integer = 0 To my_type Step + 1
                            ' Names and price lines are left-aligned at the column start plus
                            ' graphic_space instead of being centred.
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx, idx)
                        Next

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data2(idx + 8), font8, Brushes.Black, CSng((arr_pos_col(idx) + graphic_space)), y)
                        Next

                        y = y + 12

                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx, idx)
                        Next


                        For idx As Integer = 0 To my_type Step + 1
                            ' With CshowPrice unticked, five spaces stand in for the price, so the
                            ' label word and unit still print with gaps and no amount appears.
                            If (CshowPrice.Checked = True) Then
                                show_price_str = arr_data2(idx + 12)
                            Else
                                show_price_str = "     "
                            End If
                            g.DrawString(arr_data2(idx + 16) & "   " & show_price_str & "   " & arr_data2(idx + 20), font8, Brushes.Black, CSng((arr_pos_col(idx) + graphic_space)), y)
                        Next

                        ' The next band starts at this band's top plus box height plus row gap;
                        ' e.g. a band at 50 with box_h 100 and space_row 10 leads to 160, however
                        ' far the text went.
                        y = box_l + box_h + space_row

                    ElseIf RcolumnType2.Checked = True Or RcolumnType3.Checked = True Then

                        'CODE
                        'จัดกึ่งกลาง
                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx + (box_w / 2) - g.MeasureString(arr_data(idx + 0), font3of9_Tesco).Width / 2, idx)
                        Next

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data(idx), font3of9_Tesco, Brushes.Black, CSng(arr_pos_col(idx)), y)
                        Next
                        y = y + 24

                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx + (box_w / 2) - g.MeasureString(arr_data(idx + 3), font9).Width / 2, idx)
                        Next
                        'or below barcode

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data(idx + 3), font9, Brushes.Black, CSng(arr_pos_col(idx)), y)
                        Next
                        y = y + 16

                        'NAME

                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx, idx)
                        Next

                        For idx As Integer = 0 To my_type Step + 1
                            g.DrawString(arr_data(idx + 6), font8, Brushes.Black, CSng((arr_pos_col(idx) + graphic_space)), y)
                        Next

                        y = y + 12

                        For idx As Integer = 0 To my_type Step + 1
                            arr_pos_col.SetValue(left + (box_w + space_col) * idx, idx)
                        Next


                        For idx As Integer = 0 To my_type Step + 1
                            If (CshowPrice.Checked = True) Then
                                show_price_str = arr_data(idx + 9)
                            Else
                                show_price_str = "     "
                            End If
                            g.DrawString(arr_data(idx + 12) & "   " & show_price_str & "   " & arr_data(idx + 15), font8, Brushes.Black, CSng((arr_pos_col(idx) + graphic_space)), y)
                        Next

                        y = box_l + box_h + space_row


                    End If

                    g = Nothing  'ตัวแปร Graphics ให้เครื่องระบบ dispose หน่วยความจำของ g คืน

                End With
            Next i
        Catch ex As Exception
            ' Any failure stops the rest of the page and shows the error with str_print_error;
            ' rows drawn before it stay on the page.
            MsgBox(ex.Message & "   " & str_print_error, MsgBoxStyle.Critical, msgbox_error)

        End Try
    End Sub

    ''' <summary>
    ''' Runs one report for the A4 sheet and shows it in a new preview window; nothing happens
    ''' unless Rtype1 is ticked. The report class depends on which column-type button is ticked, and
    ''' each report is run before its Document is handed to the viewer.
    ''' </summary>
    Private Sub Bprint3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint3.Click
        lblPrinterName.Text = DefaultPrinterName()
        Try
            If Rtype1.Checked = True Then
                If RcolumnType1.Checked = True Then
                    Dim rpt As New rptBarcodeARA43
                    rpt.Run()
                    Dim f As New rptfrmPreviewAR
                    f.Viewer1.Document = rpt.Document
                    f.Show()
                ElseIf RcolumnType2.Checked = True Then
                    Dim rpt As New rptBarcodeARA44
                    rpt.Run()
                    Dim f As New rptfrmPreviewAR
                    f.Viewer1.Document = rpt.Document
                    f.Show()
                ElseIf RcolumnType3.Checked = True Then
                    Dim rpt As New rptBarcodeARA45
                    rpt.Run()
                    Dim f As New rptfrmPreviewAR
                    f.Viewer1.Document = rpt.Document
                    f.Show()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & str_print_error, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The A4 sheet's labels for Bprint3's reports: a line for each grid row that holds any, with the
    ''' row's first col_count labels (the report's columns), each as code, name and price (no price
    ''' while CshowPrice is unticked).
    ''' </summary>
    Friend Function label_rows(ByVal col_count As Integer) As List(Of String)
        Dim rows As New List(Of String)
        For Each r As DataGridViewRow In dgvData.Rows
            Dim labels As New List(Of String)
            ' Column names are built from the index, so c = 2 reads A2, B2 and C2; a row with A1
            ' "111", B1 "Soap" and C1 "20" gives "111  Soap  20".
            For c As Integer = 1 To col_count
                If r.Cells("A" & c).Value <> "" Then labels.Add(r.Cells("A" & c).Value & "  " & r.Cells("B" & c).Value & If(CshowPrice.Checked, "  " & r.Cells("C" & c).Value, ""))
            Next
            ' Rows whose first col_count codes are all empty add nothing, so the list can be
            ' shorter than the grid.
            If labels.Count > 0 Then rows.Add(String.Join("   |   ", labels))
        Next
        Return rows
    End Function

    ''' <summary>
    ''' Opens the edit panel for the cell last clicked in dgvData, prefilled with any text already
    ''' saved for that cell. Above it, the panel shows the code from the clicked cell and a name
    ''' from a column further right.
    ''' </summary>
    Private Sub CMS_input_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS_input_text.Click
        Try
            If arr_data(col_idx, row_idx) <> "" Then
                TinputBox.Text = arr_data(col_idx, row_idx)
            Else
                TinputBox.Text = ""
            End If
            PinputBox.Visible = True
            TinputBox.Focus()
            ' The name shown in the panel is read one group of columns right of the clicked column:
            ' as many columns as the layout has labels across (3, 4 or 5).
            If RcolumnType1.Checked = True Then
                LinputCode.Text = (dgvData.Rows(row_idx).Cells(col_idx).Value).ToString
                ' Integer division sets the jump: with 12 grid columns, a click on column 1 reads
                ' its name from column 5. An empty cell has no value, so ToString raises and the
                ' message box reports it.
                LinputName.Text = (dgvData.Rows(row_idx).Cells(col_idx + dgvData.ColumnCount \ 3).Value).ToString
            ElseIf RcolumnType2.Checked = True Then
                LinputCode.Text = (dgvData.Rows(row_idx).Cells(col_idx).Value).ToString
                LinputName.Text = (dgvData.Rows(row_idx).Cells(col_idx + dgvData.ColumnCount \ 3).Value).ToString
            ElseIf RcolumnType3.Checked = True Then
                LinputCode.Text = (dgvData.Rows(row_idx).Cells(col_idx).Value).ToString
                LinputName.Text = (dgvData.Rows(row_idx).Cells(col_idx + dgvData.ColumnCount \ 3).Value).ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the trimmed text; a blank or all-space entry clears the saved text for the cell.
    ''' </summary>
    Private Sub BinputBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BinputBox.Click
        set_arr_data(TinputBox.Text.Trim())
    End Sub

    ''' <summary>
    ''' Stores or clears the text for the cell at col_idx and row_idx and recolours that cell to
    ''' match. Red marks a cell with saved text, and the dark blue is the plain colour it returns
    ''' to. Both the normal and the selected colour are set, so the mark shows while the cell is
    ''' selected too.
    ''' </summary>
    Private Sub set_arr_data(ByVal str As String)
        Try
            If str <> "" Then
                arr_data(col_idx, row_idx) = str
                dgvData.Rows(row_idx).Cells(col_idx).Style.ForeColor = Color.Red
                dgvData.Rows(row_idx).Cells(col_idx).Style.SelectionForeColor = Color.Red

            Else
                arr_data(col_idx, row_idx) = ""
                dgvData.Rows(row_idx).Cells(col_idx).Style.ForeColor = Color.FromArgb(0, 0, 64)
                dgvData.Rows(row_idx).Cells(col_idx).Style.SelectionForeColor = Color.FromArgb(0, 0, 64)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' Outside the Try, so the panel closes even when storing fails.
        PinputBox.Visible = False
    End Sub

    ''' <summary>
    ''' Records the clicked cell for the context-menu commands; making it the current cell means a
    ''' right-click also moves the selection there.
    ''' </summary>
    Private Sub dgvData_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvData.CellMouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Or e.Button = Windows.Forms.MouseButtons.Left Then
                ' Header clicks give an index of -1 and are ignored, so col_idx and row_idx always
                ' point to a real cell.
                If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
                    Exit Sub
                End If
                dgvData.CurrentCell = dgvData(e.ColumnIndex, e.RowIndex)
                col_idx = e.ColumnIndex
                row_idx = e.RowIndex
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PinputBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PinputBox.MouseDown, LinputTopic.MouseDown
        drag = True
        ' Cursor.Position is in screen coordinates; only the difference matters here. With Left
        ' 100 and cursor X 350, mousex is 250, and a move to 400 puts Left at 150.
        mousex = Windows.Forms.Cursor.Position.X - PinputBox.Left
        mousey = Windows.Forms.Cursor.Position.Y - PinputBox.Top
    End Sub

    Private Sub PinputBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PinputBox.MouseMove, LinputTopic.MouseMove
        If drag Then
            PinputBox.Top = Windows.Forms.Cursor.Position.Y - mousey
            PinputBox.Left = Windows.Forms.Cursor.Position.X - mousex
            If PinputBox.Top < 0 Then
                PinputBox.Top = 0

            End If
            If PinputBox.Left < 0 Then
                PinputBox.Left = 0
            End If

            ' The panel is held within the form's outer size on each move; the checks against zero
            ' run first, so a panel taller than the form ends up at the lower limit.
            If PinputBox.Top > Me.Height - PinputBox.Height Then
                PinputBox.Top = Me.Height - PinputBox.Height
            End If

            If PinputBox.Left > Me.Width - PinputBox.Width Then
                PinputBox.Left = Me.Width - PinputBox.Width
            End If

        End If
    End Sub

    Private Sub PinputBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PinputBox.MouseUp, LinputTopic.MouseUp
        drag = False
    End Sub

    Private Sub TinputBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TinputBox.KeyPress
        ' Enter (character 13) acts like the panel's button, so typing and pressing Enter saves
        ' and closes.
        If e.KeyChar = ChrW(13) Then
            BinputBox.PerformClick()
        End If
    End Sub
End Class
