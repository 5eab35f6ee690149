''' <summary>The shop settings' jobs, through the screen's own handlers on the MariaDB schema.</summary>
Public Class frmDatashopTests
    Implements IDisposable

    Private frm As frmDatashop
    ' Setclient.txt beside the program, as the build copied it; put back after each test.
    Private ReadOnly setclient_path As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "Setclient.txt")
    ''' <summary>
    ''' The file's bytes, read in the constructor and written back in Dispose, so each test's saved
    ''' settings cannot carry into the next.
    ''' </summary>
    Private ReadOnly setclient_saved As Byte()

    Public Sub New()
        Db.Reset()
        setclient_saved = File.ReadAllBytes(setclient_path)
        ' The default instance. It is set back to Nothing in Dispose so the next test opens a
        ' fresh screen.
        frm = MyProject.Forms.frmDatashop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only report previews are disposed here. The screen's default instance is dropped, the
        ' file is restored and the settings are reloaded, and the main window's default instance
        ' is dropped too.
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is rptfrmPreview).ToList()
            f.Dispose()
        Next
        MyProject.Forms.frmDatashop = Nothing
        File.WriteAllBytes(setclient_path, setclient_saved)
        ' The program's printer and device settings as the file holds them again.
        show_printerdevice()
        MyProject.Forms.frmMain = Nothing
    End Sub

    Private Sub Open()
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() frm.Show()))
    End Sub

    Private Shared Function Click(ByVal link As LinkLabel, ByVal reply As DialogResult) As List(Of String)
        ' The link is passed as Nothing; these handlers do not read it.
        Return Dialogs.Answer(reply, Sub() Ui.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)))
    End Function

    <Fact>
    Public Sub Load_shows_the_shop_data_prefixes_remarks_and_device_settings()
        Db.Exec("UPDATE remark SET re_row1=@p0 WHERE re_id='004'", "ชำระภายใน 30 วัน")
        ' These globals are shared state that the screen reads when it loads. They are set only
        ' around Open and restored in Finally, because the controls have taken their values by
        ' then.
        Dim saved() As String = {Paper_size(0), CashDrawer, CashPortType, CashPortName, Text_footer}
        Paper_size(0) = "4" : CashDrawer = "1" : CashPortType = "1" : CashPortName = "/dev/ttyS7" : Text_footer = "ขอบคุณที่ใช้บริการ"
        Try
            Open()
        Finally
            Paper_size(0) = saved(0) : CashDrawer = saved(1) : CashPortType = saved(2) : CashPortName = saved(3) : Text_footer = saved(4)
        End Try

        Assert.Equal("ร้านค้าตัวอย่าง", frm.Tname.Text)
        Assert.True(frm.Raddress_head.Checked)
        Assert.Equal("7", frm.Tvat_rate.Text)
        Assert.Equal("SA", frm.TBill_SALE.Text)
        ' The prefix label previews the next number: prefix, then the year and month in dten with
        ' a dash, then 000001.
        Assert.Equal("QU" & Now.Date.ToString("yyMM-", dten) & "000001", frm.LBill_QU.Text)
        Assert.Equal("ชำระภายใน 30 วัน", frm.TIV1.Text)
        ' Shown, not yet editable.
        Assert.False(frm.Tname.Enabled)
        ' After loading, the boxes are locked, Bedit is on and Bsave is off until an edit starts.
        Assert.True(frm.Bedit.Enabled)
        Assert.False(frm.Bsave.Enabled)
        ' Paper size "4" shows as the 58 slip. CashDrawer and CashPortType "1" tick the cash
        ' drawer on a serial port, which enables its test link but not the customer display's.
        Assert.True(frm.Rslip58.Checked)
        Assert.Equal("ขอบคุณที่ใช้บริการ", frm.Tfooter.Text)
        Assert.True(frm.Rcash.Checked)
        Assert.True(frm.RcomPort.Checked)
        Assert.Equal("/dev/ttyS7", frm.CcomPortName.Text)
        Assert.True(frm.LtestOpenCDW.Enabled)
        Assert.False(frm.LtestCusDisplay.Enabled)
    End Sub

    <Fact>
    Public Sub Shop_data_and_prefixes_are_edited_saved_and_used_by_the_main_window_at_its_next_start()
        Open()
        ' Bedit unlocks the shop boxes. The branch box is unlocked only while the branch address
        ' is chosen.
        Ui.Raise(frm.Bedit, "OnClick", EventArgs.Empty)
        Assert.True(frm.Tname.Enabled)
        Assert.False(frm.Tbranch.Enabled)
        frm.Tname.Text = "ร้านใหม่"
        frm.Raddress_branch.Checked = True
        Assert.True(frm.Tbranch.Enabled)
        frm.Tbranch.Text = "00002"
        frm.Tvat_rate.Text = "0"
        frm.TBill_PO.Text = "XP"
        ' The prefix label follows the typed prefix at once.
        Assert.Equal("XP" & Now.Date.ToString("yyMM-", dten) & "000001", frm.LBill_PO.Text)

        Assert.Equal({"บันทึกข้อมูลเสร็จสมบูรณ์แล้ว"}, Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty)))
        Assert.False(frm.Tname.Enabled)
        ' Saving keeps exactly one datashop row. The branch choice is stored as "1" with its
        ' branch number.
        Assert.Equal(1L, Convert.ToInt64(Db.Scalar("SELECT COUNT(*) FROM datashop")))
        Assert.Equal("1", Db.Scalar("SELECT sh_address FROM datashop"))
        Assert.Equal("00002", Db.Scalar("SELECT sh_branch_no FROM datashop"))

        ' frmMain reads the saved shop data and prefixes when it starts. vat_div is 100 plus the
        ' rate: rate 0 gives 100, and rate 7 gives the 107 restored afterward.
        Dim main As frmMain = MyProject.Forms.frmMain
        Dim saved() As String = {MTname, MThead_or_branch, MTbranch_no, MTvat_rate, Bill_PO}
        Try
            Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() main.Show()))
            Assert.Equal("ร้านใหม่", MTname)
            Assert.Equal("XP", Bill_PO)
            Assert.Equal("SA", Bill_SALE)
            Assert.Equal(100, vat_div)
        Finally
            main.Dispose()
            MyProject.Forms.frmMain = Nothing
            MTname = saved(0) : MThead_or_branch = saved(1) : MTbranch_no = saved(2) : MTvat_rate = saved(3) : Bill_PO = saved(4)
            vat_div = 107
        End Try
    End Sub

    <Fact>
    Public Sub A_vat_rate_that_is_no_number_or_a_cancel_saves_nothing()
        Open()
        Ui.Raise(frm.Bedit, "OnClick", EventArgs.Empty)
        frm.Tname.Text = "ร้านใหม่"
        frm.Tvat_rate.Text = "เจ็ด"
        ' A rate that is not a number gives a single message, and Bsave stays enabled so the user
        ' can correct it.
        Assert.Equal({"กรุณาระบุอัตราภาษีมูลค่าเพิ่มเป็นตัวเลข"}, Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.Bsave, "OnClick", EventArgs.Empty)))
        Assert.True(frm.Bsave.Enabled)

        ' Cancel shows the stored values again and locks the boxes. The database still holds the
        ' old name.
        Ui.Raise(frm.Bcancel, "OnClick", EventArgs.Empty)
        Assert.Equal("ร้านค้าตัวอย่าง", frm.Tname.Text)
        Assert.Equal("7", frm.Tvat_rate.Text)
        Assert.False(frm.Tname.Enabled)
        Assert.Equal("ร้านค้าตัวอย่าง", Db.Scalar("SELECT sh_name FROM datashop"))
    End Sub

    <Fact>
    Public Sub Each_kind_saves_its_own_remarks_one_after_another()
        Open()
        ' The leading and trailing spaces are trimmed on save. The trimmed text also goes to
        ' remark_def_IV and back into the box.
        frm.TIV1.Text = "  ชำระภายใน 30 วัน "
        frm.TIV3.Text = "โอนเข้าบัญชีร้าน"
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BsaveIV, "OnClick", EventArgs.Empty)))
        frm.TSALE2.Text = "สินค้าซื้อแล้วไม่รับคืน"
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BsaveSALE, "OnClick", EventArgs.Empty)))

        ' Each save writes only its own remark row: 004 for the IV remarks, 001 for the SALE
        ' remarks. Row 005 keeps "".
        Assert.Equal("ชำระภายใน 30 วัน", Db.Scalar("SELECT re_row1 FROM remark WHERE re_id='004'"))
        Assert.Equal("โอนเข้าบัญชีร้าน", Db.Scalar("SELECT re_row3 FROM remark WHERE re_id='004'"))
        Assert.Equal("สินค้าซื้อแล้วไม่รับคืน", Db.Scalar("SELECT re_row2 FROM remark WHERE re_id='001'"))
        Assert.Equal("", Db.Scalar("SELECT re_row1 FROM remark WHERE re_id='005'"))
        Assert.Equal("ชำระภายใน 30 วัน", remark_def_IV(0))
        Assert.Equal("ชำระภายใน 30 วัน", frm.TIV1.Text)
    End Sub

    <Fact>
    Public Sub After_a_failed_save_the_next_kind_saves_its_own_remarks()
        Open()
        frm.TSALE1.Text = "ไม่ได้บันทึก"
        ' The table is away while the receipt's remarks are saved, as when the database fails.
        Db.Exec("RENAME TABLE remark TO remark_away")
        ' With the table renamed, the SALE save fails with exactly one message. Renaming it back
        ' in Finally lets the next save reach the table.
        Try
            Assert.Single(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BsaveSALE, "OnClick", EventArgs.Empty)))
        Finally
            Db.Exec("RENAME TABLE remark_away TO remark")
        End Try
        frm.TPO1.Text = "ส่งของภายใน 7 วัน"

        ' The PO save after the failure works and raises nothing. The failed SALE text was never
        ' stored.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.BsavePO, "OnClick", EventArgs.Empty)))

        Assert.Equal("ส่งของภายใน 7 วัน", Db.Scalar("SELECT re_row1 FROM remark WHERE re_id='002'"))
        Assert.Equal("", Db.Scalar("SELECT re_row1 FROM remark WHERE re_id='001'"))
    End Sub

    <Fact>
    Public Sub Printer_and_device_settings_are_written_to_Setclient_and_read_back_by_the_main_window()
        Open()
        ' Items are added before they are selected, because the lists hold only the printers and
        ' ports found on the machine.
        frm.Cprinter_list.Items.Add("ds_receipt")
        frm.Cprinter_list.SelectedItem = "ds_receipt"
        frm.Rslip80.Checked = True
        frm.Cprint_preview.Checked = True
        frm.Rpaper2_2.Checked = True
        frm.Ccopy_type3.Checked = True
        frm.Tfooter.Text = "ขอบคุณที่ใช้บริการ"
        frm.TrightMargin.Text = "3"
        frm.THeadBillReceipt.Text = "บิลเงินสด"
        frm.TrackBarLeft.Value = -2
        frm.Rcash.Checked = True
        frm.CcomPortName.Items.Add("/dev/ttyS7")
        frm.CcomPortName.SelectedItem = "/dev/ttyS7"
        frm.RCusDisplay.Checked = True
        frm.CcomPortNameCusDisplay.Items.Add("/dev/ttyS8")
        frm.CcomPortNameCusDisplay.SelectedItem = "/dev/ttyS8"
        ' A comma would split a field of the file: the footer box drops it.
        Dim comma As New KeyPressEventArgs(","c)
        ' Handled shows the comma was refused.
        Ui.Raise(frm.Tfooter, "OnKeyPress", comma)
        Assert.True(comma.Handled)

        ' After the save, the globals hold what was written to the file. The 80 slip is stored as
        ' paper size "5", and a left margin of −2 gives Slip_Margin_Left "-2" while
        ' Slip_Margin_Right stays "0".
        Assert.Equal({"บันทึกข้อมูลเสร็จสมบูรณ์แล้ว"}, Click(frm.Lsave_Printing, DialogResult.OK))

        Assert.Equal({"ds_receipt", "5", "0", "1"}, {Printer_name(0), Paper_size(0), Copy_type(0), Print_preview(0)})
        Assert.Equal({"2", "1"}, {Paper_size(1), Paper_size(2)})
        Assert.Equal("1", Copy_type(2))
        Assert.Equal("ขอบคุณที่ใช้บริการ", Text_footer)
        Assert.Equal({"1", "1", "/dev/ttyS7"}, {CashDrawer, CashPortType, CashPortName})
        Assert.Equal({"3", "บิลเงินสด", "-2", "0"}, {RightMargin, HeadBillReceipt, Slip_Margin_Left, Slip_Margin_Right})
        Assert.Equal({"1", "1", "/dev/ttyS8"}, {CusDisplay, CusDisplayPortType, CusDisplayPortName})

        ' The screen opened again shows what was saved.
        frm.Dispose()
        ' A new default instance loads from the file the save wrote, so its controls show the
        ' saved choices.
        frm = MyProject.Forms.frmDatashop
        Open()
        Assert.True(frm.Rslip80.Checked)
        Assert.True(frm.Rpaper2_2.Checked)
        Assert.Equal("ds_receipt", frm.Cprinter_list.Text)
        Assert.Equal("/dev/ttyS8", frm.CcomPortNameCusDisplay.Text)
        Assert.Equal(-2, frm.TrackBarLeft.Value)
    End Sub

    <Fact>
    Public Sub The_slip_test_print_fills_dtSlip58_with_three_sample_lines_and_a_cancel_prints_nothing()
        Open()
        frm.Rslip58.Checked = True
        frm.TabControl1.SelectedTab = frm.TabPage2
        ' The 58 test link is visible only on the second tab while the 58 slip is chosen.
        Assert.True(frm.LPrintTest58.Visible)

        ' Cancel on the link's first question opens no preview.
        Click(frm.LPrintTest58, DialogResult.Cancel)
        Assert.DoesNotContain(System.Windows.Forms.Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is rptfrmPreview)

        ' [OK] then [Yes] on the link's two questions: the test slip in the preview window.
        Assert.Empty(Dialogs.Answer(DialogResult.OK, Sub() Ui.Call(frm, "Print_SlipAll", "58", 1)))
        ' Ui.Call runs the private Print_SlipAll with "58" and 1 directly. It fills dtSlip58 with
        ' three sample lines, gives the total as ThaiBaht(990) in brackets, and shows it through
        ' rptSlip58A4.
        Dim preview As rptfrmPreview = System.Windows.Forms.Application.OpenForms.OfType(Of rptfrmPreview)().Single()
        Assert.IsType(Of rptSlip58A4)(preview.crvPreview.ReportSource)
        Dim rows As DataTable = CType(preview.crvPreview.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
        Assert.Equal("dtSlip58", rows.TableName)
        Assert.Equal({"สินค้าทดสอบที่ 1", "สินค้าทดสอบที่ 2", "สินค้าทดสอบที่ 3"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) r("Cname").ToString()))
        Assert.Equal("(" & ThaiBaht(990) & ")", rows.Rows(0)("Cstringtotal").ToString())
    End Sub

    ''' <summary>A pseudo-terminal pair stands in for the device's port: what the screen writes on one end comes out of the other.</summary>
    Private Shared Function PtyPair(ByRef socat As Process) As String()
        ' socat with "-d -d" writes a "PTY is <path>" line to standard error for each end it
        ' creates. The loop reads until it has both paths and throws if standard error ends first.
        socat = Process.Start(New ProcessStartInfo("socat", "-d -d pty,raw,echo=0 pty,raw,echo=0") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim names As New List(Of String)
        Do While names.Count < 2
            Dim line As String = socat.StandardError.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("socat ended")
            If line.Contains("PTY is ") Then names.Add(line.Substring(line.IndexOf("PTY is ") + 7).Trim())
        Loop
        Return names.ToArray()
    End Function

    ''' <summary>Reads count bytes from the device's end of the pair, within five seconds.</summary>
    Private Shared Function ReadPort(ByVal device As FileStream, ByVal count As Integer) As Byte()
        ' Reads on a task until count bytes have arrived, since Read can return fewer bytes than
        ' asked. The assertion fails if they have not all arrived within 5000 ms.
        Dim buf(count - 1) As Byte
        Dim reading = Threading.Tasks.Task.Run(Sub()
                                                   Dim got As Integer = 0
                                                   Do While got < count
                                                       got += device.Read(buf, got, count - got)
                                                   Loop
                                               End Sub)
        Assert.True(reading.Wait(5000), "nothing arrived on the port")
        Return buf
    End Function

    <Fact>
    Public Sub A_logo_larger_than_the_screen_states_is_refused_and_one_of_that_size_is_taken()
        Open()
        Dim pick As Func(Of Integer, Integer, List(Of String)) =
            Function(w, h)
                ' Writes a blank JPEG of the asked size to the temp folder, then picks it through
                ' the screen's file dialog.
                Dim file As String = Path.Combine(Path.GetTempPath(), "logo" & w & ".jpg")
                Using b As New Bitmap(w, h)
                    b.Save(file, Imaging.ImageFormat.Jpeg)
                End Using
                ' Mono's file dialog: the file name typed into its box, then its Open button.
                Dim field = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm.OpenFileDialog1)
                Return Dialogs.Answer(DialogResult.OK, Sub() Ui.Raise(frm.picboxLogo, "OnClick", EventArgs.Empty),
                                      Sub(f)
                                          CType(field("fileNameComboBox"), ComboBox).Text = file
                                          CType(field("openSaveButton"), Button).PerformClick()
                                      End Sub)
            End Function
        Try
            ' A 200 × 100 image is refused with one message and nothing is written to Logo_Path. A
            ' 90 × 72 image, exactly at the limit, is saved there.
            Assert.Equal("รูปภาพโลโก้จะต้องมีความกว้างไม่เกิน 90 Pixel, ความสูงไม่เกิน 72 Pixel.", pick(200, 100).Single())
            Assert.False(File.Exists(Logo_Path))
            Assert.Equal("บันทึกรูปภาพสำเร็จ", pick(90, 72).Single())
            Assert.True(File.Exists(Logo_Path))
        Finally
            ' The logo file is removed whatever the outcome, so later tests start without one.
            File.Delete(Logo_Path)
        End Try
    End Sub

    <Fact>
    Public Sub The_drawer_test_asks_for_a_port_and_tells_when_the_port_cannot_be_opened()
        Open()
        frm.Rcash.Checked = True
        ' With no port chosen, the test gives one message asking for a port. A port that does not
        ' exist gives an error that starts with the asserted text.
        Assert.Equal({"กรุณาเลือก Port ของลิ้นชักเก็บเงิน"}, Click(frm.LtestOpenCDW, DialogResult.OK))
        frm.CcomPortName.Items.Add("/dev/ttyDS10")
        frm.CcomPortName.SelectedItem = "/dev/ttyDS10"
        Assert.StartsWith("Test Cash Drawer Error.", Click(frm.LtestOpenCDW, DialogResult.OK).Single())
    End Sub

    <Fact>
    Public Sub The_drawer_kick_and_the_display_text_arrive_on_the_chosen_port()
        Open()
        Dim socat As Process = Nothing
        Dim pty() As String = PtyPair(socat)
        Try
            ' The screen writes to pty(0), and this stream reads the bytes from the other end,
            ' pty(1).
            Using device As New FileStream(pty(1), FileMode.Open, FileAccess.Read)
                frm.Rcash.Checked = True
                frm.CcomPortName.Items.Add(pty(0))
                frm.CcomPortName.SelectedItem = pty(0)
                Assert.Empty(Click(frm.LtestOpenCDW, DialogResult.OK))
                ' The drawer test writes exactly these five bytes, and no message appears.
                Assert.Equal(New Byte() {27, 112, 0, 25, 250}, ReadPort(device, 5))

                frm.RCusDisplay.Checked = True
                frm.CcomPortNameCusDisplay.Items.Add(pty(0))
                frm.CcomPortNameCusDisplay.SelectedItem = pty(0)
                Assert.Empty(Click(frm.LtestCusDisplay, DialogResult.OK))
                ' The display test writes one leading control byte, then a 20-character line and a
                ' 23-character line.
                Dim text As String = System.Text.Encoding.ASCII.GetString(ReadPort(device, 1 + 20 + 23))
                Assert.Equal(ChrW(12) & "      WELCOME       " & "  LANVERIX SALESTORE   ", text)
            End Using
        Finally
            ' socat runs until it is killed, so it is stopped in Finally even when an assertion
            ' fails.
            socat.Kill()
            socat.WaitForExit()
            socat.Dispose()
        End Try
    End Sub
End Class
