Public Module Module1

#Region "captions"
    Public program_name As String = "lanveRix SaleStore"
    Public mywebsite_help As String = "https://www.posvendor.example/"

    Public msgbox_error As String = "ข้อผิดพลาด"
    Public msgbox_warning As String = "คำเตือน"
    Public msgbox_info As String = "แจ้งให้ทราบ"
    Public msgbox_confirm As String = "ยืนยัน"
    ''' <summary>
    ''' Callers append ex.Message after it.
    ''' </summary>
    Public dbconnect_error As String = "การเชื่อมต่อฐานข้อมูลล้มเหลว กรุณาตรวจสอบการเชื่อมต่อ" & vbNewLine
    Public str_print_error As String = "การพิมพ์ผิดพลาด กรุณาตรวจสอบให้แน่ใจว่าเครื่องพิมพ์ได้ถูกติดตั้งเรียบร้อยแล้ว"
    Public str_processing As String = "กำลังประมวลผล..."
    Public Money_unit As String = "บาท"
    ''' <summary>
    ''' The amount in Thai words for the slip being printed; set by the caller.
    ''' </summary>
    Public stringTOTAL As String = ""
    ''' <summary>
    ''' The menu text shows the action: column_price_show while the price columns are hidden.
    ''' </summary>
    Public column_price_show As String = "แสดงคอลัมน์ราคาขาย A-D"
    Public column_price_hind As String = "ซ่อนคอลัมน์ราคาขาย A-D"
    Public column_sn_show As String = "แสดงคอลัมน์ Serial Number"
    Public format_dateDMY As String = "dd/MM/yyyy"
    ''' <summary>
    ''' An empty cell or report value. It goes into Double columns of the report tables, where
    ''' Nothing leaves DBNull, and into String variables, where it stays Nothing.
    ''' </summary>
    Public ReadOnly Empty_Value As Object = Nothing

    ''' <summary>
    ''' 0 is the id of the cash customer.
    ''' </summary>
    Public str_cash() As String = {"0000000", "ลูกค้าเงินสด"}
    ''' <summary>
    ''' 0 is the id and 1 the name of the unknown supplier.
    ''' </summary>
    Public str_unknown() As String = {"0000000", "ไม่ระบุ"}
    ''' <summary>
    ''' 0 is the normal price, 1 to 4 are the price levels A to D (columns Pprice, Pprice1 to Pprice4).
    ''' </summary>
    Public PriceLevel() As String = {"ราคาขายปกติ", "ราคาขาย A", "ราคาขาย B", "ราคาขาย C", "ราคาขาย D"}
    Public DisType() As String = {"%", "บาท"}
    Public Print_topic_bill_vat() As String = {"ใบกำกับภาษี/ใบเสร็จรับเงิน", "ใบกำกับภาษี", "ใบกำกับภาษี/ใบส่งของ", "ใบกำกับภาษี/ใบส่งของ/ใบแจ้งหนี้"}
    ''' <summary>
    ''' 0 stops selling a product (Pnosale '1'), 1 sells it again (Pnosale '0').
    ''' </summary>
    Public ProNoSaleOrSale() As String = {"ยกเลิกการจำหน่าย", "จำหน่ายตามปกติ"}
    ''' <summary>
    ''' 0 to 2 are the A4 layouts (barcode rows Bid 3, 4, 5), 3 to 5 the label sheets (Bid 7, 9, 10).
    ''' </summary>
    Public BarCodeTypeName() As String = {"3 คอลัมน์", "4 คอลัมน์", "5 คอลัมน์", "A7 (4 x 10 ดวง)", "A9 (3 x 10 ดวง)", "A10 (3 x 8 ดวง)"}
    ''' <summary>
    ''' 0 waiting, 1 received, 2 refused.
    ''' </summary>
    Public transfer_status() As String = {"รอรับสินค้า", "รับสินค้าแล้ว", "ปฏิเสธการรับสินค้า"}
#End Region

#Region "connection"
    ''' <summary>
    ''' The demo check: never set True here, so the title keeps "[Demo Version]".
    ''' </summary>
    Public software_full As Boolean = False

    Public db_database As String = My.Settings.DbName
    ''' <summary>
    ''' MySQL connection string from the settings DbServer, DbPort, DbName, DbUser and DbPassword.
    ''' </summary>
    Public strconn As String = "Server=" & My.Settings.DbServer & ";" & "Port=" & My.Settings.DbPort & ";" _
                            & "User Id=" & My.Settings.DbUser & ";" & "Password=" & My.Settings.DbPassword & ";" _
                            & "Database=" & My.Settings.DbName & ";" & "Convert Zero Datetime=true;CharSet=utf8"
    Public login_name As String = "admin"
    ''' <summary>
    ''' en-US, so yy and yyyy are Gregorian years whatever the machine's culture is.
    ''' </summary>
    Public dten As New System.Globalization.CultureInfo("en-US")
