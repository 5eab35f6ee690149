Partial Class frmDatashop
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatashop))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tname = New System.Windows.Forms.TextBox()
        Me.Towner = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tvat_no = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Taddress1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Ttel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tfax = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Twebsite = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Temail = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tregis = New System.Windows.Forms.TextBox()
        Me.Ccopy_type = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tvat_rate = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Bedit = New System.Windows.Forms.Button()
        Me.Taddress2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cprinter_list = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Tbranch = New System.Windows.Forms.TextBox()
        Me.Raddress_branch = New System.Windows.Forms.RadioButton()
        Me.Raddress_head = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LRemoveLogo = New System.Windows.Forms.LinkLabel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.picboxLogo = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LBill_TI = New System.Windows.Forms.Label()
        Me.LBill_IV = New System.Windows.Forms.Label()
        Me.LBill_SALE = New System.Windows.Forms.Label()
        Me.LBill_RP = New System.Windows.Forms.Label()
        Me.LBill_BI = New System.Windows.Forms.Label()
        Me.LBill_QU = New System.Windows.Forms.Label()
        Me.LBill_PO = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TBill_QU = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TBill_TI = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TBill_BI = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TBill_IV = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TBill_RP = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TBill_PO = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TBill_SALE = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GBOXcusdisplay = New System.Windows.Forms.GroupBox()
        Me.RCusDisplay = New System.Windows.Forms.RadioButton()
        Me.RnoCusDisplay = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RusbPortCusDisplay = New System.Windows.Forms.RadioButton()
        Me.CusbPortNameCusDisplay = New System.Windows.Forms.ComboBox()
        Me.LtestCusDisplay = New System.Windows.Forms.LinkLabel()
        Me.RcomPortCusDisplay = New System.Windows.Forms.RadioButton()
        Me.CcomPortNameCusDisplay = New System.Windows.Forms.ComboBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabSALE = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LPrintTest80 = New System.Windows.Forms.LinkLabel()
        Me.PtestPrintSlip = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LPrintTest58 = New System.Windows.Forms.LinkLabel()
        Me.Rslip80 = New System.Windows.Forms.RadioButton()
        Me.Rslip58 = New System.Windows.Forms.RadioButton()
        Me.Rpaper3 = New System.Windows.Forms.RadioButton()
        Me.Rpaper2 = New System.Windows.Forms.RadioButton()
        Me.Rpaper1 = New System.Windows.Forms.RadioButton()
        Me.Lsave_Printing = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.THeadBillReceipt = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PprintSlip = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblValueRight = New System.Windows.Forms.Label()
        Me.lblValueLeft = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TrackBarRight = New System.Windows.Forms.TrackBar()
        Me.TrackBarLeft = New System.Windows.Forms.TrackBar()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Tfooter = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TrightMargin = New System.Windows.Forms.TextBox()
        Me.Cprint_preview = New System.Windows.Forms.CheckBox()
        Me.TabIV = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Cprinter_list2 = New System.Windows.Forms.ComboBox()
        Me.Lsave_Printing2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Rslip80_2 = New System.Windows.Forms.RadioButton()
        Me.Rslip58_2 = New System.Windows.Forms.RadioButton()
        Me.Rpaper3_2 = New System.Windows.Forms.RadioButton()
        Me.Rpaper2_2 = New System.Windows.Forms.RadioButton()
        Me.Rpaper1_2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Ccopy_type2 = New System.Windows.Forms.CheckBox()
        Me.Cprint_preview2 = New System.Windows.Forms.CheckBox()
        Me.TabTI = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Cprinter_list3 = New System.Windows.Forms.ComboBox()
        Me.Lsave_Printing3 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Rslip80_3 = New System.Windows.Forms.RadioButton()
        Me.Rslip58_3 = New System.Windows.Forms.RadioButton()
        Me.Rpaper3_3 = New System.Windows.Forms.RadioButton()
        Me.Rpaper2_3 = New System.Windows.Forms.RadioButton()
        Me.Rpaper1_3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Ccopy_type3 = New System.Windows.Forms.CheckBox()
        Me.Cprint_preview3 = New System.Windows.Forms.CheckBox()
        Me.GBOXcashdrawer = New System.Windows.Forms.GroupBox()
        Me.Lsave_CashDrawer = New System.Windows.Forms.LinkLabel()
        Me.Rcash = New System.Windows.Forms.RadioButton()
        Me.GroupBoxCach = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CusbPortName = New System.Windows.Forms.ComboBox()
        Me.Rusbport = New System.Windows.Forms.RadioButton()
        Me.LtestOpenCDW = New System.Windows.Forms.LinkLabel()
        Me.CcomPortName = New System.Windows.Forms.ComboBox()
        Me.RcomPort = New System.Windows.Forms.RadioButton()
        Me.Rnocash = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPageSALE = New System.Windows.Forms.TabPage()
        Me.PicSALE = New System.Windows.Forms.Button()
        Me.BsaveSALE = New System.Windows.Forms.Button()
        Me.TSALE1 = New System.Windows.Forms.TextBox()
        Me.TSALE2 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TSALE3 = New System.Windows.Forms.TextBox()
        Me.TabPageIV = New System.Windows.Forms.TabPage()
        Me.PicIV = New System.Windows.Forms.Button()
        Me.BsaveIV = New System.Windows.Forms.Button()
        Me.TIV1 = New System.Windows.Forms.TextBox()
        Me.TIV2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TIV3 = New System.Windows.Forms.TextBox()
        Me.TabPageTI = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicTIIVBI = New System.Windows.Forms.Button()
        Me.PicTI = New System.Windows.Forms.Button()
        Me.PicTIIV = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TTI1 = New System.Windows.Forms.TextBox()
        Me.TTI2 = New System.Windows.Forms.TextBox()
        Me.TTIIVBI1 = New System.Windows.Forms.TextBox()
        Me.TTI3 = New System.Windows.Forms.TextBox()
        Me.TTIIVBI2 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TTIIVBI3 = New System.Windows.Forms.TextBox()
        Me.BsaveTIIVBI = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.BsaveTI = New System.Windows.Forms.Button()
        Me.TTIIV1 = New System.Windows.Forms.TextBox()
        Me.BsaveTIIV = New System.Windows.Forms.Button()
        Me.TTIIV2 = New System.Windows.Forms.TextBox()
        Me.TTIIV3 = New System.Windows.Forms.TextBox()
        Me.TabPagePO = New System.Windows.Forms.TabPage()
        Me.PicPO = New System.Windows.Forms.Button()
        Me.BsavePO = New System.Windows.Forms.Button()
        Me.TPO1 = New System.Windows.Forms.TextBox()
        Me.TPO2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TPO3 = New System.Windows.Forms.TextBox()
        Me.TabPageRP = New System.Windows.Forms.TabPage()
        Me.PicRP = New System.Windows.Forms.Button()
        Me.BsaveRP = New System.Windows.Forms.Button()
        Me.TRP1 = New System.Windows.Forms.TextBox()
        Me.TRP2 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TRP3 = New System.Windows.Forms.TextBox()
        Me.TabPageBI = New System.Windows.Forms.TabPage()
        Me.PicBI = New System.Windows.Forms.Button()
        Me.BsaveBI = New System.Windows.Forms.Button()
        Me.TBI1 = New System.Windows.Forms.TextBox()
        Me.TBI2 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TBI3 = New System.Windows.Forms.TextBox()
        Me.TabPageQU = New System.Windows.Forms.TabPage()
        Me.PicQU = New System.Windows.Forms.Button()
        Me.BsaveQU = New System.Windows.Forms.Button()
        Me.TQU1 = New System.Windows.Forms.TextBox()
        Me.TQU2 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TQU3 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument()
        Me.PrnDlg = New System.Windows.Forms.PrintDialog()
        Me.PrnPreDlg = New System.Windows.Forms.PrintPreviewDialog()
        Me.SerialPortCusDisplay = New System.IO.Ports.SerialPort(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.picboxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GBOXcusdisplay.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabSALE.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PtestPrintSlip.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PprintSlip.SuspendLayout()
        CType(Me.TrackBarRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabIV.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabTI.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GBOXcashdrawer.SuspendLayout()
        Me.GroupBoxCach.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPageSALE.SuspendLayout()
        Me.TabPageIV.SuspendLayout()
        Me.TabPageTI.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPagePO.SuspendLayout()
        Me.TabPageRP.SuspendLayout()
        Me.TabPageBI.SuspendLayout()
        Me.TabPageQU.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "ชื่อร้านค้า"
        '
        'Tname
        '
        Me.Tname.BackColor = System.Drawing.Color.White
        Me.Tname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tname.Location = New System.Drawing.Point(183, 27)
        Me.Tname.MaxLength = 80
        Me.Tname.Name = "Tname"
        Me.Tname.Size = New System.Drawing.Size(297, 23)
        Me.Tname.TabIndex = 0
        '
        'Towner
        '
        Me.Towner.BackColor = System.Drawing.Color.White
        Me.Towner.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Towner.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Towner.Location = New System.Drawing.Point(183, 56)
        Me.Towner.MaxLength = 50
        Me.Towner.Name = "Towner"
        Me.Towner.Size = New System.Drawing.Size(297, 23)
        Me.Towner.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(20, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ที่อยู่ (บรรทัดที่ 1)"
        '
        'Tvat_no
        '
        Me.Tvat_no.BackColor = System.Drawing.Color.White
        Me.Tvat_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_no.Location = New System.Drawing.Point(183, 321)
        Me.Tvat_no.MaxLength = 30
        Me.Tvat_no.Name = "Tvat_no"
        Me.Tvat_no.Size = New System.Drawing.Size(297, 23)
        Me.Tvat_no.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(20, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "โทรศัพท์"
        '
        'Taddress1
        '
        Me.Taddress1.BackColor = System.Drawing.Color.White
        Me.Taddress1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Taddress1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Taddress1.Location = New System.Drawing.Point(183, 118)
        Me.Taddress1.MaxLength = 70
        Me.Taddress1.Name = "Taddress1"
        Me.Taddress1.Size = New System.Drawing.Size(297, 23)
        Me.Taddress1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(20, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "โทรสาร"
        '
        'Ttel
        '
        Me.Ttel.BackColor = System.Drawing.Color.White
        Me.Ttel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttel.Location = New System.Drawing.Point(183, 176)
        Me.Ttel.MaxLength = 40
        Me.Ttel.Name = "Ttel"
        Me.Ttel.Size = New System.Drawing.Size(297, 23)
        Me.Ttel.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(20, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "ชื่อเจ้าของกิจการ"
        '
        'Tfax
        '
        Me.Tfax.BackColor = System.Drawing.Color.White
        Me.Tfax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tfax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tfax.Location = New System.Drawing.Point(183, 205)
        Me.Tfax.MaxLength = 40
        Me.Tfax.Name = "Tfax"
        Me.Tfax.Size = New System.Drawing.Size(297, 23)
        Me.Tfax.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(20, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 16)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "เลขประจำตัวผู้เสียภาษี"
        '
        'Twebsite
        '
        Me.Twebsite.BackColor = System.Drawing.Color.White
        Me.Twebsite.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Twebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Twebsite.Location = New System.Drawing.Point(183, 234)
        Me.Twebsite.MaxLength = 50
        Me.Twebsite.Name = "Twebsite"
        Me.Twebsite.Size = New System.Drawing.Size(297, 23)
        Me.Twebsite.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(20, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "เว็บไซต์"
        '
        'Temail
        '
        Me.Temail.BackColor = System.Drawing.Color.White
        Me.Temail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Temail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Temail.Location = New System.Drawing.Point(183, 263)
        Me.Temail.MaxLength = 50
        Me.Temail.Name = "Temail"
        Me.Temail.Size = New System.Drawing.Size(297, 23)
        Me.Temail.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(20, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 16)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "E-mail"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(21, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "ทะเบียนการค้าเลขที่"
        '
        'Tregis
        '
        Me.Tregis.BackColor = System.Drawing.Color.White
        Me.Tregis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tregis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tregis.Location = New System.Drawing.Point(183, 292)
        Me.Tregis.MaxLength = 25
        Me.Tregis.Name = "Tregis"
        Me.Tregis.Size = New System.Drawing.Size(297, 23)
        Me.Tregis.TabIndex = 7
        '
        'Ccopy_type
        '
        Me.Ccopy_type.AutoSize = True
        Me.Ccopy_type.BackColor = System.Drawing.Color.Transparent
        Me.Ccopy_type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ccopy_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Ccopy_type.Location = New System.Drawing.Point(21, 28)
        Me.Ccopy_type.Name = "Ccopy_type"
        Me.Ccopy_type.Size = New System.Drawing.Size(125, 20)
        Me.Ccopy_type.TabIndex = 28
        Me.Ccopy_type.Text = "พิมพ์สำเนาเอกสาร"
        Me.Ccopy_type.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(290, 357)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 16)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "(ถ้าไม่มีให้ใส่ 0)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(264, 357)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "%"
        '
        'Tvat_rate
        '
        Me.Tvat_rate.BackColor = System.Drawing.Color.White
        Me.Tvat_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_rate.Location = New System.Drawing.Point(183, 350)
        Me.Tvat_rate.MaxLength = 4
        Me.Tvat_rate.Name = "Tvat_rate"
        Me.Tvat_rate.Size = New System.Drawing.Size(77, 23)
        Me.Tvat_rate.TabIndex = 9
        Me.Tvat_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(21, 357)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 16)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "อัตราภาษี"
        '
        'Bcancel
        '
        Me.Bcancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.FlatAppearance.BorderSize = 0
        Me.Bcancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.White
        Me.Bcancel.Image = My.Resources.Resources.file_cancel_w_16
        Me.Bcancel.Location = New System.Drawing.Point(207, 556)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(91, 32)
        Me.Bcancel.TabIndex = 13
        Me.Bcancel.Text = " ยกเลิก"
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcancel.UseVisualStyleBackColor = False
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.FlatAppearance.BorderSize = 0
        Me.Bsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.White
        Me.Bsave.Image = My.Resources.Resources.file_save_w_16
        Me.Bsave.Location = New System.Drawing.Point(95, 556)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(91, 32)
        Me.Bsave.TabIndex = 12
        Me.Bsave.Text = " บันทึก"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave.UseVisualStyleBackColor = False
        '
        'Bedit
        '
        Me.Bedit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bedit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bedit.FlatAppearance.BorderSize = 0
        Me.Bedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.White
        Me.Bedit.Image = My.Resources.Resources.file_edit_w_16
        Me.Bedit.Location = New System.Drawing.Point(1, 556)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(91, 32)
        Me.Bedit.TabIndex = 30
        Me.Bedit.Text = " แก้ไข"
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bedit.UseVisualStyleBackColor = False
        '
        'Taddress2
        '
        Me.Taddress2.BackColor = System.Drawing.Color.White
        Me.Taddress2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Taddress2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Taddress2.Location = New System.Drawing.Point(183, 147)
        Me.Taddress2.MaxLength = 70
        Me.Taddress2.Name = "Taddress2"
        Me.Taddress2.Size = New System.Drawing.Size(297, 23)
        Me.Taddress2.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(20, 154)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "ที่อยู่ (บรรทัดที่ 2)"
        '
        'Cprinter_list
        '
        Me.Cprinter_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cprinter_list.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprinter_list.FormattingEnabled = True
        Me.Cprinter_list.Location = New System.Drawing.Point(21, 31)
        Me.Cprinter_list.Name = "Cprinter_list"
        Me.Cprinter_list.Size = New System.Drawing.Size(667, 24)
        Me.Cprinter_list.TabIndex = 33
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ItemSize = New System.Drawing.Size(79, 24)
        Me.TabControl1.Location = New System.Drawing.Point(0, 53)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1009, 500)
        Me.TabControl1.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1001, 468)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " ข้อมูลกิจการ  "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Tbranch)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Raddress_branch)
        Me.GroupBox5.Controls.Add(Me.Tname)
        Me.GroupBox5.Controls.Add(Me.Raddress_head)
        Me.GroupBox5.Controls.Add(Me.Taddress1)
        Me.GroupBox5.Controls.Add(Me.Ttel)
        Me.GroupBox5.Controls.Add(Me.Tvat_no)
        Me.GroupBox5.Controls.Add(Me.Towner)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Taddress2)
        Me.GroupBox5.Controls.Add(Me.Twebsite)
        Me.GroupBox5.Controls.Add(Me.Temail)
        Me.GroupBox5.Controls.Add(Me.Tfax)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Tvat_rate)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Tregis)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(491, 386)
        Me.GroupBox5.TabIndex = 284
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ข้อมูลกิจการ"
        '
        'Tbranch
        '
        Me.Tbranch.BackColor = System.Drawing.Color.White
        Me.Tbranch.Enabled = False
        Me.Tbranch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbranch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tbranch.Location = New System.Drawing.Point(394, 85)
        Me.Tbranch.MaxLength = 50
        Me.Tbranch.Name = "Tbranch"
        Me.Tbranch.Size = New System.Drawing.Size(86, 23)
        Me.Tbranch.TabIndex = 280
        Me.Tbranch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Raddress_branch
        '
        Me.Raddress_branch.AutoSize = True
        Me.Raddress_branch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raddress_branch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Raddress_branch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Raddress_branch.Location = New System.Drawing.Point(324, 88)
        Me.Raddress_branch.Name = "Raddress_branch"
        Me.Raddress_branch.Size = New System.Drawing.Size(63, 20)
        Me.Raddress_branch.TabIndex = 279
        Me.Raddress_branch.Text = "สาขาที่"
        Me.Raddress_branch.UseVisualStyleBackColor = True
        '
        'Raddress_head
        '
        Me.Raddress_head.AutoSize = True
        Me.Raddress_head.Checked = True
        Me.Raddress_head.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raddress_head.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Raddress_head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Raddress_head.Location = New System.Drawing.Point(183, 88)
        Me.Raddress_head.Name = "Raddress_head"
        Me.Raddress_head.Size = New System.Drawing.Size(101, 20)
        Me.Raddress_head.TabIndex = 278
        Me.Raddress_head.TabStop = True
        Me.Raddress_head.Text = "สำนักงานใหญ่"
        Me.Raddress_head.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LRemoveLogo)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.picboxLogo)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(511, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(237, 386)
        Me.GroupBox4.TabIndex = 283
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "รูปภาพโลโก้"
        '
        'LRemoveLogo
        '
        Me.LRemoveLogo.AutoSize = True
        Me.LRemoveLogo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LRemoveLogo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LRemoveLogo.Location = New System.Drawing.Point(118, 88)
        Me.LRemoveLogo.Name = "LRemoveLogo"
        Me.LRemoveLogo.Size = New System.Drawing.Size(89, 16)
        Me.LRemoveLogo.TabIndex = 283
        Me.LRemoveLogo.TabStop = True
        Me.LRemoveLogo.Text = "ลบรูปภาพโลโก้"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(13, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(214, 255)
        Me.Label16.TabIndex = 282
        Me.Label16.Text = "ไฟล์รูปภาพที่นำมาใช้งานเป็นโลโก้" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "จะต้องเป็นไฟล์นามสกุล .jpg เท่านั้น" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "มีความกว้างไ" &
            "ม่เกิน 90 Pixel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "และความสูงไม่เกิน 72 Pixel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(2.38 x 1.9 cm.)"
        '
        'picboxLogo
        '
        Me.picboxLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picboxLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picboxLogo.ErrorImage = My.Resources.Resources.Simple_logo
        Me.picboxLogo.Image = My.Resources.Resources.Simple_logo
        Me.picboxLogo.Location = New System.Drawing.Point(17, 32)
        Me.picboxLogo.Name = "picboxLogo"
        Me.picboxLogo.Size = New System.Drawing.Size(90, 72)
        Me.picboxLogo.TabIndex = 281
        Me.picboxLogo.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.LBill_TI)
        Me.TabPage4.Controls.Add(Me.LBill_IV)
        Me.TabPage4.Controls.Add(Me.LBill_SALE)
        Me.TabPage4.Controls.Add(Me.LBill_RP)
        Me.TabPage4.Controls.Add(Me.LBill_BI)
        Me.TabPage4.Controls.Add(Me.LBill_QU)
        Me.TabPage4.Controls.Add(Me.LBill_PO)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.TBill_QU)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.TBill_TI)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.TBill_BI)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.TBill_IV)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.TBill_RP)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.TBill_PO)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.TBill_SALE)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1001, 468)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = " คำนำหน้าเลขที่เอกสาร  "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(3, 292)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(390, 16)
        Me.Label50.TabIndex = 300
        Me.Label50.Text = "หมายเหตุ: แก้ไขคำนำหน้าเลขที่เอกสารให้เสร็จเรียบร้อยก่อนใช้งานระบบ"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(343, 241)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 16)
        Me.Label30.TabIndex = 299
        Me.Label30.Text = "ตัวอย่าง"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(343, 207)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 16)
        Me.Label27.TabIndex = 298
        Me.Label27.Text = "ตัวอย่าง"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(343, 173)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(66, 16)
        Me.Label28.TabIndex = 297
        Me.Label28.Text = "ตัวอย่าง"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(343, 139)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 16)
        Me.Label25.TabIndex = 296
        Me.Label25.Text = "ตัวอย่าง"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(343, 105)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 16)
        Me.Label26.TabIndex = 295
        Me.Label26.Text = "ตัวอย่าง"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(343, 71)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 16)
        Me.Label18.TabIndex = 294
        Me.Label18.Text = "ตัวอย่าง"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(343, 37)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 293
        Me.Label15.Text = "ตัวอย่าง"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LBill_TI
        '
        Me.LBill_TI.BackColor = System.Drawing.Color.Transparent
        Me.LBill_TI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_TI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_TI.Location = New System.Drawing.Point(415, 173)
        Me.LBill_TI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_TI.Name = "LBill_TI"
        Me.LBill_TI.Size = New System.Drawing.Size(165, 16)
        Me.LBill_TI.TabIndex = 292
        '
        'LBill_IV
        '
        Me.LBill_IV.BackColor = System.Drawing.Color.Transparent
        Me.LBill_IV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_IV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_IV.Location = New System.Drawing.Point(415, 139)
        Me.LBill_IV.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_IV.Name = "LBill_IV"
        Me.LBill_IV.Size = New System.Drawing.Size(165, 16)
        Me.LBill_IV.TabIndex = 291
        '
        'LBill_SALE
        '
        Me.LBill_SALE.BackColor = System.Drawing.Color.Transparent
        Me.LBill_SALE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_SALE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_SALE.Location = New System.Drawing.Point(415, 37)
        Me.LBill_SALE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_SALE.Name = "LBill_SALE"
        Me.LBill_SALE.Size = New System.Drawing.Size(165, 16)
        Me.LBill_SALE.TabIndex = 290
        '
        'LBill_RP
        '
        Me.LBill_RP.BackColor = System.Drawing.Color.Transparent
        Me.LBill_RP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_RP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_RP.Location = New System.Drawing.Point(415, 105)
        Me.LBill_RP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_RP.Name = "LBill_RP"
        Me.LBill_RP.Size = New System.Drawing.Size(165, 16)
        Me.LBill_RP.TabIndex = 289
        '
        'LBill_BI
        '
        Me.LBill_BI.BackColor = System.Drawing.Color.Transparent
        Me.LBill_BI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_BI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_BI.Location = New System.Drawing.Point(415, 207)
        Me.LBill_BI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_BI.Name = "LBill_BI"
        Me.LBill_BI.Size = New System.Drawing.Size(165, 16)
        Me.LBill_BI.TabIndex = 288
        '
        'LBill_QU
        '
        Me.LBill_QU.BackColor = System.Drawing.Color.Transparent
        Me.LBill_QU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_QU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_QU.Location = New System.Drawing.Point(415, 241)
        Me.LBill_QU.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_QU.Name = "LBill_QU"
        Me.LBill_QU.Size = New System.Drawing.Size(165, 16)
        Me.LBill_QU.TabIndex = 287
        '
        'LBill_PO
        '
        Me.LBill_PO.BackColor = System.Drawing.Color.Transparent
        Me.LBill_PO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LBill_PO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LBill_PO.Location = New System.Drawing.Point(415, 71)
        Me.LBill_PO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBill_PO.Name = "LBill_PO"
        Me.LBill_PO.Size = New System.Drawing.Size(165, 16)
        Me.LBill_PO.TabIndex = 286
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(26, 244)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 16)
        Me.Label17.TabIndex = 283
        Me.Label17.Text = "อักษรย่อนำหน้าใบเสนอราคา"
        '
        'TBill_QU
        '
        Me.TBill_QU.BackColor = System.Drawing.Color.White
        Me.TBill_QU.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_QU.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_QU.Location = New System.Drawing.Point(259, 234)
        Me.TBill_QU.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_QU.MaxLength = 2
        Me.TBill_QU.Name = "TBill_QU"
        Me.TBill_QU.Size = New System.Drawing.Size(78, 26)
        Me.TBill_QU.TabIndex = 282
        Me.TBill_QU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(26, 176)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 16)
        Me.Label19.TabIndex = 279
        Me.Label19.Text = "อักษรย่อนำหน้าใบกำกับภาษี"
        '
        'TBill_TI
        '
        Me.TBill_TI.BackColor = System.Drawing.Color.White
        Me.TBill_TI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_TI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_TI.Location = New System.Drawing.Point(259, 166)
        Me.TBill_TI.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_TI.MaxLength = 2
        Me.TBill_TI.Name = "TBill_TI"
        Me.TBill_TI.Size = New System.Drawing.Size(78, 26)
        Me.TBill_TI.TabIndex = 278
        Me.TBill_TI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(26, 210)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(140, 16)
        Me.Label20.TabIndex = 277
        Me.Label20.Text = "อักษรย่อนำหน้าใบวางบิล"
        '
        'TBill_BI
        '
        Me.TBill_BI.BackColor = System.Drawing.Color.White
        Me.TBill_BI.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_BI.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_BI.Location = New System.Drawing.Point(259, 200)
        Me.TBill_BI.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_BI.MaxLength = 2
        Me.TBill_BI.Name = "TBill_BI"
        Me.TBill_BI.Size = New System.Drawing.Size(78, 26)
        Me.TBill_BI.TabIndex = 276
        Me.TBill_BI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(26, 142)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(142, 16)
        Me.Label21.TabIndex = 275
        Me.Label21.Text = "อักษรย่อนำหน้าใบส่งของ"
        '
        'TBill_IV
        '
        Me.TBill_IV.BackColor = System.Drawing.Color.White
        Me.TBill_IV.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_IV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_IV.Location = New System.Drawing.Point(259, 132)
        Me.TBill_IV.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_IV.MaxLength = 2
        Me.TBill_IV.Name = "TBill_IV"
        Me.TBill_IV.Size = New System.Drawing.Size(78, 26)
        Me.TBill_IV.TabIndex = 274
        Me.TBill_IV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(26, 108)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 16)
        Me.Label22.TabIndex = 273
        Me.Label22.Text = "อักษรย่อนำหน้าใบรับสินค้า"
        '
        'TBill_RP
        '
        Me.TBill_RP.BackColor = System.Drawing.Color.White
        Me.TBill_RP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_RP.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_RP.Location = New System.Drawing.Point(259, 98)
        Me.TBill_RP.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_RP.MaxLength = 2
        Me.TBill_RP.Name = "TBill_RP"
        Me.TBill_RP.Size = New System.Drawing.Size(78, 26)
        Me.TBill_RP.TabIndex = 272
        Me.TBill_RP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(26, 74)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(137, 16)
        Me.Label23.TabIndex = 271
        Me.Label23.Text = "อักษรย่อนำหน้าใบสั่งซื้อ"
        '
        'TBill_PO
        '
        Me.TBill_PO.BackColor = System.Drawing.Color.White
        Me.TBill_PO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_PO.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_PO.Location = New System.Drawing.Point(259, 64)
        Me.TBill_PO.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_PO.MaxLength = 2
        Me.TBill_PO.Name = "TBill_PO"
        Me.TBill_PO.Size = New System.Drawing.Size(78, 26)
        Me.TBill_PO.TabIndex = 270
        Me.TBill_PO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(26, 40)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 16)
        Me.Label24.TabIndex = 269
        Me.Label24.Text = "อักษรย่อนำหน้าการขาย Run ID"
        '
        'TBill_SALE
        '
        Me.TBill_SALE.BackColor = System.Drawing.Color.White
        Me.TBill_SALE.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBill_SALE.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBill_SALE.Location = New System.Drawing.Point(259, 30)
        Me.TBill_SALE.Margin = New System.Windows.Forms.Padding(4)
        Me.TBill_SALE.MaxLength = 2
        Me.TBill_SALE.Name = "TBill_SALE"
        Me.TBill_SALE.Size = New System.Drawing.Size(78, 26)
        Me.TBill_SALE.TabIndex = 268
        Me.TBill_SALE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.GBOXcusdisplay)
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Controls.Add(Me.GBOXcashdrawer)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1001, 468)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " เครื่องพิมพ์และอุปกรณ์ต่อพ่วง  "
        '
        'GBOXcusdisplay
        '
        Me.GBOXcusdisplay.Controls.Add(Me.RCusDisplay)
        Me.GBOXcusdisplay.Controls.Add(Me.RnoCusDisplay)
        Me.GBOXcusdisplay.Controls.Add(Me.GroupBox7)
        Me.GBOXcusdisplay.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GBOXcusdisplay.Location = New System.Drawing.Point(727, 252)
        Me.GBOXcusdisplay.Name = "GBOXcusdisplay"
        Me.GBOXcusdisplay.Size = New System.Drawing.Size(267, 182)
        Me.GBOXcusdisplay.TabIndex = 43
        Me.GBOXcusdisplay.TabStop = False
        Me.GBOXcusdisplay.Text = "จอแสดงราคา"
        '
        'RCusDisplay
        '
        Me.RCusDisplay.AutoSize = True
        Me.RCusDisplay.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.RCusDisplay.Location = New System.Drawing.Point(16, 55)
        Me.RCusDisplay.Name = "RCusDisplay"
        Me.RCusDisplay.Size = New System.Drawing.Size(111, 20)
        Me.RCusDisplay.TabIndex = 3
        Me.RCusDisplay.Text = "ใช้จอแสดงราคา"
        Me.RCusDisplay.UseVisualStyleBackColor = True
        '
        'RnoCusDisplay
        '
        Me.RnoCusDisplay.AutoSize = True
        Me.RnoCusDisplay.Checked = True
        Me.RnoCusDisplay.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RnoCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.RnoCusDisplay.Location = New System.Drawing.Point(16, 29)
        Me.RnoCusDisplay.Name = "RnoCusDisplay"
        Me.RnoCusDisplay.Size = New System.Drawing.Size(126, 20)
        Me.RnoCusDisplay.TabIndex = 2
        Me.RnoCusDisplay.TabStop = True
        Me.RnoCusDisplay.Text = "ไม่ใช้จอแสดงราคา"
        Me.RnoCusDisplay.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RusbPortCusDisplay)
        Me.GroupBox7.Controls.Add(Me.CusbPortNameCusDisplay)
        Me.GroupBox7.Controls.Add(Me.LtestCusDisplay)
        Me.GroupBox7.Controls.Add(Me.RcomPortCusDisplay)
        Me.GroupBox7.Controls.Add(Me.CcomPortNameCusDisplay)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(5, 57)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(258, 119)
        Me.GroupBox7.TabIndex = 40
        Me.GroupBox7.TabStop = False
        '
        'RusbPortCusDisplay
        '
        Me.RusbPortCusDisplay.AutoSize = True
        Me.RusbPortCusDisplay.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RusbPortCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.RusbPortCusDisplay.Location = New System.Drawing.Point(27, 60)
        Me.RusbPortCusDisplay.Name = "RusbPortCusDisplay"
        Me.RusbPortCusDisplay.Size = New System.Drawing.Size(76, 20)
        Me.RusbPortCusDisplay.TabIndex = 41
        Me.RusbPortCusDisplay.TabStop = True
        Me.RusbPortCusDisplay.Text = "USB Port"
        Me.RusbPortCusDisplay.UseVisualStyleBackColor = True
        Me.RusbPortCusDisplay.Visible = False
        '
        'CusbPortNameCusDisplay
        '
        Me.CusbPortNameCusDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CusbPortNameCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CusbPortNameCusDisplay.FormattingEnabled = True
        Me.CusbPortNameCusDisplay.Location = New System.Drawing.Point(129, 57)
        Me.CusbPortNameCusDisplay.Name = "CusbPortNameCusDisplay"
        Me.CusbPortNameCusDisplay.Size = New System.Drawing.Size(120, 24)
        Me.CusbPortNameCusDisplay.TabIndex = 42
        Me.CusbPortNameCusDisplay.Visible = False
        '
        'LtestCusDisplay
        '
        Me.LtestCusDisplay.AutoSize = True
        Me.LtestCusDisplay.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LtestCusDisplay.Location = New System.Drawing.Point(70, 88)
        Me.LtestCusDisplay.Name = "LtestCusDisplay"
        Me.LtestCusDisplay.Size = New System.Drawing.Size(184, 16)
        Me.LtestCusDisplay.TabIndex = 40
        Me.LtestCusDisplay.TabStop = True
        Me.LtestCusDisplay.Text = "ทดสอบแสดงข้อความบนจอลูกค้า"
        Me.LtestCusDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcomPortCusDisplay
        '
        Me.RcomPortCusDisplay.AutoSize = True
        Me.RcomPortCusDisplay.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RcomPortCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.RcomPortCusDisplay.Location = New System.Drawing.Point(27, 30)
        Me.RcomPortCusDisplay.Name = "RcomPortCusDisplay"
        Me.RcomPortCusDisplay.Size = New System.Drawing.Size(80, 20)
        Me.RcomPortCusDisplay.TabIndex = 38
        Me.RcomPortCusDisplay.TabStop = True
        Me.RcomPortCusDisplay.Text = "COM Port"
        Me.RcomPortCusDisplay.UseVisualStyleBackColor = True
        '
        'CcomPortNameCusDisplay
        '
        Me.CcomPortNameCusDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CcomPortNameCusDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CcomPortNameCusDisplay.FormattingEnabled = True
        Me.CcomPortNameCusDisplay.Location = New System.Drawing.Point(129, 27)
        Me.CcomPortNameCusDisplay.Name = "CcomPortNameCusDisplay"
        Me.CcomPortNameCusDisplay.Size = New System.Drawing.Size(120, 24)
        Me.CcomPortNameCusDisplay.TabIndex = 39
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabSALE)
        Me.TabControl3.Controls.Add(Me.TabIV)
        Me.TabControl3.Controls.Add(Me.TabTI)
        Me.TabControl3.ItemSize = New System.Drawing.Size(96, 24)
        Me.TabControl3.Location = New System.Drawing.Point(0, 10)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(723, 424)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl3.TabIndex = 41
        '
        'TabSALE
        '
        Me.TabSALE.Controls.Add(Me.GroupBox6)
        Me.TabSALE.Controls.Add(Me.GroupBox1)
        Me.TabSALE.Controls.Add(Me.Lsave_Printing)
        Me.TabSALE.Controls.Add(Me.GroupBox2)
        Me.TabSALE.Location = New System.Drawing.Point(4, 28)
        Me.TabSALE.Name = "TabSALE"
        Me.TabSALE.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSALE.Size = New System.Drawing.Size(715, 392)
        Me.TabSALE.TabIndex = 0
        Me.TabSALE.Text = "ใบเสร็จรับเงิน"
        Me.TabSALE.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Cprinter_list)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(702, 70)
        Me.GroupBox6.TabIndex = 38
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "เลือกเครื่องพิมพ์"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LPrintTest80)
        Me.GroupBox1.Controls.Add(Me.PtestPrintSlip)
        Me.GroupBox1.Controls.Add(Me.LPrintTest58)
        Me.GroupBox1.Controls.Add(Me.Rslip80)
        Me.GroupBox1.Controls.Add(Me.Rslip58)
        Me.GroupBox1.Controls.Add(Me.Rpaper3)
        Me.GroupBox1.Controls.Add(Me.Rpaper2)
        Me.GroupBox1.Controls.Add(Me.Rpaper1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(293, 264)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ขนาดกระดาษ"
        '
        'LPrintTest80
        '
        Me.LPrintTest80.AutoSize = True
        Me.LPrintTest80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LPrintTest80.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LPrintTest80.Location = New System.Drawing.Point(63, 231)
        Me.LPrintTest80.Name = "LPrintTest80"
        Me.LPrintTest80.Size = New System.Drawing.Size(141, 16)
        Me.LPrintTest80.TabIndex = 42
        Me.LPrintTest80.TabStop = True
        Me.LPrintTest80.Text = "ทดสอบพิมพ์สลิป 80 มม."
        Me.LPrintTest80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPrintTest80.Visible = False
        '
        'PtestPrintSlip
        '
        Me.PtestPrintSlip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PtestPrintSlip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PtestPrintSlip.Controls.Add(Me.LinkLabel1)
        Me.PtestPrintSlip.Location = New System.Drawing.Point(40, 158)
        Me.PtestPrintSlip.Name = "PtestPrintSlip"
        Me.PtestPrintSlip.Size = New System.Drawing.Size(218, 44)
        Me.PtestPrintSlip.TabIndex = 43
        Me.PtestPrintSlip.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 13)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(119, 16)
        Me.LinkLabel1.TabIndex = 42
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ทดสอบการพิมพ์สลิป"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LPrintTest58
        '
        Me.LPrintTest58.AutoSize = True
        Me.LPrintTest58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LPrintTest58.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LPrintTest58.Location = New System.Drawing.Point(63, 205)
        Me.LPrintTest58.Name = "LPrintTest58"
        Me.LPrintTest58.Size = New System.Drawing.Size(141, 16)
        Me.LPrintTest58.TabIndex = 41
        Me.LPrintTest58.TabStop = True
        Me.LPrintTest58.Text = "ทดสอบพิมพ์สลิป 58 มม."
        Me.LPrintTest58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LPrintTest58.Visible = False
        '
        'Rslip80
        '
        Me.Rslip80.AutoSize = True
        Me.Rslip80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip80.Location = New System.Drawing.Point(21, 132)
        Me.Rslip80.Name = "Rslip80"
        Me.Rslip80.Size = New System.Drawing.Size(237, 20)
        Me.Rslip80.TabIndex = 4
        Me.Rslip80.Text = "กระดาษหน้ากว้าง 80 มม. (Slip Printer)"
        Me.Rslip80.UseVisualStyleBackColor = True
        '
        'Rslip58
        '
        Me.Rslip58.AutoSize = True
        Me.Rslip58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip58.Location = New System.Drawing.Point(21, 106)
        Me.Rslip58.Name = "Rslip58"
        Me.Rslip58.Size = New System.Drawing.Size(237, 20)
        Me.Rslip58.TabIndex = 3
        Me.Rslip58.TabStop = True
        Me.Rslip58.Text = "กระดาษหน้ากว้าง 58 มม. (Slip Printer)"
        Me.Rslip58.UseVisualStyleBackColor = True
        '
        'Rpaper3
        '
        Me.Rpaper3.AutoSize = True
        Me.Rpaper3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper3.Location = New System.Drawing.Point(21, 80)
        Me.Rpaper3.Name = "Rpaper3"
        Me.Rpaper3.Size = New System.Drawing.Size(161, 20)
        Me.Rpaper3.TabIndex = 2
        Me.Rpaper3.TabStop = True
        Me.Rpaper3.Text = "กระดาษต่อเนื่อง 9"" x 11"""
        Me.Rpaper3.UseVisualStyleBackColor = True
        '
        'Rpaper2
        '
        Me.Rpaper2.AutoSize = True
        Me.Rpaper2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper2.Location = New System.Drawing.Point(21, 54)
        Me.Rpaper2.Name = "Rpaper2"
        Me.Rpaper2.Size = New System.Drawing.Size(165, 20)
        Me.Rpaper2.TabIndex = 1
        Me.Rpaper2.TabStop = True
        Me.Rpaper2.Text = "กระดาษต่อเนื่อง 9"" x 5.5"""
        Me.Rpaper2.UseVisualStyleBackColor = True
        '
        'Rpaper1
        '
        Me.Rpaper1.AutoSize = True
        Me.Rpaper1.Checked = True
        Me.Rpaper1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper1.Location = New System.Drawing.Point(21, 28)
        Me.Rpaper1.Name = "Rpaper1"
        Me.Rpaper1.Size = New System.Drawing.Size(183, 20)
        Me.Rpaper1.TabIndex = 0
        Me.Rpaper1.TabStop = True
        Me.Rpaper1.Text = "กระดาษ A4 (210 x 297 มม.)"
        Me.Rpaper1.UseVisualStyleBackColor = True
        '
        'Lsave_Printing
        '
        Me.Lsave_Printing.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave_Printing.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lsave_Printing.LinkColor = System.Drawing.Color.Blue
        Me.Lsave_Printing.Location = New System.Drawing.Point(6, 360)
        Me.Lsave_Printing.Name = "Lsave_Printing"
        Me.Lsave_Printing.Size = New System.Drawing.Size(706, 27)
        Me.Lsave_Printing.TabIndex = 40
        Me.Lsave_Printing.TabStop = True
        Me.Lsave_Printing.Text = "บันทึกการตั้งค่าใบเสร็จรับเงิน - ลิ้นชักเก็บเงิน - จอแสดงราคา"
        Me.Lsave_Printing.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.THeadBillReceipt)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.PprintSlip)
        Me.GroupBox2.Controls.Add(Me.Ccopy_type)
        Me.GroupBox2.Controls.Add(Me.Cprint_preview)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(305, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(403, 264)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รูปแบบการพิมพ์"
        '
        'THeadBillReceipt
        '
        Me.THeadBillReceipt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.THeadBillReceipt.Location = New System.Drawing.Point(187, 50)
        Me.THeadBillReceipt.Name = "THeadBillReceipt"
        Me.THeadBillReceipt.Size = New System.Drawing.Size(202, 23)
        Me.THeadBillReceipt.TabIndex = 49
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label54.Location = New System.Drawing.Point(184, 29)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(157, 16)
        Me.Label54.TabIndex = 48
        Me.Label54.Text = "ข้อความหัวบิล ใบเสร็จรับเงิน"
        '
        'PprintSlip
        '
        Me.PprintSlip.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PprintSlip.Controls.Add(Me.Label59)
        Me.PprintSlip.Controls.Add(Me.lblValueRight)
        Me.PprintSlip.Controls.Add(Me.lblValueLeft)
        Me.PprintSlip.Controls.Add(Me.Label56)
        Me.PprintSlip.Controls.Add(Me.Label55)
        Me.PprintSlip.Controls.Add(Me.TrackBarRight)
        Me.PprintSlip.Controls.Add(Me.TrackBarLeft)
        Me.PprintSlip.Controls.Add(Me.Label53)
        Me.PprintSlip.Controls.Add(Me.Label58)
        Me.PprintSlip.Controls.Add(Me.Tfooter)
        Me.PprintSlip.Controls.Add(Me.Label57)
        Me.PprintSlip.Controls.Add(Me.TrightMargin)
        Me.PprintSlip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PprintSlip.Location = New System.Drawing.Point(3, 89)
        Me.PprintSlip.Name = "PprintSlip"
        Me.PprintSlip.Size = New System.Drawing.Size(397, 172)
        Me.PprintSlip.TabIndex = 47
        Me.PprintSlip.Visible = False
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(61, 138)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(217, 23)
        Me.Label59.TabIndex = 61
        Me.Label59.Text = "ใบเสร็จรับเงิน"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValueRight
        '
        Me.lblValueRight.AutoSize = True
        Me.lblValueRight.BackColor = System.Drawing.Color.Transparent
        Me.lblValueRight.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblValueRight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblValueRight.Location = New System.Drawing.Point(297, 104)
        Me.lblValueRight.Name = "lblValueRight"
        Me.lblValueRight.Size = New System.Drawing.Size(15, 16)
        Me.lblValueRight.TabIndex = 60
        Me.lblValueRight.Text = "0"
        '
        'lblValueLeft
        '
        Me.lblValueLeft.AutoSize = True
        Me.lblValueLeft.BackColor = System.Drawing.Color.Transparent
        Me.lblValueLeft.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblValueLeft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblValueLeft.Location = New System.Drawing.Point(127, 104)
        Me.lblValueLeft.Name = "lblValueLeft"
        Me.lblValueLeft.Size = New System.Drawing.Size(15, 16)
        Me.lblValueLeft.TabIndex = 59
        Me.lblValueLeft.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(188, 86)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(133, 16)
        Me.Label56.TabIndex = 57
        Me.Label56.Text = "ระยะขอบทางขวา (มม.)"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(19, 86)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(136, 16)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "ระยะขอบทางซ้าย (มม.)"
        '
        'TrackBarRight
        '
        Me.TrackBarRight.Location = New System.Drawing.Point(186, 104)
        Me.TrackBarRight.Minimum = -10
        Me.TrackBarRight.Name = "TrackBarRight"
        Me.TrackBarRight.Size = New System.Drawing.Size(111, 45)
        Me.TrackBarRight.TabIndex = 58
        '
        'TrackBarLeft
        '
        Me.TrackBarLeft.Location = New System.Drawing.Point(17, 104)
        Me.TrackBarLeft.Minimum = -10
        Me.TrackBarLeft.Name = "TrackBarLeft"
        Me.TrackBarLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBarLeft.Size = New System.Drawing.Size(111, 45)
        Me.TrackBarLeft.TabIndex = 55
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(8, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(99, 16)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "ข้อความท้ายสลิป"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(358, 130)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(28, 28)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "ถ้าข้อความในสลิปเกินขอบด้านขวา" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ช่องนี้คือ การปรับให้เลื่อนม" &
            "าทางซ้าย"
        Me.Label58.Visible = False
        '
        'Tfooter
        '
        Me.Tfooter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tfooter.Location = New System.Drawing.Point(115, 15)
        Me.Tfooter.MaxLength = 200
        Me.Tfooter.Multiline = True
        Me.Tfooter.Name = "Tfooter"
        Me.Tfooter.Size = New System.Drawing.Size(271, 49)
        Me.Tfooter.TabIndex = 5
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(359, 90)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 16)
        Me.Label57.TabIndex = 45
        Me.Label57.Text = "ระยะขอบด้านขวา (หน่วยวัดเป็น มิลลิเมตร : มม.)"
        Me.Label57.Visible = False
        '
        'TrightMargin
        '
        Me.TrightMargin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TrightMargin.Location = New System.Drawing.Point(344, 104)
        Me.TrightMargin.Name = "TrightMargin"
        Me.TrightMargin.Size = New System.Drawing.Size(50, 23)
        Me.TrightMargin.TabIndex = 44
        Me.TrightMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TrightMargin.Visible = False
        '
        'Cprint_preview
        '
        Me.Cprint_preview.AutoSize = True
        Me.Cprint_preview.BackColor = System.Drawing.Color.Transparent
        Me.Cprint_preview.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprint_preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Cprint_preview.Location = New System.Drawing.Point(21, 54)
        Me.Cprint_preview.Name = "Cprint_preview"
        Me.Cprint_preview.Size = New System.Drawing.Size(149, 20)
        Me.Cprint_preview.TabIndex = 36
        Me.Cprint_preview.Text = "แสดงตัวอย่างก่อนพิมพ์"
        Me.Cprint_preview.UseVisualStyleBackColor = False
        '
        'TabIV
        '
        Me.TabIV.Controls.Add(Me.GroupBox12)
        Me.TabIV.Controls.Add(Me.Lsave_Printing2)
        Me.TabIV.Controls.Add(Me.GroupBox8)
        Me.TabIV.Controls.Add(Me.GroupBox9)
        Me.TabIV.Location = New System.Drawing.Point(4, 28)
        Me.TabIV.Name = "TabIV"
        Me.TabIV.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIV.Size = New System.Drawing.Size(715, 392)
        Me.TabIV.TabIndex = 1
        Me.TabIV.Text = "ใบส่งของ"
        Me.TabIV.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Cprinter_list2)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(702, 70)
        Me.GroupBox12.TabIndex = 43
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "เลือกเครื่องพิมพ์"
        '
        'Cprinter_list2
        '
        Me.Cprinter_list2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cprinter_list2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprinter_list2.FormattingEnabled = True
        Me.Cprinter_list2.Location = New System.Drawing.Point(21, 31)
        Me.Cprinter_list2.Name = "Cprinter_list2"
        Me.Cprinter_list2.Size = New System.Drawing.Size(667, 24)
        Me.Cprinter_list2.TabIndex = 38
        '
        'Lsave_Printing2
        '
        Me.Lsave_Printing2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave_Printing2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lsave_Printing2.Location = New System.Drawing.Point(15, 360)
        Me.Lsave_Printing2.Name = "Lsave_Printing2"
        Me.Lsave_Printing2.Size = New System.Drawing.Size(693, 27)
        Me.Lsave_Printing2.TabIndex = 42
        Me.Lsave_Printing2.TabStop = True
        Me.Lsave_Printing2.Text = "บันทึกการตั้งค่าใบส่งของ"
        Me.Lsave_Printing2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Rslip80_2)
        Me.GroupBox8.Controls.Add(Me.Rslip58_2)
        Me.GroupBox8.Controls.Add(Me.Rpaper3_2)
        Me.GroupBox8.Controls.Add(Me.Rpaper2_2)
        Me.GroupBox8.Controls.Add(Me.Rpaper1_2)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(293, 260)
        Me.GroupBox8.TabIndex = 40
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ขนาดกระดาษ"
        '
        'Rslip80_2
        '
        Me.Rslip80_2.AutoSize = True
        Me.Rslip80_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip80_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip80_2.Location = New System.Drawing.Point(21, 132)
        Me.Rslip80_2.Name = "Rslip80_2"
        Me.Rslip80_2.Size = New System.Drawing.Size(237, 20)
        Me.Rslip80_2.TabIndex = 4
        Me.Rslip80_2.Text = "กระดาษหน้ากว้าง 80 มม. (Slip Printer)"
        Me.Rslip80_2.UseVisualStyleBackColor = True
        '
        'Rslip58_2
        '
        Me.Rslip58_2.AutoSize = True
        Me.Rslip58_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip58_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip58_2.Location = New System.Drawing.Point(21, 106)
        Me.Rslip58_2.Name = "Rslip58_2"
        Me.Rslip58_2.Size = New System.Drawing.Size(237, 20)
        Me.Rslip58_2.TabIndex = 3
        Me.Rslip58_2.TabStop = True
        Me.Rslip58_2.Text = "กระดาษหน้ากว้าง 58 มม. (Slip Printer)"
        Me.Rslip58_2.UseVisualStyleBackColor = True
        '
        'Rpaper3_2
        '
        Me.Rpaper3_2.AutoSize = True
        Me.Rpaper3_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper3_2.Location = New System.Drawing.Point(21, 80)
        Me.Rpaper3_2.Name = "Rpaper3_2"
        Me.Rpaper3_2.Size = New System.Drawing.Size(161, 20)
        Me.Rpaper3_2.TabIndex = 2
        Me.Rpaper3_2.TabStop = True
        Me.Rpaper3_2.Text = "กระดาษต่อเนื่อง 9"" x 11"""
        Me.Rpaper3_2.UseVisualStyleBackColor = True
        '
        'Rpaper2_2
        '
        Me.Rpaper2_2.AutoSize = True
        Me.Rpaper2_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper2_2.Location = New System.Drawing.Point(21, 54)
        Me.Rpaper2_2.Name = "Rpaper2_2"
        Me.Rpaper2_2.Size = New System.Drawing.Size(165, 20)
        Me.Rpaper2_2.TabIndex = 1
        Me.Rpaper2_2.TabStop = True
        Me.Rpaper2_2.Text = "กระดาษต่อเนื่อง 9"" x 5.5"""
        Me.Rpaper2_2.UseVisualStyleBackColor = True
        '
        'Rpaper1_2
        '
        Me.Rpaper1_2.AutoSize = True
        Me.Rpaper1_2.Checked = True
        Me.Rpaper1_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper1_2.Location = New System.Drawing.Point(21, 28)
        Me.Rpaper1_2.Name = "Rpaper1_2"
        Me.Rpaper1_2.Size = New System.Drawing.Size(183, 20)
        Me.Rpaper1_2.TabIndex = 0
        Me.Rpaper1_2.TabStop = True
        Me.Rpaper1_2.Text = "กระดาษ A4 (210 x 297 มม.)"
        Me.Rpaper1_2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Ccopy_type2)
        Me.GroupBox9.Controls.Add(Me.Cprint_preview2)
        Me.GroupBox9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(305, 91)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(403, 260)
        Me.GroupBox9.TabIndex = 41
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "รูปแบบการพิมพ์"
        '
        'Ccopy_type2
        '
        Me.Ccopy_type2.AutoSize = True
        Me.Ccopy_type2.BackColor = System.Drawing.Color.Transparent
        Me.Ccopy_type2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ccopy_type2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Ccopy_type2.Location = New System.Drawing.Point(21, 28)
        Me.Ccopy_type2.Name = "Ccopy_type2"
        Me.Ccopy_type2.Size = New System.Drawing.Size(125, 20)
        Me.Ccopy_type2.TabIndex = 28
        Me.Ccopy_type2.Text = "พิมพ์สำเนาเอกสาร"
        Me.Ccopy_type2.UseVisualStyleBackColor = False
        '
        'Cprint_preview2
        '
        Me.Cprint_preview2.AutoSize = True
        Me.Cprint_preview2.BackColor = System.Drawing.Color.Transparent
        Me.Cprint_preview2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprint_preview2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Cprint_preview2.Location = New System.Drawing.Point(21, 54)
        Me.Cprint_preview2.Name = "Cprint_preview2"
        Me.Cprint_preview2.Size = New System.Drawing.Size(149, 20)
        Me.Cprint_preview2.TabIndex = 36
        Me.Cprint_preview2.Text = "แสดงตัวอย่างก่อนพิมพ์"
        Me.Cprint_preview2.UseVisualStyleBackColor = False
        '
        'TabTI
        '
        Me.TabTI.Controls.Add(Me.GroupBox13)
        Me.TabTI.Controls.Add(Me.Lsave_Printing3)
        Me.TabTI.Controls.Add(Me.GroupBox10)
        Me.TabTI.Controls.Add(Me.GroupBox11)
        Me.TabTI.Location = New System.Drawing.Point(4, 28)
        Me.TabTI.Name = "TabTI"
        Me.TabTI.Size = New System.Drawing.Size(715, 392)
        Me.TabTI.TabIndex = 2
        Me.TabTI.Text = "ใบกำกับภาษี"
        Me.TabTI.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Cprinter_list3)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(702, 70)
        Me.GroupBox13.TabIndex = 43
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "เลือกเครื่องพิมพ์"
        '
        'Cprinter_list3
        '
        Me.Cprinter_list3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cprinter_list3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprinter_list3.FormattingEnabled = True
        Me.Cprinter_list3.Location = New System.Drawing.Point(21, 31)
        Me.Cprinter_list3.Name = "Cprinter_list3"
        Me.Cprinter_list3.Size = New System.Drawing.Size(667, 24)
        Me.Cprinter_list3.TabIndex = 38
        '
        'Lsave_Printing3
        '
        Me.Lsave_Printing3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave_Printing3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lsave_Printing3.Location = New System.Drawing.Point(-1, 359)
        Me.Lsave_Printing3.Name = "Lsave_Printing3"
        Me.Lsave_Printing3.Size = New System.Drawing.Size(709, 27)
        Me.Lsave_Printing3.TabIndex = 42
        Me.Lsave_Printing3.TabStop = True
        Me.Lsave_Printing3.Text = "บันทึกการตั้งค่าใบกำกับภาษี"
        Me.Lsave_Printing3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Rslip80_3)
        Me.GroupBox10.Controls.Add(Me.Rslip58_3)
        Me.GroupBox10.Controls.Add(Me.Rpaper3_3)
        Me.GroupBox10.Controls.Add(Me.Rpaper2_3)
        Me.GroupBox10.Controls.Add(Me.Rpaper1_3)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(293, 260)
        Me.GroupBox10.TabIndex = 40
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "ขนาดกระดาษ"
        '
        'Rslip80_3
        '
        Me.Rslip80_3.AutoSize = True
        Me.Rslip80_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip80_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip80_3.Location = New System.Drawing.Point(21, 132)
        Me.Rslip80_3.Name = "Rslip80_3"
        Me.Rslip80_3.Size = New System.Drawing.Size(237, 20)
        Me.Rslip80_3.TabIndex = 4
        Me.Rslip80_3.Text = "กระดาษหน้ากว้าง 80 มม. (Slip Printer)"
        Me.Rslip80_3.UseVisualStyleBackColor = True
        '
        'Rslip58_3
        '
        Me.Rslip58_3.AutoSize = True
        Me.Rslip58_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rslip58_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rslip58_3.Location = New System.Drawing.Point(21, 106)
        Me.Rslip58_3.Name = "Rslip58_3"
        Me.Rslip58_3.Size = New System.Drawing.Size(237, 20)
        Me.Rslip58_3.TabIndex = 3
        Me.Rslip58_3.TabStop = True
        Me.Rslip58_3.Text = "กระดาษหน้ากว้าง 58 มม. (Slip Printer)"
        Me.Rslip58_3.UseVisualStyleBackColor = True
        '
        'Rpaper3_3
        '
        Me.Rpaper3_3.AutoSize = True
        Me.Rpaper3_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper3_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper3_3.Location = New System.Drawing.Point(21, 80)
        Me.Rpaper3_3.Name = "Rpaper3_3"
        Me.Rpaper3_3.Size = New System.Drawing.Size(161, 20)
        Me.Rpaper3_3.TabIndex = 2
        Me.Rpaper3_3.TabStop = True
        Me.Rpaper3_3.Text = "กระดาษต่อเนื่อง 9"" x 11"""
        Me.Rpaper3_3.UseVisualStyleBackColor = True
        '
        'Rpaper2_3
        '
        Me.Rpaper2_3.AutoSize = True
        Me.Rpaper2_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper2_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper2_3.Location = New System.Drawing.Point(21, 54)
        Me.Rpaper2_3.Name = "Rpaper2_3"
        Me.Rpaper2_3.Size = New System.Drawing.Size(165, 20)
        Me.Rpaper2_3.TabIndex = 1
        Me.Rpaper2_3.TabStop = True
        Me.Rpaper2_3.Text = "กระดาษต่อเนื่อง 9"" x 5.5"""
        Me.Rpaper2_3.UseVisualStyleBackColor = True
        '
        'Rpaper1_3
        '
        Me.Rpaper1_3.AutoSize = True
        Me.Rpaper1_3.Checked = True
        Me.Rpaper1_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rpaper1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rpaper1_3.Location = New System.Drawing.Point(21, 28)
        Me.Rpaper1_3.Name = "Rpaper1_3"
        Me.Rpaper1_3.Size = New System.Drawing.Size(183, 20)
        Me.Rpaper1_3.TabIndex = 0
        Me.Rpaper1_3.TabStop = True
        Me.Rpaper1_3.Text = "กระดาษ A4 (210 x 297 มม.)"
        Me.Rpaper1_3.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Ccopy_type3)
        Me.GroupBox11.Controls.Add(Me.Cprint_preview3)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(305, 91)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(403, 260)
        Me.GroupBox11.TabIndex = 41
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "รูปแบบการพิมพ์"
        '
        'Ccopy_type3
        '
        Me.Ccopy_type3.AutoSize = True
        Me.Ccopy_type3.BackColor = System.Drawing.Color.Transparent
        Me.Ccopy_type3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ccopy_type3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Ccopy_type3.Location = New System.Drawing.Point(21, 28)
        Me.Ccopy_type3.Name = "Ccopy_type3"
        Me.Ccopy_type3.Size = New System.Drawing.Size(125, 20)
        Me.Ccopy_type3.TabIndex = 28
        Me.Ccopy_type3.Text = "พิมพ์สำเนาเอกสาร"
        Me.Ccopy_type3.UseVisualStyleBackColor = False
        '
        'Cprint_preview3
        '
        Me.Cprint_preview3.AutoSize = True
        Me.Cprint_preview3.BackColor = System.Drawing.Color.Transparent
        Me.Cprint_preview3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cprint_preview3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Cprint_preview3.Location = New System.Drawing.Point(21, 54)
        Me.Cprint_preview3.Name = "Cprint_preview3"
        Me.Cprint_preview3.Size = New System.Drawing.Size(149, 20)
        Me.Cprint_preview3.TabIndex = 36
        Me.Cprint_preview3.Text = "แสดงตัวอย่างก่อนพิมพ์"
        Me.Cprint_preview3.UseVisualStyleBackColor = False
        '
        'GBOXcashdrawer
        '
        Me.GBOXcashdrawer.Controls.Add(Me.Lsave_CashDrawer)
        Me.GBOXcashdrawer.Controls.Add(Me.Rcash)
        Me.GBOXcashdrawer.Controls.Add(Me.GroupBoxCach)
        Me.GBOXcashdrawer.Controls.Add(Me.Rnocash)
        Me.GBOXcashdrawer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GBOXcashdrawer.Location = New System.Drawing.Point(727, 28)
        Me.GBOXcashdrawer.Name = "GBOXcashdrawer"
        Me.GBOXcashdrawer.Size = New System.Drawing.Size(267, 220)
        Me.GBOXcashdrawer.TabIndex = 38
        Me.GBOXcashdrawer.TabStop = False
        Me.GBOXcashdrawer.Text = "ลิ้นชักเก็บเงิน"
        '
        'Lsave_CashDrawer
        '
        Me.Lsave_CashDrawer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave_CashDrawer.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lsave_CashDrawer.Location = New System.Drawing.Point(159, 26)
        Me.Lsave_CashDrawer.Name = "Lsave_CashDrawer"
        Me.Lsave_CashDrawer.Size = New System.Drawing.Size(71, 16)
        Me.Lsave_CashDrawer.TabIndex = 41
        Me.Lsave_CashDrawer.TabStop = True
        Me.Lsave_CashDrawer.Text = "บันทึกการตั้งค่าลิ้นชักเก็บเงิน"
        Me.Lsave_CashDrawer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lsave_CashDrawer.Visible = False
        '
        'Rcash
        '
        Me.Rcash.AutoSize = True
        Me.Rcash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rcash.Location = New System.Drawing.Point(16, 53)
        Me.Rcash.Name = "Rcash"
        Me.Rcash.Size = New System.Drawing.Size(110, 20)
        Me.Rcash.TabIndex = 3
        Me.Rcash.TabStop = True
        Me.Rcash.Text = "ใช้ลิ้นชักเก็บเงิน"
        Me.Rcash.UseVisualStyleBackColor = True
        '
        'GroupBoxCach
        '
        Me.GroupBoxCach.Controls.Add(Me.Label45)
        Me.GroupBoxCach.Controls.Add(Me.CusbPortName)
        Me.GroupBoxCach.Controls.Add(Me.Rusbport)
        Me.GroupBoxCach.Controls.Add(Me.LtestOpenCDW)
        Me.GroupBoxCach.Controls.Add(Me.CcomPortName)
        Me.GroupBoxCach.Controls.Add(Me.RcomPort)
        Me.GroupBoxCach.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBoxCach.Location = New System.Drawing.Point(5, 55)
        Me.GroupBoxCach.Name = "GroupBoxCach"
        Me.GroupBoxCach.Size = New System.Drawing.Size(258, 159)
        Me.GroupBoxCach.TabIndex = 2
        Me.GroupBoxCach.TabStop = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(6, 116)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(219, 39)
        Me.Label45.TabIndex = 41
        Me.Label45.Text = "* ถ้าลิ้นชักเก็บเงินต่อจากเครื่องพิมพ์สลิป" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   ให้ตั้งค่าที่เครื่องพิมพ์สลิป"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CusbPortName
        '
        Me.CusbPortName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CusbPortName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CusbPortName.FormattingEnabled = True
        Me.CusbPortName.Location = New System.Drawing.Point(129, 57)
        Me.CusbPortName.Name = "CusbPortName"
        Me.CusbPortName.Size = New System.Drawing.Size(120, 24)
        Me.CusbPortName.TabIndex = 40
        Me.CusbPortName.Visible = False
        '
        'Rusbport
        '
        Me.Rusbport.AutoSize = True
        Me.Rusbport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rusbport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rusbport.Location = New System.Drawing.Point(27, 60)
        Me.Rusbport.Name = "Rusbport"
        Me.Rusbport.Size = New System.Drawing.Size(76, 20)
        Me.Rusbport.TabIndex = 39
        Me.Rusbport.TabStop = True
        Me.Rusbport.Text = "USB Port"
        Me.Rusbport.UseVisualStyleBackColor = True
        Me.Rusbport.Visible = False
        '
        'LtestOpenCDW
        '
        Me.LtestOpenCDW.AutoSize = True
        Me.LtestOpenCDW.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LtestOpenCDW.Location = New System.Drawing.Point(115, 88)
        Me.LtestOpenCDW.Name = "LtestOpenCDW"
        Me.LtestOpenCDW.Size = New System.Drawing.Size(139, 16)
        Me.LtestOpenCDW.TabIndex = 38
        Me.LtestOpenCDW.TabStop = True
        Me.LtestOpenCDW.Text = "ทดสอบเปิดลิ้นชักเก็บเงิน"
        Me.LtestOpenCDW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CcomPortName
        '
        Me.CcomPortName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CcomPortName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CcomPortName.FormattingEnabled = True
        Me.CcomPortName.Location = New System.Drawing.Point(129, 27)
        Me.CcomPortName.Name = "CcomPortName"
        Me.CcomPortName.Size = New System.Drawing.Size(120, 24)
        Me.CcomPortName.TabIndex = 37
        '
        'RcomPort
        '
        Me.RcomPort.AutoSize = True
        Me.RcomPort.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RcomPort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.RcomPort.Location = New System.Drawing.Point(27, 30)
        Me.RcomPort.Name = "RcomPort"
        Me.RcomPort.Size = New System.Drawing.Size(80, 20)
        Me.RcomPort.TabIndex = 36
        Me.RcomPort.TabStop = True
        Me.RcomPort.Text = "COM Port"
        Me.RcomPort.UseVisualStyleBackColor = True
        '
        'Rnocash
        '
        Me.Rnocash.AutoSize = True
        Me.Rnocash.Checked = True
        Me.Rnocash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rnocash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rnocash.Location = New System.Drawing.Point(16, 29)
        Me.Rnocash.Name = "Rnocash"
        Me.Rnocash.Size = New System.Drawing.Size(125, 20)
        Me.Rnocash.TabIndex = 1
        Me.Rnocash.TabStop = True
        Me.Rnocash.Text = "ไม่ใช้ลิ้นชักเก็บเงิน"
        Me.Rnocash.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1001, 468)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " หมายเหตุท้ายบิล  "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(746, 72)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "คำอธิบาย"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.Location = New System.Drawing.Point(18, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(722, 32)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPageSALE)
        Me.TabControl2.Controls.Add(Me.TabPageIV)
        Me.TabControl2.Controls.Add(Me.TabPageTI)
        Me.TabControl2.Controls.Add(Me.TabPagePO)
        Me.TabControl2.Controls.Add(Me.TabPageRP)
        Me.TabControl2.Controls.Add(Me.TabPageBI)
        Me.TabControl2.Controls.Add(Me.TabPageQU)
        Me.TabControl2.ItemSize = New System.Drawing.Size(96, 24)
        Me.TabControl2.Location = New System.Drawing.Point(4, 84)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(749, 381)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl2.TabIndex = 28
        '
        'TabPageSALE
        '
        Me.TabPageSALE.Controls.Add(Me.PicSALE)
        Me.TabPageSALE.Controls.Add(Me.BsaveSALE)
        Me.TabPageSALE.Controls.Add(Me.TSALE1)
        Me.TabPageSALE.Controls.Add(Me.TSALE2)
        Me.TabPageSALE.Controls.Add(Me.Label31)
        Me.TabPageSALE.Controls.Add(Me.Label32)
        Me.TabPageSALE.Controls.Add(Me.TSALE3)
        Me.TabPageSALE.Location = New System.Drawing.Point(4, 28)
        Me.TabPageSALE.Name = "TabPageSALE"
        Me.TabPageSALE.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSALE.Size = New System.Drawing.Size(741, 349)
        Me.TabPageSALE.TabIndex = 0
        Me.TabPageSALE.Text = " ใบเสร็จรับเงิน  "
        Me.TabPageSALE.UseVisualStyleBackColor = True
        '
        'PicSALE
        '
        Me.PicSALE.BackgroundImage = My.Resources.Resources._true
        Me.PicSALE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicSALE.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicSALE.FlatAppearance.BorderSize = 0
        Me.PicSALE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicSALE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicSALE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSALE.Location = New System.Drawing.Point(14, 26)
        Me.PicSALE.Name = "PicSALE"
        Me.PicSALE.Size = New System.Drawing.Size(16, 16)
        Me.PicSALE.TabIndex = 82
        Me.PicSALE.UseVisualStyleBackColor = True
        Me.PicSALE.Visible = False
        '
        'BsaveSALE
        '
        Me.BsaveSALE.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveSALE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveSALE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveSALE.FlatAppearance.BorderSize = 0
        Me.BsaveSALE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveSALE.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveSALE.ForeColor = System.Drawing.Color.White
        Me.BsaveSALE.Location = New System.Drawing.Point(388, 144)
        Me.BsaveSALE.Name = "BsaveSALE"
        Me.BsaveSALE.Size = New System.Drawing.Size(130, 28)
        Me.BsaveSALE.TabIndex = 90
        Me.BsaveSALE.Text = "บันทึกหมายเหตุ"
        Me.BsaveSALE.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveSALE.UseVisualStyleBackColor = False
        '
        'TSALE1
        '
        Me.TSALE1.BackColor = System.Drawing.Color.White
        Me.TSALE1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TSALE1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TSALE1.Location = New System.Drawing.Point(26, 55)
        Me.TSALE1.MaxLength = 120
        Me.TSALE1.Name = "TSALE1"
        Me.TSALE1.Size = New System.Drawing.Size(492, 22)
        Me.TSALE1.TabIndex = 0
        '
        'TSALE2
        '
        Me.TSALE2.BackColor = System.Drawing.Color.White
        Me.TSALE2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TSALE2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TSALE2.Location = New System.Drawing.Point(26, 76)
        Me.TSALE2.MaxLength = 120
        Me.TSALE2.Name = "TSALE2"
        Me.TSALE2.Size = New System.Drawing.Size(492, 22)
        Me.TSALE2.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(30, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 16)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "ใบเสร็จรับเงิน"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Silver
        Me.Label32.Location = New System.Drawing.Point(15, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(617, 16)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TSALE3
        '
        Me.TSALE3.BackColor = System.Drawing.Color.White
        Me.TSALE3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TSALE3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TSALE3.Location = New System.Drawing.Point(26, 97)
        Me.TSALE3.MaxLength = 120
        Me.TSALE3.Name = "TSALE3"
        Me.TSALE3.Size = New System.Drawing.Size(492, 22)
        Me.TSALE3.TabIndex = 2
        '
        'TabPageIV
        '
        Me.TabPageIV.Controls.Add(Me.PicIV)
        Me.TabPageIV.Controls.Add(Me.BsaveIV)
        Me.TabPageIV.Controls.Add(Me.TIV1)
        Me.TabPageIV.Controls.Add(Me.TIV2)
        Me.TabPageIV.Controls.Add(Me.Label41)
        Me.TabPageIV.Controls.Add(Me.Label42)
        Me.TabPageIV.Controls.Add(Me.TIV3)
        Me.TabPageIV.Location = New System.Drawing.Point(4, 28)
        Me.TabPageIV.Name = "TabPageIV"
        Me.TabPageIV.Size = New System.Drawing.Size(741, 349)
        Me.TabPageIV.TabIndex = 3
        Me.TabPageIV.Text = " ใบส่งของ  "
        Me.TabPageIV.UseVisualStyleBackColor = True
        '
        'PicIV
        '
        Me.PicIV.BackgroundImage = My.Resources.Resources._true
        Me.PicIV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicIV.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicIV.FlatAppearance.BorderSize = 0
        Me.PicIV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicIV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicIV.Location = New System.Drawing.Point(14, 26)
        Me.PicIV.Name = "PicIV"
        Me.PicIV.Size = New System.Drawing.Size(16, 16)
        Me.PicIV.TabIndex = 85
        Me.PicIV.UseVisualStyleBackColor = True
        Me.PicIV.Visible = False
        '
        'BsaveIV
        '
        Me.BsaveIV.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveIV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveIV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveIV.FlatAppearance.BorderSize = 0
        Me.BsaveIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveIV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveIV.ForeColor = System.Drawing.Color.White
        Me.BsaveIV.Location = New System.Drawing.Point(388, 144)
        Me.BsaveIV.Name = "BsaveIV"
        Me.BsaveIV.Size = New System.Drawing.Size(130, 28)
        Me.BsaveIV.TabIndex = 93
        Me.BsaveIV.Text = "บันทึกหมายเหตุ"
        Me.BsaveIV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveIV.UseVisualStyleBackColor = False
        '
        'TIV1
        '
        Me.TIV1.BackColor = System.Drawing.Color.White
        Me.TIV1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TIV1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TIV1.Location = New System.Drawing.Point(26, 55)
        Me.TIV1.MaxLength = 120
        Me.TIV1.Name = "TIV1"
        Me.TIV1.Size = New System.Drawing.Size(492, 22)
        Me.TIV1.TabIndex = 40
        '
        'TIV2
        '
        Me.TIV2.BackColor = System.Drawing.Color.White
        Me.TIV2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TIV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TIV2.Location = New System.Drawing.Point(26, 76)
        Me.TIV2.MaxLength = 120
        Me.TIV2.Name = "TIV2"
        Me.TIV2.Size = New System.Drawing.Size(492, 22)
        Me.TIV2.TabIndex = 41
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(30, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 16)
        Me.Label41.TabIndex = 43
        Me.Label41.Text = "ใบส่งของ"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Silver
        Me.Label42.Location = New System.Drawing.Point(15, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(617, 16)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIV3
        '
        Me.TIV3.BackColor = System.Drawing.Color.White
        Me.TIV3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TIV3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TIV3.Location = New System.Drawing.Point(26, 97)
        Me.TIV3.MaxLength = 120
        Me.TIV3.Name = "TIV3"
        Me.TIV3.Size = New System.Drawing.Size(492, 22)
        Me.TIV3.TabIndex = 42
        '
        'TabPageTI
        '
        Me.TabPageTI.Controls.Add(Me.Panel1)
        Me.TabPageTI.Location = New System.Drawing.Point(4, 28)
        Me.TabPageTI.Name = "TabPageTI"
        Me.TabPageTI.Size = New System.Drawing.Size(741, 349)
        Me.TabPageTI.TabIndex = 4
        Me.TabPageTI.Text = " ใบกำกับภาษี  "
        Me.TabPageTI.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PicTIIVBI)
        Me.Panel1.Controls.Add(Me.PicTI)
        Me.Panel1.Controls.Add(Me.PicTIIV)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.TTI1)
        Me.Panel1.Controls.Add(Me.TTI2)
        Me.Panel1.Controls.Add(Me.TTIIVBI1)
        Me.Panel1.Controls.Add(Me.TTI3)
        Me.Panel1.Controls.Add(Me.TTIIVBI2)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.TTIIVBI3)
        Me.Panel1.Controls.Add(Me.BsaveTIIVBI)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.BsaveTI)
        Me.Panel1.Controls.Add(Me.TTIIV1)
        Me.Panel1.Controls.Add(Me.BsaveTIIV)
        Me.Panel1.Controls.Add(Me.TTIIV2)
        Me.Panel1.Controls.Add(Me.TTIIV3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(741, 349)
        Me.Panel1.TabIndex = 109
        '
        'PicTIIVBI
        '
        Me.PicTIIVBI.BackgroundImage = My.Resources.Resources._true
        Me.PicTIIVBI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicTIIVBI.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicTIIVBI.FlatAppearance.BorderSize = 0
        Me.PicTIIVBI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicTIIVBI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicTIIVBI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicTIIVBI.Location = New System.Drawing.Point(14, 254)
        Me.PicTIIVBI.Name = "PicTIIVBI"
        Me.PicTIIVBI.Size = New System.Drawing.Size(16, 16)
        Me.PicTIIVBI.TabIndex = 107
        Me.PicTIIVBI.UseVisualStyleBackColor = True
        Me.PicTIIVBI.Visible = False
        '
        'PicTI
        '
        Me.PicTI.BackgroundImage = My.Resources.Resources._true
        Me.PicTI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicTI.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicTI.FlatAppearance.BorderSize = 0
        Me.PicTI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicTI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicTI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicTI.Location = New System.Drawing.Point(14, 26)
        Me.PicTI.Name = "PicTI"
        Me.PicTI.Size = New System.Drawing.Size(16, 16)
        Me.PicTI.TabIndex = 86
        Me.PicTI.UseVisualStyleBackColor = True
        Me.PicTI.Visible = False
        '
        'PicTIIV
        '
        Me.PicTIIV.BackgroundImage = My.Resources.Resources._true
        Me.PicTIIV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicTIIV.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicTIIV.FlatAppearance.BorderSize = 0
        Me.PicTIIV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicTIIV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicTIIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicTIIV.Location = New System.Drawing.Point(14, 141)
        Me.PicTIIV.Name = "PicTIIV"
        Me.PicTIIV.Size = New System.Drawing.Size(16, 16)
        Me.PicTIIV.TabIndex = 100
        Me.PicTIIV.UseVisualStyleBackColor = True
        Me.PicTIIV.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(30, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 16)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "ใบกำกับภาษี"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(30, 139)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(131, 16)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "ใบกำกับภาษี/ใบส่งของ"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTI1
        '
        Me.TTI1.BackColor = System.Drawing.Color.White
        Me.TTI1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTI1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTI1.Location = New System.Drawing.Point(26, 55)
        Me.TTI1.MaxLength = 120
        Me.TTI1.Name = "TTI1"
        Me.TTI1.Size = New System.Drawing.Size(492, 22)
        Me.TTI1.TabIndex = 45
        '
        'TTI2
        '
        Me.TTI2.BackColor = System.Drawing.Color.White
        Me.TTI2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTI2.Location = New System.Drawing.Point(26, 76)
        Me.TTI2.MaxLength = 120
        Me.TTI2.Name = "TTI2"
        Me.TTI2.Size = New System.Drawing.Size(492, 22)
        Me.TTI2.TabIndex = 46
        '
        'TTIIVBI1
        '
        Me.TTIIVBI1.BackColor = System.Drawing.Color.White
        Me.TTIIVBI1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIVBI1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIVBI1.Location = New System.Drawing.Point(26, 281)
        Me.TTIIVBI1.MaxLength = 120
        Me.TTIIVBI1.Name = "TTIIVBI1"
        Me.TTIIVBI1.Size = New System.Drawing.Size(492, 22)
        Me.TTIIVBI1.TabIndex = 102
        '
        'TTI3
        '
        Me.TTI3.BackColor = System.Drawing.Color.White
        Me.TTI3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTI3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTI3.Location = New System.Drawing.Point(26, 97)
        Me.TTI3.MaxLength = 120
        Me.TTI3.Name = "TTI3"
        Me.TTI3.Size = New System.Drawing.Size(492, 22)
        Me.TTI3.TabIndex = 47
        '
        'TTIIVBI2
        '
        Me.TTIIVBI2.BackColor = System.Drawing.Color.White
        Me.TTIIVBI2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIVBI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIVBI2.Location = New System.Drawing.Point(26, 302)
        Me.TTIIVBI2.MaxLength = 120
        Me.TTIIVBI2.Name = "TTIIVBI2"
        Me.TTIIVBI2.Size = New System.Drawing.Size(492, 22)
        Me.TTIIVBI2.TabIndex = 103
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Silver
        Me.Label40.Location = New System.Drawing.Point(15, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(617, 16)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(30, 252)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(187, 16)
        Me.Label48.TabIndex = 105
        Me.Label48.Text = "ใบกำกับภาษี/ใบส่งของ/ใบแจ้งหนี้"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTIIVBI3
        '
        Me.TTIIVBI3.BackColor = System.Drawing.Color.White
        Me.TTIIVBI3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIVBI3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIVBI3.Location = New System.Drawing.Point(26, 323)
        Me.TTIIVBI3.MaxLength = 120
        Me.TTIIVBI3.Name = "TTIIVBI3"
        Me.TTIIVBI3.Size = New System.Drawing.Size(492, 22)
        Me.TTIIVBI3.TabIndex = 104
        '
        'BsaveTIIVBI
        '
        Me.BsaveTIIVBI.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveTIIVBI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveTIIVBI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveTIIVBI.FlatAppearance.BorderSize = 0
        Me.BsaveTIIVBI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveTIIVBI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveTIIVBI.ForeColor = System.Drawing.Color.White
        Me.BsaveTIIVBI.Location = New System.Drawing.Point(524, 323)
        Me.BsaveTIIVBI.Name = "BsaveTIIVBI"
        Me.BsaveTIIVBI.Size = New System.Drawing.Size(130, 22)
        Me.BsaveTIIVBI.TabIndex = 108
        Me.BsaveTIIVBI.Text = "บันทึกหมายเหตุ"
        Me.BsaveTIIVBI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveTIIVBI.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Silver
        Me.Label47.Location = New System.Drawing.Point(15, 135)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(617, 16)
        Me.Label47.TabIndex = 99
        Me.Label47.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Silver
        Me.Label49.Location = New System.Drawing.Point(15, 248)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(617, 16)
        Me.Label49.TabIndex = 106
        Me.Label49.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BsaveTI
        '
        Me.BsaveTI.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveTI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveTI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveTI.FlatAppearance.BorderSize = 0
        Me.BsaveTI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveTI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveTI.ForeColor = System.Drawing.Color.White
        Me.BsaveTI.Location = New System.Drawing.Point(524, 97)
        Me.BsaveTI.Name = "BsaveTI"
        Me.BsaveTI.Size = New System.Drawing.Size(130, 22)
        Me.BsaveTI.TabIndex = 94
        Me.BsaveTI.Text = "บันทึกหมายเหตุ"
        Me.BsaveTI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveTI.UseVisualStyleBackColor = False
        '
        'TTIIV1
        '
        Me.TTIIV1.BackColor = System.Drawing.Color.White
        Me.TTIIV1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIV1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIV1.Location = New System.Drawing.Point(26, 168)
        Me.TTIIV1.MaxLength = 120
        Me.TTIIV1.Name = "TTIIV1"
        Me.TTIIV1.Size = New System.Drawing.Size(492, 22)
        Me.TTIIV1.TabIndex = 95
        '
        'BsaveTIIV
        '
        Me.BsaveTIIV.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveTIIV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveTIIV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveTIIV.FlatAppearance.BorderSize = 0
        Me.BsaveTIIV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveTIIV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveTIIV.ForeColor = System.Drawing.Color.White
        Me.BsaveTIIV.Location = New System.Drawing.Point(524, 210)
        Me.BsaveTIIV.Name = "BsaveTIIV"
        Me.BsaveTIIV.Size = New System.Drawing.Size(130, 22)
        Me.BsaveTIIV.TabIndex = 101
        Me.BsaveTIIV.Text = "บันทึกหมายเหตุ"
        Me.BsaveTIIV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveTIIV.UseVisualStyleBackColor = False
        '
        'TTIIV2
        '
        Me.TTIIV2.BackColor = System.Drawing.Color.White
        Me.TTIIV2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIV2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIV2.Location = New System.Drawing.Point(26, 189)
        Me.TTIIV2.MaxLength = 120
        Me.TTIIV2.Name = "TTIIV2"
        Me.TTIIV2.Size = New System.Drawing.Size(492, 22)
        Me.TTIIV2.TabIndex = 96
        '
        'TTIIV3
        '
        Me.TTIIV3.BackColor = System.Drawing.Color.White
        Me.TTIIV3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTIIV3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TTIIV3.Location = New System.Drawing.Point(26, 210)
        Me.TTIIV3.MaxLength = 120
        Me.TTIIV3.Name = "TTIIV3"
        Me.TTIIV3.Size = New System.Drawing.Size(492, 22)
        Me.TTIIV3.TabIndex = 97
        '
        'TabPagePO
        '
        Me.TabPagePO.Controls.Add(Me.PicPO)
        Me.TabPagePO.Controls.Add(Me.BsavePO)
        Me.TabPagePO.Controls.Add(Me.TPO1)
        Me.TabPagePO.Controls.Add(Me.TPO2)
        Me.TabPagePO.Controls.Add(Me.Label33)
        Me.TabPagePO.Controls.Add(Me.Label34)
        Me.TabPagePO.Controls.Add(Me.TPO3)
        Me.TabPagePO.Location = New System.Drawing.Point(4, 28)
        Me.TabPagePO.Name = "TabPagePO"
        Me.TabPagePO.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePO.Size = New System.Drawing.Size(741, 349)
        Me.TabPagePO.TabIndex = 1
        Me.TabPagePO.Text = " ใบสั่งซื้อ  "
        Me.TabPagePO.UseVisualStyleBackColor = True
        '
        'PicPO
        '
        Me.PicPO.BackgroundImage = My.Resources.Resources._true
        Me.PicPO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicPO.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicPO.FlatAppearance.BorderSize = 0
        Me.PicPO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicPO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicPO.Location = New System.Drawing.Point(14, 26)
        Me.PicPO.Name = "PicPO"
        Me.PicPO.Size = New System.Drawing.Size(16, 16)
        Me.PicPO.TabIndex = 83
        Me.PicPO.UseVisualStyleBackColor = True
        Me.PicPO.Visible = False
        '
        'BsavePO
        '
        Me.BsavePO.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsavePO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsavePO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsavePO.FlatAppearance.BorderSize = 0
        Me.BsavePO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsavePO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsavePO.ForeColor = System.Drawing.Color.White
        Me.BsavePO.Location = New System.Drawing.Point(388, 144)
        Me.BsavePO.Name = "BsavePO"
        Me.BsavePO.Size = New System.Drawing.Size(130, 28)
        Me.BsavePO.TabIndex = 91
        Me.BsavePO.Text = "บันทึกหมายเหตุ"
        Me.BsavePO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsavePO.UseVisualStyleBackColor = False
        '
        'TPO1
        '
        Me.TPO1.BackColor = System.Drawing.Color.White
        Me.TPO1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TPO1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TPO1.Location = New System.Drawing.Point(26, 55)
        Me.TPO1.MaxLength = 120
        Me.TPO1.Name = "TPO1"
        Me.TPO1.Size = New System.Drawing.Size(492, 22)
        Me.TPO1.TabIndex = 30
        '
        'TPO2
        '
        Me.TPO2.BackColor = System.Drawing.Color.White
        Me.TPO2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TPO2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TPO2.Location = New System.Drawing.Point(26, 76)
        Me.TPO2.MaxLength = 120
        Me.TPO2.Name = "TPO2"
        Me.TPO2.Size = New System.Drawing.Size(492, 22)
        Me.TPO2.TabIndex = 31
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(30, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 16)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "ใบสั่งซื้อ"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Silver
        Me.Label34.Location = New System.Drawing.Point(15, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(617, 16)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TPO3
        '
        Me.TPO3.BackColor = System.Drawing.Color.White
        Me.TPO3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TPO3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TPO3.Location = New System.Drawing.Point(26, 97)
        Me.TPO3.MaxLength = 120
        Me.TPO3.Name = "TPO3"
        Me.TPO3.Size = New System.Drawing.Size(492, 22)
        Me.TPO3.TabIndex = 32
        '
        'TabPageRP
        '
        Me.TabPageRP.Controls.Add(Me.PicRP)
        Me.TabPageRP.Controls.Add(Me.BsaveRP)
        Me.TabPageRP.Controls.Add(Me.TRP1)
        Me.TabPageRP.Controls.Add(Me.TRP2)
        Me.TabPageRP.Controls.Add(Me.Label35)
        Me.TabPageRP.Controls.Add(Me.Label36)
        Me.TabPageRP.Controls.Add(Me.TRP3)
        Me.TabPageRP.Location = New System.Drawing.Point(4, 28)
        Me.TabPageRP.Name = "TabPageRP"
        Me.TabPageRP.Size = New System.Drawing.Size(741, 349)
        Me.TabPageRP.TabIndex = 2
        Me.TabPageRP.Text = " ใบรับสินค้า  "
        Me.TabPageRP.UseVisualStyleBackColor = True
        '
        'PicRP
        '
        Me.PicRP.BackgroundImage = My.Resources.Resources._true
        Me.PicRP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicRP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicRP.FlatAppearance.BorderSize = 0
        Me.PicRP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicRP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicRP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicRP.Location = New System.Drawing.Point(14, 26)
        Me.PicRP.Name = "PicRP"
        Me.PicRP.Size = New System.Drawing.Size(16, 16)
        Me.PicRP.TabIndex = 84
        Me.PicRP.UseVisualStyleBackColor = True
        Me.PicRP.Visible = False
        '
        'BsaveRP
        '
        Me.BsaveRP.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveRP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveRP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveRP.FlatAppearance.BorderSize = 0
        Me.BsaveRP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveRP.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveRP.ForeColor = System.Drawing.Color.White
        Me.BsaveRP.Location = New System.Drawing.Point(388, 144)
        Me.BsaveRP.Name = "BsaveRP"
        Me.BsaveRP.Size = New System.Drawing.Size(130, 28)
        Me.BsaveRP.TabIndex = 92
        Me.BsaveRP.Text = "บันทึกหมายเหตุ"
        Me.BsaveRP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveRP.UseVisualStyleBackColor = False
        '
        'TRP1
        '
        Me.TRP1.BackColor = System.Drawing.Color.White
        Me.TRP1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TRP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TRP1.Location = New System.Drawing.Point(26, 55)
        Me.TRP1.MaxLength = 120
        Me.TRP1.Name = "TRP1"
        Me.TRP1.Size = New System.Drawing.Size(492, 22)
        Me.TRP1.TabIndex = 35
        '
        'TRP2
        '
        Me.TRP2.BackColor = System.Drawing.Color.White
        Me.TRP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TRP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TRP2.Location = New System.Drawing.Point(26, 76)
        Me.TRP2.MaxLength = 120
        Me.TRP2.Name = "TRP2"
        Me.TRP2.Size = New System.Drawing.Size(492, 22)
        Me.TRP2.TabIndex = 36
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(30, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 16)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "ใบรับสินค้า"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Silver
        Me.Label36.Location = New System.Drawing.Point(15, 22)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(617, 16)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TRP3
        '
        Me.TRP3.BackColor = System.Drawing.Color.White
        Me.TRP3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TRP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TRP3.Location = New System.Drawing.Point(26, 97)
        Me.TRP3.MaxLength = 120
        Me.TRP3.Name = "TRP3"
        Me.TRP3.Size = New System.Drawing.Size(492, 22)
        Me.TRP3.TabIndex = 37
        '
        'TabPageBI
        '
        Me.TabPageBI.Controls.Add(Me.PicBI)
        Me.TabPageBI.Controls.Add(Me.BsaveBI)
        Me.TabPageBI.Controls.Add(Me.TBI1)
        Me.TabPageBI.Controls.Add(Me.TBI2)
        Me.TabPageBI.Controls.Add(Me.Label37)
        Me.TabPageBI.Controls.Add(Me.Label38)
        Me.TabPageBI.Controls.Add(Me.TBI3)
        Me.TabPageBI.Location = New System.Drawing.Point(4, 28)
        Me.TabPageBI.Name = "TabPageBI"
        Me.TabPageBI.Size = New System.Drawing.Size(741, 349)
        Me.TabPageBI.TabIndex = 5
        Me.TabPageBI.Text = " ใบวางบิล  "
        Me.TabPageBI.UseVisualStyleBackColor = True
        '
        'PicBI
        '
        Me.PicBI.BackgroundImage = My.Resources.Resources._true
        Me.PicBI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicBI.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicBI.FlatAppearance.BorderSize = 0
        Me.PicBI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicBI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicBI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBI.Location = New System.Drawing.Point(14, 26)
        Me.PicBI.Name = "PicBI"
        Me.PicBI.Size = New System.Drawing.Size(16, 16)
        Me.PicBI.TabIndex = 87
        Me.PicBI.UseVisualStyleBackColor = True
        Me.PicBI.Visible = False
        '
        'BsaveBI
        '
        Me.BsaveBI.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveBI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveBI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveBI.FlatAppearance.BorderSize = 0
        Me.BsaveBI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveBI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveBI.ForeColor = System.Drawing.Color.White
        Me.BsaveBI.Location = New System.Drawing.Point(388, 144)
        Me.BsaveBI.Name = "BsaveBI"
        Me.BsaveBI.Size = New System.Drawing.Size(130, 28)
        Me.BsaveBI.TabIndex = 95
        Me.BsaveBI.Text = "บันทึกหมายเหตุ"
        Me.BsaveBI.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveBI.UseVisualStyleBackColor = False
        '
        'TBI1
        '
        Me.TBI1.BackColor = System.Drawing.Color.White
        Me.TBI1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBI1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TBI1.Location = New System.Drawing.Point(26, 55)
        Me.TBI1.MaxLength = 120
        Me.TBI1.Name = "TBI1"
        Me.TBI1.Size = New System.Drawing.Size(492, 22)
        Me.TBI1.TabIndex = 50
        '
        'TBI2
        '
        Me.TBI2.BackColor = System.Drawing.Color.White
        Me.TBI2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TBI2.Location = New System.Drawing.Point(26, 76)
        Me.TBI2.MaxLength = 120
        Me.TBI2.Name = "TBI2"
        Me.TBI2.Size = New System.Drawing.Size(492, 22)
        Me.TBI2.TabIndex = 51
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(30, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 16)
        Me.Label37.TabIndex = 53
        Me.Label37.Text = "ใบวางบิล"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Silver
        Me.Label38.Location = New System.Drawing.Point(15, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(617, 16)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TBI3
        '
        Me.TBI3.BackColor = System.Drawing.Color.White
        Me.TBI3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TBI3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TBI3.Location = New System.Drawing.Point(26, 97)
        Me.TBI3.MaxLength = 120
        Me.TBI3.Name = "TBI3"
        Me.TBI3.Size = New System.Drawing.Size(492, 22)
        Me.TBI3.TabIndex = 52
        '
        'TabPageQU
        '
        Me.TabPageQU.Controls.Add(Me.PicQU)
        Me.TabPageQU.Controls.Add(Me.BsaveQU)
        Me.TabPageQU.Controls.Add(Me.TQU1)
        Me.TabPageQU.Controls.Add(Me.TQU2)
        Me.TabPageQU.Controls.Add(Me.Label43)
        Me.TabPageQU.Controls.Add(Me.Label44)
        Me.TabPageQU.Controls.Add(Me.TQU3)
        Me.TabPageQU.Location = New System.Drawing.Point(4, 28)
        Me.TabPageQU.Name = "TabPageQU"
        Me.TabPageQU.Size = New System.Drawing.Size(741, 349)
        Me.TabPageQU.TabIndex = 6
        Me.TabPageQU.Text = " ใบเสนอราคา  "
        Me.TabPageQU.UseVisualStyleBackColor = True
        '
        'PicQU
        '
        Me.PicQU.BackgroundImage = My.Resources.Resources._true
        Me.PicQU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQU.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PicQU.FlatAppearance.BorderSize = 0
        Me.PicQU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.PicQU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.PicQU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicQU.Location = New System.Drawing.Point(14, 26)
        Me.PicQU.Name = "PicQU"
        Me.PicQU.Size = New System.Drawing.Size(16, 16)
        Me.PicQU.TabIndex = 88
        Me.PicQU.UseVisualStyleBackColor = True
        Me.PicQU.Visible = False
        '
        'BsaveQU
        '
        Me.BsaveQU.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.BsaveQU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveQU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveQU.FlatAppearance.BorderSize = 0
        Me.BsaveQU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveQU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BsaveQU.ForeColor = System.Drawing.Color.White
        Me.BsaveQU.Location = New System.Drawing.Point(388, 144)
        Me.BsaveQU.Name = "BsaveQU"
        Me.BsaveQU.Size = New System.Drawing.Size(130, 28)
        Me.BsaveQU.TabIndex = 96
        Me.BsaveQU.Text = "บันทึกหมายเหตุ"
        Me.BsaveQU.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveQU.UseVisualStyleBackColor = False
        '
        'TQU1
        '
        Me.TQU1.BackColor = System.Drawing.Color.White
        Me.TQU1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TQU1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TQU1.Location = New System.Drawing.Point(26, 55)
        Me.TQU1.MaxLength = 120
        Me.TQU1.Name = "TQU1"
        Me.TQU1.Size = New System.Drawing.Size(492, 22)
        Me.TQU1.TabIndex = 55
        '
        'TQU2
        '
        Me.TQU2.BackColor = System.Drawing.Color.White
        Me.TQU2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TQU2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TQU2.Location = New System.Drawing.Point(26, 76)
        Me.TQU2.MaxLength = 120
        Me.TQU2.Name = "TQU2"
        Me.TQU2.Size = New System.Drawing.Size(492, 22)
        Me.TQU2.TabIndex = 56
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(30, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(76, 16)
        Me.Label43.TabIndex = 58
        Me.Label43.Text = "ใบเสนอราคา"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Silver
        Me.Label44.Location = New System.Drawing.Point(15, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(617, 16)
        Me.Label44.TabIndex = 59
        Me.Label44.Text = "_______________________________________________________________________________" &
    "________"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TQU3
        '
        Me.TQU3.BackColor = System.Drawing.Color.White
        Me.TQU3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TQU3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TQU3.Location = New System.Drawing.Point(26, 97)
        Me.TQU3.MaxLength = 120
        Me.TQU3.Name = "TQU3"
        Me.TQU3.Size = New System.Drawing.Size(492, 22)
        Me.TQU3.TabIndex = 57
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1009, 48)
        Me.ToolStrip1.TabIndex = 29
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(118, 45)
        Me.ToolStripLabel1.Text = "ตั้งค่าระบบ"
        '
        'PrnDlg
        '
        Me.PrnDlg.UseEXDialog = True
        '
        'PrnPreDlg
        '
        Me.PrnPreDlg.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrnPreDlg.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrnPreDlg.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrnPreDlg.Enabled = True
        Me.PrnPreDlg.Icon = CType(resources.GetObject("PrnPreDlg.Icon"), System.Drawing.Icon)
        Me.PrnPreDlg.Name = "PrnPreDlg"
        Me.PrnPreDlg.Visible = False
        '
        'frmDatashop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1009, 592)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Bedit)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmDatashop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.picboxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GBOXcusdisplay.ResumeLayout(False)
        Me.GBOXcusdisplay.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabSALE.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PtestPrintSlip.ResumeLayout(False)
        Me.PtestPrintSlip.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PprintSlip.ResumeLayout(False)
        Me.PprintSlip.PerformLayout()
        CType(Me.TrackBarRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabIV.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabTI.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GBOXcashdrawer.ResumeLayout(False)
        Me.GBOXcashdrawer.PerformLayout()
        Me.GroupBoxCach.ResumeLayout(False)
        Me.GroupBoxCach.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPageSALE.ResumeLayout(False)
        Me.TabPageSALE.PerformLayout()
        Me.TabPageIV.ResumeLayout(False)
        Me.TabPageIV.PerformLayout()
        Me.TabPageTI.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPagePO.ResumeLayout(False)
        Me.TabPagePO.PerformLayout()
        Me.TabPageRP.ResumeLayout(False)
        Me.TabPageRP.PerformLayout()
        Me.TabPageBI.ResumeLayout(False)
        Me.TabPageBI.PerformLayout()
        Me.TabPageQU.ResumeLayout(False)
        Me.TabPageQU.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
