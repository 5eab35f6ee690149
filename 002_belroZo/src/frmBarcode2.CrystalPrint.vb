' Builds a sheet of barcode labels from the grid and opens it in a Crystal Reports preview, and
' resets the grid for new input. The print handler turns each grid row into one row of a typed
' dataset table, three labels wide when RcolumnType1 is checked and five wide otherwise. It then
' loads the matching report, sizes its detail section and places every label column from
' millimetre values typed into the form, converted to twips through mm_Twips. The price check box
' decides whether the price objects are suppressed. The clear handler empties the grid, rebuilds
' its columns for the layout chosen by Rtype1 and resets arr_data.
Imports System.Data.OleDb
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class frmBarcode2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read only when printing. Unchecked hides the P, C and U objects of every label column;
    ''' checked leaves them as the report defines them.
    ''' </summary>
    Friend WithEvents CshowPrice As System.Windows.Forms.CheckBox

#Region "Function"
    ''' <summary>
    ''' Runs the whole print path in one pass. It fills a fresh DSSALE from the grid, lays out a
    ''' fresh report instance, binds it and shows it in a new preview window, so each click opens
    ''' another window. Any exception, including a size box that holds no number, ends the path with
    ''' a message box.
    ''' </summary>
    Private Sub Bprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bprint.Click
        Try
            Dim dsR As New DSSALE
            ' An empty grid prints nothing and opens no window.
            If dgvData.RowCount < 1 Then
                Exit Sub
            End If
            If RcolumnType1.Checked = True Then
                If dsR.dtBarcode2.Rows.Count > 0 Then
                    dsR.dtBarcode2.Clear()
                End If
            Else
                If dsR.dtBarcode3.Rows.Count > 0 Then
                    dsR.dtBarcode3.Clear()
                End If
            End If
            ' These are working values for one grid row: barcode text, price caption and money
            ' unit for up to five label positions across the row.
            Dim Scode1 As String
            Dim Scode2 As String
            Dim Scode3 As String
            Dim Scode4 As String
            Dim Scode5 As String

            Dim Sprice1 As String
            Dim Sprice2 As String
            Dim Sprice3 As String
            Dim Sprice4 As String
            Dim Sprice5 As String

            Dim Sunit1 As String
            Dim Sunit2 As String
            Dim Sunit3 As String
            Dim Sunit4 As String
            Dim Sunit5 As String

            ' Slots 4 and 5 are filled only when RcolumnType3 is checked. Presetting them keeps
            ' them assigned in the other layouts, where they are never read.
            Scode4 = Empty_Value
            Scode5 = Empty_Value

            Sprice4 = Empty_Value
            Sprice5 = Empty_Value

            Sunit4 = Empty_Value
            Sunit5 = Empty_Value

            Dim rData As DataGridViewRow
            ' Each grid row becomes one report row. Cells A1 to A5 hold the code for each label
            ' position across the row, while the B and C cells are passed through unchanged.
            For i As Integer = 0 To Me.dgvData.RowCount - 1
                rData = Me.dgvData.Rows(i)
                ' A blank code leaves the label empty instead of becoming two bare asterisks, so
                ' empty positions print nothing. Otherwise the code is wrapped in asterisks to
                ' form the barcode text; for example, A1 = 12345 gives *12345*.
                If rData.Cells("A1").Value = "" Then
                    Scode1 = ""
                Else
                    Scode1 = "*" & rData.Cells("A1").Value & "*"
                End If
                If rData.Cells("A2").Value = "" Then
                    Scode2 = ""
                Else
                    Scode2 = "*" & rData.Cells("A2").Value & "*"
                End If
                If rData.Cells("A3").Value = "" Then
                    Scode3 = ""
                Else
                    Scode3 = "*" & rData.Cells("A3").Value & "*"
                End If
                ' Positions 4 and 5 are read only when RcolumnType3 is checked. If it is not
                ' checked they keep the values set above the loop, and with RcolumnType1 checked
                ' they are never stored.
                If RcolumnType3.Checked = True Then
                    If rData.Cells("A4").Value = "" Then
                        Scode4 = ""
                    Else
                        Scode4 = "*" & rData.Cells("A4").Value & "*"
                    End If
                    If rData.Cells("A5").Value = "" Then
                        Scode5 = ""
                    Else
                        Scode5 = "*" & rData.Cells("A5").Value & "*"
                    End If
                End If

                ' The price caption and the money unit below follow the same rule as the code.
                ' They are present only where the position has a code, so a label with no code
                ' shows no price text either.
                If rData.Cells("A1").Value = "" Then
                    Sprice1 = ""
                Else
                    Sprice1 = "ราคา"
                End If
                If rData.Cells("A2").Value = "" Then
                    Sprice2 = ""
                Else
                    Sprice2 = "ราคา"
                End If
                If rData.Cells("A3").Value = "" Then
                    Sprice3 = ""
                Else
                    Sprice3 = "ราคา"
                End If
                If RcolumnType3.Checked = True Then
                    If rData.Cells("A4").Value = "" Then
                        Sprice4 = ""
                    Else
                        Sprice4 = "ราคา"
                    End If
                    If rData.Cells("A5").Value = "" Then
                        Sprice5 = ""
                    Else
                        Sprice5 = "ราคา"
                    End If
                End If

                If rData.Cells("A1").Value = "" Then
                    Sunit1 = ""
                Else
                    Sunit1 = Money_unit
                End If
                If rData.Cells("A2").Value = "" Then
                    Sunit2 = ""
                Else
                    Sunit2 = Money_unit
                End If
                If rData.Cells("A3").Value = "" Then
                    Sunit3 = ""
                Else
                    Sunit3 = Money_unit
                End If
                If RcolumnType3.Checked = True Then
                    If rData.Cells("A4").Value = "" Then
                        Sunit4 = ""
                    Else
                        Sunit4 = Money_unit
                    End If
                    If rData.Cells("A5").Value = "" Then
                        Sunit5 = ""
                    Else
                        Sunit5 = Money_unit
                    End If
                End If

                ' Values are added by position, so their order must match the column order of
                ' dtBarcode2 (three of each) or dtBarcode3 (five of each): codes, raw A values, B
                ' values, C values, captions, then units.
                If RcolumnType1.Checked = True Then
                    dsR.dtBarcode2.Rows.Add(Scode1, Scode2, Scode3, rData.Cells("A1").Value, rData.Cells("A2").Value, rData.Cells("A3").Value, _
                                            rData.Cells("B1").Value, rData.Cells("B2").Value, rData.Cells("B3").Value, _
                                            rData.Cells("C1").Value, rData.Cells("C2").Value, rData.Cells("C3").Value, _
                                            Sprice1, Sprice2, Sprice3, _
                                            Sunit1, Sunit2, Sunit3)
                Else
                    dsR.dtBarcode3.Rows.Add(Scode1, Scode2, Scode3, Scode4, Scode5, rData.Cells("A1").Value, rData.Cells("A2").Value, rData.Cells("A3").Value, rData.Cells("A4").Value, rData.Cells("A5").Value, _
                                            rData.Cells("B1").Value, rData.Cells("B2").Value, rData.Cells("B3").Value, rData.Cells("B4").Value, rData.Cells("B5").Value, _
                                            rData.Cells("C1").Value, rData.Cells("C2").Value, rData.Cells("C3").Value, rData.Cells("C4").Value, rData.Cells("C5").Value, _
                                            Sprice1, Sprice2, Sprice3, Sprice4, Sprice5, _
                                            Sunit1, Sunit2, Sunit3, Sunit4, Sunit5)
                End If
            Next

            ' Sizes are kept in two forms. The Tsub and Tspace values are converted to twips in
            ' place further down, while Tbox_width_mm and Tspace_col_mm stay in millimetres for
            ' the offsets of the later columns.
            Dim Tsub_height As Double
            Dim Tsub_width As Double
            Dim Tbox_width_mm As Double

            Dim Tdetail_height As Double
            Dim Tspace_col_mm As Double

            Dim ReportMargins As PageMargins
            Dim ReportPrintOptions As PrintOptions

            ' Every size is read from a text box in millimetres by implicit conversion to Double.
            ' Text that is not a number throws, and the Catch shows the message with no preview
            ' opened.
            Dim Tmarginleft As Double
            Dim Tmarginright As Double
            Dim Tmargintop As Double
            Dim Tmarginbottom As Double

            Dim Tspace_width As Double
            Dim Tspace_height As Double

            Dim Tleft_inset As Double
            Tleft_inset = 2

            'ขนาดกระดาษ 
            Tmarginleft = Tleft.Text
            Tmarginright = Tright.Text
            Tmargintop = Ttop.Text
            Tmarginbottom = Tbottom.Text

            'ระยะห่าง
            Tspace_width = Tspace_col.Text
            Tspace_height = Tspace_row.Text

            'ขนาดฉลาก
            Tsub_width = Tbox_width.Text
            Tsub_height = Tbox_height.Text

            'ระยะกึ่งกลาง Crystal Report - ระยะห่างความกว้าง * 2 แถว  บน ล่าง , ซ้าย ขวา 
            Tbox_width_mm = Tbox_width.Text
            Tspace_col_mm = Tspace_col.Text

            'MNUI-100 2 columns  mm to MNUI=ความหนาตัวอักษรละเอียด ควบคุม Font Crystal Report
            Tmarginleft *= mm_Twips
            ' Margins are converted to twips for PageMargins, and the call below passes them as
            ' left, top, right, bottom.
            Tmarginright *= mm_Twips
            Tmargintop *= mm_Twips
            Tmarginbottom *= mm_Twips
            ' The 2 mm left inset applies to every object of the first column and is carried into
            ' the others.
            Tleft_inset *= mm_Twips

            ' Gaps and label size are converted here too. After this, Tsub_width plus Tspace_width
            ' is the stride from one label column to the next.
            Tspace_width *= mm_Twips
            Tspace_height *= mm_Twips

            Tsub_width *= mm_Twips
            Tsub_height *= mm_Twips

            ' In the three-across layout, the detail section spans one row of labels: row gap plus
            ' label height, minus a fixed 1320 twips. For a 25 mm label and a 3 mm gap, that is 28
            ' mm in twips less 1320. The detail section repeats for each grid row, stacking the
            ' rows of labels down the page.
            If RcolumnType1.Checked = True Then
                'คำนวณ 
                'ความสูง หัก Header , Footer
                Tdetail_height = Tsub_height - 1320  '1030 - barcode กว้าง เพิ่มขึ้น Header , Footer 
                ' A new report instance is created per click, so suppression and positions set
                ' here never carry over from an earlier print.
                Dim rpt As New rptBarcode2
                ReportPrintOptions = rpt.PrintOptions
                With ReportPrintOptions
                    ReportMargins = New PageMargins(Tmarginleft, Tmargintop, Tmarginright, Tmarginbottom)
                    .ApplyPageMargins(ReportMargins)
                End With
                rpt.DetailSection1.Height = Tspace_height + Tdetail_height
                ' Within each label, A, AA, B and P share the label's left edge, C sits 840 twips
                ' to the right of it and U a further 1440. The second and third columns repeat
                ' these offsets from their own start.
                rpt.ReportDefinition.ReportObjects("A11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("AA11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("B11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("P11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("C11").Left = Tleft_inset + 840
                rpt.ReportDefinition.ReportObjects("U11").Left = Tleft_inset + 840 + 1440
                ' The second column starts at the inset plus one stride, computed from the values
                ' already converted to twips.
                rpt.ReportDefinition.ReportObjects("A21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("AA21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("B21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("P21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("C21").Left = Tleft_inset + Tsub_width + Tspace_width + 840
                rpt.ReportDefinition.ReportObjects("U21").Left = Tleft_inset + Tsub_width + Tspace_width + 840 + 1440
                ' Column n starts at Tleft_inset + (n - 1) * (label width + column gap), converted
                ' from millimetres. With a 38 mm label and a 2 mm gap, this third column starts at
                ' Tleft_inset plus 80 mm in twips.
                rpt.ReportDefinition.ReportObjects("A31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("AA31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("B31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("P31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("C31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips + 840
                rpt.ReportDefinition.ReportObjects("U31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips + 840 + 1440
                ' Suppression acts only on the report objects; the caption and unit columns are
                ' still filled in the dataset.
                If CshowPrice.Checked = False Then
                    rpt.ReportDefinition.ReportObjects("P11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P31").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C31").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U31").ObjectFormat.EnableSuppress = True
                End If
                rpt.SetDataSource(dsR)

                ' The preview form holds the report and is shown without blocking, so the handler
                ' returns at once.
                Dim frm As New rptfrmPreview
                frm.crvPreview.ReportSource = rpt
                frm.Show()
            Else
                'คำนวณ 
                'ความสูง หัก Header , Footer
                Tdetail_height = Tsub_height - 960 '1030 - barcode กว้าง เพิ่มขึ้น Header , Footer 
                ' This five-across layout is used whenever RcolumnType1 is unchecked. It keeps the
                ' same height rule with a 960 twip deduction, and uses narrower offsets within
                ' each label: 480 for C and 480 plus 960 for U.
                Dim rpt As New rptBarcode3
                ReportPrintOptions = rpt.PrintOptions
                With ReportPrintOptions
                    ReportMargins = New PageMargins(Tmarginleft, Tmargintop, Tmarginright, Tmarginbottom)
                    .ApplyPageMargins(ReportMargins)
                End With
                rpt.DetailSection1.Height = Tspace_height + Tdetail_height
                rpt.ReportDefinition.ReportObjects("A11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("AA11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("B11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("P11").Left = Tleft_inset
                rpt.ReportDefinition.ReportObjects("C11").Left = Tleft_inset + 480
                rpt.ReportDefinition.ReportObjects("U11").Left = Tleft_inset + 480 + 960
                rpt.ReportDefinition.ReportObjects("A21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("AA21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("B21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("P21").Left = Tleft_inset + Tsub_width + Tspace_width
                rpt.ReportDefinition.ReportObjects("C21").Left = Tleft_inset + Tsub_width + Tspace_width + 480
                rpt.ReportDefinition.ReportObjects("U21").Left = Tleft_inset + Tsub_width + Tspace_width + 480 + 960
                ' Columns 3 to 5 start at the inset plus (n - 1) times label width plus gap,
                ' multiplied in millimetres and converted once. For a 30 mm label and a 2 mm gap,
                ' column 5 starts 128 mm in twips beyond the inset.
                rpt.ReportDefinition.ReportObjects("A31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("AA31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("B31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("P31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("C31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips + 480
                rpt.ReportDefinition.ReportObjects("U31").Left = Tleft_inset + ((Tspace_col_mm * 2) + (Tbox_width_mm * 2)) * mm_Twips + 480 + 960
                rpt.ReportDefinition.ReportObjects("A41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("AA41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("B41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("P41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("C41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips + 480
                rpt.ReportDefinition.ReportObjects("U41").Left = Tleft_inset + ((Tspace_col_mm * 3) + (Tbox_width_mm * 3)) * mm_Twips + 480 + 960
                rpt.ReportDefinition.ReportObjects("A51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("AA51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("B51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("P51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips
                rpt.ReportDefinition.ReportObjects("C51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips + 480
                rpt.ReportDefinition.ReportObjects("U51").Left = Tleft_inset + ((Tspace_col_mm * 4) + (Tbox_width_mm * 4)) * mm_Twips + 480 + 960
                ' This hides the P, C and U objects of all five columns, where the three-across
                ' branch hides only its three.
                If CshowPrice.Checked = False Then
                    rpt.ReportDefinition.ReportObjects("P11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U11").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U21").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P31").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C31").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U31").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P41").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C41").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U41").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("P51").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("C51").ObjectFormat.EnableSuppress = True
                    rpt.ReportDefinition.ReportObjects("U51").ObjectFormat.EnableSuppress = True
                End If
                rpt.SetDataSource(dsR)

                Dim frm As New rptfrmPreview
                frm.crvPreview.ReportSource = rpt
                frm.Show()
            End If
        Catch ex As Exception
            ' Only the exception text is shown. No preview opens when the failure comes before
            ' Show.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets input by removing all rows and columns, then rebuilding the columns with AddCellType1
    ''' when Rtype1 is checked and AddCellType2 otherwise.
    ''' </summary>
    Private Sub Bclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bclear.Click
        dgvData.Rows.Clear()
        dgvData.Columns.Clear()
        If Rtype1.Checked = True Then
            AddCellType1()
        Else
            AddCellType2()
        End If
        ' Array.Clear keeps the length of arr_data and sets every element to its default value.
        Array.Clear(arr_data, 0, arr_data.Length)

    End Sub
#End Region
End Class
