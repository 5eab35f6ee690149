Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.STimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.PStart = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Ltime = New System.Windows.Forms.Label()
        Me.Ldate = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TS_Start = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LSuser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LSdate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LStime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TS_dbpath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.MENUBAR_sale = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_product = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_PO = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_stockin = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_QU = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_INVbill = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_salelist = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_saledata = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_Credit = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_Barcode = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_cus = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_summary = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_exit = New System.Windows.Forms.ToolStripButton()
        Me.TimerCheckConn = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Bminimize = New System.Windows.Forms.Button()
        Me.Bmaximize = New System.Windows.Forms.Button()
        Me.Bexit = New System.Windows.Forms.Button()
        Me.Ltitle = New System.Windows.Forms.Label()
        Me.bttn_colorbar = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MENU1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Product = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_ProductType = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_Customer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Company = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_PO = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_StockIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Credit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_QU = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_INVbill = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Cancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Return = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Barcode2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_POData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_StockInData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_INVbillData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_QUData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Salelist = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_StockLog = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_StockLog2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_StockLogTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_CancelData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_ReturnData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_ChequeData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_BestSale = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Summary = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_TaxInvBuy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_TaxInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_Chart = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Chart2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Datashop = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_DatashopBranch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_BankCompany = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Employee = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_DBaddress = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_ClearData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_Register = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_BuySoftware = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENU_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.bttn_sale = New System.Windows.Forms.Button()
        Me.bttn_exit = New System.Windows.Forms.Button()
        Me.bttn_product = New System.Windows.Forms.Button()
        Me.bttn_summary = New System.Windows.Forms.Button()
        Me.bttn_PO = New System.Windows.Forms.Button()
        Me.bttn_Barcode = New System.Windows.Forms.Button()
        Me.bttn_stockin = New System.Windows.Forms.Button()
        Me.bttn_Credit = New System.Windows.Forms.Button()
        Me.bttn_QU = New System.Windows.Forms.Button()
        Me.bttn_saledata = New System.Windows.Forms.Button()
        Me.bttn_INVbill = New System.Windows.Forms.Button()
        Me.bttn_salelist = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.MENU_SNTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.PStart.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'STimer
        '
        Me.STimer.Enabled = True
        Me.STimer.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 23)
        '
        'PStart
        '
        Me.PStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PStart.BackColor = System.Drawing.Color.White
        Me.PStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PStart.Controls.Add(Me.Panel1)
        Me.PStart.Location = New System.Drawing.Point(2, 578)
        Me.PStart.Name = "PStart"
        Me.PStart.Size = New System.Drawing.Size(564, 97)
        Me.PStart.TabIndex = 5
        Me.PStart.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Ltime)
        Me.Panel1.Controls.Add(Me.Ldate)
        Me.Panel1.Location = New System.Drawing.Point(1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(562, 96)
        Me.Panel1.TabIndex = 0
        '
        'Ltime
        '
        Me.Ltime.BackColor = System.Drawing.Color.Transparent
        Me.Ltime.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ltime.ForeColor = System.Drawing.Color.White
        Me.Ltime.Location = New System.Drawing.Point(5, 3)
        Me.Ltime.Name = "Ltime"
        Me.Ltime.Size = New System.Drawing.Size(220, 90)
        Me.Ltime.TabIndex = 0
        Me.Ltime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ldate
        '
        Me.Ldate.BackColor = System.Drawing.Color.Transparent
        Me.Ldate.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ldate.ForeColor = System.Drawing.Color.White
        Me.Ldate.Location = New System.Drawing.Point(231, 3)
        Me.Ldate.Name = "Ldate"
        Me.Ldate.Size = New System.Drawing.Size(323, 90)
        Me.Ldate.TabIndex = 1
        Me.Ldate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_Start, Me.ToolStripStatusLabel6, Me.LSuser, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel7, Me.LSdate, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel9, Me.LStime, Me.TS_dbpath})
        Me.StatusStrip1.Location = New System.Drawing.Point(1, 675)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1011, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TS_Start
        '
        Me.TS_Start.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_Start.Image = Global.belroZo.My.Resources.Resources.home
        Me.TS_Start.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TS_Start.Name = "TS_Start"
        Me.TS_Start.Size = New System.Drawing.Size(63, 20)
        Me.TS_Start.Text = "Start"
        Me.TS_Start.Visible = False
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabel6.Image = Global.belroZo.My.Resources.Resources.flat_user32
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(16, 17)
        '
        'LSuser
        '
        Me.LSuser.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSuser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LSuser.Name = "LSuser"
        Me.LSuser.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LSuser.Size = New System.Drawing.Size(24, 17)
        Me.LSuser.Text = "   "
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel8.Text = "   "
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabel7.Image = Global.belroZo.My.Resources.Resources.flat_calendar32
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(16, 17)
        '
        'LSdate
        '
        Me.LSdate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LSdate.Name = "LSdate"
        Me.LSdate.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LSdate.Size = New System.Drawing.Size(24, 17)
        Me.LSdate.Text = "   "
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        Me.ToolStripStatusLabel10.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel10.Text = "   "
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabel9.Image = Global.belroZo.My.Resources.Resources.flat_clock32
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(16, 17)
        '
        'LStime
        '
        Me.LStime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LStime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LStime.Name = "LStime"
        Me.LStime.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LStime.Size = New System.Drawing.Size(24, 17)
        Me.LStime.Text = "   "
        '
        'TS_dbpath
        '
        Me.TS_dbpath.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TS_dbpath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TS_dbpath.Image = Global.belroZo.My.Resources.Resources._6
        Me.TS_dbpath.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TS_dbpath.Name = "TS_dbpath"
        Me.TS_dbpath.Size = New System.Drawing.Size(844, 17)
        Me.TS_dbpath.Spring = True
        Me.TS_dbpath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENUBAR_sale, Me.ToolStripSeparator6, Me.MENUBAR_product, Me.MENUBAR_PO, Me.MENUBAR_stockin, Me.MENUBAR_QU, Me.MENUBAR_INVbill, Me.ToolStripSeparator1, Me.MENUBAR_salelist, Me.MENUBAR_saledata, Me.MENUBAR_Credit, Me.MENUBAR_Barcode, Me.ToolStripSeparator2, Me.MENUBAR_cus, Me.MENUBAR_summary, Me.ToolStripSeparator12, Me.MENUBAR_exit})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1009, 55)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        'MENUBAR_sale
        '
        Me.MENUBAR_sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_sale.Image = Global.belroZo.My.Resources.Resources._31
        Me.MENUBAR_sale.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_sale.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_sale.Name = "MENUBAR_sale"
        Me.MENUBAR_sale.Size = New System.Drawing.Size(72, 52)
        Me.MENUBAR_sale.Text = " ขายสินค้า "
        Me.MENUBAR_sale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AutoSize = False
        Me.ToolStripSeparator6.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 55)
        '
        'MENUBAR_product
        '
        Me.MENUBAR_product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_product.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_product.Image = Global.belroZo.My.Resources.Resources.box2
        Me.MENUBAR_product.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_product.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_product.Name = "MENUBAR_product"
        Me.MENUBAR_product.Size = New System.Drawing.Size(82, 52)
        Me.MENUBAR_product.Text = "รายการสินค้า"
        Me.MENUBAR_product.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_PO
        '
        Me.MENUBAR_PO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_PO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_PO.Image = Global.belroZo.My.Resources.Resources.doc_white_edit
        Me.MENUBAR_PO.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_PO.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_PO.Name = "MENUBAR_PO"
        Me.MENUBAR_PO.Size = New System.Drawing.Size(73, 52)
        Me.MENUBAR_PO.Text = "สั่งซื้อสินค้า"
        Me.MENUBAR_PO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_stockin
        '
        Me.MENUBAR_stockin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_stockin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_stockin.Image = Global.belroZo.My.Resources.Resources._19
        Me.MENUBAR_stockin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_stockin.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_stockin.Name = "MENUBAR_stockin"
        Me.MENUBAR_stockin.Size = New System.Drawing.Size(74, 52)
        Me.MENUBAR_stockin.Text = "รับสินค้าเข้า"
        Me.MENUBAR_stockin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_QU
        '
        Me.MENUBAR_QU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_QU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_QU.Image = Global.belroZo.My.Resources.Resources.moneyhand32
        Me.MENUBAR_QU.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_QU.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_QU.Name = "MENUBAR_QU"
        Me.MENUBAR_QU.Size = New System.Drawing.Size(66, 52)
        Me.MENUBAR_QU.Text = "เสนอราคา"
        Me.MENUBAR_QU.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_INVbill
        '
        Me.MENUBAR_INVbill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_INVbill.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_INVbill.Image = Global.belroZo.My.Resources.Resources._33
        Me.MENUBAR_INVbill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_INVbill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_INVbill.Name = "MENUBAR_INVbill"
        Me.MENUBAR_INVbill.Size = New System.Drawing.Size(88, 52)
        Me.MENUBAR_INVbill.Text = "วางบิล/แจ้งหนี้"
        Me.MENUBAR_INVbill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'MENUBAR_salelist
        '
        Me.MENUBAR_salelist.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_salelist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_salelist.Image = Global.belroZo.My.Resources.Resources.doc_pen
        Me.MENUBAR_salelist.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_salelist.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_salelist.Name = "MENUBAR_salelist"
        Me.MENUBAR_salelist.Size = New System.Drawing.Size(74, 52)
        Me.MENUBAR_salelist.Text = "รายการขาย"
        Me.MENUBAR_salelist.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_saledata
        '
        Me.MENUBAR_saledata.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_saledata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_saledata.Image = Global.belroZo.My.Resources.Resources.product_doc
        Me.MENUBAR_saledata.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_saledata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_saledata.Name = "MENUBAR_saledata"
        Me.MENUBAR_saledata.Size = New System.Drawing.Size(86, 52)
        Me.MENUBAR_saledata.Text = "ข้อมูลการขาย"
        Me.MENUBAR_saledata.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_Credit
        '
        Me.MENUBAR_Credit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_Credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_Credit.Image = Global.belroZo.My.Resources.Resources.payment
        Me.MENUBAR_Credit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_Credit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_Credit.Name = "MENUBAR_Credit"
        Me.MENUBAR_Credit.Size = New System.Drawing.Size(76, 52)
        Me.MENUBAR_Credit.Text = "ข้อมูลลูกหนี้"
        Me.MENUBAR_Credit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_Barcode
        '
        Me.MENUBAR_Barcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_Barcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_Barcode.Image = Global.belroZo.My.Resources.Resources.Barcode_32x32
        Me.MENUBAR_Barcode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_Barcode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_Barcode.Name = "MENUBAR_Barcode"
        Me.MENUBAR_Barcode.Size = New System.Drawing.Size(80, 52)
        Me.MENUBAR_Barcode.Text = "พิมพ์บาร์โค้ด"
        Me.MENUBAR_Barcode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AutoSize = False
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'MENUBAR_cus
        '
        Me.MENUBAR_cus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_cus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_cus.Image = Global.belroZo.My.Resources.Resources._35
        Me.MENUBAR_cus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_cus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_cus.Name = "MENUBAR_cus"
        Me.MENUBAR_cus.Size = New System.Drawing.Size(78, 52)
        Me.MENUBAR_cus.Text = "รายชื่อลูกค้า"
        Me.MENUBAR_cus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MENUBAR_cus.Visible = False
        '
        'MENUBAR_summary
        '
        Me.MENUBAR_summary.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_summary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_summary.Image = Global.belroZo.My.Resources.Resources.invention32
        Me.MENUBAR_summary.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_summary.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_summary.Name = "MENUBAR_summary"
        Me.MENUBAR_summary.Size = New System.Drawing.Size(99, 52)
        Me.MENUBAR_summary.Text = "สรุปเงินประจำวัน"
        Me.MENUBAR_summary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.AutoSize = False
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 52)
        '
        'MENUBAR_exit
        '
        Me.MENUBAR_exit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.MENUBAR_exit.Image = Global.belroZo.My.Resources.Resources.power_button_off
        Me.MENUBAR_exit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_exit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_exit.Name = "MENUBAR_exit"
        Me.MENUBAR_exit.Size = New System.Drawing.Size(82, 52)
        Me.MENUBAR_exit.Text = "จบการทำงาน"
        Me.MENUBAR_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TimerCheckConn
        '
        Me.TimerCheckConn.Enabled = True
        Me.TimerCheckConn.Interval = 30000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Bminimize)
        Me.Panel2.Controls.Add(Me.Bmaximize)
        Me.Panel2.Controls.Add(Me.Bexit)
        Me.Panel2.Controls.Add(Me.Ltitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1013, 28)
        Me.Panel2.TabIndex = 8
        '
        'Bminimize
        '
        Me.Bminimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bminimize.BackColor = System.Drawing.Color.Transparent
        Me.Bminimize.FlatAppearance.BorderSize = 0
        Me.Bminimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Bminimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Bminimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bminimize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bminimize.ForeColor = System.Drawing.Color.White
        Me.Bminimize.Location = New System.Drawing.Point(878, -2)
        Me.Bminimize.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bminimize.Name = "Bminimize"
        Me.Bminimize.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Bminimize.Size = New System.Drawing.Size(45, 28)
        Me.Bminimize.TabIndex = 15
        Me.Bminimize.Text = "_"
        Me.Bminimize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bminimize.UseVisualStyleBackColor = False
        '
        'Bmaximize
        '
        Me.Bmaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bmaximize.BackColor = System.Drawing.Color.Transparent
        Me.Bmaximize.FlatAppearance.BorderSize = 0
        Me.Bmaximize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Bmaximize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.Bmaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bmaximize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bmaximize.ForeColor = System.Drawing.Color.White
        Me.Bmaximize.Image = Global.belroZo.My.Resources.Resources.maximize_box1_white
        Me.Bmaximize.Location = New System.Drawing.Point(923, -2)
        Me.Bmaximize.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bmaximize.Name = "Bmaximize"
        Me.Bmaximize.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Bmaximize.Size = New System.Drawing.Size(45, 28)
        Me.Bmaximize.TabIndex = 14
        Me.Bmaximize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bmaximize.UseVisualStyleBackColor = False
        '
        'Bexit
        '
        Me.Bexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bexit.BackColor = System.Drawing.Color.Transparent
        Me.Bexit.FlatAppearance.BorderSize = 0
        Me.Bexit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Bexit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Bexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bexit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bexit.ForeColor = System.Drawing.Color.White
        Me.Bexit.Location = New System.Drawing.Point(968, -2)
        Me.Bexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bexit.Name = "Bexit"
        Me.Bexit.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Bexit.Size = New System.Drawing.Size(45, 28)
        Me.Bexit.TabIndex = 12
        Me.Bexit.Text = "X"
        Me.Bexit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bexit.UseVisualStyleBackColor = False
        '
        'Ltitle
        '
        Me.Ltitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Ltitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ltitle.ForeColor = System.Drawing.Color.White
        Me.Ltitle.Location = New System.Drawing.Point(0, 0)
        Me.Ltitle.Name = "Ltitle"
        Me.Ltitle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Ltitle.Size = New System.Drawing.Size(1013, 28)
        Me.Ltitle.TabIndex = 13
        Me.Ltitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bttn_colorbar
        '
        Me.bttn_colorbar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bttn_colorbar.FlatAppearance.BorderSize = 0
        Me.bttn_colorbar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bttn_colorbar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.bttn_colorbar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_colorbar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_colorbar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_colorbar.Location = New System.Drawing.Point(0, 0)
        Me.bttn_colorbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_colorbar.Name = "bttn_colorbar"
        Me.bttn_colorbar.Size = New System.Drawing.Size(74, 3)
        Me.bttn_colorbar.TabIndex = 12
        Me.bttn_colorbar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_colorbar.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU1, Me.MENU2, Me.MENU3, Me.MENU4, Me.MENU5})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1011, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MENU1
        '
        Me.MENU1.BackColor = System.Drawing.Color.Transparent
        Me.MENU1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_Product, Me.MENU_ProductType, Me.ToolStripSeparator7, Me.MENU_Customer, Me.MENU_Company, Me.ToolStripSeparator3, Me.MENU_Exit})
        Me.MENU1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU1.ForeColor = System.Drawing.Color.Black
        Me.MENU1.Name = "MENU1"
        Me.MENU1.Size = New System.Drawing.Size(76, 22)
        Me.MENU1.Text = "ข้อมูลหลัก"
        '
        'MENU_Product
        '
        Me.MENU_Product.BackColor = System.Drawing.SystemColors.Control
        Me.MENU_Product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_Product.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MENU_Product.Image = Global.belroZo.My.Resources.Resources.box2
        Me.MENU_Product.Name = "MENU_Product"
        Me.MENU_Product.Size = New System.Drawing.Size(196, 22)
        Me.MENU_Product.Text = "รายการสินค้า"
        '
        'MENU_ProductType
        '
        Me.MENU_ProductType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_ProductType.Image = Global.belroZo.My.Resources.Resources.catalog
        Me.MENU_ProductType.Name = "MENU_ProductType"
        Me.MENU_ProductType.Size = New System.Drawing.Size(196, 22)
        Me.MENU_ProductType.Text = "ประเภทสินค้า"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(193, 6)
        '
        'MENU_Customer
        '
        Me.MENU_Customer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_Customer.Image = Global.belroZo.My.Resources.Resources._35
        Me.MENU_Customer.Name = "MENU_Customer"
        Me.MENU_Customer.Size = New System.Drawing.Size(196, 22)
        Me.MENU_Customer.Text = "ข้อมูลลูกค้า"
        '
        'MENU_Company
        '
        Me.MENU_Company.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_Company.Image = Global.belroZo.My.Resources.Resources._27
        Me.MENU_Company.Name = "MENU_Company"
        Me.MENU_Company.Size = New System.Drawing.Size(196, 22)
        Me.MENU_Company.Text = "ข้อมูลผู้จำหน่าย/ผู้ผลิต"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(193, 6)
        '
        'MENU_Exit
        '
        Me.MENU_Exit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU_Exit.Image = Global.belroZo.My.Resources.Resources.power_button_off
        Me.MENU_Exit.Name = "MENU_Exit"
        Me.MENU_Exit.Size = New System.Drawing.Size(196, 22)
        Me.MENU_Exit.Text = "จบการทำงาน"
        '
        'MENU2
        '
        Me.MENU2.BackColor = System.Drawing.Color.Transparent
        Me.MENU2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_Sale, Me.MENU_PO, Me.MENU_StockIn, Me.MENU_Credit, Me.MENU_QU, Me.MENU_INVbill, Me.MENU_Cancel, Me.MENU_Return, Me.MENU_Barcode2})
        Me.MENU2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU2.ForeColor = System.Drawing.Color.Black
        Me.MENU2.Name = "MENU2"
        Me.MENU2.Size = New System.Drawing.Size(68, 22)
        Me.MENU2.Text = "ระบบงาน"
        '
        'MENU_Sale
        '
        Me.MENU_Sale.Name = "MENU_Sale"
        Me.MENU_Sale.Size = New System.Drawing.Size(186, 22)
        Me.MENU_Sale.Text = "ขายสินค้า"
        '
        'MENU_PO
        '
        Me.MENU_PO.Name = "MENU_PO"
        Me.MENU_PO.Size = New System.Drawing.Size(186, 22)
        Me.MENU_PO.Text = "สั่งซื้อสินค้า"
        '
        'MENU_StockIn
        '
        Me.MENU_StockIn.Name = "MENU_StockIn"
        Me.MENU_StockIn.Size = New System.Drawing.Size(186, 22)
        Me.MENU_StockIn.Text = "รับสินค้าเข้าสต๊อก"
        '
        'MENU_Credit
        '
        Me.MENU_Credit.Name = "MENU_Credit"
        Me.MENU_Credit.Size = New System.Drawing.Size(186, 22)
        Me.MENU_Credit.Text = "ข้อมูลลูกหนี้"
        '
        'MENU_QU
        '
        Me.MENU_QU.Name = "MENU_QU"
        Me.MENU_QU.Size = New System.Drawing.Size(186, 22)
        Me.MENU_QU.Text = "เสนอราคา"
        '
        'MENU_INVbill
        '
        Me.MENU_INVbill.Name = "MENU_INVbill"
        Me.MENU_INVbill.Size = New System.Drawing.Size(186, 22)
        Me.MENU_INVbill.Text = "วางบิล/แจ้งหนี้"
        '
        'MENU_Cancel
        '
        Me.MENU_Cancel.Name = "MENU_Cancel"
        Me.MENU_Cancel.Size = New System.Drawing.Size(186, 22)
        Me.MENU_Cancel.Text = "ยกเลิกการขาย"
        '
        'MENU_Return
        '
        Me.MENU_Return.Name = "MENU_Return"
        Me.MENU_Return.Size = New System.Drawing.Size(186, 22)
        Me.MENU_Return.Text = "รับคืนสินค้า"
        '
        'MENU_Barcode2
        '
        Me.MENU_Barcode2.Name = "MENU_Barcode2"
        Me.MENU_Barcode2.Size = New System.Drawing.Size(186, 22)
        Me.MENU_Barcode2.Text = "พิมพ์ Barcode สินค้า"
        '
        'MENU3
        '
        Me.MENU3.BackColor = System.Drawing.Color.Transparent
        Me.MENU3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_POData, Me.MENU_StockInData, Me.MENU_INVbillData, Me.MENU_QUData, Me.MENU_Salelist, Me.MENU_StockLog, Me.MENU_StockLog2, Me.MENU_StockLogTrans, Me.MENU_SNTrans, Me.MENU_CancelData, Me.MENU_ReturnData, Me.MENU_ChequeData, Me.ToolStripSeparator4, Me.MENU_BestSale, Me.MENU_Summary, Me.ToolStripSeparator5, Me.MENU_TaxInvBuy, Me.MENU_TaxInv, Me.ToolStripSeparator11, Me.MENU_Chart, Me.MENU_Chart2})
        Me.MENU3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU3.ForeColor = System.Drawing.Color.Black
        Me.MENU3.Name = "MENU3"
        Me.MENU3.Size = New System.Drawing.Size(88, 22)
        Me.MENU3.Text = "ระบบรายงาน"
        '
        'MENU_POData
        '
        Me.MENU_POData.Name = "MENU_POData"
        Me.MENU_POData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_POData.Text = "รายการใบสั่งซื้อสินค้า"
        '
        'MENU_StockInData
        '
        Me.MENU_StockInData.Name = "MENU_StockInData"
        Me.MENU_StockInData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_StockInData.Text = "รายการรับสินค้าเข้าสต๊อก"
        '
        'MENU_INVbillData
        '
        Me.MENU_INVbillData.Name = "MENU_INVbillData"
        Me.MENU_INVbillData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_INVbillData.Text = "รายการใบวางบิล/ใบแจ้งหนี้"
        '
        'MENU_QUData
        '
        Me.MENU_QUData.Name = "MENU_QUData"
        Me.MENU_QUData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_QUData.Text = "รายการใบเสนอราคา"
        '
        'MENU_Salelist
        '
        Me.MENU_Salelist.Name = "MENU_Salelist"
        Me.MENU_Salelist.Size = New System.Drawing.Size(244, 22)
        Me.MENU_Salelist.Text = "รายการขายสินค้า"
        '
        'MENU_StockLog
        '
        Me.MENU_StockLog.Name = "MENU_StockLog"
        Me.MENU_StockLog.Size = New System.Drawing.Size(244, 22)
        Me.MENU_StockLog.Text = "รายการปรับปรุงสต๊อกสินค้า"
        '
        'MENU_StockLog2
        '
        Me.MENU_StockLog2.Name = "MENU_StockLog2"
        Me.MENU_StockLog2.Size = New System.Drawing.Size(244, 22)
        Me.MENU_StockLog2.Text = "รายการเปลี่ยนแปลงสต๊อกสินค้า"
        '
        'MENU_StockLogTrans
        '
        Me.MENU_StockLogTrans.Name = "MENU_StockLogTrans"
        Me.MENU_StockLogTrans.Size = New System.Drawing.Size(244, 22)
        Me.MENU_StockLogTrans.Text = "รายการโอนสินค้าต่างสาขา"
        '
        'MENU_CancelData
        '
        Me.MENU_CancelData.Name = "MENU_CancelData"
        Me.MENU_CancelData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_CancelData.Text = "รายการยกเลิกการขาย"
        '
        'MENU_ReturnData
        '
        Me.MENU_ReturnData.Name = "MENU_ReturnData"
        Me.MENU_ReturnData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_ReturnData.Text = "รายการรับคืนสินค้า"
        '
        'MENU_ChequeData
        '
        Me.MENU_ChequeData.Name = "MENU_ChequeData"
        Me.MENU_ChequeData.Size = New System.Drawing.Size(244, 22)
        Me.MENU_ChequeData.Text = "รายการรับชำระด้วยเช็ค"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(241, 6)
        '
        'MENU_BestSale
        '
        Me.MENU_BestSale.Name = "MENU_BestSale"
        Me.MENU_BestSale.Size = New System.Drawing.Size(244, 22)
        Me.MENU_BestSale.Text = "รายการสินค้าขายดี"
        '
        'MENU_Summary
        '
        Me.MENU_Summary.Name = "MENU_Summary"
        Me.MENU_Summary.Size = New System.Drawing.Size(244, 22)
        Me.MENU_Summary.Text = "สรุปเงินประจำวัน"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(241, 6)
        '
        'MENU_TaxInvBuy
        '
        Me.MENU_TaxInvBuy.Name = "MENU_TaxInvBuy"
        Me.MENU_TaxInvBuy.Size = New System.Drawing.Size(244, 22)
        Me.MENU_TaxInvBuy.Text = "รายงานภาษีซื้อ"
        '
        'MENU_TaxInv
        '
        Me.MENU_TaxInv.Name = "MENU_TaxInv"
        Me.MENU_TaxInv.Size = New System.Drawing.Size(244, 22)
        Me.MENU_TaxInv.Text = "รายงานภาษีขาย"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(241, 6)
        '
        'MENU_Chart
        '
        Me.MENU_Chart.Name = "MENU_Chart"
        Me.MENU_Chart.Size = New System.Drawing.Size(244, 22)
        Me.MENU_Chart.Text = "กราฟสถิติยอดขายสินค้า"
        '
        'MENU_Chart2
        '
        Me.MENU_Chart2.Name = "MENU_Chart2"
        Me.MENU_Chart2.Size = New System.Drawing.Size(244, 22)
        Me.MENU_Chart2.Text = "กราฟสถิติยอดขายสินค้า (2)"
        '
        'MENU4
        '
        Me.MENU4.BackColor = System.Drawing.Color.Transparent
        Me.MENU4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_Datashop, Me.MENU_DatashopBranch, Me.MENU_BankCompany, Me.MENU_Employee, Me.ToolStripSeparator9, Me.MENU_DBaddress, Me.ToolStripSeparator10, Me.MENU_ClearData})
        Me.MENU4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU4.ForeColor = System.Drawing.Color.Black
        Me.MENU4.Name = "MENU4"
        Me.MENU4.Size = New System.Drawing.Size(76, 22)
        Me.MENU4.Text = "ตั้งค่าระบบ"
        '
        'MENU_Datashop
        '
        Me.MENU_Datashop.Image = Global.belroZo.My.Resources.Resources._8
        Me.MENU_Datashop.Name = "MENU_Datashop"
        Me.MENU_Datashop.Size = New System.Drawing.Size(211, 22)
        Me.MENU_Datashop.Text = "ตั้งค่าระบบ"
        '
        'MENU_DatashopBranch
        '
        Me.MENU_DatashopBranch.Image = Global.belroZo.My.Resources.Resources.system_network
        Me.MENU_DatashopBranch.Name = "MENU_DatashopBranch"
        Me.MENU_DatashopBranch.Size = New System.Drawing.Size(211, 22)
        Me.MENU_DatashopBranch.Text = "รายชื่อสาขา"
        '
        'MENU_BankCompany
        '
        Me.MENU_BankCompany.Image = Global.belroZo.My.Resources.Resources.bank
        Me.MENU_BankCompany.Name = "MENU_BankCompany"
        Me.MENU_BankCompany.Size = New System.Drawing.Size(211, 22)
        Me.MENU_BankCompany.Text = "รายชื่อธนาคารของร้าน"
        '
        'MENU_Employee
        '
        Me.MENU_Employee.Image = Global.belroZo.My.Resources.Resources._12
        Me.MENU_Employee.Name = "MENU_Employee"
        Me.MENU_Employee.Size = New System.Drawing.Size(211, 22)
        Me.MENU_Employee.Text = "ข้อมูลพนักงาน"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(208, 6)
        '
        'MENU_DBaddress
        '
        Me.MENU_DBaddress.Image = Global.belroZo.My.Resources.Resources.system_network
        Me.MENU_DBaddress.Name = "MENU_DBaddress"
        Me.MENU_DBaddress.Size = New System.Drawing.Size(211, 22)
        Me.MENU_DBaddress.Text = "กำหนดตำแหน่งฐานข้อมูล"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(208, 6)
        '
        'MENU_ClearData
        '
        Me.MENU_ClearData.Image = Global.belroZo.My.Resources.Resources._6
        Me.MENU_ClearData.Name = "MENU_ClearData"
        Me.MENU_ClearData.Size = New System.Drawing.Size(211, 22)
        Me.MENU_ClearData.Text = "ล้างข้อมูลระบบ"
        '
        'MENU5
        '
        Me.MENU5.BackColor = System.Drawing.Color.Transparent
        Me.MENU5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_Register, Me.MENU_BuySoftware, Me.ToolStripSeparator8, Me.MENU_Help, Me.MENU_About})
        Me.MENU5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENU5.ForeColor = System.Drawing.Color.Black
        Me.MENU5.Name = "MENU5"
        Me.MENU5.Size = New System.Drawing.Size(102, 22)
        Me.MENU5.Text = "ข้อมูลโปรแกรม"
        '
        'MENU_Register
        '
        Me.MENU_Register.Image = Global.belroZo.My.Resources.Resources._13
        Me.MENU_Register.Name = "MENU_Register"
        Me.MENU_Register.Size = New System.Drawing.Size(183, 22)
        Me.MENU_Register.Text = "ลงทะเบียนโปรแกรม"
        Me.MENU_Register.Visible = False
        '
        'MENU_BuySoftware
        '
        Me.MENU_BuySoftware.Image = Global.belroZo.My.Resources.Resources.cart
        Me.MENU_BuySoftware.Name = "MENU_BuySoftware"
        Me.MENU_BuySoftware.Size = New System.Drawing.Size(183, 22)
        Me.MENU_BuySoftware.Text = "สั่งซื้อโปรแกรม"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(180, 6)
        '
        'MENU_Help
        '
        Me.MENU_Help.Image = Global.belroZo.My.Resources.Resources.help
        Me.MENU_Help.Name = "MENU_Help"
        Me.MENU_Help.Size = New System.Drawing.Size(183, 22)
        Me.MENU_Help.Text = "คู่มือการใช้งาน"
        '
        'MENU_About
        '
        Me.MENU_About.Image = Global.belroZo.My.Resources.Resources._1
        Me.MENU_About.Name = "MENU_About"
        Me.MENU_About.Size = New System.Drawing.Size(183, 22)
        Me.MENU_About.Text = "เกี่ยวกับโปรแกรม"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Panel3.Controls.Add(Me.MenuStrip1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1011, 26)
        Me.Panel3.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.Panel4.Controls.Add(Me.bttn_colorbar)
        Me.Panel4.Controls.Add(Me.bttn_sale)
        Me.Panel4.Controls.Add(Me.bttn_exit)
        Me.Panel4.Controls.Add(Me.bttn_product)
        Me.Panel4.Controls.Add(Me.bttn_summary)
        Me.Panel4.Controls.Add(Me.bttn_PO)
        Me.Panel4.Controls.Add(Me.bttn_Barcode)
        Me.Panel4.Controls.Add(Me.bttn_stockin)
        Me.Panel4.Controls.Add(Me.bttn_Credit)
        Me.Panel4.Controls.Add(Me.bttn_QU)
        Me.Panel4.Controls.Add(Me.bttn_saledata)
        Me.Panel4.Controls.Add(Me.bttn_INVbill)
        Me.Panel4.Controls.Add(Me.bttn_salelist)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(1, 54)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1011, 58)
        Me.Panel4.TabIndex = 11
        '
        'bttn_sale
        '
        Me.bttn_sale.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_sale.FlatAppearance.BorderSize = 0
        Me.bttn_sale.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_sale.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_sale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_sale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_sale.Image = Global.belroZo.My.Resources.Resources._31
        Me.bttn_sale.Location = New System.Drawing.Point(0, 0)
        Me.bttn_sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_sale.Name = "bttn_sale"
        Me.bttn_sale.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_sale.Size = New System.Drawing.Size(74, 58)
        Me.bttn_sale.TabIndex = 0
        Me.bttn_sale.Text = "ขายสินค้า"
        Me.bttn_sale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_sale.UseVisualStyleBackColor = False
        '
        'bttn_exit
        '
        Me.bttn_exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_exit.FlatAppearance.BorderSize = 0
        Me.bttn_exit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_exit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_exit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_exit.Image = Global.belroZo.My.Resources.Resources.power_button_off
        Me.bttn_exit.Location = New System.Drawing.Point(920, 0)
        Me.bttn_exit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_exit.Name = "bttn_exit"
        Me.bttn_exit.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_exit.Size = New System.Drawing.Size(87, 58)
        Me.bttn_exit.TabIndex = 11
        Me.bttn_exit.Text = "จบการทำงาน"
        Me.bttn_exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_exit.UseVisualStyleBackColor = False
        '
        'bttn_product
        '
        Me.bttn_product.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_product.FlatAppearance.BorderSize = 0
        Me.bttn_product.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_product.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_product.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_product.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_product.Image = Global.belroZo.My.Resources.Resources.box2
        Me.bttn_product.Location = New System.Drawing.Point(74, 0)
        Me.bttn_product.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_product.Name = "bttn_product"
        Me.bttn_product.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_product.Size = New System.Drawing.Size(88, 58)
        Me.bttn_product.TabIndex = 1
        Me.bttn_product.Text = "รายการสินค้า"
        Me.bttn_product.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_product.UseVisualStyleBackColor = False
        '
        'bttn_summary
        '
        Me.bttn_summary.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_summary.FlatAppearance.BorderSize = 0
        Me.bttn_summary.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_summary.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_summary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_summary.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_summary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_summary.Image = Global.belroZo.My.Resources.Resources.invention32
        Me.bttn_summary.Location = New System.Drawing.Point(830, 0)
        Me.bttn_summary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_summary.Name = "bttn_summary"
        Me.bttn_summary.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_summary.Size = New System.Drawing.Size(90, 58)
        Me.bttn_summary.TabIndex = 10
        Me.bttn_summary.Text = "สรุปเงินรายวัน"
        Me.bttn_summary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_summary.UseVisualStyleBackColor = False
        '
        'bttn_PO
        '
        Me.bttn_PO.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_PO.FlatAppearance.BorderSize = 0
        Me.bttn_PO.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_PO.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_PO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_PO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_PO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_PO.Image = Global.belroZo.My.Resources.Resources.doc_white_edit
        Me.bttn_PO.Location = New System.Drawing.Point(162, 0)
        Me.bttn_PO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_PO.Name = "bttn_PO"
        Me.bttn_PO.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_PO.Size = New System.Drawing.Size(80, 58)
        Me.bttn_PO.TabIndex = 2
        Me.bttn_PO.Text = "สั่งซื้อสินค้า"
        Me.bttn_PO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_PO.UseVisualStyleBackColor = False
        '
        'bttn_Barcode
        '
        Me.bttn_Barcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_Barcode.FlatAppearance.BorderSize = 0
        Me.bttn_Barcode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_Barcode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_Barcode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_Barcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_Barcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_Barcode.Image = Global.belroZo.My.Resources.Resources.Barcode_32x32
        Me.bttn_Barcode.Location = New System.Drawing.Point(746, 0)
        Me.bttn_Barcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_Barcode.Name = "bttn_Barcode"
        Me.bttn_Barcode.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_Barcode.Size = New System.Drawing.Size(84, 58)
        Me.bttn_Barcode.TabIndex = 9
        Me.bttn_Barcode.Text = "พิมพ์บาร์โค้ด"
        Me.bttn_Barcode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_Barcode.UseVisualStyleBackColor = False
        '
        'bttn_stockin
        '
        Me.bttn_stockin.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_stockin.FlatAppearance.BorderSize = 0
        Me.bttn_stockin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_stockin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_stockin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_stockin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_stockin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_stockin.Image = Global.belroZo.My.Resources.Resources._19
        Me.bttn_stockin.Location = New System.Drawing.Point(242, 0)
        Me.bttn_stockin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_stockin.Name = "bttn_stockin"
        Me.bttn_stockin.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_stockin.Size = New System.Drawing.Size(80, 58)
        Me.bttn_stockin.TabIndex = 3
        Me.bttn_stockin.Text = "รับสินค้าเข้า"
        Me.bttn_stockin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_stockin.UseVisualStyleBackColor = False
        '
        'bttn_Credit
        '
        Me.bttn_Credit.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_Credit.FlatAppearance.BorderSize = 0
        Me.bttn_Credit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_Credit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_Credit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_Credit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_Credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_Credit.Image = Global.belroZo.My.Resources.Resources.payment
        Me.bttn_Credit.Location = New System.Drawing.Point(664, 0)
        Me.bttn_Credit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_Credit.Name = "bttn_Credit"
        Me.bttn_Credit.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_Credit.Size = New System.Drawing.Size(82, 58)
        Me.bttn_Credit.TabIndex = 8
        Me.bttn_Credit.Text = "ข้อมูลลูกหนี้"
        Me.bttn_Credit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_Credit.UseVisualStyleBackColor = False
        '
        'bttn_QU
        '
        Me.bttn_QU.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_QU.FlatAppearance.BorderSize = 0
        Me.bttn_QU.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_QU.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_QU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_QU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_QU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_QU.Image = Global.belroZo.My.Resources.Resources.moneyhand32
        Me.bttn_QU.Location = New System.Drawing.Point(322, 0)
        Me.bttn_QU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_QU.Name = "bttn_QU"
        Me.bttn_QU.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_QU.Size = New System.Drawing.Size(74, 58)
        Me.bttn_QU.TabIndex = 4
        Me.bttn_QU.Text = "เสนอราคา"
        Me.bttn_QU.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_QU.UseVisualStyleBackColor = False
        '
        'bttn_saledata
        '
        Me.bttn_saledata.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_saledata.FlatAppearance.BorderSize = 0
        Me.bttn_saledata.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_saledata.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_saledata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_saledata.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_saledata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_saledata.Image = Global.belroZo.My.Resources.Resources.product_doc
        Me.bttn_saledata.Location = New System.Drawing.Point(572, 0)
        Me.bttn_saledata.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_saledata.Name = "bttn_saledata"
        Me.bttn_saledata.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_saledata.Size = New System.Drawing.Size(92, 58)
        Me.bttn_saledata.TabIndex = 7
        Me.bttn_saledata.Text = "ข้อมูลการขาย"
        Me.bttn_saledata.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_saledata.UseVisualStyleBackColor = False
        '
        'bttn_INVbill
        '
        Me.bttn_INVbill.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_INVbill.FlatAppearance.BorderSize = 0
        Me.bttn_INVbill.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_INVbill.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_INVbill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_INVbill.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_INVbill.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_INVbill.Image = Global.belroZo.My.Resources.Resources._34
        Me.bttn_INVbill.Location = New System.Drawing.Point(396, 0)
        Me.bttn_INVbill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_INVbill.Name = "bttn_INVbill"
        Me.bttn_INVbill.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_INVbill.Size = New System.Drawing.Size(94, 58)
        Me.bttn_INVbill.TabIndex = 5
        Me.bttn_INVbill.Text = "วางบิล/แจ้งหนี้"
        Me.bttn_INVbill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_INVbill.UseVisualStyleBackColor = False
        '
        'bttn_salelist
        '
        Me.bttn_salelist.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.bttn_salelist.FlatAppearance.BorderSize = 0
        Me.bttn_salelist.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.bttn_salelist.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.bttn_salelist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttn_salelist.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttn_salelist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.bttn_salelist.Image = Global.belroZo.My.Resources.Resources.doc_pen
        Me.bttn_salelist.Location = New System.Drawing.Point(490, 0)
        Me.bttn_salelist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bttn_salelist.Name = "bttn_salelist"
        Me.bttn_salelist.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.bttn_salelist.Size = New System.Drawing.Size(82, 58)
        Me.bttn_salelist.TabIndex = 6
        Me.bttn_salelist.Text = "รายการขาย"
        Me.bttn_salelist.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bttn_salelist.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 697)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1013, 1)
        Me.Panel6.TabIndex = 14
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(0, 28)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 669)
        Me.Panel7.TabIndex = 15
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(1012, 28)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 669)
        Me.Panel8.TabIndex = 16
        '
        'MENU_SNTrans
        '
        Me.MENU_SNTrans.Name = "MENU_SNTrans"
        Me.MENU_SNTrans.Size = New System.Drawing.Size(244, 22)
        Me.MENU_SNTrans.Text = "รายการโอน S/N ต่างสาขา"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1013, 698)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PStart)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PStart.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