#End Region

#Region "datashop"
    Public MTname As String = ""
    Public MTowner As String = ""
    Public MThead_or_branch As String = ""
    Public MTbranch_no As String = ""
    Public MTregis As String = ""
    Public MTvat_no As String = ""
    Public MTaddress1 As String = ""
    Public MTaddress2 As String = ""
    Public MTtel As String = ""
    Public MTfax As String = ""
    Public MTwebsite As String = ""
    Public MTemail As String = ""
    Public MTvat_rate As String = "7"
    ''' <summary>
    ''' 100 plus the shop's VAT rate, e.g. 107 for 7 percent.
    ''' </summary>
    Public vat_div As Double = 107

    Public Bill_SALE As String = "SA"
    Public Bill_PO As String = "PO"
    Public Bill_RP As String = "RP"
    Public Bill_IV As String = "IV"
    Public Bill_TI As String = "TI"
    Public Bill_BI As String = "BI"
    Public Bill_QU As String = "QU"

    ''' <summary>
    ''' Rights of the user: "0" refuses, any other value lets through.
    ''' </summary>
    Public MCu2 As String = "1"
    Public MCu14 As String = "1"
    Public MCu18 As String = "1"
    Public MCu20 As String = "1"
    Public MCu31 As String = "1"
#End Region

#Region "printer-device"
    ''' <summary>
    ''' The four lines of Setclient.txt, as frmMain.read_SetClient splits them.
    ''' </summary>
    Public Setting_Client1(8) As String
    Public Setting_Client2(8) As String
    Public Setting_Client3(8) As String
    Public Setting_Client4(7) As String
    ''' <summary>
    ''' Slots 0, 1 and 2 are the three printers of the shop settings.
    ''' </summary>
    Public Printer_name() As String = {"", "", ""}
    Public Paper_size() As String = {"1", "1", "1"}
    Public Copy_type() As String = {"0", "0", "0"}
    Public Print_preview() As String = {"0", "0", "0"}
    Public Text_footer As String = ""
    Public CashDrawer As String = "0"
    ''' <summary>
    ''' "1" COM port, "2" USB port.
    ''' </summary>
    Public CashPortType As String = ""
    Public CashPortName As String = ""
    Public RightMargin As String = "0"
    Public HeadBillReceipt As String = "ใบเสร็จรับเงิน"
    Public Slip_Margin_Left As String = "0"
    Public Slip_Margin_Right As String = "0"
    Public CusDisplay As String = "0"
    Public CusDisplayPortType As String = ""
    Public CusDisplayPortName As String = ""
    Public Logo_Path As String = Application.StartupPath & "\logo.jpg"
    Public logo_width As Integer = 90
    Public logo_height As Integer = 72

    Public remark_def_SALE(2) As String
    Public remark_def_PO(2) As String
    Public remark_def_RP(2) As String
    Public remark_def_IV(2) As String
    Public remark_def_TI(2) As String
    Public remark_def_BI(2) As String
    Public remark_def_QU(2) As String
    Public remark_def_TIIV(2) As String
    Public remark_def_TIIVBI(2) As String
#End Region

#Region "fonts-colors-units"
    Public font6 As New Font("Tahoma", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(222, Byte))
    Public font7 As New Font("Tahoma", 7.0!, FontStyle.Regular, GraphicsUnit.Point, CType(222, Byte))
    Public font8 As New Font("Tahoma", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(222, Byte))
    Public font8B As New Font("Tahoma", 8.0!, FontStyle.Bold, GraphicsUnit.Point, CType(222, Byte))
    Public font9 As New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(222, Byte))
    Public fontdgv As New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(222, Byte))
    ''' <summary>
    ''' Code 39 barcode font; the text drawn with it is the code between asterisks (*CODE*).
    ''' </summary>
    Public font3of9_Tesco As New Font("Free 3 of 9", 24.0!, FontStyle.Regular, GraphicsUnit.Point)

    Public colorMenuToolBar As Color = Color.FromArgb(248, 248, 248)
    Public colorSearchBar As Color = Color.FromArgb(234, 234, 234)

    ''' <summary>
    ''' Millimetres to hundredths of an inch (PaperSize and PrintDocument units).
    ''' </summary>
    Public Const mm_Unit As Double = 100 / 25.4
    ''' <summary>
    ''' Millimetres to twips (report object positions).
    ''' </summary>
    Public Const mm_Twips As Double = 1440 / 25.4
    ''' <summary>
    ''' Length of a generated product code: yy and a five-digit running number.
    ''' </summary>
    Public Const len_id_code As Integer = 7
    Public row_dgv As Integer
#End Region

#Region "barcode"
    ''' <summary>
    ''' Each holds left, right, top, bottom, box width, box height, column spacing, row spacing in
    ''' millimetres, from the barcode row of the same Bid (3, 4, 5, 7, 9, 10).
    ''' </summary>
    Public margin_barcode3(7) As Double
    Public margin_barcode4(7) As Double
    Public margin_barcode5(7) As Double
    Public margin_barcodeA7(7) As Double
    Public margin_barcodeA9(7) As Double
    Public margin_barcodeA10(7) As Double
    ''' <summary>
    ''' 0 row, 1 column of the barcode cell that receives the next chosen product.
    ''' </summary>
    Public cell_select_barcode(1) As Integer
    ''' <summary>
    ''' Price text typed over a label, by (column, row) of the barcode grid: up to 5 columns and
    ''' 15 rows.
    ''' </summary>
    Public arr_data(4, 14) As String
