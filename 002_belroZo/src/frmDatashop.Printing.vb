' Drives the printing and peripheral settings screen of frmDatashop: three printer sets, a cash
' drawer and a customer display. The printer-set controls with no suffix, _2 and _3 match indexes
' 0, 1 and 2 of the saved Printer_name, Paper_size, Copy_type and Print_preview arrays.
' show_SetClient copies those saved shared values into the controls through select_item and
' check_paper, and the CheckedChanged handlers then keep dependent options enabled, disabled or
' hidden as the user changes them. There are two test-print paths: the 58 and 80 links call
' Print_SlipAll, which fills a DSSALE dataset with sample rows for a Crystal report on the saved
' printer, while LinkLabel1 runs PrnDoc, whose PrintPage handler draws a sample receipt for the
' printer now in the list. The drawer and display tests write bytes to a SerialPort and fall back
' to write_device when a /dev/ port fails with an IOException.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.IO.Ports


Partial Public Class frmDatashop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tab 1 disables both slip options of the second and third printer sets. Tab 2 disables them
    ''' for the second set only and enables them for the third. Any other tab shows the cash-drawer
    ''' and customer-display groups and the save label. That last branch changes no slip option, so
    ''' those buttons keep whatever Enabled state the first two tabs last gave them.
    ''' </summary>
    Private Sub TabControl3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl3.SelectedIndexChanged

        'ตั้งค่าใบเสร็จ'
        If TabControl3.SelectedIndex = 1 Then
            Rslip58_2.Enabled = False
            Rslip80_2.Enabled = False
            Rslip58_3.Enabled = False
            Rslip80_3.Enabled = False
            GBOXcashdrawer.Visible = False
            GBOXcusdisplay.Visible = False
            Lsave_Printing.Visible = False
            'ตั้งค่าทั่วไป'
        ElseIf TabControl3.SelectedIndex = 2 Then
            Rslip58_2.Enabled = False
            Rslip80_2.Enabled = False
            Rslip58_3.Enabled = True
            Rslip80_3.Enabled = True
            GBOXcashdrawer.Visible = False
            GBOXcusdisplay.Visible = False
            Lsave_Printing.Visible = False
            'ตั้งค่าลิ้นชักเก็บเงินและหน้าจอแสดงยอดขาย'
        Else
            GBOXcashdrawer.Visible = True
            GBOXcusdisplay.Visible = True
            Lsave_Printing.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs whenever any of the four listed options changes, including when one is unchecked
    ''' because another option was chosen. So the copy checkbox is usable again only once none of
    ''' the four is checked. Choosing any of them also clears the checkbox, so a copy setting cannot
    ''' stay on for those papers.
    ''' </summary>
    Private Sub Rpaper2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rslip58.CheckedChanged, Rslip80.CheckedChanged, Rpaper3.CheckedChanged, Rpaper2.CheckedChanged

        If Rpaper2.Checked = True Or Rpaper3.Checked = True Or Rslip58.Checked = True Or Rslip80.Checked = True Then
            Ccopy_type.Checked = False
            Ccopy_type.Enabled = False
        Else
            Ccopy_type.Enabled = True
        End If

        ' The slip panel and both test-print links follow the two slip sizes together; either size
        ' shows both links, because each link passes its own report size to Print_SlipAll.
        If Rslip58.Checked = True Or Rslip80.Checked = True Then
            PprintSlip.Visible = True
        Else
            PprintSlip.Visible = False
        End If
        ' The test prints of the slips show with the slip settings.
        LPrintTest58.Visible = Rslip58.Checked Or Rslip80.Checked
        LPrintTest80.Visible = Rslip58.Checked Or Rslip80.Checked
        PtestPrintSlip.Visible = Rslip58.Checked Or Rslip80.Checked

    End Sub

    ''' <summary>
    ''' Applies the first set's copy-checkbox rule to the second set's controls; this set has no
    ''' slip panel or test links to toggle.
    ''' </summary>
    Private Sub Rpaper2_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rslip58_2.CheckedChanged, Rslip80_2.CheckedChanged, Rpaper3_2.CheckedChanged, Rpaper2_2.CheckedChanged
        If Rpaper2_2.Checked = True Or Rpaper3_2.Checked = True Or Rslip58_2.Checked = True Or Rslip80_2.Checked = True Then
            Ccopy_type2.Checked = False
            Ccopy_type2.Enabled = False
        Else
            Ccopy_type2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same copy-checkbox rule to the third printer set.
    ''' </summary>
    Private Sub Rpaper2_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rslip58_3.CheckedChanged, Rslip80_3.CheckedChanged, Rpaper3_3.CheckedChanged, Rpaper2_3.CheckedChanged
        If Rpaper2_3.Checked = True Or Rpaper3_3.Checked = True Or Rslip58_3.Checked = True Or Rslip80_3.Checked = True Then
            Ccopy_type3.Checked = False
            Ccopy_type3.Enabled = False
        Else
            Ccopy_type3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' With no drawer, every port choice and the open-drawer test are disabled, so LtestOpenCDW
    ''' cannot be clicked. show_SetClient calls this handler directly after loading, so the same
    ''' state is applied on load.
    ''' </summary>
    Private Sub Rnocash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rnocash.CheckedChanged
        If Rnocash.Checked = True Then
            RcomPort.Enabled = False
            CcomPortName.Enabled = False
            Rusbport.Enabled = False
            CusbPortName.Enabled = False
            LtestOpenCDW.Enabled = False
        Else
            RcomPort.Enabled = True
            CcomPortName.Enabled = True
            Rusbport.Enabled = True
            CusbPortName.Enabled = True
            LtestOpenCDW.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Switching the drawer on with no port type chosen picks COM, so the drawer is never left on
    ''' without a port type through this path.
    ''' </summary>
    Private Sub Rcash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rcash.CheckedChanged
        If Rcash.Checked = True Then
            If RcomPort.Checked = False And Rusbport.Checked = False Then
                RcomPort.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The confirmation names Printer_name(0), the saved printer, because Print_SlipAll prints to
    ''' that value and not to the printer now shown in Cprinter_list; Cancel ends here. The second
    ''' question maps Yes to preview mode 1 and No to direct print mode 0.
    ''' </summary>
    Private Sub LPrintTest58_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LPrintTest58.LinkClicked

        If MsgBox("ทดสอบการพิมพ์ของเครื่องพิมพ์ชื่อ : " & Printer_name(0) & vbNewLine & "หากไม่ใช่เครื่องพิมพ์ที่ใช้ในการพิมพ์สลิป กรุณาเลือกเครื่องพิมพ์" & vbNewLine & "และบันทึกการตั้งค่าใบเสร็จรับเงินให้เรียบร้อยก่อน", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, msgbox_info) = MsgBoxResult.Ok Then

        Else
            Exit Sub
        End If

        Dim ans As Boolean
        ans = MsgBox("ทดสอบแบบแสดงตัวอย่างก่อนพิมพ์หรือไม่?" & vbNewLine & vbNewLine & "[Yes] = แสดงตัวอย่าง" & vbNewLine & "[No] = ไม่แสดงตัวอย่าง", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = vbYes
        If ans = True Then
            Print_SlipAll("58", 1)
        Else
            Print_SlipAll("58", 0)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as LPrintTest58_LinkClicked, passing report size "80".
    ''' </summary>
    Private Sub LPrintTest80_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LPrintTest80.LinkClicked

        If MsgBox("ทดสอบการพิมพ์ของเครื่องพิมพ์ชื่อ : " & Printer_name(0) & vbNewLine & "หากไม่ใช่เครื่องพิมพ์ที่ใช้ในการพิมพ์สลิป กรุณาเลือกเครื่องพิมพ์" & vbNewLine & "และบันทึกการตั้งค่าใบเสร็จรับเงินให้เรียบร้อยก่อน", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, msgbox_info) = MsgBoxResult.Ok Then

        Else
            Exit Sub
        End If

        Dim ans As Boolean
        ans = MsgBox("ทดสอบแบบแสดงตัวอย่างก่อนพิมพ์หรือไม่?" & vbNewLine & vbNewLine & "[Yes] = แสดงตัวอย่าง" & vbNewLine & "[No] = ไม่แสดงตัวอย่าง", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm) = vbYes
        If ans = True Then
            Print_SlipAll("80", 1)
        Else
            Print_SlipAll("80", 0)
        End If

    End Sub

    ''' <summary>
    ''' Fills a new DSSALE dataset with sample sale rows and hands it to the Crystal report of the
    ''' requested size. Key_Size must be "58" or "80"; any other value builds the data but shows and
    ''' prints nothing. Key_Preview 0 prints at once, and any other value opens rptfrmPreview. Any
    ''' exception in either path is reported only by the generic str_print_error message, without
    ''' its own text.
    ''' </summary>
    Sub Print_SlipAll(ByVal Key_Size As String, ByVal Key_Preview As Integer)

        Try


            ' stringTOTAL is a shared field that each row below copies, so it must be set before
            ' the rows are added. The amount matches the 990.00 total of the sample rows.
            stringTOTAL = "(" & ThaiBaht(CDbl("990.00")) & ")"
            Dim crdreport As DSSALE = New DSSALE()

            If crdreport.dtSlip58.Rows.Count > 0 Then
                crdreport.dtSlip58.Clear()
            End If

            ' กำหนดที่จะวนซ้ำ อ่านตารางอะไรบ้าง, dtSlip58 คือชื่อตารางที่ Add เลข 1 คือ รหัส
            '-------------------------------- For แบ่งบิลเพื่อรอพิมพ์ ------------------------------------------
            For i As Integer = 1 To 3
                ' Each of the three rows repeats the shop header and bill totals and differs only
                ' in the item name, which ends in i. Values are given in dtSlip58's column order.
                ' The sample figures agree: three items at 330 make 990.00, and 1,000.00 received
                ' less 990.00 gives 10.00 change.
                crdreport.dtSlip58.Rows.Add(MTname, MTaddress1, MTaddress2, "โทรศัพท์  " & MTtel, "เลขประจำตัวผู้เสียภาษี  " & MTvat_no, "ใบเสร็จรับเงิน", "สมชาย ใจดี", "SA9999-999999", Now.Date.ToString(format_dateDMY, dten) & "  " & Now.ToLongTimeString(), "สินค้าทดสอบที่ " & i.ToString, "1", "330", "990.00", "0.00", "64.77", "990.00", "1,000.00", "10.00", stringTOTAL, "3", "3", login_name)

            Next

            ' Both report sizes read the same dtSlip58 table; only the report class differs.
            If Key_Size = "58" Then

                '------------------------------------------ พิมพ์สลิป58 -----------------------------------------------
                Dim report As rptSlip58A4 = New rptSlip58A4()
                report.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

                report.SetDataSource(crdreport)
                ' The printer comes from the saved setting and the footer parameter from the saved
                ' Text_footer, not from the controls on screen, so unsaved edits do not appear in
                ' this test.
                report.PrintOptions.PrinterName = Printer_name(0)
                report.SetParameterValue("ThankYou", Text_footer)

                '--------------------------------------------- Print View or Print Setting ----------------------------------------------
                If Key_Preview = 0 Then ' ถ้ากดพิมพ์สลิป ให้พิมพ์โดยไม่ต้อง Preview

                    Try
                        ' Prints one uncollated copy; start and end page 0 print every page. The
                        ' report is closed and disposed in Finally even when printing fails, and
                        ' the outer Catch then shows the message.
                        report.PrintToPrinter(1, False, 0, 0)
                    Finally
                        report.Close()
                        report.Dispose()
                    End Try

                Else ' ถ้ากดเพื่อ Preview ให้เปิดหน้าต่าง Preview

                    ' The preview window keeps the report as its source, so the report is not
                    ' closed here. The window is shown modeless and this method returns at once.
                    Dim crv As New rptfrmPreview
                    crv.crvPreview.ReportSource = report

                    crv.Show()

                End If

            ElseIf Key_Size = "80" Then '---------------- พิมพ์สลิป80 --------------------------------
                ' Same steps as the 58 branch, using rptSlip80A4.
                Dim report As rptSlip80A4 = New rptSlip80A4()
                report.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

                report.SetDataSource(crdreport)
                report.PrintOptions.PrinterName = Printer_name(0)
                report.SetParameterValue("ThankYou", Text_footer)

                '--------------------------------------------- Print View or Print Setting ----------------------------------------------
                If Key_Preview = 0 Then ' ถ้ากดพิมพ์สลิป ให้พิมพ์โดยไม่ต้อง Preview

                    Try
                        report.PrintToPrinter(1, False, 0, 0)
                    Finally
                        report.Close()
                        report.Dispose()
                    End Try

                Else ' ถ้ากดเพื่อ Preview ให้เปิดหน้าต่าง Preview

                    Dim crv As New rptfrmPreview
                    crv.crvPreview.ReportSource = report

                    crv.Show()

                End If

            End If


        Catch ex As Exception
            MsgBox(str_print_error, MsgBoxStyle.Critical, msgbox_error)
        End Try


    End Sub

    Private Sub CcomPortName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CcomPortName.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Unlike Print_SlipAll, this test uses the printer now named in Cprinter_list and the drawing
    ''' in PrnDoc_PrintPage. With preview on, the dialog renders the pages through that same
    ''' PrintPage handler; otherwise Print sends them straight to the printer. Errors raised while
    ''' setting up or printing are shown with their message.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Try
            If Cprint_preview.Checked = True Then

                PrnDoc.PrinterSettings.PrinterName = Cprinter_list.Text
                PrnPreDlg.Document = PrnDoc
                PrnPreDlg.ShowDialog()

            Else

                PrnDoc.PrinterSettings.PrinterName = Cprinter_list.Text
                PrnDoc.Print()

            End If
        Catch ex As Exception
            MsgBox("การพิมพ์ผิดพลาด  " & ex.Message & vbNewLine & "กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว", MsgBoxStyle.Critical, "แจ้งผลการพิมพ์")
        End Try

    End Sub

    ''' <summary>
    ''' Runs each time the preview dialog loads, so every preview opens maximized.
    ''' </summary>
    Private Sub PrnPreDlg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrnPreDlg.Load
        ' A Zoom of 1 shows the page at full size.
        PrnPreDlg.WindowState = FormWindowState.Maximized
        PrnPreDlg.PrintPreviewControl.Zoom = 1
    End Sub

    ''' <summary>
    ''' Draws one page of a sample receipt with GDI+. Rslip58 and Rslip80, as checked on screen,
    ''' pick the item fonts, while the saved Paper_size(0) decides whether the right margin applies.
    ''' Sizes come from PaperSize, which gives them in hundredths of an inch. All steps sit inside
    ''' one Try, so any failure shows str_print_error and leaves HasMorePages False, which ends the
    ''' job.
    ''' </summary>
    Private Sub PrnDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrnDoc.PrintPage

        Try
            ' Static keeps the next item number between PrintPage calls of the same job, so a
            ' second page continues after the last row drawn. It goes back to 1 only once every
            ' row has been printed.
            Static intPrintCurrentRow As Integer = 1

            Dim intPrintRowCount As Integer
            Dim intNameMaxChars As Integer
            Dim intPaperHeight As Integer
            Dim intPaperWidth As Integer

            Dim sglPrintPosX As Single
            Dim sglPrintPosY As Single
            Dim sglPrintLeft As Single
            Dim sglPrintCenter As Single
            Dim sglPrintLineSpace As Single
            Dim sglPrintPaddingTop As Single
            Dim SpaceLength As Single
            '************************************************************************
            '==================== ส่วนรับค่าเพื่อกำหนดขนาดเพื่อพิมพ์ ===================
            '************************************************************************
            intPrintRowCount = 3

            ' Three sample items are printed. The 58 branch cuts item names to 32 characters.
            intNameMaxChars = 32
            intPaperHeight = PrnDoc.DefaultPageSettings.PaperSize.Height
            ' The item loop stops once y passes this height. For a PaperSize height of 1169, items
            ' stop past y = 1004, leaving 165 units at the bottom.
            intPaperHeight = intPaperHeight - 165 'เผื่อไว้ตัดกระดาษสำหรับสลิป

            sglPrintPaddingTop = 5.0F
            sglPrintLeft = 5.0F
            sglPrintCenter = 0.0F
            sglPrintLineSpace = 14.0F
            intPaperWidth = PrnDoc.DefaultPageSettings.PaperSize.Width

            'ถ้าเป็นกระดาษ A4 ให้เพิ่มระยะห่างขวา
            If Paper_size(0) = "4" Or Paper_size(0) = "5" Then
                ' The margin is taken off only when the saved first paper code is 4 or 5, which
                ' check_paper maps to the slip 58 and slip 80 options. TrightMargin.Text is
                ' multiplied by mm_Unit and rounded by CInt. Text that is not a number makes this
                ' throw, and Exit Sub then ends the job with an empty page.
                Try
                    intPaperWidth = intPaperWidth - CInt(TrightMargin.Text * mm_Unit)

                Catch ex As Exception
                    MsgBox("การพิมพ์ผิดพลาด  " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
                    Exit Sub
                End Try

            End If

            '************************************************************************
            '==================== เตรียมความพร้อม พิมพ์ใบเสร็จบิล =====================
            '************************************************************************

            sglPrintPosX = 0.0F
            sglPrintPosY = 0.0F

            ' Every line starts from the left and top paddings, so the first line is drawn at x =
            ' 5, y = 5.
            sglPrintPosX = sglPrintLeft
            sglPrintPosY = sglPrintPaddingTop

            ' A centred line uses x = left + (width − 2·left)/2 − textWidth/2, the middle of the
            ' printable width less half the measured text. For width 827 and a text 200 wide: 5 +
            ' 408.5 − 100 = 313.5.
            With e.Graphics

                'หัวใบเสร็จ
                sglPrintCenter = sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString(MTname, font7).Width / 2)
                .DrawString(MTname, font7, Brushes.Black, sglPrintCenter, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                sglPrintCenter = sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString(MTaddress1, font7).Width / 2)
                .DrawString(MTaddress1, font7, Brushes.Black, sglPrintCenter, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                sglPrintCenter = sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString(MTaddress2, font7).Width / 2)
                .DrawString(MTaddress2, font7, Brushes.Black, sglPrintCenter, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                sglPrintCenter = sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString("โทรศัพท์  " & MTtel, font7).Width / 2)
                .DrawString("โทรศัพท์  " & MTtel, font7, Brushes.Black, sglPrintCenter, sglPrintPosY)
                sglPrintPosY = sglPrintPosY + sglPrintLineSpace + 7.0F

                sglPrintCenter = sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString("ใบเสร็จรับเงิน", font8B).Width / 2)
                .DrawString("ใบเสร็จรับเงิน", font8B, Brushes.Black, sglPrintCenter, sglPrintPosY)
                sglPrintPosY = sglPrintPosY + sglPrintLineSpace + 3.0F

                ' Every value below starts at x + SpaceLength: the measured width of this label
                ' without its colon, plus 5. This puts all values in one column after the labels.
                SpaceLength = .MeasureString("ใบเสร็จเลขที่", font7).Width
                SpaceLength += 5.0F

                .DrawString("ใบเสร็จเลขที่:", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                ' The bill number joins Bill_SALE, the current year and month as yyMM- in the dten
                ' culture, and a fixed 999999.
                .DrawString(Bill_SALE & Now.Date.ToString("yyMM-", dten) & "999999", font7, Brushes.Black, sglPrintPosX + SpaceLength, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                .DrawString("ชื่อลูกค้า:", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("สมชาย ใจดี", font7, Brushes.Black, sglPrintPosX + SpaceLength, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                .DrawString("วันที่/เวลา:", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString(Now.Date.ToString(format_dateDMY, dten) & "  " & Now.ToLongTimeString(), font7, Brushes.Black, sglPrintPosX + SpaceLength, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                .DrawString("พนักงานขาย:", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString(login_name, font7, Brushes.Black, sglPrintPosX + SpaceLength, sglPrintPosY)
                sglPrintPosY += 10.0F

                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += 8.0F

                'หัวตาราง
                .DrawString("จำนวน", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("รายการ", font7, Brushes.Black, sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString("รายการ", font8B).Width / 2), sglPrintPosY)
                ' Amounts are right-aligned to width − left − 5, the same right edge used by every
                ' amount below. For width 827 and a text 60 wide that gives x = 757.
                .DrawString("จำนวนเงิน", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("จำนวนเงิน", font7).Width), sglPrintPosY)
                sglPrintPosY += 6.0F

                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                ' Do…Loop While runs the body before its test, so at least one row is drawn per
                ' page. The loop stops when the row number passes intPrintRowCount or y passes
                ' intPaperHeight. With room on the page, rows 1, 2 and 3 are drawn and the row
                ' number ends at 4.
                Do

                    ' When neither slip option is checked, no item text is drawn, yet the row
                    ' number and y still advance.
                    If Rslip58.Checked = True Then

                        .DrawString("1", font6, Brushes.Black, sglPrintLeft + ((.MeasureString("จำนวน", font7).Width / 2) - (.MeasureString("1", font6).Width / 2)), sglPrintPosY)

                        ' On 58 mm paper the item name is cut to intNameMaxChars (32) characters and
                        ' drawn in the smaller font6. The 80 mm branch below keeps the full name
                        ' in font7.
                        .DrawString(Mid("สินค้าทดสอบที่ " & intPrintCurrentRow, 1, intNameMaxChars), font6, Brushes.Black, sglPrintPosX + 30, sglPrintPosY)
                        .DrawString("330.00", font6, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("330.00", font6).Width), sglPrintPosY)

                    ElseIf Rslip80.Checked = True Then

                        .DrawString("1", font7, Brushes.Black, sglPrintLeft + ((.MeasureString("จำนวน", font7).Width / 2) - (.MeasureString("1", font7).Width / 2)), sglPrintPosY)

                        .DrawString("สินค้าทดสอบที่ " & intPrintCurrentRow, font7, Brushes.Black, sglPrintPosX + 30, sglPrintPosY)
                        .DrawString("330.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("330.00", font7).Width), sglPrintPosY)

                    End If

                    intPrintCurrentRow += 1
                    sglPrintPosY += sglPrintLineSpace

                Loop While sglPrintPosY <= intPaperHeight And intPrintCurrentRow <= intPrintRowCount

                ' Rows left over request another page, whose PrintPage call continues from the
                ' Static row. Otherwise the counter is reset so the next job starts again at item
                ' 1.
                If intPrintCurrentRow <= intPrintRowCount Then
                    e.HasMorePages = True
                Else
                    intPrintCurrentRow = 1
                    e.HasMorePages = False
                End If

                'รวม
                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += 8.0F

                ' The counts and amounts in this summary are fixed text matching the three sample
                ' rows, not values added up from them.
                .DrawString("รายการ: 3    จำนวนชิ้น: 3", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += 6.0F

                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                'รวมเงิน
                .DrawString("รวมเงิน", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("990.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("990.00", font7).Width), sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                'ส่วนลด
                .DrawString("ส่วนลด", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("0.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("0.00", font7).Width), sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                'รวมเเต็มจำนวน
                .DrawString("รวมทั้งสิ้น", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("990.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("990.00", font7).Width), sglPrintPosY)
                sglPrintPosY += 10.0F

                .DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                sglPrintPosY += 10.0F

                .DrawString("เงินสดรับ", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("1,000.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("1,000.00", font7).Width), sglPrintPosY)
                sglPrintPosY += sglPrintLineSpace

                .DrawString("เงินทอน", font7, Brushes.Black, sglPrintPosX, sglPrintPosY)
                .DrawString("10.00", font7, Brushes.Black, (intPaperWidth - sglPrintLeft - 5) - (.MeasureString("10.00", font7).Width), sglPrintPosY)
                sglPrintPosY = sglPrintPosY + sglPrintLineSpace + 5.0F

                'ส่วนหาง
                Dim TCFooter As String
                ' The footer is read from the text box at print time, so an unsaved edit shows in
                ' this test. Print_SlipAll instead uses the saved Text_footer.
                TCFooter = Tfooter.Text
                .DrawString(TCFooter, font6, Brushes.Black, sglPrintLeft + ((intPaperWidth - sglPrintLeft * 2) / 2) - (.MeasureString(TCFooter, font6).Width / 2), sglPrintPosY)

            End With


        Catch ex As Exception
            MsgBox(str_print_error, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub

    Private Sub TrightMargin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TrightMargin.KeyPress
        ' Setting e.Handled to True discards the key, so only keys for which CheckDigitOnly
        ' returns False reach the box.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub TrightMargin_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrightMargin.LostFocus
        ' When focus leaves, an empty or single-space margin becomes "0", so the CInt conversion
        ' in PrnDoc_PrintPage gets a number.
        If TrightMargin.Text = "" Or TrightMargin.Text = " " Then
            TrightMargin.Text = "0"
        End If
    End Sub

    Private Sub TrightMargin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrightMargin.TextChanged

    End Sub

    Private Sub Tfooter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tfooter.KeyPress
        ' Keys for which CheckNoComma returns True are discarded; THeadBillReceipt uses the same
        ' rule.
        e.Handled = CheckNoComma(Asc(e.KeyChar))
    End Sub

    Private Sub Tfooter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tfooter.TextChanged
    End Sub

    Private Sub Rpaper1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub THeadBillReceipt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles THeadBillReceipt.KeyPress
        e.Handled = CheckNoComma(Asc(e.KeyChar))
    End Sub
    Private Sub THeadBillReceipt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles THeadBillReceipt.TextChanged
    End Sub


    Private Sub TrackBarLeft_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarLeft.Scroll
        ' The labels follow the track bars as they move; show_SetClient sets both labels after
        ' loading the values.
        lblValueLeft.Text = TrackBarLeft.Value.ToString()
    End Sub
    Private Sub TrackBarRight_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBarRight.Scroll
        lblValueRight.Text = TrackBarRight.Value.ToString()
    End Sub


    ''' <summary>
    ''' Mirrors Rcash_CheckedChanged for the customer display: COM is picked when no port type is
    ''' set.
    ''' </summary>
    Private Sub RCusDisplay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCusDisplay.CheckedChanged
        If RCusDisplay.Checked = True Then
            If RcomPortCusDisplay.Checked = False And RusbPortCusDisplay.Checked = False Then
                RcomPortCusDisplay.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Rnocash_CheckedChanged for the display controls; show_SetClient also calls it
    ''' directly after loading.
    ''' </summary>
    Private Sub RnoCusDisplay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RnoCusDisplay.CheckedChanged
        If RnoCusDisplay.Checked = True Then
            RcomPortCusDisplay.Enabled = False
            CcomPortNameCusDisplay.Enabled = False
            RusbPortCusDisplay.Enabled = False
            CusbPortNameCusDisplay.Enabled = False
            LtestCusDisplay.Enabled = False
        Else
            RcomPortCusDisplay.Enabled = True
            CcomPortNameCusDisplay.Enabled = True
            RusbPortCusDisplay.Enabled = True
            CusbPortNameCusDisplay.Enabled = True
            LtestCusDisplay.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sends a test message to the customer display on the chosen COM port. The port is closed in
    ''' Finally after writing, so each test opens it afresh. Character code 12 is written before the
    ''' two text lines.
    ''' </summary>
    Private Sub LtestCusDisplay_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LtestCusDisplay.LinkClicked
        If CcomPortNameCusDisplay.Text = "" Then
            MsgBox("กรุณาเลือก COM Port", MsgBoxStyle.Exclamation, msgbox_warning)
        Else
            Try

                SerialPortCusDisplay.PortName = CcomPortNameCusDisplay.Text
                If SerialPortCusDisplay.IsOpen Then SerialPortCusDisplay.Close()

                SerialPortCusDisplay.Open()
                If SerialPortCusDisplay.IsOpen = True Then

                    Try
                        SerialPortCusDisplay.Write(Convert.ToString(ChrW(12)))
                        SerialPortCusDisplay.Write("      WELCOME       ")
                        SerialPortCusDisplay.Write("  LANVERIX SALESTORE   ")


                    Finally
                        SerialPortCusDisplay.Close()
                    End Try
                End If


            Catch ex As System.IO.IOException When CcomPortNameCusDisplay.Text.StartsWith("/dev/")
                ' An IOException on a /dev/ port is retried by writing the same text,
                ' ASCII-encoded, straight to the device file through write_device. Any other
                ' failure, or an IOException on another port name, is shown with its message.
                write_device(CcomPortNameCusDisplay.Text, System.Text.Encoding.ASCII.GetBytes(ChrW(12) & "      WELCOME       " & "  LANVERIX SALESTORE   "), "Test Customer Display Error.")
            Catch ex As Exception
                MsgBox("Test Customer Display Error." & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Shows the printer, slip, cash-drawer and customer-display settings that frmMain.read_SetClient
    ''' read from Setclient.txt. The lists hold this machine's printers and serial ports; a saved name
    ''' that is not among them is added, so saving again keeps it.
    ''' </summary>
    Sub show_SetClient()
        Try
            ' Each printer list gets every installed printer, and each port list every serial port
            ' name the system reports. Lists are cleared first, so repeated calls do not duplicate
            ' entries.
            For Each cbo As ComboBox In New ComboBox() {Cprinter_list, Cprinter_list2, Cprinter_list3}
                cbo.Items.Clear()
                For Each sPrinter As String In PrinterSettings.InstalledPrinters
                    cbo.Items.Add(sPrinter)
                Next
            Next
            For Each cbo As ComboBox In New ComboBox() {CcomPortName, CusbPortName, CcomPortNameCusDisplay, CusbPortNameCusDisplay}
                cbo.Items.Clear()
                cbo.Items.AddRange(SerialPort.GetPortNames())
            Next
            ' A printer not yet chosen is the machine's default printer.
            select_item(Cprinter_list, IIf(Printer_name(0) = "", DefaultPrinterName(), Printer_name(0)))
            ' IIf evaluates both of its arms, so DefaultPrinterName is called for every set even
            ' when a name is already saved.
            select_item(Cprinter_list2, IIf(Printer_name(1) = "", DefaultPrinterName(), Printer_name(1)))
            select_item(Cprinter_list3, IIf(Printer_name(2) = "", DefaultPrinterName(), Printer_name(2)))
            ' A saved paper code from 1 to 5 checks the matching option of each set. An empty or
            ' unknown code leaves all five options as they were.
            check_paper(Paper_size(0), Rpaper1, Rpaper2, Rpaper3, Rslip58, Rslip80)
            check_paper(Paper_size(1), Rpaper1_2, Rpaper2_2, Rpaper3_2, Rslip58_2, Rslip80_2)
            check_paper(Paper_size(2), Rpaper1_3, Rpaper2_3, Rpaper3_3, Rslip58_3, Rslip80_3)
            ' A stored "1" checks the box; any other value, including empty, unchecks it.
            Ccopy_type.Checked = (Copy_type(0) = "1")
            Ccopy_type2.Checked = (Copy_type(1) = "1")
            Ccopy_type3.Checked = (Copy_type(2) = "1")
            Cprint_preview.Checked = (Print_preview(0) = "1")
            Cprint_preview2.Checked = (Print_preview(1) = "1")
            Cprint_preview3.Checked = (Print_preview(2) = "1")
            Tfooter.Text = Text_footer
            TrightMargin.Text = IIf(RightMargin = "", "0", RightMargin)
            THeadBillReceipt.Text = HeadBillReceipt
            ' Val gives 0 for text that does not begin with a number, and the result is clamped to
            ' the track bar's range, because assigning an out-of-range Value throws. A saved value
            ' above Maximum shows as Maximum.
            TrackBarLeft.Value = Math.Max(TrackBarLeft.Minimum, Math.Min(TrackBarLeft.Maximum, CInt(Val(Slip_Margin_Left))))
            TrackBarRight.Value = Math.Max(TrackBarRight.Minimum, Math.Min(TrackBarRight.Maximum, CInt(Val(Slip_Margin_Right))))
            lblValueLeft.Text = TrackBarLeft.Value.ToString()
            lblValueRight.Text = TrackBarRight.Value.ToString()

            ' Both drawer radio buttons are set explicitly. Port type "1" checks COM and "2"
            ' checks USB; any other value leaves both unchecked. The saved port name is selected
            ' in the list matching the checked type, or in the COM list when neither is checked.
            Rcash.Checked = (CashDrawer = "1")
            Rnocash.Checked = Not Rcash.Checked
            RcomPort.Checked = (CashPortType = "1")
            Rusbport.Checked = (CashPortType = "2")
            select_item(IIf(Rusbport.Checked, CusbPortName, CcomPortName), CashPortName)
            ' CheckedChanged does not fire when Checked already held the loaded value, so the
            ' handler is called directly to bring the port controls' Enabled state in line.
            Rnocash_CheckedChanged(Rnocash, EventArgs.Empty)

            ' Same loading steps for the customer display, using its own saved flag, port type and
            ' port name.
            RCusDisplay.Checked = (CusDisplay = "1")
            RnoCusDisplay.Checked = Not RCusDisplay.Checked
            RcomPortCusDisplay.Checked = (CusDisplayPortType = "1")
            RusbPortCusDisplay.Checked = (CusDisplayPortType = "2")
            select_item(IIf(RusbPortCusDisplay.Checked, CusbPortNameCusDisplay, CcomPortNameCusDisplay), CusDisplayPortName)
            RnoCusDisplay_CheckedChanged(RnoCusDisplay, EventArgs.Empty)
        Catch ex As Exception
            ' Any failure stops the remaining assignments, leaving later controls unchanged, and
            ' shows its message.
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    Sub select_item(ByVal cbo As ComboBox, ByVal sName As String)
        ' An empty name leaves the current selection. A name missing from the list is added first
        ' so it can become SelectedItem; calling again with the same name does not add it twice.
        If sName = "" Then Exit Sub
        If Not cbo.Items.Contains(sName) Then cbo.Items.Add(sName)
        cbo.SelectedItem = sName
    End Sub

    ''' <summary>
    ''' Paper codes 1 to 5 check the option of the same place: A4, 9" x 5.5", 9" x 11", slip 58, slip 80.
    ''' </summary>
    Sub check_paper(ByVal sSize As String, ByVal ParamArray Rpaper() As RadioButton)
        ' Val and CInt turn the code into an index: "3" gives 2, the third option passed. Empty or
        ' non-numeric text gives −1, and a code above the number of options is out of range; both
        ' leave every option unchanged.
        Dim i As Integer = CInt(Val(sSize)) - 1
        If i >= 0 And i < Rpaper.Length Then Rpaper(i).Checked = True
    End Sub

    ''' <summary>
    ''' Opens the cash drawer on the port chosen on screen (COM, or the USB printer's port) with the
    ''' drawer kick ESC p 0 25 250, as LtestCusDisplay does for the display.
    ''' </summary>
    Private Sub LtestOpenCDW_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LtestOpenCDW.LinkClicked
        Dim kick() As Byte = {27, 112, 0, 25, 250}
        Dim sPortName As String = CcomPortName.Text
        ' USB is used only when Rusbport is checked; in every other case the COM list is read,
        ' even when no port type is checked.
        If Rusbport.Checked = True Then sPortName = CusbPortName.Text
        If sPortName = "" Then
            MsgBox("กรุณาเลือก Port ของลิ้นชักเก็บเงิน", MsgBoxStyle.Exclamation, msgbox_warning)
        Else
            Try
                SerialPort1.PortName = sPortName
                If SerialPort1.IsOpen Then SerialPort1.Close()
                SerialPort1.Open()
                ' The five values are written as raw bytes, not text, and the port is closed
                ' straight after.
                SerialPort1.Write(kick, 0, kick.Length)
                SerialPort1.Close()
            Catch ex As System.IO.IOException When sPortName.StartsWith("/dev/")
                ' A /dev/ port that fails with an IOException receives the same bytes through
                ' write_device.
                write_device(sPortName, kick, "Test Cash Drawer Error.")
            Catch ex As Exception
                MsgBox("Test Cash Drawer Error." & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mono cannot set the modem lines of a pseudo-terminal, so opening one as a SerialPort fails; the
    ''' device file of a /dev/ port then takes the bytes. sError heads the message of a failure.
    ''' </summary>
    Sub write_device(ByVal sPortName As String, ByVal data() As Byte, ByVal sError As String)
        Try
            ' FileMode.Open needs the device file to exist already, so a missing path fails here
            ' and is reported. Using closes the stream even if Write throws.
            Using dev As New System.IO.FileStream(sPortName, System.IO.FileMode.Open, System.IO.FileAccess.Write)
                dev.Write(data, 0, data.Length)
            End Using
        Catch ex As Exception
            MsgBox(sError & vbNewLine & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

End Class
