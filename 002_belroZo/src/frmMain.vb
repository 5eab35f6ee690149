' Main MDI window of the program, holding the database connection and shop settings that other
' forms use. On load it maximizes to the screen's working area and tints the MDI client area. It
' then reopens the shared connection Conn with strconn and fills shared variables from the
' datashop, headbill and remark tables through the shared Cmd and Dr. The VAT divisor is worked
' out from the rate that show_datashop has just read, so those steps must stay in this order. Menu
' handlers open forms inside this window or as modal dialogs, and closing the window asks for
' confirmation before ending the whole process.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents bttn_saledata As System.Windows.Forms.Button
    Friend WithEvents bttn_salelist As System.Windows.Forms.Button
    Friend WithEvents bttn_INVbill As System.Windows.Forms.Button
    Friend WithEvents bttn_QU As System.Windows.Forms.Button
    Friend WithEvents bttn_stockin As System.Windows.Forms.Button
    Friend WithEvents bttn_PO As System.Windows.Forms.Button
    Friend WithEvents bttn_product As System.Windows.Forms.Button
    Friend WithEvents bttn_sale As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Ltitle As System.Windows.Forms.Label
    Friend WithEvents Bexit As System.Windows.Forms.Button
    Friend WithEvents Bminimize As System.Windows.Forms.Button
    Friend WithEvents Bmaximize As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents MENU_Chart2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_SNTrans As System.Windows.Forms.ToolStripMenuItem
    ' The day the dashboard reports on: frmUCdashboard reads frmMain.dtpDateNow.Value as today.
    ' It is not placed on the form; its Value is the time the main window was created.
    Friend dtpDateNow As New System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Runs each time the window gains focus, so the centered layout is set again after any other
    ''' code changes it.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.BackgroundImageLayout = ImageLayout.Center
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' On Yes, the connection is closed if open and End stops the process at once. If Close
        ' throws, End is skipped, the error is discarded and the form still closes because Cancel
        ' stays False.
        If MsgBox("ต้องการจบการทำงานของระบบใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.Yes Then
            Try
                With Conn
                    If .State = ConnectionState.Open Then .Close()
                    End 'Ending the application properly.
                End With
            Catch ex As Exception

            End Try
        Else
            ' Any answer other than Yes keeps the main window, and with it every child form, open.
            e.Cancel = True
        End If
    End Sub
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The maximized size is limited to the working area, so the taskbar stays visible. This
        ' bound is set before WindowState so that maximizing uses it.
        Me.MaximizedBounds = Screen.FromHandle(Me.Handle).WorkingArea
        Me.WindowState = FormWindowState.Maximized

        Dim mdi As Control
        ' The MDI client that hosts the child forms is one of Me.Controls, so it is found here by
        ' type in order to set its color and background image.
        For Each mdi In Me.Controls
            If TypeOf mdi Is MdiClient Then
                mdi.BackColor = Color.FromArgb(200, 200, 200)
                mdi.BackgroundImage = My.Resources.textisoftsale_online
                Me.BackgroundImageLayout = ImageLayout.Center
            End If
        Next

        ' An open connection is closed first, so the connection string is only assigned on a
        ' closed connection. If opening fails, the message is shown and loading goes on; each read
        ' below then reports its own error.
        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try

        TS_dbpath.Text = "Database: " & db_database
        ' show_datashop must run before the VAT check below, because it is what sets MTvat_rate.
        Call show_datashop()
        Call show_headbill()
        Call show_remark()
        Call read_SetClient()

        ' A numeric stored rate selects 100 plus that rate. Text that is not a number selects
        ' 107.
        If IsNumeric(MTvat_rate) Then
            ' Val turns the stored text into a number. For example, a rate of "7" gives 107 and
            ' "10" gives 110.
            vat_div = 100 + Val(MTvat_rate)
        Else : vat_div = 107
        End If

        LSuser.Text = login_name
        LSdate.Text = Now.Date.ToString("d MMMM yyyy")
        ' Ldate shows the day name on one line and the date below it. Month and day names follow
        ' the current culture.
        Ldate.Text = Now.Date.ToString("dddd " & vbNewLine & "d MMMM yyyy")

        ' When software_full is False, both the window caption and the custom title label get the
        ' demo tag.
        If software_full = False Then
            Me.Text = program_name & " [Demo Version]"
            Ltitle.Text = program_name & " [Demo Version]"
        Else
            Me.Text = program_name
            Ltitle.Text = program_name
        End If

    End Sub

    ''' <summary>
    ''' Only the first row of datashop is used, and each column is copied as text into an MT
    ''' variable. DataTable.Load reads the whole result before Dr is closed, which frees the shared
    ''' Cmd/Conn for the next read. An empty table closes the reader and leaves the MT variables as
    ''' they were.
    ''' </summary>
    Public Sub show_datashop()

        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datashop"
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    MTname = dt.Rows(0).Item("sh_name").ToString
                    MTowner = dt.Rows(0).Item("sh_owner").ToString
                    MThead_or_branch = dt.Rows(0).Item("sh_address").ToString
                    MTbranch_no = dt.Rows(0).Item("sh_branch_no").ToString
                    MTregis = dt.Rows(0).Item("sh_regis").ToString
                    MTvat_no = dt.Rows(0).Item("sh_vat_no").ToString
                    MTaddress1 = dt.Rows(0).Item("sh_address1").ToString
                    MTaddress2 = dt.Rows(0).Item("sh_address2").ToString
                    MTtel = dt.Rows(0).Item("sh_tel").ToString
                    MTfax = dt.Rows(0).Item("sh_fax").ToString
                    MTwebsite = dt.Rows(0).Item("sh_website").ToString
                    MTemail = dt.Rows(0).Item("sh_email").ToString
                    MTvat_rate = dt.Rows(0).Item("sh_vat_rate").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try

    End Sub
    ''' <summary>
    ''' Copies the seven Bill_ strings from the first headbill row into the matching shared
    ''' variables. It follows the same pattern as show_datashop: load into a DataTable, close the
    ''' reader, and leave the values unchanged when the table is empty.
    ''' </summary>
    Public Sub show_headbill()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From headbill"
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    Bill_SALE = dt.Rows(0).Item("Bill_SALE").ToString
                    Bill_PO = dt.Rows(0).Item("Bill_PO").ToString
                    Bill_RP = dt.Rows(0).Item("Bill_RP").ToString
                    Bill_IV = dt.Rows(0).Item("Bill_IV").ToString
                    Bill_TI = dt.Rows(0).Item("Bill_TI").ToString
                    Bill_BI = dt.Rows(0).Item("Bill_BI").ToString
                    Bill_QU = dt.Rows(0).Item("Bill_QU").ToString
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' The row's position in the result decides which remark array it fills: row 0 fills
    ''' remark_def_SALE, row 1 PO, 2 RP, 3 IV, 4 TI, 5 BI and 6 QU, each at indices 0 to 2. The
    ''' query has no ORDER BY, so this mapping relies on the order the database returns. With fewer
    ''' than seven rows, the first missing row throws and is reported. For example, with three rows,
    ''' SALE, PO and RP are set, while IV and later keep their old values.
    ''' </summary>
    Public Sub show_remark()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select re_row1,re_row2,re_row3 From remark"
                Dr = .ExecuteReader
                If Dr.HasRows = True Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    remark_def_SALE.SetValue(dt.Rows(0).Item("re_row1").ToString, 0)
                    remark_def_SALE.SetValue(dt.Rows(0).Item("re_row2").ToString, 1)
                    remark_def_SALE.SetValue(dt.Rows(0).Item("re_row3").ToString, 2)
                    remark_def_PO.SetValue(dt.Rows(1).Item("re_row1").ToString, 0)
                    remark_def_PO.SetValue(dt.Rows(1).Item("re_row2").ToString, 1)
                    remark_def_PO.SetValue(dt.Rows(1).Item("re_row3").ToString, 2)
                    remark_def_RP.SetValue(dt.Rows(2).Item("re_row1").ToString, 0)
                    remark_def_RP.SetValue(dt.Rows(2).Item("re_row2").ToString, 1)
                    remark_def_RP.SetValue(dt.Rows(2).Item("re_row3").ToString, 2)
                    remark_def_IV.SetValue(dt.Rows(3).Item("re_row1").ToString, 0)
                    remark_def_IV.SetValue(dt.Rows(3).Item("re_row2").ToString, 1)
                    remark_def_IV.SetValue(dt.Rows(3).Item("re_row3").ToString, 2)
                    remark_def_TI.SetValue(dt.Rows(4).Item("re_row1").ToString, 0)
                    remark_def_TI.SetValue(dt.Rows(4).Item("re_row2").ToString, 1)
                    remark_def_TI.SetValue(dt.Rows(4).Item("re_row3").ToString, 2)
                    remark_def_BI.SetValue(dt.Rows(5).Item("re_row1").ToString, 0)
                    remark_def_BI.SetValue(dt.Rows(5).Item("re_row2").ToString, 1)
                    remark_def_BI.SetValue(dt.Rows(5).Item("re_row3").ToString, 2)
                    remark_def_QU.SetValue(dt.Rows(6).Item("re_row1").ToString, 0)
                    remark_def_QU.SetValue(dt.Rows(6).Item("re_row2").ToString, 1)
                    remark_def_QU.SetValue(dt.Rows(6).Item("re_row3").ToString, 2)
                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    Private Sub STimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STimer.Tick
        ' Each tick writes the current time to the status bar in the long time format of the
        ' current culture.
        LStime.Text = Now.ToLongTimeString
    End Sub
    ''' <summary>
    ''' Handles both the menu item and the toolbar button. The default frmCustomer instance becomes
    ''' a child of this window. Going through Normal before Maximized makes it maximize again even
    ''' if it was already maximized.
    ''' </summary>
    Private Sub MENU_Customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Customer.Click, MENUBAR_cus.Click
        With frmCustomer
            .MdiParent = Me
            .Show()
            .Activate()
            .WindowState = FormWindowState.Normal
            .WindowState = FormWindowState.Maximized
        End With
    End Sub
    Private Sub MENU_Datashop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Datashop.Click

        ' An MCu14 value of "0" blocks the user from this form. The message names the user and
        ' takes the wording of the right from the Cu14 label on frmemployee.
        If MCu14 = "0" Then
            MsgBox("ผู้ใช้งาน " & login_name & " ไม่มีสิทธิในการ" & frmemployee.Cu14.Text, MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If

        With frmDatashop
            .MdiParent = Me
            .Show()
            .Activate()
            .WindowState = FormWindowState.Normal
            .WindowState = FormWindowState.Maximized
        End With
    End Sub
    Private Sub MENU_Employee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Employee.Click
        ' Uses the same child-form pattern as the customer menu, without any permission check.
        With frmemployee
            .MdiParent = Me
            .Show()
            .Activate()
            .WindowState = FormWindowState.Normal
            .WindowState = FormWindowState.Maximized
        End With
    End Sub
    Private Sub MENU_Company_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Company.Click
        With frmCompany
            .MdiParent = Me
            .Show()
            .Activate()
            .WindowState = FormWindowState.Normal
            .WindowState = FormWindowState.Maximized
        End With
    End Sub
    Private Sub MENU_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_About.Click
        ' About, frmRegister and frmDBaddress2 open as modal dialogs rather than MDI children, so
        ' the main window waits until each one closes.
        About.ShowDialog()
    End Sub
    Private Sub MENU_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Register.Click
        frmRegister.ShowDialog()
    End Sub
    Private Sub MENU_DBaddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_DBaddress.Click
        frmDBaddress2.ShowDialog()
    End Sub
    Private Sub MENU_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_Help.Click
        Try
            ' Process.Start hands the mywebsite_help value to the shell. Any failure to start it
            ' is caught and ignored without a message.
            Process.Start(mywebsite_help)
        Catch ex As Exception

        End Try
    End Sub

End Class