#End Region

#Region "flags-between-forms"
    ''' <summary>
    ''' Where frmProduct sends the chosen product.
    ''' </summary>
    Public Pro_to_sale As Boolean = False
    Public Pro_to_PO As Boolean = False
    Public Pro_to_StockIn As Boolean = False
    Public Pro_to_QU As Boolean = False
    Public Pro_to_Barcode As Boolean = False
    Public Pro_to_Barcode2 As Boolean = False
    Public Pro_to_Barcode_Label As Boolean = False

    ''' <summary>
    ''' Where frmCustomer sends the chosen customer.
    ''' </summary>
    Public cus_to_sale As Boolean = False
    Public cus_to_sale_data As Boolean = False
    Public cus_to_sale_credit As Boolean = False
    Public cus_to_QU As Boolean = False
    Public cus_to_QU_data As Boolean = False
    Public cus_to_INVbill As Boolean = False
    Public cus_to_INVbill_data As Boolean = False
    Public cus_to_cheque_data As Boolean = False
    Public cus_to_sale_list As Boolean = False

    ''' <summary>
    ''' Where frmCompany sends the chosen supplier.
    ''' </summary>
    Public com_to_PO As Boolean = False
    Public com_to_POData As Boolean = False
    Public com_to_stockin As Boolean = False
    Public com_to_stockinData As Boolean = False

    ''' <summary>
    ''' Where frmProductType sends the chosen type.
    ''' </summary>
    Public Type_to_AddProduct As Boolean = False
    Public Type_to_Product As Boolean = False
    Public Type_to_ProductPromo As Boolean = False

    ''' <summary>
    ''' True opens frmAddProduct to edit, False to add.
    ''' </summary>
    Public Flag_Product As Boolean = False
    ''' <summary>
    ''' frmProduct asks once whether to close after a product is sent to the sale.
    ''' </summary>
    Public ShowDlgQuestion_prod As Boolean = True
    Public ResultDlg_prod As Boolean = False
    Public PO_ID As String = ""

    Public frmmsgbox_text As String = ""
    Public frmmsgbox_ok_show As Boolean = True
    Public frmmsgbox_ok_number As Integer = 0
#End Region

