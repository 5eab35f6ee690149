' Builds the main window's menus and toolbar: each menu item, menu-bar entry or button opens one
' working form, either as a maximized MDI child of this window or as a modal dialog. Beyond
' navigation, it keeps a clock label current, and a timer reopens the shared MySQL connection on
' each tick and reports the result in the status strip. Two loaders fill shared printer, receipt
' and cash-drawer settings, from the printerdevice table or from a comma-separated Setclient.txt
' file. The query loader reads through the fields Conn and Cmd, so it relies on the connection the
' timer has opened.
Imports System.Data
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection shared by this form's code; TimerCheckConn_Tick closes and reopens it on
    ''' every tick, and show_printerdevice runs its query on whatever state it is left in.
    ''' </summary>
    Dim Conn As New MySqlConnection 'Class MySqlConnection ใน library MySql.Data.dll
    ''' <summary>
    ''' Reused command object; show_printerdevice clears its parameters and rebinds it to Conn
    ''' before each query, so settings left from an earlier use do not carry over.
    ''' </summary>
    Dim Cmd As New MySqlCommand
    ''' <summary>
    ''' Holds the reader of the last query; show_printerdevice closes it on both the row and no-row
    ''' branches before returning normally.
    ''' </summary>
    Dim Dr As MySqlDataReader

    ''' <summary>
    ''' Status-strip label showing the database name when the connection works, or a red failure
    ''' message when it does not.
    ''' </summary>
    Friend WithEvents TS_dbpath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PStart As System.Windows.Forms.Panel
    Friend WithEvents Ltime As System.Windows.Forms.Label
    Friend WithEvents TS_Start As System.Windows.Forms.ToolStripDropDownButton

    ''' <summary>
    ''' Opens the sale screen as the only MDI child: every other open child is closed first, and the
    ''' start panel is hidden so it does not cover the form.
    ''' </summary>
    Private Sub MENUBAR_sale_Click(sender As System.Object, e As System.EventArgs) Handles bttn_sale.Click, MENUBAR_sale.Click
        PStart.Visible = False
        Try
            ' Children are matched by their Name property, so only a child named exactly "frmSale"
            ' is kept open; everything else is closed.
            For Each ChildForm As Form In MdiChildren
                If ChildForm.Name.Equals("frmSale") Then
                Else
                    ChildForm.Close()
                End If
            Next
        Catch ex As Exception
        End Try
        frmSale.MdiParent = Me
        frmSale.Show()
        frmSale.Activate()
        ' Setting Normal before Maximized makes the second assignment a real state change, so a
        ' child that was minimized or already maximized is laid out again to fill the MDI client
        ' area. Every MDI-opening handler below follows this same Show, Activate, Normal,
        ' Maximized order.
        frmSale.WindowState = FormWindowState.Normal
        frmSale.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Opens the sale-data screen as a maximized MDI child without closing other children, unlike
    ''' the sale handler above.
    ''' </summary>
    Private Sub MENUBAR_saledata_Click(sender As System.Object, e As System.EventArgs) Handles bttn_saledata.Click, MENUBAR_saledata.Click
        frmSaleData.MdiParent = Me
        frmSaleData.Show()
        frmSaleData.Activate()
        frmSaleData.WindowState = FormWindowState.Normal
        frmSaleData.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Opens the sale form from the menu, but leaves the other MDI children open and the start
    ''' panel unchanged, unlike MENUBAR_sale_Click.
    ''' </summary>
    Private Sub MENU_Sale_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Sale.Click
        frmSale.MdiParent = Me
        frmSale.Show()
        frmSale.Activate()
        frmSale.WindowState = FormWindowState.Normal
        frmSale.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_Return_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Return.Click
        frmReturn.MdiParent = Me
        frmReturn.Show()
        frmReturn.Activate()
        frmReturn.WindowState = FormWindowState.Normal
        frmReturn.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' One handler serves the button, the menu item and the menu-bar entry, so all three open the
    ''' same credit-sale window.
    ''' </summary>
    Private Sub MENU_Credit_Click(sender As System.Object, e As System.EventArgs) Handles bttn_Credit.Click, MENU_Credit.Click, MENUBAR_Credit.Click
        frmSaleCredit.MdiParent = Me
        frmSaleCredit.Show()
        frmSaleCredit.Activate()
        frmSaleCredit.WindowState = FormWindowState.Normal
        frmSaleCredit.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Fires on Timer1's interval and shows the current time in short format; the label is only as
    ''' current as that interval allows.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Ltime.Text = Now.ToShortTimeString
    End Sub

    ''' <summary>
    ''' Toggles the start panel; the button caption is not set here but follows from
    ''' PStart_VisibleChanged.
    ''' </summary>
    Private Sub TS_Start_Click(sender As System.Object, e As System.EventArgs) Handles TS_Start.Click
        If PStart.Visible = False Then
            PStart.Visible = True
        Else
            PStart.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the start button caption in step with the panel whatever hides or shows it, including
    ''' MENUBAR_sale_Click hiding the panel directly.
    ''' </summary>
    Private Sub PStart_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles PStart.VisibleChanged
        If PStart.Visible = False Then
            TS_Start.Text = "Start"
        Else
            TS_Start.Text = "Hide"
        End If
    End Sub

    Private Sub MENU_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Cancel.Click
        frmSaleCancel.MdiParent = Me
        frmSaleCancel.Show()
        frmSaleCancel.Activate()
        frmSaleCancel.WindowState = FormWindowState.Normal
        frmSaleCancel.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shared by the button, menu item and menu-bar entry for the PO screen.
    ''' </summary>
    Private Sub MENU_PO_Click(sender As System.Object, e As System.EventArgs) Handles bttn_PO.Click, MENU_PO.Click, MENUBAR_PO.Click
        frmPO.MdiParent = Me
        frmPO.Show()
        frmPO.Activate()
        frmPO.WindowState = FormWindowState.Normal
        frmPO.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Shared by the menu-bar entry, menu item and button for the QU screen.
    ''' </summary>
    Private Sub MENU_QU_Click(sender As System.Object, e As System.EventArgs) Handles MENUBAR_QU.Click, MENU_QU.Click, bttn_QU.Click
        frmQU.MdiParent = Me
        frmQU.Show()
        frmQU.Activate()
        frmQU.WindowState = FormWindowState.Normal
        frmQU.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_TaxInv_Click(sender As System.Object, e As System.EventArgs) Handles MENU_TaxInv.Click
        frmTaxInv2.MdiParent = Me
        frmTaxInv2.Show()
        frmTaxInv2.Activate()
        frmTaxInv2.WindowState = FormWindowState.Normal
        frmTaxInv2.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Shared by the menu item, menu-bar entry and button for the INVbill screen.
    ''' </summary>
    Private Sub MENU_INVbill_Click(sender As System.Object, e As System.EventArgs) Handles MENU_INVbill.Click, MENUBAR_INVbill.Click, bttn_INVbill.Click
        frmINVbill.MdiParent = Me
        frmINVbill.Show()
        frmINVbill.Activate()
        frmINVbill.WindowState = FormWindowState.Normal
        frmINVbill.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_ReturnData_Click(sender As System.Object, e As System.EventArgs) Handles MENU_ReturnData.Click
        frmReturnData.MdiParent = Me
        frmReturnData.Show()
        frmReturnData.Activate()
        frmReturnData.WindowState = FormWindowState.Normal
        frmReturnData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_POData_Click_1(sender As System.Object, e As System.EventArgs) Handles MENU_POData.Click
        frmPOData.MdiParent = Me
        frmPOData.Show()
        frmPOData.Activate()
        frmPOData.WindowState = FormWindowState.Normal
        frmPOData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_QUData_Click_1(sender As System.Object, e As System.EventArgs) Handles MENU_QUData.Click
        frmQUData.MdiParent = Me
        frmQUData.Show()
        frmQUData.Activate()
        frmQUData.WindowState = FormWindowState.Normal
        frmQUData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_StockLog_Click_1(sender As System.Object, e As System.EventArgs) Handles MENU_StockLog.Click
        frmStockLog.MdiParent = Me
        frmStockLog.Show()
        frmStockLog.Activate()
        frmStockLog.WindowState = FormWindowState.Normal
        frmStockLog.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_INVbillData_Click_1(sender As System.Object, e As System.EventArgs) Handles MENU_INVbillData.Click
        frmINVbillData.MdiParent = Me
        frmINVbillData.Show()
        frmINVbillData.Activate()
        frmINVbillData.WindowState = FormWindowState.Normal
        frmINVbillData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_CancelData_Click(sender As System.Object, e As System.EventArgs) Handles MENU_CancelData.Click
        frmCancelData.MdiParent = Me
        frmCancelData.Show()
        frmCancelData.Activate()
        frmCancelData.WindowState = FormWindowState.Normal
        frmCancelData.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Shared by the menu item, button and menu-bar entry for the stock-in screen.
    ''' </summary>
    Private Sub MENU_StockIn_Click(sender As System.Object, e As System.EventArgs) Handles MENU_StockIn.Click, bttn_stockin.Click, MENUBAR_stockin.Click
        frmStockIn.MdiParent = Me
        frmStockIn.Show()
        frmStockIn.Activate()
        frmStockIn.WindowState = FormWindowState.Normal
        frmStockIn.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_StockInData_Click(sender As System.Object, e As System.EventArgs) Handles MENU_StockInData.Click
        frmStockInData.MdiParent = Me
        frmStockInData.Show()
        frmStockInData.Activate()
        frmStockInData.WindowState = FormWindowState.Normal
        frmStockInData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_ChequeData_Click(sender As System.Object, e As System.EventArgs) Handles MENU_ChequeData.Click
        frmPayChequeData.MdiParent = Me
        frmPayChequeData.Show()
        frmPayChequeData.Activate()
        frmPayChequeData.WindowState = FormWindowState.Normal
        frmPayChequeData.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_TaxInvBuy_Click(sender As System.Object, e As System.EventArgs) Handles MENU_TaxInvBuy.Click
        frmTaxInvBuy2.MdiParent = Me
        frmTaxInvBuy2.Show()
        frmTaxInvBuy2.Activate()
        frmTaxInvBuy2.WindowState = FormWindowState.Normal
        frmTaxInvBuy2.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_StockIn2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Asks a yes/no confirmation and, on Yes, stops the process with End, which ends the program
    ''' at once without raising FormClosing or FormClosed on this or the child forms. On No the
    ''' handler simply returns.
    ''' </summary>
    Private Sub MENU_Exit_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Exit.Click, bttn_exit.Click, MENUBAR_exit.Click
        Dim st = MsgBox("ต้องการจบการทำงานของระบบใช่หรือไม่?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, msgbox_confirm)
        If st = MsgBoxResult.Yes Then
            End
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Permission gate: when the flag MCu20 holds "0" the best-sale screen is refused. The warning
    ''' names the logged-in user and takes the wording of the permission from the Cu20 control's
    ''' text on frmemployee.
    ''' </summary>
    Private Sub MENU_BestSale_Click(sender As System.Object, e As System.EventArgs) Handles MENU_BestSale.Click
        If MCu20 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu20.Text, MsgBoxStyle.Exclamation, msgbox_warning)
        Else
            frmBestSale.MdiParent = Me
            frmBestSale.Show()
            frmBestSale.Activate()
            frmBestSale.WindowState = FormWindowState.Normal
            frmBestSale.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Opened with ShowDialog, so the main window is blocked until this form is closed; it is not
    ''' an MDI child.
    ''' </summary>
    Private Sub MENU_BankCompany_Click(sender As System.Object, e As System.EventArgs) Handles MENU_BankCompany.Click
        frmBankCompany.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared by the menu item, button and menu-bar entry for the product screen.
    ''' </summary>
    Private Sub MENU_Product_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Product.Click, bttn_product.Click, MENUBAR_product.Click
        frmProduct.MdiParent = Me
        frmProduct.Show()
        frmProduct.Activate()
        frmProduct.WindowState = FormWindowState.Normal
        frmProduct.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Modal like the bank-company form; the caller waits until the dialog closes.
    ''' </summary>
    Private Sub MENU_ProductType_Click(sender As System.Object, e As System.EventArgs) Handles MENU_ProductType.Click
        frmProductType.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs)
        frmCashType.Show()
    End Sub

    ''' <summary>
    ''' Shared by the menu item, button and menu-bar entry for the sale-list screen.
    ''' </summary>
    Private Sub MENU_Salelist_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Salelist.Click, bttn_salelist.Click, MENUBAR_salelist.Click
        frmSaleList.MdiParent = Me
        frmSaleList.Show()
        frmSaleList.Activate()
        frmSaleList.WindowState = FormWindowState.Normal
        frmSaleList.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_Barcode_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shared by the menu item, menu-bar entry and button for the summary screen.
    ''' </summary>
    Private Sub MENU_Summary_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Summary.Click, MENUBAR_summary.Click, bttn_summary.Click
        frmSummary.MdiParent = Me
        frmSummary.Show()
        frmSummary.Activate()
        frmSummary.WindowState = FormWindowState.Normal
        frmSummary.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The barcode form opens modally from any of three controls, unlike most screens here, which
    ''' open as MDI children.
    ''' </summary>
    Private Sub MENU_Barcode2_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Barcode2.Click, bttn_Barcode.Click, MENUBAR_Barcode.Click
        frmBarcode2.ShowDialog()
    End Sub
    ''' <summary>
    ''' Loads printer settings from the printerdevice table into the shared arrays: rows 0, 1 and 2
    ''' fill slots 0, 1 and 2 of Printer_name, Paper_size, Copy_type and Print_preview. The footer
    ''' text and cash-drawer settings are taken from row 0 only.
    ''' </summary>
    Sub show_printerdevice()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                ' Runs on the shared Conn, which must already be open; otherwise ExecuteReader
                ' throws, and the empty Catch leaves all settings as they were.
                .Connection = Conn
                .CommandText = "Select * From printerdevice"
                Dr = .ExecuteReader()
                ' With no rows the reader is just closed and nothing changes. With one or two
                ' rows, indexing Rows(1) or Rows(2) throws, and the empty Catch stops the loading,
                ' so only the values assigned before that point are kept.
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    ' Load consumes the reader into the table, so the reader can be closed before
                    ' any values are read out of dt.
                    dt.Load(Dr)
                    Dr.Close()
                    Printer_name.SetValue(dt.Rows(0).Item("printer_name").ToString, 0)
                    Printer_name.SetValue(dt.Rows(1).Item("printer_name").ToString, 1)
                    Printer_name.SetValue(dt.Rows(2).Item("printer_name").ToString, 2)
                    Paper_size.SetValue(dt.Rows(0).Item("paper_size").ToString, 0)
                    Paper_size.SetValue(dt.Rows(1).Item("paper_size").ToString, 1)
                    Paper_size.SetValue(dt.Rows(2).Item("paper_size").ToString, 2)
                    Copy_type.SetValue(dt.Rows(0).Item("copy_type").ToString, 0)
                    Copy_type.SetValue(dt.Rows(1).Item("copy_type").ToString, 1)
                    Copy_type.SetValue(dt.Rows(2).Item("copy_type").ToString, 2)
                    Print_preview.SetValue(dt.Rows(0).Item("print_preview").ToString, 0)
                    Print_preview.SetValue(dt.Rows(1).Item("print_preview").ToString, 1)
                    Print_preview.SetValue(dt.Rows(2).Item("print_preview").ToString, 2)
                    ' These four values exist once rather than per printer, so only the first
                    ' row's columns are used.
                    Text_footer = dt.Rows(0).Item("text_footer").ToString
                    CashDrawer = dt.Rows(0).Item("cashdrawer").ToString
                    CashPortType = dt.Rows(0).Item("cashporttype").ToString
                    CashPortName = dt.Rows(0).Item("cashportname").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads client settings from Setclient.txt in the program folder as one comma-separated list
    ''' of at least 35 fields. Fields 0-8 go to Setting_Client1, 9-17 to Setting_Client2, 18-26 to
    ''' Setting_Client3 and 27-34 to Setting_Client4 (positions 0-7). The named settings are then
    ''' taken from those arrays. Any error, such as a missing file or too few fields, is shown in a
    ''' critical message box.
    ''' </summary>
    Sub read_SetClient()
        Dim ReadText As System.IO.StreamReader = Nothing
        Try
            Dim AllStr As String
            ReadText = New System.IO.StreamReader(Application.StartupPath & "\Setclient.txt", System.Text.Encoding.UTF8) 'Create New Text Reader path ของไฟล์ ที่เก็บการตั่งค่า printer
            ' ReadToEnd consumes the whole file on the first pass, so Peek returns -1 afterwards
            ' and the body runs at most once; an empty file skips it, and the settings are then
            ' copied from whatever the arrays already hold.
            Do While (ReadText.Peek <> -1)
                AllStr = ReadText.ReadToEnd
                ' Splitting on commas only means a value cannot contain a comma; surrounding
                ' spaces and line breaks stay part of the field, for example at the end of field
                ' 34.
                Dim substr() As String = AllStr.Split(","c) 'Add delimited คั่นด้วย ,
                Setting_Client1.SetValue(substr(0), 0)
                Setting_Client1.SetValue(substr(1), 1)
                Setting_Client1.SetValue(substr(2), 2)
                Setting_Client1.SetValue(substr(3), 3)
                Setting_Client1.SetValue(substr(4), 4)
                Setting_Client1.SetValue(substr(5), 5)
                Setting_Client1.SetValue(substr(6), 6)
                Setting_Client1.SetValue(substr(7), 7)
                Setting_Client1.SetValue(substr(8), 8)
                ' Each group of nine fields is one printer slot: for example field 10 lands in
                ' Setting_Client2(1) and later becomes Printer_name(1).
                Setting_Client2.SetValue(substr(9), 0)
                Setting_Client2.SetValue(substr(10), 1)
                Setting_Client2.SetValue(substr(11), 2)
                Setting_Client2.SetValue(substr(12), 3)
                Setting_Client2.SetValue(substr(13), 4)
                Setting_Client2.SetValue(substr(14), 5)
                Setting_Client2.SetValue(substr(15), 6)
                Setting_Client2.SetValue(substr(16), 7)
                Setting_Client2.SetValue(substr(17), 8)
                Setting_Client3.SetValue(substr(18), 0)
                Setting_Client3.SetValue(substr(19), 1)
                Setting_Client3.SetValue(substr(20), 2)
                Setting_Client3.SetValue(substr(21), 3)
                Setting_Client3.SetValue(substr(22), 4)
                Setting_Client3.SetValue(substr(23), 5)
                Setting_Client3.SetValue(substr(24), 6)
                Setting_Client3.SetValue(substr(25), 7)
                Setting_Client3.SetValue(substr(26), 8)
                ' The fourth group takes only eight fields, 27 to 34, so fields after 34 are
                ' ignored.
                Setting_Client4.SetValue(substr(27), 0)
                Setting_Client4.SetValue(substr(28), 1)
                Setting_Client4.SetValue(substr(29), 2)
                Setting_Client4.SetValue(substr(30), 3)
                Setting_Client4.SetValue(substr(31), 4)
                Setting_Client4.SetValue(substr(32), 5)
                Setting_Client4.SetValue(substr(33), 6)
                Setting_Client4.SetValue(substr(34), 7)
            Loop
            ' The reader is closed and set to Nothing here so the Finally block does not close it
            ' a second time; on an error the Finally closes it instead.
            ReadText.Close()
            ReadText = Nothing
            ' Position 1 of each of the first three groups is the printer name, 2 the paper size,
            ' 3 the copy type and 4 the preview flag; position 0 is not used by this method.
            Printer_name.SetValue(Setting_Client1(1), 0)
            Printer_name.SetValue(Setting_Client2(1), 1)
            Printer_name.SetValue(Setting_Client3(1), 2)
            Paper_size.SetValue(Setting_Client1(2), 0)
            Paper_size.SetValue(Setting_Client2(2), 1)
            Paper_size.SetValue(Setting_Client3(2), 2)
            Copy_type.SetValue(Setting_Client1(3), 0)
            Copy_type.SetValue(Setting_Client2(3), 1)
            Copy_type.SetValue(Setting_Client3(3), 2)
            Print_preview.SetValue(Setting_Client1(4), 0)
            Print_preview.SetValue(Setting_Client2(4), 1)
            Print_preview.SetValue(Setting_Client3(4), 2)
            ' Footer and cash-drawer values come only from the first group, positions 5 to 8,
            ' matching the single-valued columns that show_printerdevice reads from row 0.
            Text_footer = Setting_Client1(5)
            CashDrawer = Setting_Client1(6)
            CashPortType = Setting_Client1(7)
            CashPortName = Setting_Client1(8)
            ' The fourth group supplies margins, the receipt heading and the customer-display
            ' port, from positions 1 to 7.
            RightMargin = Setting_Client4(1)
            HeadBillReceipt = Setting_Client4(2)
            Slip_Margin_Left = Setting_Client4(3)
            Slip_Margin_Right = Setting_Client4(4)
            CusDisplay = Setting_Client4(5)
            CusDisplayPortType = Setting_Client4(6)
            CusDisplayPortName = Setting_Client4(7)
            ' An empty heading falls back to a fixed receipt title, so a blank field still gives
            ' printed receipts a heading.
            If HeadBillReceipt = "" Then
                HeadBillReceipt = "ใบเสร็จรับเงิน"
            End If
            ' A blank or spaces-only margin becomes "0", so later code receives a numeric string
            ' rather than an empty one.
            If Slip_Margin_Left = "" Or Slip_Margin_Left.Trim = "" Then
                Slip_Margin_Left = "0"
            End If
            If Slip_Margin_Right = "" Or Slip_Margin_Right.Trim = "" Then
                Slip_Margin_Right = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        Finally
            If ReadText IsNot Nothing Then ReadText.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Modal dialog; the main window waits until it closes.
    ''' </summary>
    Private Sub MENU_ClearData_Click(sender As System.Object, e As System.EventArgs) Handles MENU_ClearData.Click
        frmClearData.ShowDialog()
    End Sub

    Private Sub MENU_Chart_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Chart.Click
        frmChart.MdiParent = Me
        frmChart.Show()
        frmChart.Activate()
        frmChart.WindowState = FormWindowState.Normal
        frmChart.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU_StockLog2_Click(sender As System.Object, e As System.EventArgs) Handles MENU_StockLog2.Click
        frmStockLog2.MdiParent = Me
        frmStockLog2.Show()
        frmStockLog2.Activate()
        frmStockLog2.WindowState = FormWindowState.Normal
        frmStockLog2.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' On every tick the shared connection is closed if open and reopened from strconn, so a
    ''' dropped link recovers on the next tick. While a tick is running, Conn is closed for a short
    ''' time, and a query started then on Conn would fail.
    ''' </summary>
    Private Sub TimerCheckConn_Tick(sender As System.Object, e As System.EventArgs) Handles TimerCheckConn.Tick
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
                ' A successful open restores the normal dark-grey database caption, clearing any
                ' red failure text left by an earlier tick.
                TS_dbpath.Text = "Database: " & db_database
                TS_dbpath.ForeColor = Color.FromArgb(64, 64, 64)
            End With
        Catch ex As Exception
            TS_dbpath.Text = "การเชื่อมต่อฐานข้อมูลล้มเหลว กรุณาตรวจสอบการเชื่อมต่ออินเตอร์เน็ต"
            TS_dbpath.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub MENU_DatashopBranch_Click(sender As System.Object, e As System.EventArgs) Handles MENU_DatashopBranch.Click
        frmDataShopBranch.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a fixed web page with the system's default handler; any error from Process.Start is
    ''' discarded, so nothing is shown to the user if it fails.
    ''' </summary>
    Private Sub MENU_BuySoftware_Click(sender As System.Object, e As System.EventArgs) Handles MENU_BuySoftware.Click
        Try
            Process.Start("https://www.posvendor.example/order.php")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MENU_StockLogTrans_Click(sender As System.Object, e As System.EventArgs) Handles MENU_StockLogTrans.Click
        frmStockLogTrans.MdiParent = Me
        frmStockLogTrans.Show()
        frmStockLogTrans.Activate()
        frmStockLogTrans.WindowState = FormWindowState.Normal
        frmStockLogTrans.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MENU1_DropDownClosed(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub MENU1_DropDownOpening(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub MENU2_DropDownOpening(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub MENU3_DropDownOpening(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub MENU4_DropDownOpening(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub MENU5_DropDownOpening(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Shared MouseLeave handler for every toolbar button listed: moving bttn_colorbar to y -20
    ''' places it above the top edge of its container, hiding the highlight bar when the pointer
    ''' leaves any button.
    ''' </summary>
    Private Sub bttn_sale_MouseLeave(sender As Object, e As System.EventArgs) Handles bttn_exit.MouseLeave, bttn_summary.MouseLeave, bttn_Barcode.MouseLeave, bttn_Credit.MouseLeave, bttn_saledata.MouseLeave, bttn_salelist.MouseLeave, bttn_INVbill.MouseLeave, bttn_QU.MouseLeave, bttn_stockin.MouseLeave, bttn_PO.MouseLeave, bttn_product.MouseLeave, bttn_sale.MouseLeave
        bttn_colorbar.Location = New Point(0, -20)
    End Sub
End Class
