Imports MySql.Data.MySqlClient

Partial Public Class frmProduct
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tsearch_type As System.Windows.Forms.TextBox
    Friend WithEvents Bclear_search As System.Windows.Forms.Button
    Friend WithEvents MENUBAR_print As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_addSN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_addstock As System.Windows.Forms.ToolStripButton
    Friend WithEvents CMS_nosale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_nosale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_stock_log2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_stock_logTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_SplitUnit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerPmsg As System.Windows.Forms.Timer
    Friend WithEvents TimerPmsgDelay As System.Windows.Forms.Timer

#Region "DISPlAY SETTING"
    Dim Conn As MySqlConnection
    Private msg_slide_close As Boolean

    ''' <summary>
    ''' Clearing every Pro_to_* flag stops the next opening of this form from sending items to a
    ''' screen it was not opened for.
    ''' </summary>
    Private Sub frmProduct_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs)
        Pro_to_sale = False
        Pro_to_PO = False
        Pro_to_StockIn = False
        Pro_to_QU = False
        Pro_to_Barcode = False
        Pro_to_Barcode2 = False
        Pro_to_Barcode_Label = False

        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Any error here, such as an empty cell value, is swallowed and the key press does
        ' nothing.
        Try
            'กำหนดให้ กด Ctrl+Enter
            If Pro_to_sale Then 'ถ้าอยู่หน้าสำหรับขายสินค้า
                ' An empty grid has no current row, so the key press is ignored.
                If dgvData.RowCount > 0 Then
                    If e.KeyCode = Keys.Return And e.Control Then
                        ' An enabled Bopen on the sale screen means no sale is open, so nothing is
                        ' sent.
                        If frmSale.Bopen.Enabled Then Exit Sub 'ถ้าสถานะปิดหน้านี้ (ไม่อยู่หน้าขาย) จะไม่สามารถใช้คำสั่งนี้ได้

                        'เลือกสินค้า
                        If CDbl(dgvData.CurrentRow.Cells("Pqty").Value) > 0 Then 'ตรวจสอบ stock ให้ต้อง >0 ถ้าตัด stock ถึงจะให้ดำเนินการต่อ (--disable stock--)

                            'ยิง function สำหรับแสดง msg
                            play_panel_slide()

                            'ยิงส่งรหัสสินค้าและเรียก function frmSale.product_to_sale 
                            frmSale.Tbarcode.Text = dgvData.CurrentRow.Cells("Pcode").Value.ToString
                            ' The code is trimmed before lookup on the sale screen.
                            frmSale.product_to_sale(frmSale.Tbarcode.Text.Trim)

                            'ถ้่าเปิดให้แสดงข้อความถาม เมื่อเลือกสินค้าแล้วให้ปิดหรือไม่?
                            If ShowDlgQuestion_prod = True Then 'ถ้าเปิดการใช้งาน msg
                                If MsgBox("ปิดหน้าจอรายการสินค้าทันทีเมื่อเลือกสินค้าเสร็จแล้ว", vbQuestion + vbYesNo + vbDefaultButton2, msgbox_confirm) = vbYes Then
                                    'Yes
                                    ResultDlg_prod = True
                                Else
                                    'No
                                    ResultDlg_prod = False
                                End If
                                ShowDlgQuestion_prod = False
                            End If

                            If ResultDlg_prod = True Then
                                Me.Close()
                            End If
                        Else
                            ' Reached when the stock is zero or negative.
                            MsgBox("สินค้า: " & dgvData.CurrentRow.Cells("Pname1").Value.ToString & vbCrLf & "จำนวนไม่เพียงพอต่อการจำหน่าย กรุณาระบุจำนวนสินค้าใหม่อีกครั้ง" & vbCrLf & "(จำนวนคงเหลือ: 0)" _
                                   , vbExclamation, msgbox_warning)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stopping both timers first means a second Ctrl+Enter during an animation restarts the slide
    ''' from the hidden position.
    ''' </summary>
    Sub play_panel_slide()
        'แสดง msg ที่กำลังเลือกรายการ
        TimerPmsg.Enabled = False 'กำหนดค่าของ timer เป็นปิดก่อน เพื่อป้องกันบัค
        TimerPmsgDelay.Enabled = False

        TimerPmsg.Enabled = True 'เปิด timer สำหรับสไลด์ msg

        'กำหนดค่าเริ่มต้นให้ msg ซ่อนไว้ด้านล่าง
        Pmsg.Location = New Point(0, qty.Location.Y + 19)
        Pmsg.Visible = True
    End Sub

    Private Sub TimerPmsg_Tick(sender As System.Object, e As System.EventArgs) Handles TimerPmsg.Tick
        If msg_slide_close = False Then
            ' The notice rises 4 pixels per tick and stops 44 pixels above its start, e.g. with
            ' qty at Y=400 it moves from 419 to 375 in 11 ticks, then waits on TimerPmsgDelay.
            If Pmsg.Location.Y > ((qty.Location.Y + 19) - 44) Then
                Pmsg.Location = New Point(0, Pmsg.Location.Y - 4)
            Else 'เมื่อสไลด์จนสุดแล้ว
                'เปิด timer delay การแสดงผลให้นานขึ้น
                TimerPmsgDelay.Enabled = True

                'สั่งปิด Timer สไลด์นี้ สั่งรอ TimerPmsgDelay แทน
                TimerPmsg.Enabled = False
            End If
        End If

        ' This is a separate If, not ElseIf, so the flag must be read again after the rising
        ' phase.
        If msg_slide_close = True Then
            If Pmsg.Location.Y < ((qty.Location.Y + 19)) Then
                Pmsg.Location = New Point(0, Pmsg.Location.Y + 4)
            Else 'ทำงานจนสุดแล้ว
                'สั่งปิด Timer สไลด์นี้
                TimerPmsg.Enabled = False

                'สั่งเริ่ม TimerPmsgDelay
                TimerPmsgDelay.Enabled = True
                msg_slide_close = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' One-shot hold: after one delay interval it switches TimerPmsg to the slide-down phase and
    ''' stops itself.
    ''' </summary>
    Private Sub TimerPmsgDelay_Tick(sender As System.Object, e As System.EventArgs) Handles TimerPmsgDelay.Tick
        msg_slide_close = True

        TimerPmsg.Enabled = True
        TimerPmsgDelay.Enabled = False
    End Sub

    ''' <summary>
    ''' The connection is closed before the new connection string is assigned, because an open
    ''' connection cannot take a new one; failures here are silent.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmProduct_Load(sender As System.Object, e As System.EventArgs)
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' Unlike db_conn_now, a failed open on load is shown to the user and loading
            ' continues.
            MsgBox(dbconnect_error & ex.Message, vbExclamation, msgbox_error)
        End Try

        MenuToolBar.BackColor = colorSearchBar
        SearchBar.BackColor = colorMenuToolBar
        CMS_PriceAll.Text = column_price_show

        'เรียกแสดงค่า settings ต่าง ๆ - เรียกรายการสินค้าประจำ

        showProduct()

        Timer1.Enabled = True
        Timer1.Interval = 1

        dgvList_type.RowTemplate.Height = 23
    End Sub


#End Region

#Region "-------------------------Search Product--------------------------"
    Private Sub Bsearch_Click(sender As System.Object, e As System.EventArgs) Handles Bsearch.Click
        Call showProduct()
    End Sub
#End Region
End Class
