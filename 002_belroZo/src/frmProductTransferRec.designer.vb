Partial Class frmProductTransferRec
    Inherits System.Windows.Forms.Form

    'หมายเหตุ: กระบวนการต่อไปนี้จำเป็นสำหรับ Windows Form Designer
    'สามารถแก้ไขได้โดยใช้ Windows Form Designer  
    'ห้ามแก้ไขด้วยตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductTransferRec))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel_loading = New System.Windows.Forms.Panel()
        Me.Panel_loading0 = New System.Windows.Forms.Panel()
        Me.loading_msg = New System.Windows.Forms.Label()
        Me.PproductBranch = New System.Windows.Forms.Panel()
        Me.Psn_branch = New System.Windows.Forms.Panel()
        Me.lbl_serial_already = New System.Windows.Forms.Label()
        Me.Bclose_Psn_branch = New System.Windows.Forms.Button()
        Me.LtopicPanelSerial = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.dgvSNbranch = New System.Windows.Forms.DataGridView()
        Me.Ccode_branch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Csn_branch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdel_branch = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Cidx_branch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_compare_code_sn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_shop_address = New System.Windows.Forms.Label()
        Me.lbl_shop_name = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dgvProductBranch = New System.Windows.Forms.DataGridView()
        Me.PaddType = New System.Windows.Forms.Panel()
        Me.BclosePaddType = New System.Windows.Forms.Button()
        Me.PaddTypeList = New System.Windows.Forms.Panel()
        Me.lbl_panel_topic1 = New System.Windows.Forms.Label()
        Me.BaddTypeOrg = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_trans_status = New System.Windows.Forms.Label()
        Me.lbl_branch_db = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_sum_qty_unit = New System.Windows.Forms.Label()
        Me.lbl_sum_cost = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_sum_price = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_sum_qty = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lbl_trans_user_receive = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_trans_user = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_trans_date = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_trans_date_receive = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PaddProduct = New System.Windows.Forms.Panel()
        Me.BclosePaddProduct = New System.Windows.Forms.Button()
        Me.PaddProductList = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_warning_autocode = New System.Windows.Forms.Label()
        Me.lbl_warning_topic = New System.Windows.Forms.Label()
        Me.lbl_add_name_exists = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_add_name = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_add_code = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.line3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.line2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lbl_panel_topic2 = New System.Windows.Forms.Label()
        Me.PtransferData = New System.Windows.Forms.Panel()
        Me.Breject = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Pqty_lot_branch = New System.Windows.Forms.Panel()
        Me.BclosePqty_lot_branch = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.popup_step3 = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.lbl_panel_topic3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TBbranch_no = New System.Windows.Forms.TextBox()
        Me.LchangeProName = New System.Windows.Forms.LinkLabel()
        Me.BaddProduct = New System.Windows.Forms.Button()
        Me.BsaveReceive = New System.Windows.Forms.Button()
        Me.p_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_type_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_type_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_lot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_costsum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_price1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_price2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_price3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_price4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_pricesum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_warn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_warn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_sn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_multiple_lot = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.p_delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.p_idx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_lotid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_compare_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p_compare_type_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel_loading.SuspendLayout()
        Me.Panel_loading0.SuspendLayout()
        Me.PproductBranch.SuspendLayout()
        Me.Psn_branch.SuspendLayout()
        CType(Me.dgvSNbranch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.dgvProductBranch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaddType.SuspendLayout()
        Me.PaddProduct.SuspendLayout()
        Me.PaddProductList.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PtransferData.SuspendLayout()
        Me.Pqty_lot_branch.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = false
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(226,Byte),Integer), CType(CType(228,Byte),Integer))
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1009, 48)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(198, 45)
        Me.ToolStripLabel1.Text = "รับโอนสินค้าต่างสาขา"
        '
        'Panel_loading
        '
        Me.Panel_loading.BackColor = System.Drawing.Color.Silver
        Me.Panel_loading.Controls.Add(Me.Panel_loading0)
        Me.Panel_loading.Location = New System.Drawing.Point(252, 403)
        Me.Panel_loading.Name = "Panel_loading"
        Me.Panel_loading.Size = New System.Drawing.Size(200, 68)
        Me.Panel_loading.TabIndex = 280
        Me.Panel_loading.Visible = false
        '
        'Panel_loading0
        '
        Me.Panel_loading0.BackColor = System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(244,Byte),Integer), CType(CType(244,Byte),Integer))
        Me.Panel_loading0.Controls.Add(Me.loading_msg)
        Me.Panel_loading0.Location = New System.Drawing.Point(2, 2)
        Me.Panel_loading0.Name = "Panel_loading0"
        Me.Panel_loading0.Size = New System.Drawing.Size(196, 64)
        Me.Panel_loading0.TabIndex = 1
        '
        'loading_msg
        '
        Me.loading_msg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.loading_msg.Location = New System.Drawing.Point(22, 13)
        Me.loading_msg.Name = "loading_msg"
        Me.loading_msg.Size = New System.Drawing.Size(151, 39)
        Me.loading_msg.TabIndex = 0
        Me.loading_msg.Text = "กำลังประมวลผล..."
        Me.loading_msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PproductBranch
        '
        Me.PproductBranch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PproductBranch.BackColor = System.Drawing.Color.White
        Me.PproductBranch.Controls.Add(Me.Psn_branch)
        Me.PproductBranch.Controls.Add(Me.Panel3)
        Me.PproductBranch.Controls.Add(Me.dgvProductBranch)
        Me.PproductBranch.Location = New System.Drawing.Point(0, 137)
        Me.PproductBranch.Name = "PproductBranch"
        Me.PproductBranch.Size = New System.Drawing.Size(1006, 350)
        Me.PproductBranch.TabIndex = 282
        '
        'Psn_branch
        '
        Me.Psn_branch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Psn_branch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.Psn_branch.Controls.Add(Me.lbl_serial_already)
        Me.Psn_branch.Controls.Add(Me.Bclose_Psn_branch)
        Me.Psn_branch.Controls.Add(Me.LtopicPanelSerial)
        Me.Psn_branch.Controls.Add(Me.Label24)
        Me.Psn_branch.Controls.Add(Me.dgvSNbranch)
        Me.Psn_branch.Location = New System.Drawing.Point(1, 189)
        Me.Psn_branch.Name = "Psn_branch"
        Me.Psn_branch.Size = New System.Drawing.Size(360, 160)
        Me.Psn_branch.TabIndex = 285
        '
        'lbl_serial_already
        '
        Me.lbl_serial_already.AutoSize = true
        Me.lbl_serial_already.BackColor = System.Drawing.Color.Transparent
        Me.lbl_serial_already.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_serial_already.ForeColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(30,Byte),Integer), CType(CType(30,Byte),Integer))
        Me.lbl_serial_already.Location = New System.Drawing.Point(160, 15)
        Me.lbl_serial_already.Name = "lbl_serial_already"
        Me.lbl_serial_already.Size = New System.Drawing.Size(141, 16)
        Me.lbl_serial_already.TabIndex = 291
        Me.lbl_serial_already.Text = "* รายการที่มีในระบบแล้ว"
        Me.lbl_serial_already.Visible = false
        '
        'Bclose_Psn_branch
        '
        Me.Bclose_Psn_branch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Bclose_Psn_branch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.Bclose_Psn_branch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose_Psn_branch.FlatAppearance.BorderSize = 0
        Me.Bclose_Psn_branch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose_Psn_branch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Bclose_Psn_branch.ForeColor = System.Drawing.Color.Black
        Me.Bclose_Psn_branch.Location = New System.Drawing.Point(320, 3)
        Me.Bclose_Psn_branch.Name = "Bclose_Psn_branch"
        Me.Bclose_Psn_branch.Size = New System.Drawing.Size(40, 25)
        Me.Bclose_Psn_branch.TabIndex = 26
        Me.Bclose_Psn_branch.Text = "X"
        Me.Bclose_Psn_branch.UseVisualStyleBackColor = false
        Me.Bclose_Psn_branch.Visible = false
        '
        'LtopicPanelSerial
        '
        Me.LtopicPanelSerial.BackColor = System.Drawing.Color.Transparent
        Me.LtopicPanelSerial.Dock = System.Windows.Forms.DockStyle.Top
        Me.LtopicPanelSerial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.LtopicPanelSerial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.LtopicPanelSerial.Location = New System.Drawing.Point(0, 3)
        Me.LtopicPanelSerial.Name = "LtopicPanelSerial"
        Me.LtopicPanelSerial.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.LtopicPanelSerial.Size = New System.Drawing.Size(360, 39)
        Me.LtopicPanelSerial.TabIndex = 11
        Me.LtopicPanelSerial.Text = "รายการ Serial Number"
        Me.LtopicPanelSerial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(360, 3)
        Me.Label24.TabIndex = 288
        Me.Label24.Text = "Label24"
        '
        'dgvSNbranch
        '
        Me.dgvSNbranch.AllowUserToAddRows = false
        Me.dgvSNbranch.AllowUserToDeleteRows = false
        Me.dgvSNbranch.AllowUserToResizeRows = false
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(245,Byte),Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.dgvSNbranch.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSNbranch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvSNbranch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSNbranch.BackgroundColor = System.Drawing.Color.White
        Me.dgvSNbranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSNbranch.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSNbranch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSNbranch.ColumnHeadersHeight = 26
        Me.dgvSNbranch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSNbranch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ccode_branch, Me.Csn_branch, Me.Cdel_branch, Me.Cidx_branch, Me.p_compare_code_sn})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(245,Byte),Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSNbranch.DefaultCellStyle = DataGridViewCellStyle14
        Me.dgvSNbranch.EnableHeadersVisualStyles = false
        Me.dgvSNbranch.GridColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.dgvSNbranch.Location = New System.Drawing.Point(0, 42)
        Me.dgvSNbranch.MultiSelect = false
        Me.dgvSNbranch.Name = "dgvSNbranch"
        Me.dgvSNbranch.ReadOnly = true
        Me.dgvSNbranch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSNbranch.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dgvSNbranch.RowHeadersWidth = 50
        Me.dgvSNbranch.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(245,Byte),Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.dgvSNbranch.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvSNbranch.RowTemplate.Height = 23
        Me.dgvSNbranch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSNbranch.Size = New System.Drawing.Size(360, 118)
        Me.dgvSNbranch.TabIndex = 10
        '
        'Ccode_branch
        '
        Me.Ccode_branch.HeaderText = "รหัส"
        Me.Ccode_branch.Name = "Ccode_branch"
        Me.Ccode_branch.ReadOnly = true
        Me.Ccode_branch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Csn_branch
        '
        Me.Csn_branch.FillWeight = 159.3909!
        Me.Csn_branch.HeaderText = "Serial Number"
        Me.Csn_branch.Name = "Csn_branch"
        Me.Csn_branch.ReadOnly = true
        Me.Csn_branch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cdel_branch
        '
        Me.Cdel_branch.FillWeight = 40.60914!
        Me.Cdel_branch.HeaderText = "ลบ"
        Me.Cdel_branch.Name = "Cdel_branch"
        Me.Cdel_branch.ReadOnly = true
        Me.Cdel_branch.Text = "X"
        Me.Cdel_branch.UseColumnTextForButtonValue = true
        '
        'Cidx_branch
        '
        Me.Cidx_branch.HeaderText = "Cidx_branch"
        Me.Cidx_branch.Name = "Cidx_branch"
        Me.Cidx_branch.ReadOnly = true
        Me.Cidx_branch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'p_compare_code_sn
        '
        Me.p_compare_code_sn.HeaderText = "p_compare_code_sn"
        Me.p_compare_code_sn.Name = "p_compare_code_sn"
        Me.p_compare_code_sn.ReadOnly = true
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.lbl_shop_address)
        Me.Panel3.Controls.Add(Me.lbl_shop_name)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Location = New System.Drawing.Point(1, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1004, 42)
        Me.Panel3.TabIndex = 275
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(2, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 38)
        Me.Label4.TabIndex = 306
        Me.Label4.Text = "จากผุ้โอน"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_shop_address
        '
        Me.lbl_shop_address.BackColor = System.Drawing.Color.Transparent
        Me.lbl_shop_address.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_shop_address.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.lbl_shop_address.Location = New System.Drawing.Point(92, 23)
        Me.lbl_shop_address.Name = "lbl_shop_address"
        Me.lbl_shop_address.Size = New System.Drawing.Size(772, 16)
        Me.lbl_shop_address.TabIndex = 305
        '
        'lbl_shop_name
        '
        Me.lbl_shop_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_shop_name.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_shop_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.lbl_shop_name.Location = New System.Drawing.Point(92, 5)
        Me.lbl_shop_name.Name = "lbl_shop_name"
        Me.lbl_shop_name.Size = New System.Drawing.Size(772, 16)
        Me.lbl_shop_name.TabIndex = 304
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(1004, 3)
        Me.Label23.TabIndex = 287
        Me.Label23.Text = "Label23"
        '
        'dgvProductBranch
        '
        Me.dgvProductBranch.AllowUserToAddRows = false
        Me.dgvProductBranch.AllowUserToDeleteRows = false
        Me.dgvProductBranch.AllowUserToResizeRows = false
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(238,Byte),Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.dgvProductBranch.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvProductBranch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvProductBranch.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvProductBranch.BackgroundColor = System.Drawing.Color.White
        Me.dgvProductBranch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProductBranch.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(52,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(81,Byte),Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProductBranch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.dgvProductBranch.ColumnHeadersHeight = 44
        Me.dgvProductBranch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.p_code, Me.p_type_id, Me.p_type_name, Me.p_name, Me.p_lot, Me.p_qty, Me.p_unit, Me.p_cost, Me.p_costsum, Me.p_price, Me.p_price1, Me.p_price2, Me.p_price3, Me.p_price4, Me.p_pricesum, Me.p_warn1, Me.p_warn2, Me.p_sn, Me.p_multiple_lot, Me.p_delete, Me.p_idx, Me.p_lotid, Me.p_compare_code, Me.p_compare_type_id})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 2, 0, 1)
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(238,Byte),Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvProductBranch.DefaultCellStyle = DataGridViewCellStyle19
        Me.dgvProductBranch.EnableHeadersVisualStyles = false
        Me.dgvProductBranch.GridColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(235,Byte),Integer))
        Me.dgvProductBranch.Location = New System.Drawing.Point(1, 42)
        Me.dgvProductBranch.MultiSelect = false
        Me.dgvProductBranch.Name = "dgvProductBranch"
        Me.dgvProductBranch.ReadOnly = true
        Me.dgvProductBranch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvProductBranch.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvProductBranch.RowHeadersWidth = 56
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(238,Byte),Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.dgvProductBranch.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgvProductBranch.Size = New System.Drawing.Size(1003, 144)
        Me.dgvProductBranch.StandardTab = true
        Me.dgvProductBranch.TabIndex = 8
        '
        'PaddType
        '
        Me.PaddType.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.PaddType.Controls.Add(Me.BclosePaddType)
        Me.PaddType.Controls.Add(Me.PaddTypeList)
        Me.PaddType.Controls.Add(Me.lbl_panel_topic1)
        Me.PaddType.Controls.Add(Me.BaddTypeOrg)
        Me.PaddType.Location = New System.Drawing.Point(169, 338)
        Me.PaddType.Name = "PaddType"
        Me.PaddType.Size = New System.Drawing.Size(400, 130)
        Me.PaddType.TabIndex = 286
        Me.PaddType.Visible = false
        '
        'BclosePaddType
        '
        Me.BclosePaddType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.BclosePaddType.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BclosePaddType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePaddType.FlatAppearance.BorderSize = 0
        Me.BclosePaddType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePaddType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BclosePaddType.ForeColor = System.Drawing.Color.White
        Me.BclosePaddType.Location = New System.Drawing.Point(361, 0)
        Me.BclosePaddType.Name = "BclosePaddType"
        Me.BclosePaddType.Size = New System.Drawing.Size(40, 26)
        Me.BclosePaddType.TabIndex = 307
        Me.BclosePaddType.Text = "X"
        Me.BclosePaddType.UseVisualStyleBackColor = false
        '
        'PaddTypeList
        '
        Me.PaddTypeList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PaddTypeList.AutoScroll = true
        Me.PaddTypeList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaddTypeList.Location = New System.Drawing.Point(1, 42)
        Me.PaddTypeList.Name = "PaddTypeList"
        Me.PaddTypeList.Size = New System.Drawing.Size(398, 87)
        Me.PaddTypeList.TabIndex = 306
        '
        'lbl_panel_topic1
        '
        Me.lbl_panel_topic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.lbl_panel_topic1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_panel_topic1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_panel_topic1.ForeColor = System.Drawing.Color.White
        Me.lbl_panel_topic1.Location = New System.Drawing.Point(0, 0)
        Me.lbl_panel_topic1.Name = "lbl_panel_topic1"
        Me.lbl_panel_topic1.Size = New System.Drawing.Size(400, 42)
        Me.lbl_panel_topic1.TabIndex = 305
        Me.lbl_panel_topic1.Text = "แจ้งเตือนประเภทสินค้าที่ยังไม่มีในระบบ"
        Me.lbl_panel_topic1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BaddTypeOrg
        '
        Me.BaddTypeOrg.BackColor = System.Drawing.Color.LightGray
        Me.BaddTypeOrg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BaddTypeOrg.FlatAppearance.BorderSize = 0
        Me.BaddTypeOrg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BaddTypeOrg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BaddTypeOrg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BaddTypeOrg.Location = New System.Drawing.Point(29, 54)
        Me.BaddTypeOrg.Name = "BaddTypeOrg"
        Me.BaddTypeOrg.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.BaddTypeOrg.Size = New System.Drawing.Size(341, 42)
        Me.BaddTypeOrg.TabIndex = 0
        Me.BaddTypeOrg.Text = "BnewTypeOrg"
        Me.BaddTypeOrg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BaddTypeOrg.UseVisualStyleBackColor = false
        Me.BaddTypeOrg.Visible = false
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label7.Location = New System.Drawing.Point(19, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 14)
        Me.Label7.TabIndex = 290
        Me.Label7.Text = "เลขที่ :"
        '
        'Tid
        '
        Me.Tid.BackColor = System.Drawing.Color.FromArgb(CType(CType(246,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.Tid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Tid.Location = New System.Drawing.Point(76, 11)
        Me.Tid.MaxLength = 25
        Me.Tid.Name = "Tid"
        Me.Tid.ReadOnly = true
        Me.Tid.Size = New System.Drawing.Size(147, 16)
        Me.Tid.TabIndex = 287
        Me.Tid.Text = "-"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label11.Location = New System.Drawing.Point(292, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 16)
        Me.Label11.TabIndex = 293
        Me.Label11.Text = "สาขาปลายทาง :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label12.Location = New System.Drawing.Point(640, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 16)
        Me.Label12.TabIndex = 294
        Me.Label12.Text = "สถานะโอน :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_trans_status
        '
        Me.lbl_trans_status.AutoSize = true
        Me.lbl_trans_status.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trans_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_trans_status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_trans_status.Location = New System.Drawing.Point(736, 11)
        Me.lbl_trans_status.Name = "lbl_trans_status"
        Me.lbl_trans_status.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lbl_trans_status.Size = New System.Drawing.Size(33, 16)
        Me.lbl_trans_status.TabIndex = 296
        Me.lbl_trans_status.Text = "-"
        '
        'lbl_branch_db
        '
        Me.lbl_branch_db.AutoSize = true
        Me.lbl_branch_db.BackColor = System.Drawing.Color.Transparent
        Me.lbl_branch_db.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_branch_db.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_branch_db.Location = New System.Drawing.Point(398, 11)
        Me.lbl_branch_db.Name = "lbl_branch_db"
        Me.lbl_branch_db.Size = New System.Drawing.Size(13, 16)
        Me.lbl_branch_db.TabIndex = 295
        Me.lbl_branch_db.Text = "-"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = true
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label15.Location = New System.Drawing.Point(424, 495)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 299
        Me.Label15.Text = "จำนวนชิ้น : "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_sum_qty_unit
        '
        Me.lbl_sum_qty_unit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lbl_sum_qty_unit.BackColor = System.Drawing.Color.White
        Me.lbl_sum_qty_unit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_sum_qty_unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_sum_qty_unit.Location = New System.Drawing.Point(497, 495)
        Me.lbl_sum_qty_unit.Name = "lbl_sum_qty_unit"
        Me.lbl_sum_qty_unit.Size = New System.Drawing.Size(75, 16)
        Me.lbl_sum_qty_unit.TabIndex = 300
        Me.lbl_sum_qty_unit.Text = "0"
        Me.lbl_sum_qty_unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_sum_cost
        '
        Me.lbl_sum_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lbl_sum_cost.BackColor = System.Drawing.Color.White
        Me.lbl_sum_cost.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_sum_cost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_sum_cost.Location = New System.Drawing.Point(676, 495)
        Me.lbl_sum_cost.Name = "lbl_sum_cost"
        Me.lbl_sum_cost.Size = New System.Drawing.Size(100, 16)
        Me.lbl_sum_cost.TabIndex = 302
        Me.lbl_sum_cost.Text = "0.00"
        Me.lbl_sum_cost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = true
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label18.Location = New System.Drawing.Point(601, 495)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 16)
        Me.Label18.TabIndex = 301
        Me.Label18.Text = "ต้นทุนรวม : "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_sum_price
        '
        Me.lbl_sum_price.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lbl_sum_price.BackColor = System.Drawing.Color.White
        Me.lbl_sum_price.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_sum_price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_sum_price.Location = New System.Drawing.Point(894, 495)
        Me.lbl_sum_price.Name = "lbl_sum_price"
        Me.lbl_sum_price.Size = New System.Drawing.Size(100, 16)
        Me.lbl_sum_price.TabIndex = 304
        Me.lbl_sum_price.Text = "0.00"
        Me.lbl_sum_price.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label20.Location = New System.Drawing.Point(805, 495)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 16)
        Me.Label20.TabIndex = 303
        Me.Label20.Text = "มูลค่าขายรวม : "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_sum_qty
        '
        Me.lbl_sum_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lbl_sum_qty.BackColor = System.Drawing.Color.White
        Me.lbl_sum_qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_sum_qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_sum_qty.Location = New System.Drawing.Point(349, 495)
        Me.lbl_sum_qty.Name = "lbl_sum_qty"
        Me.lbl_sum_qty.Size = New System.Drawing.Size(45, 16)
        Me.lbl_sum_qty.TabIndex = 306
        Me.lbl_sum_qty.Text = "0"
        Me.lbl_sum_qty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label22.Location = New System.Drawing.Point(257, 495)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 16)
        Me.Label22.TabIndex = 305
        Me.Label22.Text = "รายการสินค้า : "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer5.Size = New System.Drawing.Size(1009, 523)
        Me.ShapeContainer5.TabIndex = 307
        Me.ShapeContainer5.TabStop = false
        '
        'RectangleShape6
        '
        Me.RectangleShape6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.RectangleShape6.BackColor = System.Drawing.Color.White
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape6.CornerRadius = 13
        Me.RectangleShape6.Enabled = false
        Me.RectangleShape6.Location = New System.Drawing.Point(796, 490)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(205, 26)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.RectangleShape5.BackColor = System.Drawing.Color.White
        Me.RectangleShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape5.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape5.CornerRadius = 13
        Me.RectangleShape5.Enabled = false
        Me.RectangleShape5.Location = New System.Drawing.Point(591, 490)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(195, 26)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.RectangleShape4.BackColor = System.Drawing.Color.White
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape4.CornerRadius = 13
        Me.RectangleShape4.Enabled = false
        Me.RectangleShape4.Location = New System.Drawing.Point(415, 490)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(165, 26)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.RectangleShape3.BackColor = System.Drawing.Color.White
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Silver
        Me.RectangleShape3.CornerRadius = 13
        Me.RectangleShape3.Enabled = false
        Me.RectangleShape3.Location = New System.Drawing.Point(248, 490)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(157, 26)
        '
        'lbl_trans_user_receive
        '
        Me.lbl_trans_user_receive.AutoSize = true
        Me.lbl_trans_user_receive.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trans_user_receive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_trans_user_receive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_trans_user_receive.Location = New System.Drawing.Point(398, 38)
        Me.lbl_trans_user_receive.Name = "lbl_trans_user_receive"
        Me.lbl_trans_user_receive.Size = New System.Drawing.Size(13, 16)
        Me.lbl_trans_user_receive.TabIndex = 312
        Me.lbl_trans_user_receive.Text = "-"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label17.Location = New System.Drawing.Point(313, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 16)
        Me.Label17.TabIndex = 311
        Me.Label17.Text = "ผู้รับ :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_trans_user
        '
        Me.lbl_trans_user.AutoSize = true
        Me.lbl_trans_user.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trans_user.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_trans_user.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_trans_user.Location = New System.Drawing.Point(74, 38)
        Me.lbl_trans_user.Name = "lbl_trans_user"
        Me.lbl_trans_user.Size = New System.Drawing.Size(13, 16)
        Me.lbl_trans_user.TabIndex = 314
        Me.lbl_trans_user.Text = "-"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label21.Location = New System.Drawing.Point(17, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 14)
        Me.Label21.TabIndex = 313
        Me.Label21.Text = "ผู้โอน :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_trans_date
        '
        Me.lbl_trans_date.AutoSize = true
        Me.lbl_trans_date.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trans_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_trans_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_trans_date.Location = New System.Drawing.Point(74, 65)
        Me.lbl_trans_date.Name = "lbl_trans_date"
        Me.lbl_trans_date.Size = New System.Drawing.Size(13, 16)
        Me.lbl_trans_date.TabIndex = 316
        Me.lbl_trans_date.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 14)
        Me.Label14.TabIndex = 315
        Me.Label14.Text = "วันที่โอน :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_trans_date_receive
        '
        Me.lbl_trans_date_receive.AutoSize = true
        Me.lbl_trans_date_receive.BackColor = System.Drawing.Color.Transparent
        Me.lbl_trans_date_receive.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_trans_date_receive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_trans_date_receive.Location = New System.Drawing.Point(398, 65)
        Me.lbl_trans_date_receive.Name = "lbl_trans_date_receive"
        Me.lbl_trans_date_receive.Size = New System.Drawing.Size(13, 16)
        Me.lbl_trans_date_receive.TabIndex = 318
        Me.lbl_trans_date_receive.Text = "-"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label19.Location = New System.Drawing.Point(313, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 16)
        Me.Label19.TabIndex = 317
        Me.Label19.Text = "วันที่รับ :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaddProduct
        '
        Me.PaddProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.PaddProduct.Controls.Add(Me.BclosePaddProduct)
        Me.PaddProduct.Controls.Add(Me.PaddProductList)
        Me.PaddProduct.Controls.Add(Me.lbl_panel_topic2)
        Me.PaddProduct.Location = New System.Drawing.Point(579, 140)
        Me.PaddProduct.Name = "PaddProduct"
        Me.PaddProduct.Size = New System.Drawing.Size(400, 380)
        Me.PaddProduct.TabIndex = 320
        Me.PaddProduct.Visible = false
        '
        'BclosePaddProduct
        '
        Me.BclosePaddProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.BclosePaddProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BclosePaddProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePaddProduct.FlatAppearance.BorderSize = 0
        Me.BclosePaddProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePaddProduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BclosePaddProduct.ForeColor = System.Drawing.Color.White
        Me.BclosePaddProduct.Location = New System.Drawing.Point(361, 0)
        Me.BclosePaddProduct.Name = "BclosePaddProduct"
        Me.BclosePaddProduct.Size = New System.Drawing.Size(40, 26)
        Me.BclosePaddProduct.TabIndex = 307
        Me.BclosePaddProduct.Text = "X"
        Me.BclosePaddProduct.UseVisualStyleBackColor = false
        '
        'PaddProductList
        '
        Me.PaddProductList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PaddProductList.AutoScroll = true
        Me.PaddProductList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PaddProductList.Controls.Add(Me.Label2)
        Me.PaddProductList.Controls.Add(Me.Label1)
        Me.PaddProductList.Controls.Add(Me.LchangeProName)
        Me.PaddProductList.Controls.Add(Me.lbl_warning_autocode)
        Me.PaddProductList.Controls.Add(Me.lbl_warning_topic)
        Me.PaddProductList.Controls.Add(Me.lbl_add_name_exists)
        Me.PaddProductList.Controls.Add(Me.Label6)
        Me.PaddProductList.Controls.Add(Me.Panel1)
        Me.PaddProductList.Controls.Add(Me.lbl_add_name)
        Me.PaddProductList.Controls.Add(Me.Label8)
        Me.PaddProductList.Controls.Add(Me.lbl_add_code)
        Me.PaddProductList.Controls.Add(Me.Label3)
        Me.PaddProductList.Controls.Add(Me.ShapeContainer1)
        Me.PaddProductList.Location = New System.Drawing.Point(1, 42)
        Me.PaddProductList.Name = "PaddProductList"
        Me.PaddProductList.Size = New System.Drawing.Size(398, 337)
        Me.PaddProductList.TabIndex = 306
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label2.Location = New System.Drawing.Point(28, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(4, 16)
        Me.Label2.TabIndex = 331
        Me.Label2.Visible = false
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.Label1.Location = New System.Drawing.Point(28, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(4, 16)
        Me.Label1.TabIndex = 330
        Me.Label1.Visible = false
        '
        'lbl_warning_autocode
        '
        Me.lbl_warning_autocode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lbl_warning_autocode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_warning_autocode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_warning_autocode.ForeColor = System.Drawing.Color.Red
        Me.lbl_warning_autocode.Location = New System.Drawing.Point(17, 238)
        Me.lbl_warning_autocode.Name = "lbl_warning_autocode"
        Me.lbl_warning_autocode.Size = New System.Drawing.Size(365, 47)
        Me.lbl_warning_autocode.TabIndex = 327
        Me.lbl_warning_autocode.Text = "สินค้านี้เป็นรหัสอัตโนมัติ ระบบจะตั้งรหัสสินค้าเป็นรหัสอัตโนมัติด้วยเช่นกัน ซึ่งจะทำให้ร"& _ 
            "หัสสินค้าทั้ง 2 สาขาไม่ตรงกัน"
        Me.lbl_warning_autocode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_warning_autocode.Visible = false
        '
        'lbl_warning_topic
        '
        Me.lbl_warning_topic.AutoSize = true
        Me.lbl_warning_topic.BackColor = System.Drawing.Color.Transparent
        Me.lbl_warning_topic.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_warning_topic.ForeColor = System.Drawing.Color.Red
        Me.lbl_warning_topic.Location = New System.Drawing.Point(97, 18)
        Me.lbl_warning_topic.Name = "lbl_warning_topic"
        Me.lbl_warning_topic.Size = New System.Drawing.Size(257, 14)
        Me.lbl_warning_topic.TabIndex = 326
        Me.lbl_warning_topic.Text = "* มีรหัสสินค้านี้ในระบบแล้ว โดยที่ชื่อสินค้าไม่ตรงกัน"
        Me.lbl_warning_topic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_warning_topic.Visible = false
        '
        'lbl_add_name_exists
        '
        Me.lbl_add_name_exists.AutoSize = true
        Me.lbl_add_name_exists.BackColor = System.Drawing.Color.Transparent
        Me.lbl_add_name_exists.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_add_name_exists.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_add_name_exists.Location = New System.Drawing.Point(40, 182)
        Me.lbl_add_name_exists.Name = "lbl_add_name_exists"
        Me.lbl_add_name_exists.Size = New System.Drawing.Size(54, 16)
        Me.lbl_add_name_exists.TabIndex = 325
        Me.lbl_add_name_exists.Text = "ชื่อสินค้า"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(18, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 14)
        Me.Label6.TabIndex = 324
        Me.Label6.Text = "ชื่อสินค้าที่มีในระบบ"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(234,Byte),Integer), CType(CType(234,Byte),Integer))
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.BaddProduct)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 288)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(398, 49)
        Me.Panel1.TabIndex = 321
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(398, 1)
        Me.Label9.TabIndex = 321
        '
        'lbl_add_name
        '
        Me.lbl_add_name.AutoSize = true
        Me.lbl_add_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_add_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_add_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_add_name.Location = New System.Drawing.Point(40, 96)
        Me.lbl_add_name.Name = "lbl_add_name"
        Me.lbl_add_name.Size = New System.Drawing.Size(54, 16)
        Me.lbl_add_name.TabIndex = 299
        Me.lbl_add_name.Text = "ชื่อสินค้า"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(18, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 14)
        Me.Label8.TabIndex = 298
        Me.Label8.Text = "ชื่อสินค้า"
        '
        'lbl_add_code
        '
        Me.lbl_add_code.AutoSize = true
        Me.lbl_add_code.BackColor = System.Drawing.Color.Transparent
        Me.lbl_add_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_add_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.lbl_add_code.Location = New System.Drawing.Point(40, 40)
        Me.lbl_add_code.Name = "lbl_add_code"
        Me.lbl_add_code.Size = New System.Drawing.Size(60, 16)
        Me.lbl_add_code.TabIndex = 297
        Me.lbl_add_code.Text = "รหัสสินค้า"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(18, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 14)
        Me.Label3.TabIndex = 296
        Me.Label3.Text = "รหัสสินค้า"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.line3, Me.line1, Me.line2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(398, 337)
        Me.ShapeContainer1.TabIndex = 328
        Me.ShapeContainer1.TabStop = false
        '
        'line3
        '
        Me.line3.BorderColor = System.Drawing.Color.Gray
        Me.line3.Enabled = false
        Me.line3.Name = "line3"
        Me.line3.Visible = false
        Me.line3.X1 = 6
        Me.line3.X2 = 28
        Me.line3.Y1 = 192
        Me.line3.Y2 = 192
        '
        'line1
        '
        Me.line1.BorderColor = System.Drawing.Color.Gray
        Me.line1.Enabled = false
        Me.line1.Name = "line1"
        Me.line1.Visible = false
        Me.line1.X1 = 6
        Me.line1.X2 = 28
        Me.line1.Y1 = 48
        Me.line1.Y2 = 48
        '
        'line2
        '
        Me.line2.BorderColor = System.Drawing.Color.Silver
        Me.line2.Enabled = false
        Me.line2.Name = "line2"
        Me.line2.Visible = false
        Me.line2.X1 = 6
        Me.line2.X2 = 6
        Me.line2.Y1 = 48
        Me.line2.Y2 = 192
        '
        'lbl_panel_topic2
        '
        Me.lbl_panel_topic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.lbl_panel_topic2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_panel_topic2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_panel_topic2.ForeColor = System.Drawing.Color.White
        Me.lbl_panel_topic2.Location = New System.Drawing.Point(0, 0)
        Me.lbl_panel_topic2.Name = "lbl_panel_topic2"
        Me.lbl_panel_topic2.Size = New System.Drawing.Size(400, 42)
        Me.lbl_panel_topic2.TabIndex = 305
        Me.lbl_panel_topic2.Text = "แจ้งเตือนชื่อสินค้าที่ยังไม่มีในระบบ"
        Me.lbl_panel_topic2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PtransferData
        '
        Me.PtransferData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PtransferData.Controls.Add(Me.Breject)
        Me.PtransferData.Controls.Add(Me.Label7)
        Me.PtransferData.Controls.Add(Me.BsaveReceive)
        Me.PtransferData.Controls.Add(Me.Tid)
        Me.PtransferData.Controls.Add(Me.Label11)
        Me.PtransferData.Controls.Add(Me.Label12)
        Me.PtransferData.Controls.Add(Me.lbl_trans_date_receive)
        Me.PtransferData.Controls.Add(Me.lbl_branch_db)
        Me.PtransferData.Controls.Add(Me.Label19)
        Me.PtransferData.Controls.Add(Me.lbl_trans_status)
        Me.PtransferData.Controls.Add(Me.lbl_trans_date)
        Me.PtransferData.Controls.Add(Me.Label17)
        Me.PtransferData.Controls.Add(Me.Label14)
        Me.PtransferData.Controls.Add(Me.lbl_trans_user_receive)
        Me.PtransferData.Controls.Add(Me.lbl_trans_user)
        Me.PtransferData.Controls.Add(Me.Label21)
        Me.PtransferData.Location = New System.Drawing.Point(0, 48)
        Me.PtransferData.Name = "PtransferData"
        Me.PtransferData.Size = New System.Drawing.Size(1009, 88)
        Me.PtransferData.TabIndex = 321
        '
        'Breject
        '
        Me.Breject.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Breject.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Breject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Breject.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Breject.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Breject.FlatAppearance.BorderSize = 0
        Me.Breject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Breject.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Breject.ForeColor = System.Drawing.Color.Red
        Me.Breject.Location = New System.Drawing.Point(902, 54)
        Me.Breject.Name = "Breject"
        Me.Breject.Size = New System.Drawing.Size(101, 28)
        Me.Breject.TabIndex = 321
        Me.Breject.Text = "ปฏิเสธการรับ"
        Me.Breject.UseVisualStyleBackColor = false
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Pqty_lot_branch
        '
        Me.Pqty_lot_branch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.Pqty_lot_branch.Controls.Add(Me.BclosePqty_lot_branch)
        Me.Pqty_lot_branch.Controls.Add(Me.Panel4)
        Me.Pqty_lot_branch.Controls.Add(Me.lbl_panel_topic3)
        Me.Pqty_lot_branch.Controls.Add(Me.Button2)
        Me.Pqty_lot_branch.Location = New System.Drawing.Point(304, 196)
        Me.Pqty_lot_branch.Name = "Pqty_lot_branch"
        Me.Pqty_lot_branch.Size = New System.Drawing.Size(400, 140)
        Me.Pqty_lot_branch.TabIndex = 322
        Me.Pqty_lot_branch.Visible = false
        '
        'BclosePqty_lot_branch
        '
        Me.BclosePqty_lot_branch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.BclosePqty_lot_branch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BclosePqty_lot_branch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePqty_lot_branch.FlatAppearance.BorderSize = 0
        Me.BclosePqty_lot_branch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePqty_lot_branch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BclosePqty_lot_branch.ForeColor = System.Drawing.Color.White
        Me.BclosePqty_lot_branch.Location = New System.Drawing.Point(361, 0)
        Me.BclosePqty_lot_branch.Name = "BclosePqty_lot_branch"
        Me.BclosePqty_lot_branch.Size = New System.Drawing.Size(40, 26)
        Me.BclosePqty_lot_branch.TabIndex = 308
        Me.BclosePqty_lot_branch.Text = "X"
        Me.BclosePqty_lot_branch.UseVisualStyleBackColor = false
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = true
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.popup_step3)
        Me.Panel4.Controls.Add(Me.lblStep3)
        Me.Panel4.Location = New System.Drawing.Point(1, 42)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(398, 97)
        Me.Panel4.TabIndex = 306
        '
        'popup_step3
        '
        Me.popup_step3.AllowDrop = true
        Me.popup_step3.BackColor = System.Drawing.Color.Transparent
        Me.popup_step3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.popup_step3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.popup_step3.Location = New System.Drawing.Point(37, 34)
        Me.popup_step3.Name = "popup_step3"
        Me.popup_step3.Size = New System.Drawing.Size(345, 39)
        Me.popup_step3.TabIndex = 327
        Me.popup_step3.Text = "ไม่สามารถรับสินค้าได้"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"เนื่องจากจำนวนสินค้าคงเหลือจากผู้โอนมีไม่เพียงพอ"
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Red
        Me.lblStep3.Location = New System.Drawing.Point(16, 33)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(10, 34)
        Me.lblStep3.TabIndex = 324
        '
        'lbl_panel_topic3
        '
        Me.lbl_panel_topic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.lbl_panel_topic3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_panel_topic3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.lbl_panel_topic3.ForeColor = System.Drawing.Color.White
        Me.lbl_panel_topic3.Location = New System.Drawing.Point(0, 0)
        Me.lbl_panel_topic3.Name = "lbl_panel_topic3"
        Me.lbl_panel_topic3.Size = New System.Drawing.Size(400, 42)
        Me.lbl_panel_topic3.TabIndex = 305
        Me.lbl_panel_topic3.Text = "แจ้งเตือนจำนวนสินค้า"
        Me.lbl_panel_topic3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.Button2.Location = New System.Drawing.Point(29, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(40, 0, 0, 0)
        Me.Button2.Size = New System.Drawing.Size(341, 42)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "BnewTypeOrg"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = false
        Me.Button2.Visible = false
        '
        'TBbranch_no
        '
        Me.TBbranch_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TBbranch_no.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.TBbranch_no.Enabled = false
        Me.TBbranch_no.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.TBbranch_no.Location = New System.Drawing.Point(957, 12)
        Me.TBbranch_no.MaxLength = 25
        Me.TBbranch_no.Name = "TBbranch_no"
        Me.TBbranch_no.ReadOnly = true
        Me.TBbranch_no.Size = New System.Drawing.Size(45, 23)
        Me.TBbranch_no.TabIndex = 323
        Me.TBbranch_no.Visible = false
        '
        'LchangeProName
        '
        Me.LchangeProName.AutoSize = true
        Me.LchangeProName.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.LchangeProName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.LchangeProName.Image = Global.belroZo.My.Resources.Resources.file_edit_16
        Me.LchangeProName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LchangeProName.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LchangeProName.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.LchangeProName.Location = New System.Drawing.Point(19, 217)
        Me.LchangeProName.Name = "LchangeProName"
        Me.LchangeProName.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.LchangeProName.Size = New System.Drawing.Size(225, 16)
        Me.LchangeProName.TabIndex = 329
        Me.LchangeProName.TabStop = true
        Me.LchangeProName.Text = "เปลี่ยนชื่อสินค้าให้ตรงกันสาขาต้นทาง"
        Me.LchangeProName.Visible = false
        '
        'BaddProduct
        '
        Me.BaddProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.BaddProduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BaddProduct.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BaddProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BaddProduct.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BaddProduct.FlatAppearance.BorderSize = 0
        Me.BaddProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BaddProduct.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BaddProduct.ForeColor = System.Drawing.Color.White
        Me.BaddProduct.Image = Global.belroZo.My.Resources.Resources.checkmark_white_16
        Me.BaddProduct.Location = New System.Drawing.Point(248, 11)
        Me.BaddProduct.Name = "BaddProduct"
        Me.BaddProduct.Size = New System.Drawing.Size(138, 28)
        Me.BaddProduct.TabIndex = 320
        Me.BaddProduct.Text = "  บันทึกชื่อสินค้า"
        Me.BaddProduct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaddProduct.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BaddProduct.UseVisualStyleBackColor = false
        '
        'BsaveReceive
        '
        Me.BsaveReceive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.BsaveReceive.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(160,Byte),Integer))
        Me.BsaveReceive.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsaveReceive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsaveReceive.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BsaveReceive.FlatAppearance.BorderSize = 0
        Me.BsaveReceive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsaveReceive.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.BsaveReceive.ForeColor = System.Drawing.Color.White
        Me.BsaveReceive.Image = Global.belroZo.My.Resources.Resources.checkmark_white_16
        Me.BsaveReceive.Location = New System.Drawing.Point(733, 54)
        Me.BsaveReceive.Name = "BsaveReceive"
        Me.BsaveReceive.Size = New System.Drawing.Size(148, 28)
        Me.BsaveReceive.TabIndex = 319
        Me.BsaveReceive.Text = "  รับสินค้าเข้าสต๊อก"
        Me.BsaveReceive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BsaveReceive.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BsaveReceive.UseVisualStyleBackColor = false
        '
        'p_code
        '
        Me.p_code.HeaderText = "รหัส"
        Me.p_code.Name = "p_code"
        Me.p_code.ReadOnly = true
        Me.p_code.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_code.Width = 37
        '
        'p_type_id
        '
        Me.p_type_id.HeaderText = "Type_id"
        Me.p_type_id.Name = "p_type_id"
        Me.p_type_id.ReadOnly = true
        Me.p_type_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_type_id.Width = 30
        '
        'p_type_name
        '
        Me.p_type_name.HeaderText = "ประเภท"
        Me.p_type_name.Name = "p_type_name"
        Me.p_type_name.ReadOnly = true
        Me.p_type_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_type_name.Width = 36
        '
        'p_name
        '
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.p_name.DefaultCellStyle = DataGridViewCellStyle29
        Me.p_name.HeaderText = "ชื่อสินค้า"
        Me.p_name.Name = "p_name"
        Me.p_name.ReadOnly = true
        Me.p_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_name.Width = 37
        '
        'p_lot
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p_lot.DefaultCellStyle = DataGridViewCellStyle30
        Me.p_lot.HeaderText = "ล๊อต"
        Me.p_lot.Name = "p_lot"
        Me.p_lot.ReadOnly = true
        Me.p_lot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_lot.Width = 50
        '
        'p_qty
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p_qty.DefaultCellStyle = DataGridViewCellStyle31
        Me.p_qty.HeaderText = "จำนวน"
        Me.p_qty.Name = "p_qty"
        Me.p_qty.ReadOnly = true
        Me.p_qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_qty.Width = 37
        '
        'p_unit
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p_unit.DefaultCellStyle = DataGridViewCellStyle10
        Me.p_unit.HeaderText = "หน่วยนับ"
        Me.p_unit.Name = "p_unit"
        Me.p_unit.ReadOnly = true
        Me.p_unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_unit.Width = 36
        '
        'p_cost
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_cost.DefaultCellStyle = DataGridViewCellStyle22
        Me.p_cost.HeaderText = "ทุนเฉลี่ย/หน่วย"
        Me.p_cost.Name = "p_cost"
        Me.p_cost.ReadOnly = true
        Me.p_cost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_cost.Width = 37
        '
        'p_costsum
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_costsum.DefaultCellStyle = DataGridViewCellStyle11
        Me.p_costsum.HeaderText = "ต้นทุนรวม"
        Me.p_costsum.Name = "p_costsum"
        Me.p_costsum.ReadOnly = true
        Me.p_costsum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_costsum.Width = 37
        '
        'p_price
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_price.DefaultCellStyle = DataGridViewCellStyle2
        Me.p_price.HeaderText = "ราคาขาย"
        Me.p_price.Name = "p_price"
        Me.p_price.ReadOnly = true
        Me.p_price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_price.Width = 36
        '
        'p_price1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_price1.DefaultCellStyle = DataGridViewCellStyle3
        Me.p_price1.HeaderText = "price1"
        Me.p_price1.Name = "p_price1"
        Me.p_price1.ReadOnly = true
        Me.p_price1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_price1.Width = 37
        '
        'p_price2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_price2.DefaultCellStyle = DataGridViewCellStyle4
        Me.p_price2.HeaderText = "price2"
        Me.p_price2.Name = "p_price2"
        Me.p_price2.ReadOnly = true
        Me.p_price2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_price2.Width = 37
        '
        'p_price3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_price3.DefaultCellStyle = DataGridViewCellStyle5
        Me.p_price3.HeaderText = "price3"
        Me.p_price3.Name = "p_price3"
        Me.p_price3.ReadOnly = true
        Me.p_price3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_price3.Width = 36
        '
        'p_price4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_price4.DefaultCellStyle = DataGridViewCellStyle6
        Me.p_price4.HeaderText = "price4"
        Me.p_price4.Name = "p_price4"
        Me.p_price4.ReadOnly = true
        Me.p_price4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_price4.Width = 37
        '
        'p_pricesum
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.p_pricesum.DefaultCellStyle = DataGridViewCellStyle7
        Me.p_pricesum.HeaderText = "ราคาขายรวม"
        Me.p_pricesum.Name = "p_pricesum"
        Me.p_pricesum.ReadOnly = true
        Me.p_pricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_pricesum.Width = 37
        '
        'p_warn1
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p_warn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.p_warn1.HeaderText = "warn1"
        Me.p_warn1.Name = "p_warn1"
        Me.p_warn1.ReadOnly = true
        Me.p_warn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_warn1.Width = 36
        '
        'p_warn2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p_warn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.p_warn2.HeaderText = "warn2"
        Me.p_warn2.Name = "p_warn2"
        Me.p_warn2.ReadOnly = true
        Me.p_warn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_warn2.Width = 37
        '
        'p_sn
        '
        Me.p_sn.HeaderText = "sn"
        Me.p_sn.Name = "p_sn"
        Me.p_sn.ReadOnly = true
        Me.p_sn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.p_sn.Width = 37
        '
        'p_multiple_lot
        '
        Me.p_multiple_lot.HeaderText = "mLOT"
        Me.p_multiple_lot.Name = "p_multiple_lot"
        Me.p_multiple_lot.ReadOnly = true
        Me.p_multiple_lot.Width = 36
        '
        'p_delete
        '
        Me.p_delete.HeaderText = "ลบ"
        Me.p_delete.Name = "p_delete"
        Me.p_delete.ReadOnly = true
        Me.p_delete.Width = 37
        '
        'p_idx
        '
        Me.p_idx.HeaderText = "idx"
        Me.p_idx.Name = "p_idx"
        Me.p_idx.ReadOnly = true
        Me.p_idx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'p_lotid
        '
        Me.p_lotid.HeaderText = "ล๊อตที่"
        Me.p_lotid.Name = "p_lotid"
        Me.p_lotid.ReadOnly = true
        Me.p_lotid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'p_compare_code
        '
        Me.p_compare_code.HeaderText = "p_compare_code"
        Me.p_compare_code.Name = "p_compare_code"
        Me.p_compare_code.ReadOnly = true
        '
        'p_compare_type_id
        '
        Me.p_compare_type_id.HeaderText = "p_compare_type_id"
        Me.p_compare_type_id.Name = "p_compare_type_id"
        Me.p_compare_type_id.ReadOnly = true
        '
        'frmProductTransferRec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1009, 523)
        Me.Controls.Add(Me.TBbranch_no)
        Me.Controls.Add(Me.Pqty_lot_branch)
        Me.Controls.Add(Me.PaddProduct)
        Me.Controls.Add(Me.PtransferData)
        Me.Controls.Add(Me.PaddType)
        Me.Controls.Add(Me.PproductBranch)
        Me.Controls.Add(Me.lbl_sum_qty)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lbl_sum_price)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbl_sum_cost)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl_sum_qty_unit)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel_loading)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ShapeContainer5)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmProductTransferRec"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        Me.Panel_loading.ResumeLayout(false)
        Me.Panel_loading0.ResumeLayout(false)
        Me.PproductBranch.ResumeLayout(false)
        Me.Psn_branch.ResumeLayout(false)
        Me.Psn_branch.PerformLayout
        CType(Me.dgvSNbranch,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel3.ResumeLayout(false)
        CType(Me.dgvProductBranch,System.ComponentModel.ISupportInitialize).EndInit
        Me.PaddType.ResumeLayout(false)
        Me.PaddProduct.ResumeLayout(false)
        Me.PaddProductList.ResumeLayout(false)
        Me.PaddProductList.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.PtransferData.ResumeLayout(false)
        Me.PtransferData.PerformLayout
        Me.Pqty_lot_branch.ResumeLayout(false)
        Me.Panel4.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
