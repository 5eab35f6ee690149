''' <summary>The barcode label screen's jobs, through its own handlers on the MariaDB schema.</summary>
Public Class frmBarcode2Tests
    Implements IDisposable

    ''' <summary>
    ''' The default instance. Dispose sets the default instances back to Nothing, so each test's
    ''' constructor gets a fresh screen.
    ''' </summary>
    Private ReadOnly frm As frmBarcode2

    Public Sub New()
        Db.Reset()
        frm = belroZo.My.MyProject.Forms.frmBarcode2
        ' Opening the screen must raise no message box.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Show()))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Disposes only the previews and the product list the tests can open, then the screen
            ' itself. Clearing the default instances makes the next access create new forms.
            If TypeOf f Is rptfrmPreview OrElse TypeOf f Is rptfrmPreviewAR OrElse TypeOf f Is frmProduct Then f.Dispose()
        Next
        frm.Dispose()
        belroZo.My.MyProject.Forms.frmBarcode2 = Nothing
        belroZo.My.MyProject.Forms.frmProduct = Nothing
    End Sub

    Private Sub MouseDown(ByVal col As Integer, ByVal row As Integer, Optional ByVal button As MouseButtons = MouseButtons.Right)
        ' Builds a CellMouseDown at point 5,5 with one click, using the right button unless told
        ' otherwise. The right button is the one that moves the context menu's target cell.
        Ui.Raise(frm.dgvData, "OnCellMouseDown", New DataGridViewCellMouseEventArgs(col, row, 5, 5, New MouseEventArgs(button, 1, 5, 5, 0)))
    End Sub

    Private Function MenuOpens() As Boolean
        ' Raises the context menu's Opening event and reports whether both the delete item and the
        ' input-text item end up enabled, which tells whether the target cell holds a label.
        Ui.Raise(frm.CMS_manager, "OnOpening", New System.ComponentModel.CancelEventArgs())
        Return frm.CMS_del.Enabled AndAlso frm.CMS_input_text.Enabled
    End Function

    Private Function Cell(ByVal row As Integer, ByVal col As String) As Object
        ' A cell that was never filled returns Nothing, while a label cleared from the menu holds
        ' an empty code.
        Return frm.dgvData.Rows(row).Cells(col).Value
    End Function

    ''' <summary>The report that Bprint handed to the preview it opened, and the rows that preview shows.</summary>
    Private Function PrintCR(Of T As CrystalDecisions.CrystalReports.Engine.ReportDocument)(ByRef rows As DataTable) As T
        ' Bprint must raise no message box. The last preview open is the one it just made: its
        ' grid's DataSource is the DataTable given to the report, and its ReportSource is the
        ' report itself.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bprint, "OnClick", EventArgs.Empty)))
        Dim preview As rptfrmPreview = Application.OpenForms.OfType(Of rptfrmPreview)().Last()
        rows = CType(preview.crvPreview.Controls.OfType(Of DataGridView)().First().DataSource, DataTable)
        Return CType(preview.crvPreview.ReportSource, T)
    End Function

    Private Function LeftOf(ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal name As String) As Integer
        ' The Left of a named report object. The tests compare it with positions computed from the
        ' measures in mm and converted with mm_Twips.
        Return rpt.ReportDefinition.ReportObjects(name).Left
    End Function

    ''' <summary>Raises PrnDoc's PrintPage on a blank page and returns the page as drawn.</summary>
    Private Function DrawPage() As Bitmap
        ' A white 700 × 900 bitmap is the page. The same rectangle serves as both the margin
        ' bounds and the page bounds, and the PrintPage handler must raise no message box.
        Dim page As New Bitmap(700, 900)
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            Dim bounds As New Rectangle(0, 0, 700, 900)
            Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.PrnDoc, "OnPrintPage", New Printing.PrintPageEventArgs(g, bounds, bounds, frm.PrnDoc.DefaultPageSettings))))
        End Using
        Return page
    End Function

    Private Shared Function SamePicture(ByVal a As Bitmap, ByVal b As Bitmap) As Boolean
        ' Compares pixel by pixel, reading b at a's size. Every caller passes two pages drawn at
        ' 700 × 900.
        For x As Integer = 0 To a.Width - 1
            For y As Integer = 0 To a.Height - 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub Each_layout_builds_its_grid_and_shows_its_saved_measures()
        ' Returns three numbers: all grid columns, visible columns, and rows. Each label takes
        ' three columns (A, B and C with its number), and only one of them is visible, so the
        ' visible count is the number of labels across.
        Dim shape = Function() New Integer() {frm.dgvData.ColumnCount, frm.dgvData.Columns.Cast(Of DataGridViewColumn)().Count(Function(c) c.Visible), frm.dgvData.RowCount}

        ' First A4 layout: 3 labels across over 10 rows. The measures shown are those saved for
        ' this layout.
        Assert.Equal({9, 3, 10}, shape())
        Assert.True(frm.dgvData.Rows(0).Height > frm.dgvData.Rows(0).MinimumHeight)
        Assert.Equal({"2", "2", "2", "2", "32", "25", "2", "2"}, {frm.Tleft.Text, frm.Tright.Text, frm.Ttop.Text, frm.Tbottom.Text, frm.Tbox_width.Text, frm.Tbox_height.Text, frm.Tspace_col.Text, frm.Tspace_row.Text})
        ' The second layout gives 4 labels (12 columns) over 15 rows with a 24 mm box, and Lsave
        ' names the layout being saved.
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        Assert.Equal({12, 4, 15}, shape())
        Assert.Equal("24", frm.Tbox_width.Text)
        Assert.Equal("บันทึกหน่วยวัดแบบ " & BarCodeTypeName(1), frm.Lsave.Text)
        Ui.Raise(frm.RcolumnType3, "OnClick", EventArgs.Empty)
        Assert.Equal({15, 5, 15}, shape())
        Assert.Equal("19", frm.Tbox_width.Text)

        ' The other paper keeps the layout: its third, A10, is 3 x 8.
        frm.Rtype2.Checked = True
        ' The other paper keeps the third layout selected, but builds it with its own grid and
        ' measures, and the third radio button takes that paper's layout name.
        Assert.Equal({9, 3, 8}, shape())
        Assert.Equal({"64", "34"}, {frm.Tbox_width.Text, frm.Tbox_height.Text})
        Assert.Equal(BarCodeTypeName(5), frm.RcolumnType3.Text)
        Ui.Raise(frm.RcolumnType1, "OnClick", EventArgs.Empty)
        Assert.Equal({12, 4, 10}, shape())
        Assert.Equal("48", frm.Tbox_width.Text)

        ' Back on A4 from a third layout, the grid is built for the first one, which A4 resets to.
        Ui.Raise(frm.RcolumnType3, "OnClick", EventArgs.Empty)
        ' A4 resets to its first layout, so the grid and the width are rebuilt for that layout
        ' rather than the third one that was picked.
        frm.Rtype1.Checked = True
        Assert.True(frm.RcolumnType1.Checked)
        Assert.Equal({9, 3, 10}, shape())
        Assert.Equal("32", frm.Tbox_width.Text)
    End Sub

    <Fact>
    Public Sub A_picked_product_lands_in_the_chosen_cell_or_the_first_empty_one()
        ' With automatic placement off, the left click on cell (2,3) sets the target. A double
        ' click then opens the product picker with only Pro_to_Barcode2 set, so the pick comes
        ' back to this screen.
        frm.CautoTarget.Checked = False
        MouseDown(2, 3, MouseButtons.Left)
        Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.dgvData, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, 3)))
        Assert.True(Pro_to_Barcode2)
        Assert.False(Pro_to_sale Or Pro_to_PO Or Pro_to_StockIn Or Pro_to_QU Or Pro_to_Barcode Or Pro_to_Barcode_Label)

        ' target_barcode is called directly. The values fill the third label of row 3 (A3, B3,
        ' C3), and the first cell stays empty.
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        Assert.Equal({"8850001", "น้ำดื่ม", "7"}, {Cell(3, "A3"), Cell(3, "B3"), Cell(3, "C3")})
        Assert.Null(Cell(0, "A1"))

        ' With automatic placement on, each product goes to the first empty label in row order:
        ' A1, then A2 of row 0.
        frm.CautoTarget.Checked = True
        frm.target_barcode("8850002", "ขนม", "12")
        frm.target_barcode("8850003", "นม", "15")
        Assert.Equal({"8850002", "8850003", "ขนม", "นม"}, {Cell(0, "A1"), Cell(0, "A2"), Cell(0, "B1"), Cell(0, "B2")})
    End Sub

    <Fact>
    Public Sub A_cell_or_the_whole_sheet_is_cleared_and_the_menu_follows_the_clicked_cell()
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        frm.target_barcode("8850002", "ขนม", "12")

        ' A right click on a filled label opens the full menu. A middle click does not move the
        ' target, so the menu still follows the filled label. A right click on the empty cell
        ' (2,1) leaves the menu items disabled.
        MouseDown(1, 0)
        Assert.True(MenuOpens())
        MouseDown(2, 1, MouseButtons.Middle)
        Assert.True(MenuOpens())
        MouseDown(2, 1)
        Assert.False(MenuOpens())

        MouseDown(1, 0)
        Assert.True(MenuOpens())
        ' Delete clears only the targeted label: its code becomes "" and its name and price become
        ' Nothing, while label 1 keeps its code.
        Ui.Raise(frm.CMS_del, "OnClick", EventArgs.Empty)
        Assert.Equal({"", Nothing, Nothing}, {Cell(0, "A2"), Cell(0, "B2"), Cell(0, "C2")})
        Assert.Equal("8850001", Cell(0, "A1"))

        ' arr_data holds typed price texts per label. Bclear empties both the grid and this array.
        arr_data(0, 0) = "x"
        Ui.Raise(frm.Bclear, "OnClick", EventArgs.Empty)
        Assert.Null(Cell(0, "A1"))
        Assert.Null(arr_data(0, 0))

        ' The other paper's labels are cleared the same way (A9: 3 across).
        frm.Rtype2.Checked = True
        ' On the second paper's second layout, deleting the first label clears it in the same way.
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        MouseDown(0, 0)
        Assert.True(MenuOpens())
        Ui.Raise(frm.CMS_del, "OnClick", EventArgs.Empty)
        Assert.Equal({"", Nothing, Nothing}, {Cell(0, "A1"), Cell(0, "B1"), Cell(0, "C1")})
    End Sub

    <Fact>
    Public Sub Measures_are_saved_to_the_barcode_table_and_shown_again()
        ' The second A4 layout's measures live in barcode row Bid=4. Saving it leaves the first
        ' layout's row Bid=3 at its margin of 2.
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        frm.Tleft.Text = "7.5"
        frm.Tbox_width.Text = "30"

        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Lsave, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.Lsave.Links(0))))

        Assert.Equal({"บันทึกหน่วยวัดแบบ " & BarCodeTypeName(1) & " เรียบร้อยแล้ว"}, texts)
        Assert.Equal(7.5, CDbl(Db.Scalar("SELECT Bleft FROM barcode WHERE Bid=4")))
        Assert.Equal(30.0, CDbl(Db.Scalar("SELECT Bboxwidth FROM barcode WHERE Bid=4")))
        Assert.Equal(2.0, CDbl(Db.Scalar("SELECT Bleft FROM barcode WHERE Bid=3")))
        ' Switching layouts reloads each layout's saved measures from the table: 2 for the first,
        ' and 7.5 and 30 for the second.
        Ui.Raise(frm.RcolumnType1, "OnClick", EventArgs.Empty)
        Assert.Equal("2", frm.Tleft.Text)
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        Assert.Equal({"7.5", "30"}, {frm.Tleft.Text, frm.Tbox_width.Text})
    End Sub

    <Fact>
    Public Sub A_measure_box_takes_digits_an_empty_margin_becomes_0_and_an_empty_size_stops_the_save()
        Dim e As New KeyPressEventArgs("a"c)
        ' Ui.Raise hands the same event args to the handler, so Handled shows whether the key was
        ' refused: letters are refused and digits pass.
        Ui.Raise(frm.Tbox_height, "OnKeyPress", e)
        Assert.True(e.Handled)
        e = New KeyPressEventArgs("5"c)
        Ui.Raise(frm.Tbox_height, "OnKeyPress", e)
        Assert.False(e.Handled)

        frm.Tspace_row.Text = " "
        ' A blank margin or gap becomes "0" when it loses focus. A box size is left empty instead.
        Ui.Raise(frm.Tspace_row, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("0", frm.Tspace_row.Text)
        frm.Tbox_height.Text = ""
        Ui.Raise(frm.Tbox_height, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("", frm.Tbox_height.Text)

        ' An empty size stops the save with a single message, and Bid=3 keeps its height of 25.
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Lsave, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.Lsave.Links(0))))

        Assert.Equal({"กรุณาระบุหน่วยวัดให้ครบถ้วน"}, texts)
        Assert.Equal(25.0, CDbl(Db.Scalar("SELECT Bboxheight FROM barcode WHERE Bid=3")))
    End Sub

    <Fact>
    Public Sub Bprint_hands_the_3_column_labels_to_rptBarcode2_with_columns_placed_by_the_measures()
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        frm.target_barcode("8850002", "ขนม", "12.5")
        Dim rows As DataTable = Nothing

        Dim rpt = PrintCR(Of rptBarcode2)(rows)

        ' The first layout prints from dtBarcode2, with one row per grid row (10). Each label
        ' gives the code wrapped in asterisks (A) and plain (AA), the name (B), the fixed captions
        ' (P, U) and the price as a number (C).
        Assert.Equal("dtBarcode2", rows.TableName)
        Assert.Equal(10, rows.Rows.Count)
        Dim r As DataRow = rows.Rows(0)
        Assert.Equal({"*8850001*", "8850001", "น้ำดื่ม", "ราคา", "บาท"}, {r("A1"), r("AA1"), r("B1"), r("P1"), r("U1")})
        Assert.Equal(12.5, CDbl(r("C2")))
        ' A label with no product gives "" for both its code and its caption.
        Assert.Equal({"", ""}, {r("A3"), r("P3")})
        ' Label n starts 2 mm in, plus n - 1 labels of 32 mm and gaps of 2 mm, in twips.
        For n As Integer = 1 To 3
            ' Example for label 2: 2 + 1 × 34 = 36 mm. The code, name and caption objects share
            ' this left edge, and the price and unit sit the fixed 840 and 2280 twips further
            ' right.
            Dim x As Integer = CInt((2 + (n - 1) * 34) * mm_Twips)
            Assert.Equal({x, x, x, x + 840, x + 2280}, {LeftOf(rpt, "A" & n & "1"), LeftOf(rpt, "B" & n & "1"), LeftOf(rpt, "P" & n & "1"), LeftOf(rpt, "C" & n & "1"), LeftOf(rpt, "U" & n & "1")})
        Next
        ' The detail height is (2 + 25) mm in twips, less 1320, as asserted.
        Assert.Equal(CInt((2 + 25) * mm_Twips - 1320), rpt.DetailSection1.Height)
        ' With show price ticked, the price caption is printed.
        Assert.False(rpt.ReportDefinition.ReportObjects("P11").ObjectFormat.EnableSuppress)
    End Sub

    <Fact>
    Public Sub Bprint_hands_the_5_column_labels_to_rptBarcode3_and_hides_the_prices_when_asked()
        Ui.Raise(frm.RcolumnType3, "OnClick", EventArgs.Empty)
        ' Five products fill the five labels of the first row, since placement is automatic, and
        ' row 1 stays empty.
        For i As Integer = 1 To 5
            frm.target_barcode("885000" & i, "สินค้า" & i, CStr(i))
        Next
        frm.CshowPrice.Checked = False
        Dim rows As DataTable = Nothing

        Dim rpt = PrintCR(Of rptBarcode3)(rows)

        Assert.Equal("dtBarcode3", rows.TableName)
        Assert.Equal(15, rows.Rows.Count)
        Dim r As DataRow = rows.Rows(0)
        Assert.Equal({"*8850004*", "*8850005*", "ราคา", "บาท", "สินค้า5"}, {r("A4"), r("A5"), r("P5"), r("U5"), r("B5")})
        Assert.Equal({"", ""}, {rows.Rows(1)("A5"), rows.Rows(1)("P5")})
        ' In this layout each earlier label moves the next one 20 mm, so label 5 starts at (2 + 4
        ' × 20) mm.
        Dim x As Integer = CInt((2 + 4 * 20) * mm_Twips)
        Assert.Equal({x, x + 480, x + 1440}, {LeftOf(rpt, "A51"), LeftOf(rpt, "C51"), LeftOf(rpt, "U51")})
        ' With show price unticked, the caption, price and unit objects of every label are
        ' suppressed. The barcode object is still printed.
        For Each name As String In {"P11", "C31", "U51"}
            Assert.True(rpt.ReportDefinition.ReportObjects(name).ObjectFormat.EnableSuppress)
        Next
        Assert.False(rpt.ReportDefinition.ReportObjects("A51").ObjectFormat.EnableSuppress)
    End Sub

    <Fact>
    Public Sub Bprint2_previews_the_page_at_the_chosen_zoom_and_draws_it_without_error()
        frm.Rtype2.Checked = True
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        frm.CBzoom.Text = "75"
        Dim preview As PrintPreviewDialog = Nothing

        ' The extra callback gets the preview dialog once it shows; it keeps the dialog and closes
        ' it. No message box is expected.
        Dim texts = Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bprint2, "OnClick", EventArgs.Empty), Sub(f)
                                                                                                              preview = CType(f, PrintPreviewDialog)
                                                                                                              f.Close()
                                                                                                          End Sub)

        Assert.Empty(texts)
        ' The preview is the screen's own PrnPreDlg. The zoom text "75" becomes 0.75, and the page
        ' width is 170 mm in mm_Unit.
        Assert.Same(frm.PrnPreDlg, preview)
        Assert.Equal(0.75, preview.PrintPreviewControl.Zoom)
        Assert.Equal(CInt(170 * mm_Unit), frm.PrnDoc.DefaultPageSettings.PaperSize.Width)
        Dim blank As New Bitmap(700, 900)
        Using g As Graphics = Graphics.FromImage(blank)
            g.Clear(Color.White)
        End Using
        ' Drawing the page with one label must put something on the white page.
        Assert.False(SamePicture(DrawPage(), blank))
    End Sub

    <Fact>
    Public Sub A_price_text_typed_over_a_label_is_drawn_in_place_of_its_price()
        frm.Rtype2.Checked = True
        Ui.Raise(frm.RcolumnType2, "OnClick", EventArgs.Empty)
        frm.target_barcode("8850001", "น้ำดื่ม", "7")
        ' A fixed paper size is set so both drawings below use the same page.
        frm.PrnDoc.DefaultPageSettings.PaperSize = New Printing.PaperSize("CustomSize", 669, 878)
        Dim plain As Bitmap = DrawPage()

        MouseDown(0, 0)
        Assert.True(MenuOpens())
        ' On a filled label, the input-text item opens PinputBox with that label's code and name,
        ' and raises no message box.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.CMS_input_text, "OnClick", EventArgs.Empty)))
        Assert.True(frm.PinputBox.Visible)
        Assert.Equal({"8850001", "น้ำดื่ม"}, {frm.LinputCode.Text, frm.LinputName.Text})
        frm.TinputBox.Text = "2 ขวด 12"
        ' Enter stores the text in arr_data for that label, hides the box and colors the label's
        ' cell red. The page is then drawn with the text instead of the price.
        Ui.Key(frm.TinputBox, Keys.Enter, ChrW(13))

        Assert.False(frm.PinputBox.Visible)
        Assert.Equal("2 ขวด 12", arr_data(0, 0))
        Assert.Equal(Color.Red, frm.dgvData.Rows(0).Cells(0).Style.ForeColor)
        Assert.False(SamePicture(plain, DrawPage()))
        ' Opening the box again shows the stored text. A blank entry removes it, and the page
        ' draws exactly as it did before any text.
        Ui.Raise(frm.CMS_input_text, "OnClick", EventArgs.Empty)
        Assert.Equal("2 ขวด 12", frm.TinputBox.Text)
        frm.TinputBox.Text = " "
        Ui.Raise(frm.BinputBox, "OnClick", EventArgs.Empty)
        Assert.True(SamePicture(plain, DrawPage()))
    End Sub

    <Fact>
    Public Sub Bprint3_previews_the_labels_of_the_A4_layouts_only()
        For Each layout As RadioButton In {frm.RcolumnType1, frm.RcolumnType2, frm.RcolumnType3}
            ' Each A4 layout opens one report preview. Its single line lists the labels as code,
            ' name and price, separated by " | ".
            Ui.Raise(layout, "OnClick", EventArgs.Empty)
            frm.target_barcode("8850001", "น้ำดื่ม", "7")
            frm.target_barcode("8850002", "ขนม", "12.5")
            Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bprint3, "OnClick", EventArgs.Empty)))
            Assert.Equal({"8850001  น้ำดื่ม  7   |   8850002  ขนม  12.5"}, Application.OpenForms.OfType(Of rptfrmPreviewAR)().Last().Viewer1.Document.Lines)
        Next
        ' "Show price" unticked: code and name only.
        frm.CshowPrice.Checked = False
        ' With the price unticked, the line keeps only codes and names.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bprint3, "OnClick", EventArgs.Empty)))
        Assert.Equal({"8850001  น้ำดื่ม   |   8850002  ขนม"}, Application.OpenForms.OfType(Of rptfrmPreviewAR)().Last().Viewer1.Document.Lines)
        ' Three layouts plus this one make 4 previews. On the other paper, Bprint3 opens no new
        ' one.
        Assert.Equal(4, Application.OpenForms.OfType(Of rptfrmPreviewAR)().Count())
        frm.Rtype2.Checked = True
        Ui.Raise(frm.Bprint3, "OnClick", EventArgs.Empty)
        Assert.Equal(4, Application.OpenForms.OfType(Of rptfrmPreviewAR)().Count())
    End Sub
End Class