#Region "bill-break"
    ''' <summary>
    ''' Five held bills: "1" marks a slot in use.
    ''' </summary>
    Public Flag_BillBreak() As String = {"0", "0", "0", "0", "0"}
    Public BillBreak_cus_id(4) As String
    Public BillBreak_cus_name(4) As String
    Public BillBreak_dtMain As New DataTable
    Public BillBreak_dt1 As New DataTable
    Public BillBreak_dt2 As New DataTable
    Public BillBreak_dt3 As New DataTable
    Public BillBreak_dt4 As New DataTable
    Public BillBreak_dt5 As New DataTable
#End Region

#Region "Function"
    ''' <summary>
    ''' Rolls back a transaction in a Catch. A missing, finished or broken transaction is passed
    ''' over, so the caller goes on to show the error that brought it there.
    ''' </summary>
    Public Sub rollback_tr(ByVal tr As Object)
        Try
            If tr IsNot Nothing Then tr.Rollback()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Removes the thousands separators, e.g. "1,250.00" gives "1250.00".
    ''' </summary>
    Public Function CommaCut(ByVal str As String) As String
        If str Is Nothing Then Return ""
        Return str.Replace(",", "")
    End Function

    ''' <summary>
    ''' KeyPress filter: True blocks the key. Digits, '.', backspace and Enter pass.
    ''' </summary>
    Public Function CheckDigitOnly(ByVal key_code As Integer) As Boolean
        If key_code >= 48 And key_code <= 57 Then '0-9
            Return False
        End If
        Select Case key_code
            Case 8, 13, 46
                Return False
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' KeyPress filter: True blocks the comma, which separates the fields of Setclient.txt.
    ''' </summary>
    Public Function CheckNoComma(ByVal key_code As Integer) As Boolean
        Select Case key_code
            Case 44
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' KeyPress filter for codes: True blocks the key. Digits, A-Z, backspace and Enter pass.
    ''' </summary>
    Public Function CheckNum_UpperChar(ByVal key_code As Integer) As Boolean
        If key_code >= 48 And key_code <= 57 Then '0-9
            Return False
        ElseIf key_code >= 65 And key_code <= 90 Then 'A-Z
            Return False
        End If
        Select Case key_code
            Case 8, 13
                Return False
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' The amount in Thai words, rounded to satang, e.g. 990 gives "เก้าร้อยเก้าสิบบาทถ้วน" and
    ''' 21.50 gives "ยี่สิบเอ็ดบาทห้าสิบสตางค์".
    ''' </summary>
    Public Function ThaiBaht(ByVal amount As Double) As String
        Dim num As Decimal = Math.Round(CDec(Math.Abs(amount)), 2, MidpointRounding.AwayFromZero)
        Dim baht As Decimal = Decimal.Truncate(num)
        Dim satang As Integer = CInt((num - baht) * 100)
        Dim txt As String = ""
        If baht = 0 And satang = 0 Then
            Return "ศูนย์บาทถ้วน"
        End If
        If baht > 0 Then
            txt = ThaiNumber(baht.ToString("0")) & "บาท"
        End If
        If satang = 0 Then
            txt &= "ถ้วน"
        Else
            txt &= ThaiNumber(satang.ToString) & "สตางค์"
        End If
        If amount < 0 Then txt = "ลบ" & txt
        Return txt
    End Function

    ''' <summary>
    ''' Reads a string of digits in Thai; each six digits from the right are one group of ล้าน.
    ''' </summary>
    Private Function ThaiNumber(ByVal num As String) As String
        Dim digit() As String = {"", "หนึ่ง", "สอง", "สาม", "สี่", "ห้า", "หก", "เจ็ด", "แปด", "เก้า"}
        Dim place() As String = {"", "สิบ", "ร้อย", "พัน", "หมื่น", "แสน"}
        If num.Length > 6 Then
            Return ThaiNumber(num.Substring(0, num.Length - 6)) & "ล้าน" & ThaiNumber(num.Substring(num.Length - 6))
        End If
        Dim txt As String = ""
        For i As Integer = 0 To num.Length - 1
            Dim d As Integer = CInt(num.Substring(i, 1))
            Dim p As Integer = num.Length - 1 - i
            If d = 0 Then Continue For
            If p = 1 And d = 1 Then
                txt &= "สิบ"
            ElseIf p = 1 And d = 2 Then
                txt &= "ยี่สิบ"
            ElseIf p = 0 And d = 1 And num.Length > 1 Then
                txt &= "เอ็ด"
            Else
                txt &= digit(d) & place(p)
            End If
        Next
        Return txt
    End Function

    ''' <summary>
    ''' The name of the machine's default printer; empty when there is none.
    ''' </summary>
    Public Function DefaultPrinterName() As String
        Try
            Dim oPS As New System.Drawing.Printing.PrinterSettings
            Return oPS.PrinterName
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private key_state As KeyStateFilter
    ''' <summary>
    ''' The state of a key (virtual key code) as the program's key messages left it: -32768 while
    ''' the key is down, and the low bit set when it was pressed since the last call. The message
    ''' filter that records the keys is registered on the first call, on the calling UI thread.
    ''' </summary>
    Public Function GetAsyncKeyState(ByVal vKey As Integer) As Short
        If key_state Is Nothing Then
            key_state = New KeyStateFilter
            Application.AddMessageFilter(key_state)
        End If
        Return key_state.ReadKey(vKey)
    End Function

    Private Class KeyStateFilter
        Implements IMessageFilter

        Private key_down(255) As Boolean
        Private key_pressed(255) As Boolean

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Select Case m.Msg
                Case &H100, &H104 'WM_KEYDOWN, WM_SYSKEYDOWN
                    key_down(m.WParam.ToInt32 And &HFF) = True
                    key_pressed(m.WParam.ToInt32 And &HFF) = True
                Case &H101, &H105 'WM_KEYUP, WM_SYSKEYUP
                    key_down(m.WParam.ToInt32 And &HFF) = False
            End Select
            ' The message always goes on to its window.
            Return False
        End Function

        Public Function ReadKey(ByVal vKey As Integer) As Short
            Dim k As Integer = vKey And &HFF
            Dim state As Short = 0
            If key_down(k) Then state = Short.MinValue
            If key_pressed(k) Then state = state Or 1S
            key_pressed(k) = False
            Return state
        End Function
    End Class

    ''' <summary>
    ''' Re-reads the printer and device settings from Setclient.txt, which the shop settings have
    ''' just written, into Setting_Client1 to 4, Printer_name, Paper_size, Copy_type,
    ''' Print_preview and the footer, cash-drawer, slip and customer-display settings.
    ''' </summary>
    Public Sub show_printerdevice()
        frmMain.read_SetClient()
    End Sub

    ''' <summary>
    ''' Loads the label measures from the barcode table: rows Bid 3, 4, 5 into margin_barcode3/4/5
    ''' and Bid 7, 9, 10 into margin_barcodeA7/A9/A10.
    ''' </summary>
    Public Sub show_barcode()
        Dim Conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Bid,Bleft,Bright,Btop,Bbottom,Bboxwidth,Bboxheight,Bspacecol,Bspacerow From barcode"
                Dim dt As New DataTable
                dt.Load(.ExecuteReader)
                For Each Row As DataRow In dt.Rows
                    Select Case CInt(Row.Item("Bid"))
                        Case 3
                            set_margin(margin_barcode3, Row)
                        Case 4
                            set_margin(margin_barcode4, Row)
                        Case 5
                            set_margin(margin_barcode5, Row)
                        Case 7
                            set_margin(margin_barcodeA7, Row)
                        Case 9
                            set_margin(margin_barcodeA9, Row)
                        Case 10
                            set_margin(margin_barcodeA10, Row)
                    End Select
                Next
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub set_margin(ByVal margin() As Double, ByVal Row As DataRow)
        margin.SetValue(CDbl(Row.Item("Bleft")), 0)
        margin.SetValue(CDbl(Row.Item("Bright")), 1)
        margin.SetValue(CDbl(Row.Item("Btop")), 2)
        margin.SetValue(CDbl(Row.Item("Bbottom")), 3)
        margin.SetValue(CDbl(Row.Item("Bboxwidth")), 4)
        margin.SetValue(CDbl(Row.Item("Bboxheight")), 5)
        margin.SetValue(CDbl(Row.Item("Bspacecol")), 6)
        margin.SetValue(CDbl(Row.Item("Bspacerow")), 7)
    End Sub
#End Region

End Module
