Partial Class frmSale
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSale))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpdate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tcus_name = New System.Windows.Forms.TextBox()
        Me.Tcus_id = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tuser = New System.Windows.Forms.TextBox()
        Me.Rcash = New System.Windows.Forms.RadioButton()
        Me.Rcredit = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tcredit = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Tcus_tax_id = New System.Windows.Forms.TextBox()
        Me.Tcus_fax = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Tcus_credit_day = New System.Windows.Forms.TextBox()
        Me.Tcus_tel = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Tcus_address2 = New System.Windows.Forms.TextBox()
        Me.Tcus_address1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BScus = New System.Windows.Forms.Button()
        Me.Tprice = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Ttime = New System.Windows.Forms.TextBox()
        Me.dgvSale = New System.Windows.Forms.DataGridView()
        Me.Ccode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctype_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cserial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cpricesum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chave = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccostsum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Csn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cpromotion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpromoStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMS_sale = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_pro_name = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_price = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_price1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_price2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_price3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_price4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_serial = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tdis_rate = New System.Windows.Forms.TextBox()
        Me.Tvat = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Ttotal = New System.Windows.Forms.TextBox()
        Me.Tdis_del = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Tsum_row = New System.Windows.Forms.TextBox()
        Me.dgvSale2 = New System.Windows.Forms.DataGridView()
        Me.RvatOut = New System.Windows.Forms.RadioButton()
        Me.RvatIn = New System.Windows.Forms.RadioButton()
        Me.Tvat_rate = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbox_printdate = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TTI = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TIV = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dtpdue_date = New System.Windows.Forms.DateTimePicker()
        Me.Rtransfer = New System.Windows.Forms.RadioButton()
        Me.Rcheque = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cbox_remark = New System.Windows.Forms.CheckBox()
        Me.Tre1 = New System.Windows.Forms.TextBox()
        Me.Tre2 = New System.Windows.Forms.TextBox()
        Me.Tre3 = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BbillBreakList = New System.Windows.Forms.Button()
        Me.BbillBreak = New System.Windows.Forms.Button()
        Me.Bopen = New System.Windows.Forms.Button()
        Me.Bbrowse_pro = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Bclose = New System.Windows.Forms.Button()
        Me.dis_type = New System.Windows.Forms.ComboBox()
        Me.Tdis = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument()
        Me.PrnDlg = New System.Windows.Forms.PrintDialog()
        Me.PrnPreDlg = New System.Windows.Forms.PrintPreviewDialog()
        Me.Pprint2 = New System.Windows.Forms.Panel()
        Me.BprintTax = New System.Windows.Forms.Button()
        Me.Ctopic_bill_vat = New System.Windows.Forms.ComboBox()
        Me.Bclose_panel2 = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Pprint1 = New System.Windows.Forms.Panel()
        Me.bttnprintSend = New System.Windows.Forms.Button()
        Me.bttnprintReceipt = New System.Windows.Forms.Button()
        Me.Bopen_Panel2 = New System.Windows.Forms.Button()
        Me.Lsave_vat = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tbarcode = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LproductPrice = New System.Windows.Forms.Label()
        Me.LproductName = New System.Windows.Forms.Label()
        Me.BSerial_input = New System.Windows.Forms.Button()
        Me.BCodeUnit_input = New System.Windows.Forms.Button()
        Me.SerialPortCusDisplay = New System.IO.Ports.SerialPort(Me.components)
        Me.TimerCusDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.PmultiQty = New System.Windows.Forms.Panel()
        Me.LalertQty = New System.Windows.Forms.Label()
        Me.BclosePMultiQty = New System.Windows.Forms.Button()
        Me.TbarcodeMultiQty = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TmultiQty = New System.Windows.Forms.TextBox()
        Me.PanelQtyWarning = New System.Windows.Forms.Panel()
        Me.LtitleQtyWarning = New System.Windows.Forms.Label()
        Me.PanelBodyPanelQtyWarning = New System.Windows.Forms.Panel()
        Me.LiconQtyWarning = New System.Windows.Forms.Label()
        Me.BcloseQtyWarning = New System.Windows.Forms.Button()
        Me.LmsgQtyWarning = New System.Windows.Forms.Label()
        Me.Lqtyunit = New System.Windows.Forms.Label()
        Me.BopenCashD = New System.Windows.Forms.Button()
        Me.PanelProduct = New System.Windows.Forms.Panel()
        Me.SearchBar = New System.Windows.Forms.Panel()
        Me.BrefreshProduct = New System.Windows.Forms.Button()
        Me.Pcode_name = New System.Windows.Forms.TextBox()
        Me.LtopicPanelProduct = New System.Windows.Forms.Label()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.Bcal = New System.Windows.Forms.Button()
        Me.BshowPproduct = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_sale.SuspendLayout()
        CType(Me.dgvSale2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pprint2.SuspendLayout()
        Me.Pprint1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PmultiQty.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelQtyWarning.SuspendLayout()
        Me.PanelBodyPanelQtyWarning.SuspendLayout()
        Me.PanelProduct.SuspendLayout()
        Me.SearchBar.SuspendLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "วันที่ขาย"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpdate
        '
        Me.dtpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpdate.Location = New System.Drawing.Point(130, 94)
        Me.dtpdate.Name = "dtpdate"
        Me.dtpdate.Size = New System.Drawing.Size(156, 23)
        Me.dtpdate.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "ชื่อลูกค้า"
        '
        'Tcus_name
        '
        Me.Tcus_name.BackColor = System.Drawing.Color.White
        Me.Tcus_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_name.Location = New System.Drawing.Point(136, 30)
        Me.Tcus_name.Name = "Tcus_name"
        Me.Tcus_name.ReadOnly = True
        Me.Tcus_name.Size = New System.Drawing.Size(287, 23)
        Me.Tcus_name.TabIndex = 21
        '
        'Tcus_id
        '
        Me.Tcus_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tcus_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_id.Location = New System.Drawing.Point(81, 30)
        Me.Tcus_id.Name = "Tcus_id"
        Me.Tcus_id.ReadOnly = True
        Me.Tcus_id.Size = New System.Drawing.Size(56, 23)
        Me.Tcus_id.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(7, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "เลขที่การขาย"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tid
        '
        Me.Tid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tid.BackColor = System.Drawing.Color.White
        Me.Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tid.Location = New System.Drawing.Point(130, 16)
        Me.Tid.MaxLength = 13
        Me.Tid.Name = "Tid"
        Me.Tid.ReadOnly = True
        Me.Tid.Size = New System.Drawing.Size(156, 23)
        Me.Tid.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "พนักงานขาย"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tuser
        '
        Me.Tuser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tuser.BackColor = System.Drawing.Color.White
        Me.Tuser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tuser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tuser.Location = New System.Drawing.Point(130, 120)
        Me.Tuser.MaxLength = 30
        Me.Tuser.Name = "Tuser"
        Me.Tuser.ReadOnly = True
        Me.Tuser.Size = New System.Drawing.Size(156, 23)
        Me.Tuser.TabIndex = 27
        '
        'Rcash
        '
        Me.Rcash.AutoSize = True
        Me.Rcash.BackColor = System.Drawing.Color.Transparent
        Me.Rcash.Checked = True
        Me.Rcash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rcash.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rcash.ForeColor = System.Drawing.Color.Black
        Me.Rcash.Location = New System.Drawing.Point(6, 8)
        Me.Rcash.Name = "Rcash"
        Me.Rcash.Size = New System.Drawing.Size(60, 20)
        Me.Rcash.TabIndex = 0
        Me.Rcash.TabStop = True
        Me.Rcash.Text = "เงินสด"
        Me.Rcash.UseVisualStyleBackColor = False
        '
        'Rcredit
        '
        Me.Rcredit.AutoSize = True
        Me.Rcredit.BackColor = System.Drawing.Color.Transparent
        Me.Rcredit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rcredit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rcredit.ForeColor = System.Drawing.Color.Black
        Me.Rcredit.Location = New System.Drawing.Point(6, 40)
        Me.Rcredit.Name = "Rcredit"
        Me.Rcredit.Size = New System.Drawing.Size(64, 20)
        Me.Rcredit.TabIndex = 1
        Me.Rcredit.Text = "เงินเชื่อ"
        Me.Rcredit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(464, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 16)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "ยอดค้างชำระ"
        '
        'Tcredit
        '
        Me.Tcredit.BackColor = System.Drawing.Color.White
        Me.Tcredit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcredit.ForeColor = System.Drawing.Color.Red
        Me.Tcredit.Location = New System.Drawing.Point(556, 30)
        Me.Tcredit.Name = "Tcredit"
        Me.Tcredit.ReadOnly = True
        Me.Tcredit.Size = New System.Drawing.Size(136, 23)
        Me.Tcredit.TabIndex = 255
        Me.Tcredit.Text = "0.00"
        Me.Tcredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Tcus_tax_id)
        Me.GroupBox1.Controls.Add(Me.Tcus_fax)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Tcus_credit_day)
        Me.GroupBox1.Controls.Add(Me.Tcus_tel)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Tcus_address2)
        Me.GroupBox1.Controls.Add(Me.Tcus_address1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.BScus)
        Me.GroupBox1.Controls.Add(Me.Tcus_id)
        Me.GroupBox1.Controls.Add(Me.Tcus_name)
        Me.GroupBox1.Controls.Add(Me.Tprice)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Tcredit)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(702, 150)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลลูกค้า"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(464, 62)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(141, 16)
        Me.Label27.TabIndex = 274
        Me.Label27.Text = "เลขประจำตัวผู้เสียภาษี"
        Me.Label27.Visible = False
        '
        'Tcus_tax_id
        '
        Me.Tcus_tax_id.BackColor = System.Drawing.Color.White
        Me.Tcus_tax_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_tax_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcus_tax_id.Location = New System.Drawing.Point(467, 79)
        Me.Tcus_tax_id.MaxLength = 25
        Me.Tcus_tax_id.Name = "Tcus_tax_id"
        Me.Tcus_tax_id.Size = New System.Drawing.Size(139, 23)
        Me.Tcus_tax_id.TabIndex = 273
        Me.Tcus_tax_id.Visible = False
        '
        'Tcus_fax
        '
        Me.Tcus_fax.BackColor = System.Drawing.Color.White
        Me.Tcus_fax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_fax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_fax.Location = New System.Drawing.Point(310, 110)
        Me.Tcus_fax.MaxLength = 70
        Me.Tcus_fax.Name = "Tcus_fax"
        Me.Tcus_fax.ReadOnly = True
        Me.Tcus_fax.Size = New System.Drawing.Size(145, 23)
        Me.Tcus_fax.TabIndex = 271
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(248, 116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 14)
        Me.Label24.TabIndex = 272
        Me.Label24.Text = "โทรสาร"
        '
        'Tcus_credit_day
        '
        Me.Tcus_credit_day.BackColor = System.Drawing.Color.White
        Me.Tcus_credit_day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_credit_day.Location = New System.Drawing.Point(629, 79)
        Me.Tcus_credit_day.MaxLength = 13
        Me.Tcus_credit_day.Name = "Tcus_credit_day"
        Me.Tcus_credit_day.Size = New System.Drawing.Size(56, 23)
        Me.Tcus_credit_day.TabIndex = 266
        Me.Tcus_credit_day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tcus_credit_day.Visible = False
        '
        'Tcus_tel
        '
        Me.Tcus_tel.BackColor = System.Drawing.Color.White
        Me.Tcus_tel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_tel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_tel.Location = New System.Drawing.Point(81, 110)
        Me.Tcus_tel.MaxLength = 70
        Me.Tcus_tel.Name = "Tcus_tel"
        Me.Tcus_tel.ReadOnly = True
        Me.Tcus_tel.Size = New System.Drawing.Size(148, 23)
        Me.Tcus_tel.TabIndex = 269
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(4, 116)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 16)
        Me.Label23.TabIndex = 270
        Me.Label23.Text = "โทรศัพท์"
        '
        'Tcus_address2
        '
        Me.Tcus_address2.BackColor = System.Drawing.Color.White
        Me.Tcus_address2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_address2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_address2.Location = New System.Drawing.Point(81, 82)
        Me.Tcus_address2.MaxLength = 70
        Me.Tcus_address2.Name = "Tcus_address2"
        Me.Tcus_address2.ReadOnly = True
        Me.Tcus_address2.Size = New System.Drawing.Size(374, 23)
        Me.Tcus_address2.TabIndex = 268
        '
        'Tcus_address1
        '
        Me.Tcus_address1.BackColor = System.Drawing.Color.White
        Me.Tcus_address1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_address1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_address1.Location = New System.Drawing.Point(81, 60)
        Me.Tcus_address1.MaxLength = 70
        Me.Tcus_address1.Name = "Tcus_address1"
        Me.Tcus_address1.ReadOnly = True
        Me.Tcus_address1.Size = New System.Drawing.Size(374, 23)
        Me.Tcus_address1.TabIndex = 266
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(4, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 267
        Me.Label9.Text = "ที่อยู่"
        '
        'BScus
        '
        Me.BScus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BScus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BScus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BScus.Enabled = False
        Me.BScus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BScus.FlatAppearance.BorderSize = 0
        Me.BScus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BScus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BScus.ForeColor = System.Drawing.Color.White
        Me.BScus.Location = New System.Drawing.Point(423, 30)
        Me.BScus.Name = "BScus"
        Me.BScus.Size = New System.Drawing.Size(32, 23)
        Me.BScus.TabIndex = 20
        Me.BScus.Text = "..."
        Me.BScus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BScus, "แสดงรายชื่อลูกค้า")
        Me.BScus.UseVisualStyleBackColor = False
        '
        'Tprice
        '
        Me.Tprice.BackColor = System.Drawing.Color.White
        Me.Tprice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tprice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tprice.FormattingEnabled = True
        Me.Tprice.Location = New System.Drawing.Point(556, 108)
        Me.Tprice.Name = "Tprice"
        Me.Tprice.Size = New System.Drawing.Size(136, 24)
        Me.Tprice.TabIndex = 260
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(464, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 16)
        Me.Label8.TabIndex = 259
        Me.Label8.Text = "ระดับราคาขาย"
        '
        'Ttime
        '
        Me.Ttime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ttime.BackColor = System.Drawing.Color.White
        Me.Ttime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttime.Location = New System.Drawing.Point(229, 94)
        Me.Ttime.MaxLength = 10
        Me.Ttime.Name = "Ttime"
        Me.Ttime.ReadOnly = True
        Me.Ttime.Size = New System.Drawing.Size(52, 23)
        Me.Ttime.TabIndex = 258
        Me.Ttime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgvSale
        '
        Me.dgvSale.AllowUserToAddRows = False
        Me.dgvSale.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvSale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvSale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSale.BackgroundColor = System.Drawing.Color.White
        Me.dgvSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSale.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSale.ColumnHeadersHeight = 28
        Me.dgvSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ccode, Me.Ctype_name, Me.Cname, Me.Cserial, Me.Cqty, Me.Cunit, Me.Cprice, Me.Cdiscount, Me.Cpricesum, Me.Chave, Me.Ccost, Me.Ccostsum, Me.Csn, Me.Cpromotion, Me.CpromoStatus})
        Me.dgvSale.ContextMenuStrip = Me.CMS_sale
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvSale.EnableHeadersVisualStyles = False
        Me.dgvSale.GridColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.dgvSale.Location = New System.Drawing.Point(2, 201)
        Me.dgvSale.Name = "dgvSale"
        Me.dgvSale.RowHeadersVisible = False
        Me.dgvSale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvSale.Size = New System.Drawing.Size(1002, 156)
        Me.dgvSale.StandardTab = True
        Me.dgvSale.TabIndex = 7
        '
        'Ccode
        '
        Me.Ccode.FillWeight = 70.0!
        Me.Ccode.HeaderText = "รหัสสินค้า"
        Me.Ccode.MaxInputLength = 25
        Me.Ccode.Name = "Ccode"
        Me.Ccode.ReadOnly = True
        Me.Ccode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Ctype_name
        '
        Me.Ctype_name.FillWeight = 80.0!
        Me.Ctype_name.HeaderText = "ประเภทสินค้า"
        Me.Ctype_name.MaxInputLength = 60
        Me.Ctype_name.Name = "Ctype_name"
        Me.Ctype_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ctype_name.Visible = False
        '
        'Cname
        '
        Me.Cname.FillWeight = 200.0!
        Me.Cname.HeaderText = "ชื่อสินค้า"
        Me.Cname.MaxInputLength = 80
        Me.Cname.Name = "Cname"
        Me.Cname.ReadOnly = True
        Me.Cname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cserial
        '
        Me.Cserial.HeaderText = "Serial Number"
        Me.Cserial.MaxInputLength = 50
        Me.Cserial.Name = "Cserial"
        Me.Cserial.ReadOnly = True
        Me.Cserial.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cserial.Visible = False
        '
        'Cqty
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cqty.DefaultCellStyle = DataGridViewCellStyle4
        Me.Cqty.FillWeight = 40.0!
        Me.Cqty.HeaderText = "จำนวน"
        Me.Cqty.MaxInputLength = 7
        Me.Cqty.Name = "Cqty"
        Me.Cqty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cunit
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cunit.DefaultCellStyle = DataGridViewCellStyle5
        Me.Cunit.FillWeight = 50.0!
        Me.Cunit.HeaderText = "หน่วยนับ"
        Me.Cunit.MaxInputLength = 12
        Me.Cunit.Name = "Cunit"
        Me.Cunit.ReadOnly = True
        Me.Cunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cprice
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.Cprice.DefaultCellStyle = DataGridViewCellStyle6
        Me.Cprice.FillWeight = 60.0!
        Me.Cprice.HeaderText = "หน่วยละ"
        Me.Cprice.MaxInputLength = 10
        Me.Cprice.Name = "Cprice"
        Me.Cprice.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Cprice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cdiscount
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0.00"
        Me.Cdiscount.DefaultCellStyle = DataGridViewCellStyle7
        Me.Cdiscount.FillWeight = 60.0!
        Me.Cdiscount.HeaderText = "ส่วนลด/หน่วย"
        Me.Cdiscount.MaxInputLength = 10
        Me.Cdiscount.Name = "Cdiscount"
        Me.Cdiscount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cpricesum
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Cpricesum.DefaultCellStyle = DataGridViewCellStyle8
        Me.Cpricesum.FillWeight = 60.0!
        Me.Cpricesum.HeaderText = "จำนวนเงิน"
        Me.Cpricesum.MaxInputLength = 10
        Me.Cpricesum.Name = "Cpricesum"
        Me.Cpricesum.ReadOnly = True
        Me.Cpricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Chave
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Chave.DefaultCellStyle = DataGridViewCellStyle9
        Me.Chave.HeaderText = "จำนวนที่มี"
        Me.Chave.MaxInputLength = 7
        Me.Chave.Name = "Chave"
        Me.Chave.ReadOnly = True
        Me.Chave.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Chave.Visible = False
        '
        'Ccost
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Ccost.DefaultCellStyle = DataGridViewCellStyle10
        Me.Ccost.FillWeight = 60.0!
        Me.Ccost.HeaderText = "ราคาต้นทุน"
        Me.Ccost.MaxInputLength = 10
        Me.Ccost.Name = "Ccost"
        Me.Ccost.ReadOnly = True
        Me.Ccost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ccost.Visible = False
        '
        'Ccostsum
        '
        Me.Ccostsum.FillWeight = 60.0!
        Me.Ccostsum.HeaderText = "ต้นทุนรวม"
        Me.Ccostsum.Name = "Ccostsum"
        Me.Ccostsum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ccostsum.Visible = False
        '
        'Csn
        '
        Me.Csn.HeaderText = "Serial Number"
        Me.Csn.Name = "Csn"
        Me.Csn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Csn.Visible = False
        '
        'Cpromotion
        '
        Me.Cpromotion.FillWeight = 40.0!
        Me.Cpromotion.HeaderText = "Promotion"
        Me.Cpromotion.Name = "Cpromotion"
        Me.Cpromotion.ReadOnly = True
        Me.Cpromotion.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cpromotion.Visible = False
        '
        'CpromoStatus
        '
        Me.CpromoStatus.FillWeight = 20.0!
        Me.CpromoStatus.HeaderText = "promoStatus"
        Me.CpromoStatus.Name = "CpromoStatus"
        Me.CpromoStatus.ReadOnly = True
        Me.CpromoStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CpromoStatus.Visible = False
        '
        'CMS_sale
        '
        Me.CMS_sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_sale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_pro_name, Me.ToolStripSeparator1, Me.CMS_price, Me.CMS_price1, Me.CMS_price2, Me.CMS_price3, Me.CMS_price4, Me.ToolStripSeparator3, Me.CMS_serial, Me.ToolStripSeparator2, Me.CMS_del})
        Me.CMS_sale.Name = "CMS_product"
        Me.CMS_sale.Size = New System.Drawing.Size(156, 198)
        '
        'CMS_pro_name
        '
        Me.CMS_pro_name.Enabled = False
        Me.CMS_pro_name.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_pro_name.Image = My.Resources.Resources.pin_sq_right
        Me.CMS_pro_name.Name = "CMS_pro_name"
        Me.CMS_pro_name.Size = New System.Drawing.Size(155, 22)
        Me.CMS_pro_name.Text = "รายการสินค้า"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(152, 6)
        '
        'CMS_price
        '
        Me.CMS_price.Name = "CMS_price"
        Me.CMS_price.Size = New System.Drawing.Size(155, 22)
        Me.CMS_price.Text = " "
        '
        'CMS_price1
        '
        Me.CMS_price1.Name = "CMS_price1"
        Me.CMS_price1.Size = New System.Drawing.Size(155, 22)
        Me.CMS_price1.Text = " "
        '
        'CMS_price2
        '
        Me.CMS_price2.Name = "CMS_price2"
        Me.CMS_price2.Size = New System.Drawing.Size(155, 22)
        Me.CMS_price2.Text = " "
        '
        'CMS_price3
        '
        Me.CMS_price3.Name = "CMS_price3"
        Me.CMS_price3.Size = New System.Drawing.Size(155, 22)
        Me.CMS_price3.Text = " "
        '
        'CMS_price4
        '
        Me.CMS_price4.Name = "CMS_price4"
        Me.CMS_price4.Size = New System.Drawing.Size(155, 22)
        Me.CMS_price4.Text = " "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(152, 6)
        '
        'CMS_serial
        '
        Me.CMS_serial.Image = My.Resources.Resources.table_select_column
        Me.CMS_serial.Name = "CMS_serial"
        Me.CMS_serial.Size = New System.Drawing.Size(155, 22)
        Me.CMS_serial.Text = " "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(152, 6)
        '
        'CMS_del
        '
        Me.CMS_del.Image = My.Resources.Resources.deletered
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(155, 22)
        Me.CMS_del.Text = "ลบรายการ"
        '
        'Tdis_rate
        '
        Me.Tdis_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_rate.BackColor = System.Drawing.Color.White
        Me.Tdis_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_rate.Location = New System.Drawing.Point(788, 365)
        Me.Tdis_rate.Name = "Tdis_rate"
        Me.Tdis_rate.Size = New System.Drawing.Size(61, 23)
        Me.Tdis_rate.TabIndex = 270
        Me.Tdis_rate.Text = "0.00"
        Me.Tdis_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tvat
        '
        Me.Tvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat.Location = New System.Drawing.Point(901, 417)
        Me.Tvat.Name = "Tvat"
        Me.Tvat.ReadOnly = True
        Me.Tvat.Size = New System.Drawing.Size(103, 23)
        Me.Tvat.TabIndex = 272
        Me.Tvat.Text = "0.00"
        Me.Tvat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(646, 449)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 23)
        Me.Label13.TabIndex = 275
        Me.Label13.Text = "รวมเงินทั้งสิ้น:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ttotal
        '
        Me.Ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ttotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ttotal.Location = New System.Drawing.Point(788, 443)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(216, 30)
        Me.Ttotal.TabIndex = 274
        Me.Ttotal.Text = "0.00"
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tdis_del
        '
        Me.Tdis_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Tdis_del.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_del.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_del.Location = New System.Drawing.Point(960, 365)
        Me.Tdis_del.Name = "Tdis_del"
        Me.Tdis_del.ReadOnly = True
        Me.Tdis_del.Size = New System.Drawing.Size(44, 23)
        Me.Tdis_del.TabIndex = 278
        Me.Tdis_del.Text = "0.00"
        Me.Tdis_del.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(680, 398)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 16)
        Me.Label15.TabIndex = 287
        Me.Label15.Text = "ยอดคงเหลือ:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tsum_row
        '
        Me.Tsum_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tsum_row.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tsum_row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsum_row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tsum_row.Location = New System.Drawing.Point(788, 391)
        Me.Tsum_row.Name = "Tsum_row"
        Me.Tsum_row.Size = New System.Drawing.Size(216, 23)
        Me.Tsum_row.TabIndex = 286
        Me.Tsum_row.Text = "0.00"
        Me.Tsum_row.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvSale2
        '
        Me.dgvSale2.AllowUserToAddRows = False
        Me.dgvSale2.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvSale2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvSale2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvSale2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSale2.BackgroundColor = System.Drawing.Color.White
        Me.dgvSale2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSale2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(2, 4, 2, 2)
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvSale2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSale2.ContextMenuStrip = Me.CMS_sale
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale2.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSale2.EnableHeadersVisualStyles = False
        Me.dgvSale2.GridColor = System.Drawing.Color.Silver
        Me.dgvSale2.Location = New System.Drawing.Point(2, 303)
        Me.dgvSale2.Name = "dgvSale2"
        Me.dgvSale2.RowHeadersVisible = False
        Me.dgvSale2.Size = New System.Drawing.Size(97, 30)
        Me.dgvSale2.TabIndex = 291
        Me.dgvSale2.Visible = False
        '
        'RvatOut
        '
        Me.RvatOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RvatOut.AutoSize = True
        Me.RvatOut.BackColor = System.Drawing.Color.Transparent
        Me.RvatOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RvatOut.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RvatOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RvatOut.Location = New System.Drawing.Point(704, 423)
        Me.RvatOut.Name = "RvatOut"
        Me.RvatOut.Size = New System.Drawing.Size(79, 20)
        Me.RvatOut.TabIndex = 294
        Me.RvatOut.Text = "แยกภาษี:"
        Me.RvatOut.UseVisualStyleBackColor = False
        '
        'RvatIn
        '
        Me.RvatIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RvatIn.AutoSize = True
        Me.RvatIn.BackColor = System.Drawing.Color.Transparent
        Me.RvatIn.Checked = True
        Me.RvatIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RvatIn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RvatIn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RvatIn.Location = New System.Drawing.Point(628, 423)
        Me.RvatIn.Name = "RvatIn"
        Me.RvatIn.Size = New System.Drawing.Size(70, 20)
        Me.RvatIn.TabIndex = 293
        Me.RvatIn.TabStop = True
        Me.RvatIn.Text = "รวมภาษี"
        Me.RvatIn.UseVisualStyleBackColor = False
        '
        'Tvat_rate
        '
        Me.Tvat_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat_rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_rate.Location = New System.Drawing.Point(788, 417)
        Me.Tvat_rate.Name = "Tvat_rate"
        Me.Tvat_rate.Size = New System.Drawing.Size(111, 23)
        Me.Tvat_rate.TabIndex = 295
        Me.Tvat_rate.Text = "0.00"
        Me.Tvat_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.cbox_printdate)
        Me.GroupBox2.Controls.Add(Me.dtpdate)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.TTI)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TIV)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Tuser)
        Me.GroupBox2.Controls.Add(Me.Ttime)
        Me.GroupBox2.Controls.Add(Me.Tid)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(711, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(293, 150)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'cbox_printdate
        '
        Me.cbox_printdate.Checked = True
        Me.cbox_printdate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbox_printdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cbox_printdate.Image = My.Resources.Resources.printer_blue_16
        Me.cbox_printdate.Location = New System.Drawing.Point(81, 97)
        Me.cbox_printdate.Name = "cbox_printdate"
        Me.cbox_printdate.Size = New System.Drawing.Size(46, 26)
        Me.cbox_printdate.TabIndex = 264
        Me.cbox_printdate.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(7, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 16)
        Me.Label21.TabIndex = 262
        Me.Label21.Text = "เลขที่ใบกำกับภาษี"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTI
        '
        Me.TTI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TTI.BackColor = System.Drawing.Color.White
        Me.TTI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TTI.Location = New System.Drawing.Point(130, 68)
        Me.TTI.MaxLength = 13
        Me.TTI.Name = "TTI"
        Me.TTI.ReadOnly = True
        Me.TTI.Size = New System.Drawing.Size(156, 23)
        Me.TTI.TabIndex = 261
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 16)
        Me.Label4.TabIndex = 260
        Me.Label4.Text = "เลขที่ใบส่งของ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TIV
        '
        Me.TIV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TIV.BackColor = System.Drawing.Color.White
        Me.TIV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TIV.Location = New System.Drawing.Point(130, 42)
        Me.TIV.MaxLength = 13
        Me.TIV.Name = "TIV"
        Me.TIV.ReadOnly = True
        Me.TIV.Size = New System.Drawing.Size(156, 23)
        Me.TIV.TabIndex = 259
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(76, 23)
        Me.TabControl1.Location = New System.Drawing.Point(68, 361)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(549, 158)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.dtpdue_date)
        Me.TabPage1.Controls.Add(Me.Rtransfer)
        Me.TabPage1.Controls.Add(Me.Rcheque)
        Me.TabPage1.Controls.Add(Me.Rcash)
        Me.TabPage1.Controls.Add(Me.Rcredit)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabPage1.Size = New System.Drawing.Size(541, 127)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "    การชำระเงิน     "
        '
        'dtpdue_date
        '
        Me.dtpdue_date.Enabled = False
        Me.dtpdue_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpdue_date.Location = New System.Drawing.Point(111, 39)
        Me.dtpdue_date.Name = "dtpdue_date"
        Me.dtpdue_date.Size = New System.Drawing.Size(162, 23)
        Me.dtpdue_date.TabIndex = 274
        Me.dtpdue_date.Visible = False
        '
        'Rtransfer
        '
        Me.Rtransfer.AutoSize = True
        Me.Rtransfer.BackColor = System.Drawing.Color.Transparent
        Me.Rtransfer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rtransfer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rtransfer.ForeColor = System.Drawing.Color.Black
        Me.Rtransfer.Location = New System.Drawing.Point(6, 73)
        Me.Rtransfer.Name = "Rtransfer"
        Me.Rtransfer.Size = New System.Drawing.Size(66, 20)
        Me.Rtransfer.TabIndex = 2
        Me.Rtransfer.Text = "เงินโอน"
        Me.Rtransfer.UseVisualStyleBackColor = False
        '
        'Rcheque
        '
        Me.Rcheque.AutoSize = True
        Me.Rcheque.BackColor = System.Drawing.Color.Transparent
        Me.Rcheque.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rcheque.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rcheque.ForeColor = System.Drawing.Color.Black
        Me.Rcheque.Location = New System.Drawing.Point(6, 106)
        Me.Rcheque.Name = "Rcheque"
        Me.Rcheque.Size = New System.Drawing.Size(87, 20)
        Me.Rcheque.TabIndex = 3
        Me.Rcheque.Text = "เช็คธนาคาร"
        Me.Rcheque.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(23, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(515, 20)
        Me.Label26.TabIndex = 268
        Me.Label26.Text = "__________________________________________________________________________"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(23, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(515, 20)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "__________________________________________________________________________"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(23, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(515, 20)
        Me.Label25.TabIndex = 273
        Me.Label25.Text = "__________________________________________________________________________"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.cbox_remark)
        Me.TabPage2.Controls.Add(Me.Tre1)
        Me.TabPage2.Controls.Add(Me.Tre2)
        Me.TabPage2.Controls.Add(Me.Tre3)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(541, 127)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "    หมายเหตุ     "
        '
        'cbox_remark
        '
        Me.cbox_remark.AutoSize = True
        Me.cbox_remark.BackColor = System.Drawing.Color.White
        Me.cbox_remark.Enabled = False
        Me.cbox_remark.Location = New System.Drawing.Point(25, 14)
        Me.cbox_remark.Name = "cbox_remark"
        Me.cbox_remark.Size = New System.Drawing.Size(187, 20)
        Me.cbox_remark.TabIndex = 321
        Me.cbox_remark.Text = "หมายเหตุเริ่มต้น-ใบเสร็จรับเงิน"
        Me.cbox_remark.UseVisualStyleBackColor = False
        '
        'Tre1
        '
        Me.Tre1.BackColor = System.Drawing.Color.White
        Me.Tre1.Enabled = False
        Me.Tre1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre1.Location = New System.Drawing.Point(25, 40)
        Me.Tre1.MaxLength = 120
        Me.Tre1.Name = "Tre1"
        Me.Tre1.Size = New System.Drawing.Size(492, 22)
        Me.Tre1.TabIndex = 315
        '
        'Tre2
        '
        Me.Tre2.BackColor = System.Drawing.Color.White
        Me.Tre2.Enabled = False
        Me.Tre2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre2.Location = New System.Drawing.Point(25, 64)
        Me.Tre2.MaxLength = 120
        Me.Tre2.Name = "Tre2"
        Me.Tre2.Size = New System.Drawing.Size(492, 22)
        Me.Tre2.TabIndex = 317
        '
        'Tre3
        '
        Me.Tre3.BackColor = System.Drawing.Color.White
        Me.Tre3.Enabled = False
        Me.Tre3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre3.Location = New System.Drawing.Point(25, 88)
        Me.Tre3.MaxLength = 120
        Me.Tre3.Name = "Tre3"
        Me.Tre3.Size = New System.Drawing.Size(492, 22)
        Me.Tre3.TabIndex = 318
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(535, 121)
        Me.ShapeContainer1.TabIndex = 322
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Location = New System.Drawing.Point(7, 5)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(521, 112)
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "ตัวเลือกนี้คืออะไร?"
        '
        'BbillBreakList
        '
        Me.BbillBreakList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BbillBreakList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.BbillBreakList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BbillBreakList.FlatAppearance.BorderSize = 0
        Me.BbillBreakList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BbillBreakList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BbillBreakList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BbillBreakList.ForeColor = System.Drawing.Color.White
        Me.BbillBreakList.Image = My.Resources.Resources.control_list2_w
        Me.BbillBreakList.Location = New System.Drawing.Point(36, 439)
        Me.BbillBreakList.Name = "BbillBreakList"
        Me.BbillBreakList.Size = New System.Drawing.Size(30, 38)
        Me.BbillBreakList.TabIndex = 312
        Me.ToolTip1.SetToolTip(Me.BbillBreakList, "ดูรายการพักบิล")
        Me.BbillBreakList.UseVisualStyleBackColor = False
        '
        'BbillBreak
        '
        Me.BbillBreak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BbillBreak.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.BbillBreak.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BbillBreak.Enabled = False
        Me.BbillBreak.FlatAppearance.BorderSize = 0
        Me.BbillBreak.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BbillBreak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BbillBreak.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BbillBreak.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.BbillBreak.Image = My.Resources.Resources.control_circle_w
        Me.BbillBreak.Location = New System.Drawing.Point(2, 439)
        Me.BbillBreak.Name = "BbillBreak"
        Me.BbillBreak.Size = New System.Drawing.Size(32, 38)
        Me.BbillBreak.TabIndex = 311
        Me.ToolTip1.SetToolTip(Me.BbillBreak, "พักบิล")
        Me.BbillBreak.UseVisualStyleBackColor = False
        '
        'Bopen
        '
        Me.Bopen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bopen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bopen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bopen.FlatAppearance.BorderSize = 0
        Me.Bopen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bopen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bopen.ForeColor = System.Drawing.Color.White
        Me.Bopen.Image = My.Resources.Resources.add_to_cart_w32
        Me.Bopen.Location = New System.Drawing.Point(2, 361)
        Me.Bopen.Name = "Bopen"
        Me.Bopen.Size = New System.Drawing.Size(64, 76)
        Me.Bopen.TabIndex = 0
        Me.Bopen.Text = vbCrLf & "เริ่มขาย" & vbCrLf & "[F1]"
        Me.Bopen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.Bopen, "เริ่มขายสินค้า [F1]")
        Me.Bopen.UseVisualStyleBackColor = False
        '
        'Bbrowse_pro
        '
        Me.Bbrowse_pro.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Bbrowse_pro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bbrowse_pro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bbrowse_pro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Bbrowse_pro.FlatAppearance.BorderSize = 0
        Me.Bbrowse_pro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bbrowse_pro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bbrowse_pro.ForeColor = System.Drawing.Color.White
        Me.Bbrowse_pro.Image = My.Resources.Resources.search_box_24
        Me.Bbrowse_pro.Location = New System.Drawing.Point(292, 5)
        Me.Bbrowse_pro.Name = "Bbrowse_pro"
        Me.Bbrowse_pro.Size = New System.Drawing.Size(35, 27)
        Me.Bbrowse_pro.TabIndex = 261
        Me.ToolTip1.SetToolTip(Me.Bbrowse_pro, "แสดงรายการสินค้า [F2]")
        Me.Bbrowse_pro.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Barcode_32x32
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(20, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 38)
        Me.PictureBox1.TabIndex = 267
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "แสดงแถบรายการสินค้า" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(หากมีพื้นที่ว่างด้านขวา)")
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bsave.BackColor = System.Drawing.Color.Green
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Enabled = False
        Me.Bsave.FlatAppearance.BorderSize = 0
        Me.Bsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.White
        Me.Bsave.Image = My.Resources.Resources.add_to_cart_save_w32
        Me.Bsave.Location = New System.Drawing.Point(2, 361)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(64, 76)
        Me.Bsave.TabIndex = 284
        Me.Bsave.Text = vbCrLf & "บันทึก" & vbCrLf & "[F5]"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolTip1.SetToolTip(Me.Bsave, "บันทึกการขาย [F5]")
        Me.Bsave.UseVisualStyleBackColor = False
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bclose.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.Enabled = False
        Me.Bclose.FlatAppearance.BorderSize = 0
        Me.Bclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose.ForeColor = System.Drawing.Color.White
        Me.Bclose.Image = My.Resources.Resources.stop_white_24
        Me.Bclose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bclose.Location = New System.Drawing.Point(2, 479)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(64, 39)
        Me.Bclose.TabIndex = 283
        Me.Bclose.Text = "ยก" & vbCrLf & "เลิก"
        Me.Bclose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Bclose, "ยกเลิกการขาย [F8]")
        Me.Bclose.UseVisualStyleBackColor = False
        '
        'dis_type
        '
        Me.dis_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dis_type.BackColor = System.Drawing.Color.White
        Me.dis_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dis_type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dis_type.FormattingEnabled = True
        Me.dis_type.Location = New System.Drawing.Point(848, 365)
        Me.dis_type.Name = "dis_type"
        Me.dis_type.Size = New System.Drawing.Size(51, 22)
        Me.dis_type.TabIndex = 299
        '
        'Tdis
        '
        Me.Tdis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tdis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis.Location = New System.Drawing.Point(901, 365)
        Me.Tdis.Name = "Tdis"
        Me.Tdis.ReadOnly = True
        Me.Tdis.Size = New System.Drawing.Size(103, 23)
        Me.Tdis.TabIndex = 300
        Me.Tdis.Text = "0.00"
        Me.Tdis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(677, 372)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 16)
        Me.Label18.TabIndex = 303
        Me.Label18.Text = "ส่วนลดพิเศษ:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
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
        'Pprint2
        '
        Me.Pprint2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pprint2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Pprint2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pprint2.Controls.Add(Me.BprintTax)
        Me.Pprint2.Controls.Add(Me.Ctopic_bill_vat)
        Me.Pprint2.Controls.Add(Me.Bclose_panel2)
        Me.Pprint2.Controls.Add(Me.Label30)
        Me.Pprint2.Location = New System.Drawing.Point(623, 478)
        Me.Pprint2.Name = "Pprint2"
        Me.Pprint2.Size = New System.Drawing.Size(381, 40)
        Me.Pprint2.TabIndex = 309
        '
        'BprintTax
        '
        Me.BprintTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BprintTax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BprintTax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BprintTax.FlatAppearance.BorderSize = 0
        Me.BprintTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BprintTax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BprintTax.ForeColor = System.Drawing.Color.White
        Me.BprintTax.Image = My.Resources.Resources.printer_white_24
        Me.BprintTax.Location = New System.Drawing.Point(317, 0)
        Me.BprintTax.Name = "BprintTax"
        Me.BprintTax.Size = New System.Drawing.Size(34, 40)
        Me.BprintTax.TabIndex = 318
        Me.BprintTax.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BprintTax.UseVisualStyleBackColor = False
        '
        'Ctopic_bill_vat
        '
        Me.Ctopic_bill_vat.BackColor = System.Drawing.Color.White
        Me.Ctopic_bill_vat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ctopic_bill_vat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ctopic_bill_vat.FormattingEnabled = True
        Me.Ctopic_bill_vat.Location = New System.Drawing.Point(116, 8)
        Me.Ctopic_bill_vat.Name = "Ctopic_bill_vat"
        Me.Ctopic_bill_vat.Size = New System.Drawing.Size(197, 24)
        Me.Ctopic_bill_vat.TabIndex = 316
        '
        'Bclose_panel2
        '
        Me.Bclose_panel2.BackColor = System.Drawing.Color.Red
        Me.Bclose_panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose_panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose_panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Bclose_panel2.FlatAppearance.BorderSize = 0
        Me.Bclose_panel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_panel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose_panel2.ForeColor = System.Drawing.Color.White
        Me.Bclose_panel2.Location = New System.Drawing.Point(357, 0)
        Me.Bclose_panel2.Name = "Bclose_panel2"
        Me.Bclose_panel2.Size = New System.Drawing.Size(24, 40)
        Me.Bclose_panel2.TabIndex = 315
        Me.Bclose_panel2.Text = "X"
        Me.Bclose_panel2.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(6, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 16)
        Me.Label30.TabIndex = 317
        Me.Label30.Text = "ข้อความหัวเอกสาร"
        '
        'Pprint1
        '
        Me.Pprint1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pprint1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Pprint1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pprint1.Controls.Add(Me.bttnprintSend)
        Me.Pprint1.Controls.Add(Me.bttnprintReceipt)
        Me.Pprint1.Controls.Add(Me.Bopen_Panel2)
        Me.Pprint1.Controls.Add(Me.Lsave_vat)
        Me.Pprint1.Location = New System.Drawing.Point(623, 478)
        Me.Pprint1.Name = "Pprint1"
        Me.Pprint1.Size = New System.Drawing.Size(381, 40)
        Me.Pprint1.TabIndex = 6
        '
        'bttnprintSend
        '
        Me.bttnprintSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.bttnprintSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bttnprintSend.FlatAppearance.BorderSize = 0
        Me.bttnprintSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnprintSend.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnprintSend.ForeColor = System.Drawing.Color.White
        Me.bttnprintSend.Location = New System.Drawing.Point(132, 0)
        Me.bttnprintSend.Name = "bttnprintSend"
        Me.bttnprintSend.Size = New System.Drawing.Size(108, 40)
        Me.bttnprintSend.TabIndex = 318
        Me.bttnprintSend.Text = "พิมพ์ใบส่งของ"
        Me.bttnprintSend.UseVisualStyleBackColor = False
        '
        'bttnprintReceipt
        '
        Me.bttnprintReceipt.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.bttnprintReceipt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bttnprintReceipt.FlatAppearance.BorderSize = 0
        Me.bttnprintReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnprintReceipt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnprintReceipt.ForeColor = System.Drawing.Color.White
        Me.bttnprintReceipt.Location = New System.Drawing.Point(0, 0)
        Me.bttnprintReceipt.Name = "bttnprintReceipt"
        Me.bttnprintReceipt.Size = New System.Drawing.Size(132, 40)
        Me.bttnprintReceipt.TabIndex = 317
        Me.bttnprintReceipt.Text = "พิมพ์ใบเสร็จรับเงิน"
        Me.bttnprintReceipt.UseVisualStyleBackColor = False
        '
        'Bopen_Panel2
        '
        Me.Bopen_Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Bopen_Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bopen_Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bopen_Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Bopen_Panel2.FlatAppearance.BorderSize = 0
        Me.Bopen_Panel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bopen_Panel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bopen_Panel2.ForeColor = System.Drawing.Color.White
        Me.Bopen_Panel2.Location = New System.Drawing.Point(357, 0)
        Me.Bopen_Panel2.Name = "Bopen_Panel2"
        Me.Bopen_Panel2.Size = New System.Drawing.Size(24, 40)
        Me.Bopen_Panel2.TabIndex = 316
        Me.Bopen_Panel2.Text = ">"
        Me.Bopen_Panel2.UseVisualStyleBackColor = False
        '
        'Lsave_vat
        '
        Me.Lsave_vat.BackColor = System.Drawing.Color.Transparent
        Me.Lsave_vat.DisabledLinkColor = System.Drawing.Color.Gray
        Me.Lsave_vat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave_vat.LinkColor = System.Drawing.Color.White
        Me.Lsave_vat.Location = New System.Drawing.Point(233, 12)
        Me.Lsave_vat.Name = "Lsave_vat"
        Me.Lsave_vat.Size = New System.Drawing.Size(121, 18)
        Me.Lsave_vat.TabIndex = 313
        Me.Lsave_vat.TabStop = True
        Me.Lsave_vat.Text = "ออกใบกำกับภาษี"
        Me.Lsave_vat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Tbarcode)
        Me.Panel1.Controls.Add(Me.Bbrowse_pro)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.LproductPrice)
        Me.Panel1.Controls.Add(Me.LproductName)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.BSerial_input)
        Me.Panel1.Controls.Add(Me.BCodeUnit_input)
        Me.Panel1.Location = New System.Drawing.Point(3, 160)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 38)
        Me.Panel1.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Image = My.Resources.Resources.box_right10
        Me.Label10.Location = New System.Drawing.Point(985, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 30)
        Me.Label10.TabIndex = 315
        '
        'Label6
        '
        Me.Label6.Image = My.Resources.Resources.box_left10
        Me.Label6.Location = New System.Drawing.Point(467, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 30)
        Me.Label6.TabIndex = 314
        '
        'Tbarcode
        '
        Me.Tbarcode.BackColor = System.Drawing.Color.White
        Me.Tbarcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tbarcode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbarcode.ForeColor = System.Drawing.Color.Green
        Me.Tbarcode.Location = New System.Drawing.Point(88, 9)
        Me.Tbarcode.MaxLength = 25
        Me.Tbarcode.Name = "Tbarcode"
        Me.Tbarcode.Size = New System.Drawing.Size(200, 20)
        Me.Tbarcode.TabIndex = 0
        Me.Tbarcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.bg_barcode_green
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(82, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(246, 30)
        Me.Button1.TabIndex = 273
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(352, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 24)
        Me.Label29.TabIndex = 272
        Me.Label29.Text = "รายการล่าสุด"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LproductPrice
        '
        Me.LproductPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LproductPrice.BackColor = System.Drawing.Color.White
        Me.LproductPrice.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LproductPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LproductPrice.Location = New System.Drawing.Point(857, 5)
        Me.LproductPrice.Name = "LproductPrice"
        Me.LproductPrice.Size = New System.Drawing.Size(128, 28)
        Me.LproductPrice.TabIndex = 271
        Me.LproductPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LproductName
        '
        Me.LproductName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LproductName.BackColor = System.Drawing.Color.White
        Me.LproductName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LproductName.ForeColor = System.Drawing.Color.Green
        Me.LproductName.Location = New System.Drawing.Point(477, 5)
        Me.LproductName.Name = "LproductName"
        Me.LproductName.Size = New System.Drawing.Size(380, 28)
        Me.LproductName.TabIndex = 270
        Me.LproductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BSerial_input
        '
        Me.BSerial_input.Location = New System.Drawing.Point(28, 7)
        Me.BSerial_input.Name = "BSerial_input"
        Me.BSerial_input.Size = New System.Drawing.Size(28, 21)
        Me.BSerial_input.TabIndex = 274
        Me.BSerial_input.Text = "Search Serial Number"
        Me.BSerial_input.UseVisualStyleBackColor = True
        '
        'BCodeUnit_input
        '
        Me.BCodeUnit_input.Location = New System.Drawing.Point(32, 7)
        Me.BCodeUnit_input.Name = "BCodeUnit_input"
        Me.BCodeUnit_input.Size = New System.Drawing.Size(31, 21)
        Me.BCodeUnit_input.TabIndex = 313
        Me.BCodeUnit_input.Text = "Search Code Unit"
        Me.BCodeUnit_input.UseVisualStyleBackColor = True
        '
        'TimerCusDisplay
        '
        Me.TimerCusDisplay.Interval = 200
        '
        'PmultiQty
        '
        Me.PmultiQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.PmultiQty.Controls.Add(Me.LalertQty)
        Me.PmultiQty.Controls.Add(Me.BclosePMultiQty)
        Me.PmultiQty.Controls.Add(Me.TbarcodeMultiQty)
        Me.PmultiQty.Controls.Add(Me.PictureBox2)
        Me.PmultiQty.Controls.Add(Me.Label11)
        Me.PmultiQty.Controls.Add(Me.TmultiQty)
        Me.PmultiQty.Location = New System.Drawing.Point(318, 245)
        Me.PmultiQty.Name = "PmultiQty"
        Me.PmultiQty.Size = New System.Drawing.Size(370, 88)
        Me.PmultiQty.TabIndex = 314
        Me.PmultiQty.Visible = False
        '
        'LalertQty
        '
        Me.LalertQty.BackColor = System.Drawing.Color.White
        Me.LalertQty.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LalertQty.ForeColor = System.Drawing.Color.Red
        Me.LalertQty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LalertQty.Location = New System.Drawing.Point(3, 141)
        Me.LalertQty.Name = "LalertQty"
        Me.LalertQty.Size = New System.Drawing.Size(364, 93)
        Me.LalertQty.TabIndex = 282
        Me.LalertQty.Text = "จำนวนคงเหลือ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "กรุณาใส่จำนวนอีกครั้ง"
        Me.LalertQty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BclosePMultiQty
        '
        Me.BclosePMultiQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BclosePMultiQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.BclosePMultiQty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePMultiQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePMultiQty.FlatAppearance.BorderSize = 0
        Me.BclosePMultiQty.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BclosePMultiQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePMultiQty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePMultiQty.ForeColor = System.Drawing.Color.White
        Me.BclosePMultiQty.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BclosePMultiQty.Location = New System.Drawing.Point(335, 1)
        Me.BclosePMultiQty.Name = "BclosePMultiQty"
        Me.BclosePMultiQty.Size = New System.Drawing.Size(34, 31)
        Me.BclosePMultiQty.TabIndex = 280
        Me.BclosePMultiQty.Text = "X"
        Me.BclosePMultiQty.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclosePMultiQty.UseVisualStyleBackColor = False
        '
        'TbarcodeMultiQty
        '
        Me.TbarcodeMultiQty.BackColor = System.Drawing.Color.White
        Me.TbarcodeMultiQty.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TbarcodeMultiQty.ForeColor = System.Drawing.Color.Green
        Me.TbarcodeMultiQty.Location = New System.Drawing.Point(96, 81)
        Me.TbarcodeMultiQty.MaxLength = 25
        Me.TbarcodeMultiQty.Name = "TbarcodeMultiQty"
        Me.TbarcodeMultiQty.Size = New System.Drawing.Size(219, 33)
        Me.TbarcodeMultiQty.TabIndex = 276
        Me.TbarcodeMultiQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Barcode_32x32
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(34, 79)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(47, 36)
        Me.PictureBox2.TabIndex = 278
        Me.PictureBox2.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(43, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 29)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "X"
        '
        'TmultiQty
        '
        Me.TmultiQty.BackColor = System.Drawing.Color.White
        Me.TmultiQty.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TmultiQty.ForeColor = System.Drawing.Color.Red
        Me.TmultiQty.Location = New System.Drawing.Point(96, 24)
        Me.TmultiQty.Name = "TmultiQty"
        Me.TmultiQty.Size = New System.Drawing.Size(219, 33)
        Me.TmultiQty.TabIndex = 0
        Me.TmultiQty.Text = "1"
        Me.TmultiQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelQtyWarning
        '
        Me.PanelQtyWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PanelQtyWarning.Controls.Add(Me.LtitleQtyWarning)
        Me.PanelQtyWarning.Controls.Add(Me.PanelBodyPanelQtyWarning)
        Me.PanelQtyWarning.Location = New System.Drawing.Point(213, 90)
        Me.PanelQtyWarning.Name = "PanelQtyWarning"
        Me.PanelQtyWarning.Size = New System.Drawing.Size(180, 180)
        Me.PanelQtyWarning.TabIndex = 315
        Me.PanelQtyWarning.Visible = False
        '
        'LtitleQtyWarning
        '
        Me.LtitleQtyWarning.BackColor = System.Drawing.Color.Transparent
        Me.LtitleQtyWarning.Dock = System.Windows.Forms.DockStyle.Top
        Me.LtitleQtyWarning.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LtitleQtyWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.LtitleQtyWarning.Location = New System.Drawing.Point(0, 0)
        Me.LtitleQtyWarning.Name = "LtitleQtyWarning"
        Me.LtitleQtyWarning.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.LtitleQtyWarning.Size = New System.Drawing.Size(180, 38)
        Me.LtitleQtyWarning.TabIndex = 1
        Me.LtitleQtyWarning.Text = "แจ้งเตือนการทำงาน"
        Me.LtitleQtyWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBodyPanelQtyWarning
        '
        Me.PanelBodyPanelQtyWarning.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelBodyPanelQtyWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PanelBodyPanelQtyWarning.Controls.Add(Me.LiconQtyWarning)
        Me.PanelBodyPanelQtyWarning.Controls.Add(Me.BcloseQtyWarning)
        Me.PanelBodyPanelQtyWarning.Controls.Add(Me.LmsgQtyWarning)
        Me.PanelBodyPanelQtyWarning.Location = New System.Drawing.Point(2, 40)
        Me.PanelBodyPanelQtyWarning.Name = "PanelBodyPanelQtyWarning"
        Me.PanelBodyPanelQtyWarning.Size = New System.Drawing.Size(176, 138)
        Me.PanelBodyPanelQtyWarning.TabIndex = 0
        '
        'LiconQtyWarning
        '
        Me.LiconQtyWarning.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LiconQtyWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.LiconQtyWarning.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LiconQtyWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.LiconQtyWarning.Image = My.Resources.Resources.question_info
        Me.LiconQtyWarning.Location = New System.Drawing.Point(0, 0)
        Me.LiconQtyWarning.Name = "LiconQtyWarning"
        Me.LiconQtyWarning.Padding = New System.Windows.Forms.Padding(20)
        Me.LiconQtyWarning.Size = New System.Drawing.Size(99, 88)
        Me.LiconQtyWarning.TabIndex = 7
        Me.LiconQtyWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BcloseQtyWarning
        '
        Me.BcloseQtyWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BcloseQtyWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BcloseQtyWarning.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BcloseQtyWarning.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcloseQtyWarning.FlatAppearance.BorderSize = 0
        Me.BcloseQtyWarning.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.BcloseQtyWarning.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BcloseQtyWarning.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BcloseQtyWarning.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BcloseQtyWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BcloseQtyWarning.Image = My.Resources.Resources.close_button_32
        Me.BcloseQtyWarning.Location = New System.Drawing.Point(67, 93)
        Me.BcloseQtyWarning.Name = "BcloseQtyWarning"
        Me.BcloseQtyWarning.Size = New System.Drawing.Size(103, 40)
        Me.BcloseQtyWarning.TabIndex = 5
        Me.BcloseQtyWarning.Text = "  ปิด"
        Me.BcloseQtyWarning.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BcloseQtyWarning.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BcloseQtyWarning.UseVisualStyleBackColor = False
        '
        'LmsgQtyWarning
        '
        Me.LmsgQtyWarning.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LmsgQtyWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.LmsgQtyWarning.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LmsgQtyWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.LmsgQtyWarning.Location = New System.Drawing.Point(98, 0)
        Me.LmsgQtyWarning.Name = "LmsgQtyWarning"
        Me.LmsgQtyWarning.Padding = New System.Windows.Forms.Padding(20)
        Me.LmsgQtyWarning.Size = New System.Drawing.Size(78, 88)
        Me.LmsgQtyWarning.TabIndex = 6
        Me.LmsgQtyWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lqtyunit
        '
        Me.Lqtyunit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lqtyunit.BackColor = System.Drawing.Color.Gray
        Me.Lqtyunit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lqtyunit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lqtyunit.ForeColor = System.Drawing.Color.White
        Me.Lqtyunit.Location = New System.Drawing.Point(302, 340)
        Me.Lqtyunit.Name = "Lqtyunit"
        Me.Lqtyunit.Padding = New System.Windows.Forms.Padding(0, 0, 0, 4)
        Me.Lqtyunit.Size = New System.Drawing.Size(313, 44)
        Me.Lqtyunit.TabIndex = 319
        Me.Lqtyunit.Text = "รายการ: จำนวนชิ้น:"
        Me.Lqtyunit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BopenCashD
        '
        Me.BopenCashD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BopenCashD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BopenCashD.ForeColor = System.Drawing.Color.Black
        Me.BopenCashD.Location = New System.Drawing.Point(623, 368)
        Me.BopenCashD.Name = "BopenCashD"
        Me.BopenCashD.Size = New System.Drawing.Size(65, 42)
        Me.BopenCashD.TabIndex = 310
        Me.BopenCashD.Text = "เปิดลิ้นชัก" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F12]"
        Me.BopenCashD.UseVisualStyleBackColor = True
        '
        'PanelProduct
        '
        Me.PanelProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelProduct.AutoScroll = True
        Me.PanelProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelProduct.Controls.Add(Me.SearchBar)
        Me.PanelProduct.Controls.Add(Me.dgvData)
        Me.PanelProduct.Location = New System.Drawing.Point(1009, 13)
        Me.PanelProduct.Name = "PanelProduct"
        Me.PanelProduct.Size = New System.Drawing.Size(0, 505)
        Me.PanelProduct.TabIndex = 320
        Me.PanelProduct.Visible = False
        '
        'SearchBar
        '
        Me.SearchBar.BackColor = System.Drawing.Color.White
        Me.SearchBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBar.Controls.Add(Me.BrefreshProduct)
        Me.SearchBar.Controls.Add(Me.Pcode_name)
        Me.SearchBar.Controls.Add(Me.LtopicPanelProduct)
        Me.SearchBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchBar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBar.Location = New System.Drawing.Point(0, 0)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(0, 58)
        Me.SearchBar.TabIndex = 4
        '
        'BrefreshProduct
        '
        Me.BrefreshProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrefreshProduct.BackColor = System.Drawing.Color.White
        Me.BrefreshProduct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BrefreshProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrefreshProduct.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BrefreshProduct.FlatAppearance.BorderSize = 0
        Me.BrefreshProduct.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGray
        Me.BrefreshProduct.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BrefreshProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrefreshProduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BrefreshProduct.ForeColor = System.Drawing.Color.White
        Me.BrefreshProduct.Image = My.Resources.Resources.refresh_circle_24
        Me.BrefreshProduct.Location = New System.Drawing.Point(-27, 31)
        Me.BrefreshProduct.Name = "BrefreshProduct"
        Me.BrefreshProduct.Size = New System.Drawing.Size(26, 24)
        Me.BrefreshProduct.TabIndex = 21
        Me.BrefreshProduct.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BrefreshProduct.UseVisualStyleBackColor = False
        '
        'Pcode_name
        '
        Me.Pcode_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pcode_name.BackColor = System.Drawing.Color.White
        Me.Pcode_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pcode_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pcode_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pcode_name.Location = New System.Drawing.Point(6, 35)
        Me.Pcode_name.MaxLength = 25
        Me.Pcode_name.Name = "Pcode_name"
        Me.Pcode_name.Size = New System.Drawing.Size(0, 16)
        Me.Pcode_name.TabIndex = 0
        '
        'LtopicPanelProduct
        '
        Me.LtopicPanelProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LtopicPanelProduct.Dock = System.Windows.Forms.DockStyle.Top
        Me.LtopicPanelProduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LtopicPanelProduct.ForeColor = System.Drawing.Color.White
        Me.LtopicPanelProduct.Location = New System.Drawing.Point(0, 0)
        Me.LtopicPanelProduct.Name = "LtopicPanelProduct"
        Me.LtopicPanelProduct.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.LtopicPanelProduct.Size = New System.Drawing.Size(0, 30)
        Me.LtopicPanelProduct.TabIndex = 1
        Me.LtopicPanelProduct.Text = "ค้นหาสินค้า"
        Me.LtopicPanelProduct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dgvData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgvData.ColumnHeadersHeight = 26
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvData.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvData.Location = New System.Drawing.Point(0, 58)
        Me.dgvData.MultiSelect = False
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvData.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.dgvData.RowsDefaultCellStyle = DataGridViewCellStyle18
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(0, 446)
        Me.dgvData.TabIndex = 5
        '
        'Bcal
        '
        Me.Bcal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcal.BackColor = System.Drawing.Color.Transparent
        Me.Bcal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcal.FlatAppearance.BorderSize = 0
        Me.Bcal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcal.ForeColor = System.Drawing.Color.White
        Me.Bcal.Image = My.Resources.Resources.calculator
        Me.Bcal.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Bcal.Location = New System.Drawing.Point(534, 396)
        Me.Bcal.Name = "Bcal"
        Me.Bcal.Size = New System.Drawing.Size(36, 25)
        Me.Bcal.TabIndex = 5
        Me.Bcal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcal.UseVisualStyleBackColor = False
        Me.Bcal.Visible = False
        '
        'BshowPproduct
        '
        Me.BshowPproduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BshowPproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BshowPproduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BshowPproduct.FlatAppearance.BorderSize = 0
        Me.BshowPproduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BshowPproduct.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BshowPproduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BshowPproduct.Location = New System.Drawing.Point(1009, 13)
        Me.BshowPproduct.Name = "BshowPproduct"
        Me.BshowPproduct.Size = New System.Drawing.Size(32, 505)
        Me.BshowPproduct.TabIndex = 383
        Me.BshowPproduct.Text = "P" & vbCrLf & vbCrLf & "R" & vbCrLf & vbCrLf & "O" & vbCrLf & vbCrLf & "D" & vbCrLf & vbCrLf & "U" & vbCrLf & vbCrLf & "C" & vbCrLf & vbCrLf & "T"
        Me.BshowPproduct.UseVisualStyleBackColor = False
        '
        'frmSale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1007, 521)
        Me.Controls.Add(Me.BshowPproduct)
        Me.Controls.Add(Me.PanelProduct)
        Me.Controls.Add(Me.PanelQtyWarning)
        Me.Controls.Add(Me.PmultiQty)
        Me.Controls.Add(Me.BbillBreakList)
        Me.Controls.Add(Me.BbillBreak)
        Me.Controls.Add(Me.BopenCashD)
        Me.Controls.Add(Me.Bopen)
        Me.Controls.Add(Me.Tdis)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dis_type)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Tvat_rate)
        Me.Controls.Add(Me.RvatOut)
        Me.Controls.Add(Me.RvatIn)
        Me.Controls.Add(Me.dgvSale2)
        Me.Controls.Add(Me.Tsum_row)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Ttotal)
        Me.Controls.Add(Me.Tvat)
        Me.Controls.Add(Me.Bcal)
        Me.Controls.Add(Me.Tdis_del)
        Me.Controls.Add(Me.Tdis_rate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvSale)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Bclose)
        Me.Controls.Add(Me.Pprint1)
        Me.Controls.Add(Me.Pprint2)
        Me.Controls.Add(Me.Lqtyunit)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmSale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_sale.ResumeLayout(False)
        CType(Me.dgvSale2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pprint2.ResumeLayout(False)
        Me.Pprint1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PmultiQty.ResumeLayout(False)
        Me.PmultiQty.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelQtyWarning.ResumeLayout(False)
        Me.PanelBodyPanelQtyWarning.ResumeLayout(False)
        Me.PanelProduct.ResumeLayout(False)
        Me.SearchBar.ResumeLayout(False)
        Me.SearchBar.PerformLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
