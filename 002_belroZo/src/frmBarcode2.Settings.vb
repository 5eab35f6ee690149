' Partial form class for a barcode settings screen, where the user picks one of six stored label
' layouts (two families chosen by Rtype1/Rtype2, each with three column types), edits its eight
' margin, box-size and spacing figures, and saves them. Choosing a layout copies the figures from
' the matching margin array into the text boxes, and the save link writes the boxes back to the
' barcode table row for that layout inside a transaction. The text boxes accept only what
' CheckDigitOnly lets through, highlight the focused box, and most refill a blank with "0" on
' leaving. A context menu clears a grid cell with its two companion cells, and Bprint2 previews on
' a custom paper size chosen by column type.
Imports System.Drawing.Drawing2D
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Partial Public Class frmBarcode2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection and command are kept as fields for the form's lifetime and reused by every save.
    ''' </summary>
    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    ''' <summary>
    ''' Holds the transaction of the current save so the Catch block can pass it to rollback_tr.
    ''' </summary>
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' Row and column of the grid cell that CMS_manager_Opening checks before enabling the context
    ''' menu.
    ''' </summary>
    Dim row_idx As Integer
    ' เลือก column ปัจจุบัน
    Dim col_idx As Integer

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses in this part of the class can bind to these
    ''' controls.
    ''' </summary>
    Friend WithEvents Bclear As System.Windows.Forms.Button
    Friend WithEvents CMS_manager As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrnDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnPreDlg As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Rtype2 As System.Windows.Forms.RadioButton
    Friend WithEvents CBzoom As System.Windows.Forms.ComboBox
    Friend WithEvents PprnpreviewOption As System.Windows.Forms.Panel
    Friend WithEvents CMS_input_text As System.Windows.Forms.ToolStripMenuItem

#Region "radio-selector"
    ''' <summary>
    ''' Loads the eight layout figures into the text boxes in the fixed order left, right, top,
    ''' bottom, box width, box height, column space, row space, which is the same index order the
    ''' save reads back. It checks the current radio state instead of sender, so the extra call
    ''' raised when a button is unchecked just repeats the load for whichever button is now checked.
    ''' It also runs when Rtype1 loses its check, which is how the Rtype2 branch is reached.
    ''' </summary>
    Private Sub RcolumnType1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcolumnType1.CheckedChanged, RcolumnType2.CheckedChanged, RcolumnType3.CheckedChanged, Rtype1.CheckedChanged
        ' Arrays and names line up by position: Rtype1 uses margin_barcode3/4/5 with
        ' BarCodeTypeName 0 to 2, Rtype2 uses margin_barcodeA7/A9/A10 with BarCodeTypeName 3 to 5.
        If Rtype1.Checked = True Then
            If RcolumnType1.Checked = True Then

                Tleft.Text = margin_barcode3(0).ToString
                Tright.Text = margin_barcode3(1).ToString
                Ttop.Text = margin_barcode3(2).ToString
                Tbottom.Text = margin_barcode3(3).ToString
                Tbox_width.Text = margin_barcode3(4).ToString
                Tbox_height.Text = margin_barcode3(5).ToString
                Tspace_col.Text = margin_barcode3(6).ToString
                Tspace_row.Text = margin_barcode3(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(0)

                ' The checked column type is disabled so it cannot be clicked again; only
                ' switching to another type raises Click and clears the grid.
                RcolumnType1.Enabled = False
                RcolumnType2.Enabled = True
                RcolumnType3.Enabled = True
            ElseIf RcolumnType2.Checked = True Then

                Tleft.Text = margin_barcode4(0).ToString
                Tright.Text = margin_barcode4(1).ToString
                Ttop.Text = margin_barcode4(2).ToString
                Tbottom.Text = margin_barcode4(3).ToString
                Tbox_width.Text = margin_barcode4(4).ToString
                Tbox_height.Text = margin_barcode4(5).ToString
                Tspace_col.Text = margin_barcode4(6).ToString
                Tspace_row.Text = margin_barcode4(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(1)

                RcolumnType1.Enabled = True
                RcolumnType2.Enabled = False
                RcolumnType3.Enabled = True

            ElseIf RcolumnType3.Checked = True Then

                Tleft.Text = margin_barcode5(0).ToString
                Tright.Text = margin_barcode5(1).ToString
                Ttop.Text = margin_barcode5(2).ToString
                Tbottom.Text = margin_barcode5(3).ToString
                Tbox_width.Text = margin_barcode5(4).ToString
                Tbox_height.Text = margin_barcode5(5).ToString
                Tspace_col.Text = margin_barcode5(6).ToString
                Tspace_row.Text = margin_barcode5(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(2)

                RcolumnType1.Enabled = True
                RcolumnType2.Enabled = True
                RcolumnType3.Enabled = False
            End If
        ElseIf Rtype2.Checked = True Then
            If RcolumnType1.Checked = True Then

                Tleft.Text = margin_barcodeA7(0).ToString
                Tright.Text = margin_barcodeA7(1).ToString
                Ttop.Text = margin_barcodeA7(2).ToString
                Tbottom.Text = margin_barcodeA7(3).ToString
                Tbox_width.Text = margin_barcodeA7(4).ToString
                Tbox_height.Text = margin_barcodeA7(5).ToString
                Tspace_col.Text = margin_barcodeA7(6).ToString
                Tspace_row.Text = margin_barcodeA7(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(3)

                RcolumnType1.Enabled = False
                RcolumnType2.Enabled = True
                RcolumnType3.Enabled = True
            ElseIf RcolumnType2.Checked = True Then

                Tleft.Text = margin_barcodeA9(0).ToString
                Tright.Text = margin_barcodeA9(1).ToString
                Ttop.Text = margin_barcodeA9(2).ToString
                Tbottom.Text = margin_barcodeA9(3).ToString
                Tbox_width.Text = margin_barcodeA9(4).ToString
                Tbox_height.Text = margin_barcodeA9(5).ToString
                Tspace_col.Text = margin_barcodeA9(6).ToString
                Tspace_row.Text = margin_barcodeA9(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(4)

                RcolumnType1.Enabled = True
                RcolumnType2.Enabled = False
                RcolumnType3.Enabled = True

            ElseIf RcolumnType3.Checked = True Then

                Tleft.Text = margin_barcodeA10(0).ToString
                Tright.Text = margin_barcodeA10(1).ToString
                Ttop.Text = margin_barcodeA10(2).ToString
                Tbottom.Text = margin_barcodeA10(3).ToString
                Tbox_width.Text = margin_barcodeA10(4).ToString
                Tbox_height.Text = margin_barcodeA10(5).ToString
                Tspace_col.Text = margin_barcodeA10(6).ToString
                Tspace_row.Text = margin_barcodeA10(7).ToString

                Lsave.Text = "บันทึกหน่วยวัดแบบ " & BarCodeTypeName(5)

                RcolumnType1.Enabled = True
                RcolumnType2.Enabled = True
                RcolumnType3.Enabled = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Switching column type clears the grid by running the Bclear button's own click handler, so
    ''' the data is rebuilt for the new layout.
    ''' </summary>
    Private Sub RcolumnType1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RcolumnType1.Click, RcolumnType2.Click, RcolumnType3.Click
        Bclear.PerformClick()
    End Sub
#End Region
#Region "data-selector-keypress"
    ''' <summary>
    ''' One handler for all eight boxes recomputes every box's colour from its Focused state, so the
    ''' box that lost focus turns back to white in the same pass.
    ''' </summary>
    Private Sub Tbox_width_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ttop.GotFocus, Tleft.GotFocus, Tright.GotFocus, Tbottom.GotFocus, Tspace_row.GotFocus, Tspace_col.GotFocus, Tbox_width.GotFocus, Tbox_height.GotFocus
        ' highlight selectText box
        If Ttop.Focused = True Then
            Ttop.BackColor = Color.Yellow
        Else : Ttop.BackColor = Color.White
        End If
        If Tleft.Focused = True Then
            Tleft.BackColor = Color.Yellow
        Else : Tleft.BackColor = Color.White
        End If
        If Tright.Focused = True Then
            Tright.BackColor = Color.Yellow
        Else : Tright.BackColor = Color.White
        End If
        If Tbottom.Focused = True Then
            Tbottom.BackColor = Color.Yellow
        Else : Tbottom.BackColor = Color.White
        End If
        If Tspace_row.Focused = True Then
            Tspace_row.BackColor = Color.Yellow
        Else : Tspace_row.BackColor = Color.White
        End If
        If Tspace_col.Focused = True Then
            Tspace_col.BackColor = Color.Yellow
        Else : Tspace_col.BackColor = Color.White
        End If
        If Tbox_width.Focused = True Then
            Tbox_width.BackColor = Color.Yellow
        Else : Tbox_width.BackColor = Color.White
        End If
        If Tbox_height.Focused = True Then
            Tbox_height.BackColor = Color.Yellow
        Else : Tbox_height.BackColor = Color.White
        End If

    End Sub
    Private Sub Ttop_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ttop.KeyPress, Tleft.KeyPress, Tright.KeyPress, Tbottom.KeyPress, Tspace_row.KeyPress, Tspace_col.KeyPress, Tbox_width.KeyPress, Tbox_height.KeyPress
        ' The result of CheckDigitOnly becomes Handled, so a True return drops the typed character
        ' before it reaches the box.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub
#End Region
#Region "CMS-Manage-Data"
    ''' <summary>
    ''' Clears the current cell and blanks two companion cells further right in the same row, one
    ''' column group apart. The cleared cell gets "" while the companions get Empty_Value, and
    ''' set_arr_data("") is called afterwards for both families.
    ''' </summary>
    Private Sub CMS_del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMS_del.Click
        Try
            ' Rtype1's layouts are cleared branch by branch, Rtype2's below by its group width.
            If Rtype1.Checked = True Then
                If RcolumnType1.Checked = True Then
                    With dgvData
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex).Value = ""
                        ' For RcolumnType1 the groups are three columns wide: with the current
                        ' cell in column 1, columns 1, 4 and 7 are cleared.
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 3).Value = Empty_Value
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 6).Value = Empty_Value
                    End With

                ElseIf RcolumnType2.Checked = True Then
                    With dgvData
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex).Value = ""
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 4).Value = Empty_Value
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 8).Value = Empty_Value
                    End With
                ElseIf RcolumnType3.Checked = True Then
                    With dgvData
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex).Value = ""
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 5).Value = Empty_Value
                        .CurrentRow.Cells(.CurrentCell.ColumnIndex + 10).Value = Empty_Value
                    End With
                End If
                set_arr_data("")
            Else
                With dgvData
                    .CurrentRow.Cells(.CurrentCell.ColumnIndex).Value = ""
                    ' The group width is ColumnCount integer-divided by 3; with 12 columns and the
                    ' current cell in column 2, columns 2, 6 and 10 are cleared.
                    .CurrentRow.Cells(.CurrentCell.ColumnIndex + .ColumnCount \ 3).Value = Empty_Value
                    .CurrentRow.Cells(.CurrentCell.ColumnIndex + (.ColumnCount \ 3) * 2).Value = Empty_Value
                End With
                set_arr_data("")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' The whole menu and both items are disabled when the grid has no rows or when the tracked
    ''' cell holds Empty_Value or "", so there is nothing to delete or edit. Any exception while
    ''' reading the cell leaves the previous menu state in place.
    ''' </summary>
    Private Sub CMS_manager_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CMS_manager.Opening
        Try
            If dgvData.RowCount > 0 Then
                ' Or evaluates both comparisons, so the cell value is read twice whatever the
                ' first result is.
                If dgvData.Rows(row_idx).Cells(col_idx).Value = Empty_Value Or dgvData.Rows(row_idx).Cells(col_idx).Value = "" Then
                    CMS_manager.Enabled = False
                    CMS_del.Enabled = False
                    CMS_input_text.Enabled = False
                Else
                    CMS_manager.Enabled = True
                    CMS_del.Enabled = True
                    CMS_input_text.Enabled = True
                End If
            Else
                CMS_manager.Enabled = False
                CMS_del.Enabled = False
                CMS_input_text.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Rtype1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rtype1.CheckedChanged
        If Rtype1.Checked = True Then
            ' The grid is cleared in both branches. Choosing Rtype1 first resets the layout to
            ' RcolumnType1, so the grid is built for it, and hides the preview options.
            RcolumnType1.Checked = True
            Bclear.PerformClick()
            PprnpreviewOption.Visible = False
        Else
            ' Leaving Rtype1 shows the preview options panel, whose CBzoom value PrnPreDlg_Load
            ' reads.
            Bclear.PerformClick()
            PprnpreviewOption.Visible = True
        End If
    End Sub
#End Region
#Region "lostfocus"
    Private Sub Tbox_width_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tbox_width.LostFocus
    End Sub
    Private Sub Tbox_height_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tbox_height.LostFocus
    End Sub
#End Region
#Region "saving-value"
    ''' <summary>
    ''' Saves the eight boxes to the barcode row of the selected layout and then calls show_barcode.
    ''' Nothing is written if any box is blank after trimming.
    ''' </summary>
    Private Sub Lsave_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lsave.LinkClicked
        ' All eight checks must pass for the empty Then branch to fall through to the save;
        ' otherwise a warning is shown and the sub exits.
        If Tleft.Text.Trim.Length > 0 And Tright.Text.Trim.Length > 0 And Ttop.Text.Trim.Length > 0 And Tbottom.Text.Trim.Length > 0 And _
            Tbox_width.Text.Trim.Length > 0 And Tbox_height.Text.Trim.Length > 0 And Tspace_col.Text.Trim.Length > 0 And Tspace_row.Text.Trim.Length > 0 Then
        Else
            MsgBox("กรุณาระบุหน่วยวัดให้ครบถ้วน", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        Try
            With Cmd
                ' The update runs inside a transaction taken from Conn, and the same Tr is
                ' attached to the command before executing.
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                Dim S As String
                S = "update barcode set Bleft=@Bleft,"
                S &= "Bright=@Bright,"
                S &= "Btop=@Btop,"
                S &= "Bbottom=@Bbottom,"
                S &= "Bboxwidth=@Bboxwidth,"
                S &= "Bboxheight=@Bboxheight,"
                S &= "Bspacecol=@Bspacecol,"
                S &= "Bspacerow=@Bspacerow "
                ' Bid follows the same layout order as the margin arrays: Rtype1 maps column types
                ' 1 to 3 to rows 3, 4 and 5, Rtype2 maps them to rows 7, 9 and 10.
                If Rtype1.Checked = True Then
                    If RcolumnType1.Checked = True Then
                        S &= "where Bid=3"
                        .CommandText = S
                    ElseIf RcolumnType2.Checked = True Then
                        S &= "where Bid=4"
                        .CommandText = S
                    ElseIf RcolumnType3.Checked = True Then
                        S &= "where Bid=5"
                        .CommandText = S
                    End If
                ElseIf Rtype2.Checked = True Then
                    If RcolumnType1.Checked = True Then
                        S &= "where Bid=7"
                        .CommandText = S
                    ElseIf RcolumnType2.Checked = True Then
                        S &= "where Bid=9"
                        .CommandText = S
                    ElseIf RcolumnType3.Checked = True Then
                        S &= "where Bid=10"
                        .CommandText = S
                    End If
                End If
                .Connection = Conn
                ' Parameters are cleared first because Cmd is a shared field and would otherwise
                ' keep the previous save's values.
                .Parameters.Clear()
                ' Values are sent as trimmed strings, leaving conversion to the column types to
                ' MySQL.
                .Parameters.AddWithValue("@Bleft", Tleft.Text.Trim)
                .Parameters.AddWithValue("@Bright", Tright.Text.Trim)
                .Parameters.AddWithValue("@Btop", Ttop.Text.Trim)
                .Parameters.AddWithValue("@Bbottom", Tbottom.Text.Trim)
                .Parameters.AddWithValue("@Bboxwidth", Tbox_width.Text.Trim)
                .Parameters.AddWithValue("@Bboxheight", Tbox_height.Text.Trim)
                .Parameters.AddWithValue("@Bspacecol", Tspace_col.Text.Trim)
                .Parameters.AddWithValue("@Bspacerow", Tspace_row.Text.Trim)
                .Transaction = Tr
                .ExecuteNonQuery()
                ' Commit comes before the success message, so the message only appears once the
                ' change is stored.
                Tr.Commit()
                MsgBox(Lsave.Text & " เรียบร้อยแล้ว", MsgBoxStyle.Information, msgbox_info)
                ' show_barcode runs after the commit, so it reads the values just saved.
                show_barcode()
            End With
        Catch ex As Exception
            ' On any failure, including a failed commit, the transaction is rolled back through
            ' rollback_tr and the error text is shown.
            rollback_tr(Tr)
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Putting "0" back into a blank box keeps the save link's non-empty check satisfied when the
    ''' field is cleared and left.
    ''' </summary>
    Private Sub Tleft_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tleft.LostFocus
        If Tleft.Text.Trim = "" Then Tleft.Text = "0"
    End Sub
    Private Sub Tright_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tright.LostFocus
        If Tright.Text.Trim = "" Then Tright.Text = "0"
    End Sub
    Private Sub Ttop_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ttop.LostFocus
        If Ttop.Text.Trim = "" Then Ttop.Text = "0"
    End Sub
    Private Sub Tbottom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tbottom.LostFocus
        If Tbottom.Text.Trim = "" Then Tbottom.Text = "0"
    End Sub
    Private Sub Tspace_col_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tspace_col.LostFocus
        If Tspace_col.Text.Trim = "" Then Tspace_col.Text = "0"
    End Sub
    Private Sub Tspace_row_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tspace_row.LostFocus
        If Tspace_row.Text.Trim = "" Then Tspace_row.Text = "0"
    End Sub
#End Region
#Region "print-preview"
    Private Sub PrnPreDlg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrnPreDlg.Load
        With PrnPreDlg
            .WindowState = FormWindowState.Maximized
            ' CBzoom holds a percentage, so "75" becomes a zoom of 0.75 for the preview control.
            .PrintPreviewControl.Zoom = CDbl(CBzoom.Text) / 100 ' zoom %
        End With
    End Sub
    ''' <summary>
    ''' Chooses one of three custom page sizes from the column type, attaches PrnDoc to the preview
    ''' dialog and shows it. Any exception, including one from the printer setup, is reported in a
    ''' single message box.
    ''' </summary>
    Private Sub Bprint2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bprint2.Click


        ' Each pair is width then height, scaled by mm_Unit before being passed to PaperSize.
        Dim Page1() As Double = {170, 222} 'pagesize1
        Dim Page2() As Double = {170, 223} 'pagesize2
        Dim Page3() As Double = {170, 218} 'pagesize3

        Try
            If RcolumnType1.Checked = True Then
                ' PaperSize takes whole hundredths of an inch, so the scaled Double products are
                ' converted to integers when passed in.
                Dim P11 As New PaperSize("CustomSize", Page1(0) * mm_Unit, Page1(1) * mm_Unit)
                PrnDoc.DefaultPageSettings.PaperSize = P11
                PrnPreDlg.Document = PrnDoc
                PrnPreDlg.ShowDialog()
            ElseIf RcolumnType2.Checked = True Then
                Dim P11 As New PaperSize("CustomSize", Page2(0) * mm_Unit, Page2(1) * mm_Unit)
                PrnDoc.DefaultPageSettings.PaperSize = P11
                PrnPreDlg.Document = PrnDoc
                PrnPreDlg.ShowDialog()
            ElseIf RcolumnType3.Checked = True Then
                Dim P11 As New PaperSize("CustomSize", Page3(0) * mm_Unit, Page3(1) * mm_Unit)
                PrnDoc.DefaultPageSettings.PaperSize = P11
                PrnPreDlg.Document = PrnDoc
                PrnPreDlg.ShowDialog()
            End If

        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try
    End Sub
#End Region
End Class
