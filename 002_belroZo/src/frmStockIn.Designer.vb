Partial Class frmStockIn
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockIn))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tsend_id = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tsend_date = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tcom_name = New System.Windows.Forms.TextBox()
        Me.Tstock_date = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TTI = New System.Windows.Forms.TextBox()
        Me.Tbranch_name = New System.Windows.Forms.TextBox()
        Me.CBbranch = New System.Windows.Forms.ComboBox()
        Me.Raddress_branch = New System.Windows.Forms.RadioButton()
        Me.Raddress_head = New System.Windows.Forms.RadioButton()
        Me.Tcom_id = New System.Windows.Forms.TextBox()
        Me.BScom = New System.Windows.Forms.Button()
        Me.Bsearch = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Bedit = New System.Windows.Forms.Button()
        Me.Bdel = New System.Windows.Forms.Button()
        Me.dgvData2 = New System.Windows.Forms.DataGridView()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Badd_Row = New System.Windows.Forms.Button()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.Ccode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctype_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccostsum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clot_id = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.CMS_Data = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_pro_name = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tre1 = New System.Windows.Forms.TextBox()
        Me.Tre2 = New System.Windows.Forms.TextBox()
        Me.Tre3 = New System.Windows.Forms.TextBox()
        Me.Tdis = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dis_type = New System.Windows.Forms.ComboBox()
        Me.Tvat_rate = New System.Windows.Forms.TextBox()
        Me.RvatOut = New System.Windows.Forms.RadioButton()
        Me.RvatIn = New System.Windows.Forms.RadioButton()
        Me.Tsum_row = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Tdis_del = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Ttotal = New System.Windows.Forms.TextBox()
        Me.Tvat = New System.Windows.Forms.TextBox()
        Me.Tdis_rate = New System.Windows.Forms.TextBox()
        Me.Badd_PO = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Luser = New System.Windows.Forms.Label()
        Me.cbox_remark = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PstockWarning = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Bclose = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BshowPproduct = New System.Windows.Forms.Button()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.PanelUCproduct = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvData2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_Data.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PstockWarning.SuspendLayout()
        Me.SuspendLayout()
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
        Me.ToolStrip1.Size = New System.Drawing.Size(1007, 48)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(165, 45)
        Me.ToolStripLabel1.Text = "รับสินค้าเข้าสต๊อก"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "เลขที่ใบส่งของ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsend_id
        '
        Me.Tsend_id.BackColor = System.Drawing.Color.White
        Me.Tsend_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsend_id.ForeColor = System.Drawing.Color.Black
        Me.Tsend_id.Location = New System.Drawing.Point(139, 26)
        Me.Tsend_id.MaxLength = 20
        Me.Tsend_id.Name = "Tsend_id"
        Me.Tsend_id.Size = New System.Drawing.Size(169, 23)
        Me.Tsend_id.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "ออกวันที่"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tsend_date
        '
        Me.Tsend_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsend_date.Location = New System.Drawing.Point(139, 80)
        Me.Tsend_date.Name = "Tsend_date"
        Me.Tsend_date.Size = New System.Drawing.Size(169, 23)
        Me.Tsend_date.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "ผู้จำหน่ายสินค้า"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tcom_name
        '
        Me.Tcom_name.BackColor = System.Drawing.Color.White
        Me.Tcom_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcom_name.Location = New System.Drawing.Point(199, 107)
        Me.Tcom_name.MaxLength = 25
        Me.Tcom_name.Name = "Tcom_name"
        Me.Tcom_name.ReadOnly = True
        Me.Tcom_name.Size = New System.Drawing.Size(171, 23)
        Me.Tcom_name.TabIndex = 11
        '
        'Tstock_date
        '
        Me.Tstock_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tstock_date.Location = New System.Drawing.Point(163, 55)
        Me.Tstock_date.Name = "Tstock_date"
        Me.Tstock_date.Size = New System.Drawing.Size(168, 23)
        Me.Tstock_date.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 16)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "วันที่ใบรับสินค้า"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TTI)
        Me.GroupBox1.Controls.Add(Me.Tbranch_name)
        Me.GroupBox1.Controls.Add(Me.CBbranch)
        Me.GroupBox1.Controls.Add(Me.Raddress_branch)
        Me.GroupBox1.Controls.Add(Me.Raddress_head)
        Me.GroupBox1.Controls.Add(Me.Tcom_id)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Tsend_id)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tsend_date)
        Me.GroupBox1.Controls.Add(Me.BScom)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Tcom_name)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(657, 168)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "รายละเอียดการรับสินค้า"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "เลขที่ใบกำกับภาษี"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTI
        '
        Me.TTI.BackColor = System.Drawing.Color.White
        Me.TTI.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TTI.ForeColor = System.Drawing.Color.Black
        Me.TTI.Location = New System.Drawing.Point(139, 53)
        Me.TTI.MaxLength = 20
        Me.TTI.Name = "TTI"
        Me.TTI.Size = New System.Drawing.Size(169, 23)
        Me.TTI.TabIndex = 1
        '
        'Tbranch_name
        '
        Me.Tbranch_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Tbranch_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tbranch_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbranch_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tbranch_name.Location = New System.Drawing.Point(409, 138)
        Me.Tbranch_name.MaxLength = 25
        Me.Tbranch_name.Name = "Tbranch_name"
        Me.Tbranch_name.ReadOnly = True
        Me.Tbranch_name.Size = New System.Drawing.Size(242, 16)
        Me.Tbranch_name.TabIndex = 15
        '
        'CBbranch
        '
        Me.CBbranch.BackColor = System.Drawing.Color.White
        Me.CBbranch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBbranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBbranch.DropDownWidth = 66
        Me.CBbranch.Enabled = False
        Me.CBbranch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CBbranch.ForeColor = System.Drawing.Color.Black
        Me.CBbranch.FormattingEnabled = True
        Me.CBbranch.Location = New System.Drawing.Point(337, 135)
        Me.CBbranch.Name = "CBbranch"
        Me.CBbranch.Size = New System.Drawing.Size(66, 22)
        Me.CBbranch.TabIndex = 14
        '
        'Raddress_branch
        '
        Me.Raddress_branch.AutoSize = True
        Me.Raddress_branch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raddress_branch.Enabled = False
        Me.Raddress_branch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Raddress_branch.Location = New System.Drawing.Point(267, 137)
        Me.Raddress_branch.Name = "Raddress_branch"
        Me.Raddress_branch.Size = New System.Drawing.Size(54, 20)
        Me.Raddress_branch.TabIndex = 13
        Me.Raddress_branch.Text = "สาขา"
        Me.Raddress_branch.UseVisualStyleBackColor = True
        '
        'Raddress_head
        '
        Me.Raddress_head.AutoSize = True
        Me.Raddress_head.Checked = True
        Me.Raddress_head.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raddress_head.Enabled = False
        Me.Raddress_head.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Raddress_head.Location = New System.Drawing.Point(139, 137)
        Me.Raddress_head.Name = "Raddress_head"
        Me.Raddress_head.Size = New System.Drawing.Size(101, 20)
        Me.Raddress_head.TabIndex = 12
        Me.Raddress_head.TabStop = True
        Me.Raddress_head.Text = "สำนักงานใหญ่"
        Me.Raddress_head.UseVisualStyleBackColor = True
        '
        'Tcom_id
        '
        Me.Tcom_id.BackColor = System.Drawing.Color.White
        Me.Tcom_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcom_id.Location = New System.Drawing.Point(139, 107)
        Me.Tcom_id.MaxLength = 25
        Me.Tcom_id.Name = "Tcom_id"
        Me.Tcom_id.ReadOnly = True
        Me.Tcom_id.Size = New System.Drawing.Size(61, 23)
        Me.Tcom_id.TabIndex = 10
        '
        'BScom
        '
        Me.BScom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BScom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BScom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BScom.FlatAppearance.BorderSize = 0
        Me.BScom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BScom.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BScom.ForeColor = System.Drawing.Color.White
        Me.BScom.Location = New System.Drawing.Point(370, 107)
        Me.BScom.Name = "BScom"
        Me.BScom.Size = New System.Drawing.Size(32, 23)
        Me.BScom.TabIndex = 3
        Me.BScom.Text = "..."
        Me.BScom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BScom.UseVisualStyleBackColor = False
        '
        'Bsearch
        '
        Me.Bsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch.FlatAppearance.BorderSize = 0
        Me.Bsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bsearch.ForeColor = System.Drawing.Color.White
        Me.Bsearch.Location = New System.Drawing.Point(299, 26)
        Me.Bsearch.Name = "Bsearch"
        Me.Bsearch.Size = New System.Drawing.Size(32, 23)
        Me.Bsearch.TabIndex = 4
        Me.Bsearch.Text = "..."
        Me.Bsearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "เลขที่ใบรับสินค้า"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tid
        '
        Me.Tid.BackColor = System.Drawing.Color.White
        Me.Tid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tid.ForeColor = System.Drawing.Color.Black
        Me.Tid.Location = New System.Drawing.Point(163, 26)
        Me.Tid.MaxLength = 25
        Me.Tid.Name = "Tid"
        Me.Tid.ReadOnly = True
        Me.Tid.Size = New System.Drawing.Size(137, 23)
        Me.Tid.TabIndex = 18
        '
        'Bcancel
        '
        Me.Bcancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bcancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Enabled = False
        Me.Bcancel.FlatAppearance.BorderSize = 0
        Me.Bcancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.White
        Me.Bcancel.Location = New System.Drawing.Point(254, 398)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(60, 29)
        Me.Bcancel.TabIndex = 5
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bcancel.UseVisualStyleBackColor = False
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Enabled = False
        Me.Bsave.FlatAppearance.BorderSize = 0
        Me.Bsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.White
        Me.Bsave.Location = New System.Drawing.Point(188, 398)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(60, 29)
        Me.Bsave.TabIndex = 4
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.White
        Me.Bedit.Location = New System.Drawing.Point(126, 398)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(60, 29)
        Me.Bedit.TabIndex = 3
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bedit.UseVisualStyleBackColor = False
        '
        'Bdel
        '
        Me.Bdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bdel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bdel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bdel.FlatAppearance.BorderSize = 0
        Me.Bdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bdel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel.ForeColor = System.Drawing.Color.White
        Me.Bdel.Location = New System.Drawing.Point(64, 398)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(60, 29)
        Me.Bdel.TabIndex = 2
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bdel.UseVisualStyleBackColor = False
        '
        'dgvData2
        '
        Me.dgvData2.AllowUserToAddRows = False
        Me.dgvData2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvData2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvData2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvData2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvData2.BackgroundColor = System.Drawing.Color.White
        Me.dgvData2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2, 4, 2, 2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvData2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData2.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvData2.EnableHeadersVisualStyles = False
        Me.dgvData2.GridColor = System.Drawing.Color.Silver
        Me.dgvData2.Location = New System.Drawing.Point(2, 343)
        Me.dgvData2.Name = "dgvData2"
        Me.dgvData2.RowHeadersVisible = False
        Me.dgvData2.Size = New System.Drawing.Size(1002, 49)
        Me.dgvData2.TabIndex = 11
        Me.dgvData2.Visible = False
        '
        'Badd
        '
        Me.Badd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Badd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.FlatAppearance.BorderSize = 0
        Me.Badd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.White
        Me.Badd.Location = New System.Drawing.Point(2, 398)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(60, 29)
        Me.Badd.TabIndex = 0
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd.UseVisualStyleBackColor = False
        '
        'Badd_Row
        '
        Me.Badd_Row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd_Row.BackColor = System.Drawing.Color.Green
        Me.Badd_Row.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd_Row.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd_Row.Enabled = False
        Me.Badd_Row.FlatAppearance.BorderSize = 0
        Me.Badd_Row.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd_Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_Row.ForeColor = System.Drawing.Color.White
        Me.Badd_Row.Location = New System.Drawing.Point(328, 398)
        Me.Badd_Row.Name = "Badd_Row"
        Me.Badd_Row.Size = New System.Drawing.Size(92, 29)
        Me.Badd_Row.TabIndex = 6
        Me.Badd_Row.Text = "เลือกสินค้า"
        Me.Badd_Row.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd_Row.UseVisualStyleBackColor = False
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ccode, Me.Ctype_name, Me.Cname, Me.Cqty, Me.Cunit, Me.Ccost, Me.Cdiscount, Me.Ccostsum, Me.Clot_id})
        Me.dgvData.ContextMenuStrip = Me.CMS_Data
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.GridColor = System.Drawing.Color.Silver
        Me.dgvData.Location = New System.Drawing.Point(2, 228)
        Me.dgvData.Name = "dgvData"
        Me.dgvData.RowHeadersVisible = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvData.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvData.Size = New System.Drawing.Size(1002, 164)
        Me.dgvData.TabIndex = 10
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
        'Cqty
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Cqty.DefaultCellStyle = DataGridViewCellStyle8
        Me.Cqty.FillWeight = 40.0!
        Me.Cqty.HeaderText = "จำนวน"
        Me.Cqty.MaxInputLength = 7
        Me.Cqty.Name = "Cqty"
        Me.Cqty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cunit
        '
        Me.Cunit.FillWeight = 50.0!
        Me.Cunit.HeaderText = "หน่วยนับ"
        Me.Cunit.MaxInputLength = 12
        Me.Cunit.Name = "Cunit"
        Me.Cunit.ReadOnly = True
        Me.Cunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Ccost
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.Ccost.DefaultCellStyle = DataGridViewCellStyle9
        Me.Ccost.FillWeight = 60.0!
        Me.Ccost.HeaderText = "ต้นทุน/หน่วย"
        Me.Ccost.MaxInputLength = 10
        Me.Ccost.Name = "Ccost"
        Me.Ccost.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ccost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cdiscount
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Cdiscount.DefaultCellStyle = DataGridViewCellStyle10
        Me.Cdiscount.FillWeight = 60.0!
        Me.Cdiscount.HeaderText = "ส่วนลด/หน่วย"
        Me.Cdiscount.MaxInputLength = 10
        Me.Cdiscount.Name = "Cdiscount"
        '
        'Ccostsum
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Ccostsum.DefaultCellStyle = DataGridViewCellStyle11
        Me.Ccostsum.FillWeight = 60.0!
        Me.Ccostsum.HeaderText = "ต้นทุนรวม"
        Me.Ccostsum.MaxInputLength = 10
        Me.Ccostsum.Name = "Ccostsum"
        Me.Ccostsum.ReadOnly = True
        Me.Ccostsum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Clot_id
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Clot_id.DefaultCellStyle = DataGridViewCellStyle12
        Me.Clot_id.FillWeight = 50.0!
        Me.Clot_id.HeaderText = "LOT NO."
        Me.Clot_id.Name = "Clot_id"
        Me.Clot_id.ReadOnly = True
        Me.Clot_id.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Clot_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CMS_Data
        '
        Me.CMS_Data.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_Data.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_pro_name, Me.ToolStripSeparator1, Me.CMS_del})
        Me.CMS_Data.Name = "CMS_product"
        Me.CMS_Data.ShowImageMargin = False
        Me.CMS_Data.Size = New System.Drawing.Size(131, 54)
        '
        'CMS_pro_name
        '
        Me.CMS_pro_name.Enabled = False
        Me.CMS_pro_name.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_pro_name.Name = "CMS_pro_name"
        Me.CMS_pro_name.Size = New System.Drawing.Size(130, 22)
        Me.CMS_pro_name.Text = "รายการสินค้า"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'CMS_del
        '
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(130, 22)
        Me.CMS_del.Text = "ลบรายการ"
        '
        'Tre1
        '
        Me.Tre1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre1.BackColor = System.Drawing.Color.White
        Me.Tre1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre1.Location = New System.Drawing.Point(11, 453)
        Me.Tre1.MaxLength = 120
        Me.Tre1.Name = "Tre1"
        Me.Tre1.Size = New System.Drawing.Size(492, 21)
        Me.Tre1.TabIndex = 0
        '
        'Tre2
        '
        Me.Tre2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre2.BackColor = System.Drawing.Color.White
        Me.Tre2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre2.Location = New System.Drawing.Point(11, 473)
        Me.Tre2.MaxLength = 120
        Me.Tre2.Name = "Tre2"
        Me.Tre2.Size = New System.Drawing.Size(492, 21)
        Me.Tre2.TabIndex = 1
        '
        'Tre3
        '
        Me.Tre3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre3.BackColor = System.Drawing.Color.White
        Me.Tre3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre3.Location = New System.Drawing.Point(11, 493)
        Me.Tre3.MaxLength = 120
        Me.Tre3.Name = "Tre3"
        Me.Tre3.Size = New System.Drawing.Size(492, 21)
        Me.Tre3.TabIndex = 2
        '
        'Tdis
        '
        Me.Tdis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tdis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis.Location = New System.Drawing.Point(901, 413)
        Me.Tdis.Name = "Tdis"
        Me.Tdis.ReadOnly = True
        Me.Tdis.Size = New System.Drawing.Size(103, 23)
        Me.Tdis.TabIndex = 17
        Me.Tdis.Text = "0.00"
        Me.Tdis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(593, 418)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 16)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "หลังหักส่วนลด"
        Me.Label16.Visible = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(677, 420)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 16)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "ส่วนลดพิเศษ:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dis_type
        '
        Me.dis_type.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dis_type.BackColor = System.Drawing.Color.White
        Me.dis_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dis_type.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dis_type.FormattingEnabled = True
        Me.dis_type.Location = New System.Drawing.Point(848, 413)
        Me.dis_type.Name = "dis_type"
        Me.dis_type.Size = New System.Drawing.Size(51, 22)
        Me.dis_type.TabIndex = 16
        '
        'Tvat_rate
        '
        Me.Tvat_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat_rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_rate.Location = New System.Drawing.Point(788, 465)
        Me.Tvat_rate.Name = "Tvat_rate"
        Me.Tvat_rate.Size = New System.Drawing.Size(111, 23)
        Me.Tvat_rate.TabIndex = 18
        Me.Tvat_rate.Text = "0.00"
        Me.Tvat_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RvatOut
        '
        Me.RvatOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RvatOut.AutoSize = True
        Me.RvatOut.BackColor = System.Drawing.Color.Transparent
        Me.RvatOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RvatOut.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RvatOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RvatOut.Location = New System.Drawing.Point(704, 471)
        Me.RvatOut.Name = "RvatOut"
        Me.RvatOut.Size = New System.Drawing.Size(79, 20)
        Me.RvatOut.TabIndex = 24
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
        Me.RvatIn.Location = New System.Drawing.Point(628, 471)
        Me.RvatIn.Name = "RvatIn"
        Me.RvatIn.Size = New System.Drawing.Size(70, 20)
        Me.RvatIn.TabIndex = 23
        Me.RvatIn.TabStop = True
        Me.RvatIn.Text = "รวมภาษี"
        Me.RvatIn.UseVisualStyleBackColor = False
        '
        'Tsum_row
        '
        Me.Tsum_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tsum_row.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tsum_row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsum_row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tsum_row.Location = New System.Drawing.Point(788, 439)
        Me.Tsum_row.Name = "Tsum_row"
        Me.Tsum_row.Size = New System.Drawing.Size(216, 23)
        Me.Tsum_row.TabIndex = 14
        Me.Tsum_row.Text = "0.00"
        Me.Tsum_row.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(684, 447)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 16)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "ยอดคงเหลือ:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tdis_del
        '
        Me.Tdis_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Tdis_del.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_del.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_del.Location = New System.Drawing.Point(680, 412)
        Me.Tdis_del.Name = "Tdis_del"
        Me.Tdis_del.ReadOnly = True
        Me.Tdis_del.Size = New System.Drawing.Size(44, 23)
        Me.Tdis_del.TabIndex = 13
        Me.Tdis_del.Text = "0.00"
        Me.Tdis_del.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tdis_del.Visible = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(644, 497)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 23)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "รวมเงินทั้งสิ้น:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ttotal
        '
        Me.Ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ttotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttotal.Location = New System.Drawing.Point(788, 491)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(216, 27)
        Me.Ttotal.TabIndex = 20
        Me.Ttotal.Text = "0.00"
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tvat
        '
        Me.Tvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat.Location = New System.Drawing.Point(901, 465)
        Me.Tvat.Name = "Tvat"
        Me.Tvat.ReadOnly = True
        Me.Tvat.Size = New System.Drawing.Size(103, 23)
        Me.Tvat.TabIndex = 19
        Me.Tvat.Text = "0.00"
        Me.Tvat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tdis_rate
        '
        Me.Tdis_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_rate.BackColor = System.Drawing.Color.White
        Me.Tdis_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_rate.Location = New System.Drawing.Point(788, 413)
        Me.Tdis_rate.Name = "Tdis_rate"
        Me.Tdis_rate.Size = New System.Drawing.Size(61, 23)
        Me.Tdis_rate.TabIndex = 15
        Me.Tdis_rate.Text = "0.00"
        Me.Tdis_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Badd_PO
        '
        Me.Badd_PO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd_PO.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Badd_PO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd_PO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd_PO.Enabled = False
        Me.Badd_PO.FlatAppearance.BorderSize = 0
        Me.Badd_PO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd_PO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_PO.ForeColor = System.Drawing.Color.White
        Me.Badd_PO.Location = New System.Drawing.Point(423, 398)
        Me.Badd_PO.Name = "Badd_PO"
        Me.Badd_PO.Size = New System.Drawing.Size(111, 29)
        Me.Badd_PO.TabIndex = 7
        Me.Badd_PO.Text = "รับจากใบสั่งซื้อ"
        Me.Badd_PO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd_PO.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Luser)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Tstock_date)
        Me.GroupBox2.Controls.Add(Me.Tid)
        Me.GroupBox2.Controls.Add(Me.Bsearch)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(665, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(339, 168)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลการรับสินค้า"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "ผู้รับสินค้า"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Luser
        '
        Me.Luser.AutoSize = True
        Me.Luser.BackColor = System.Drawing.Color.Transparent
        Me.Luser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Luser.Location = New System.Drawing.Point(164, 141)
        Me.Luser.Name = "Luser"
        Me.Luser.Size = New System.Drawing.Size(20, 16)
        Me.Luser.TabIndex = 20
        Me.Luser.Text = "   "
        Me.Luser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbox_remark
        '
        Me.cbox_remark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbox_remark.AutoSize = True
        Me.cbox_remark.Enabled = False
        Me.cbox_remark.Location = New System.Drawing.Point(11, 430)
        Me.cbox_remark.Name = "cbox_remark"
        Me.cbox_remark.Size = New System.Drawing.Size(111, 20)
        Me.cbox_remark.TabIndex = 323
        Me.cbox_remark.Text = "หมายเหตุเริ่มต้น"
        Me.cbox_remark.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1007, 521)
        Me.ShapeContainer1.TabIndex = 376
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackgroundImage = My.Resources.Resources.bg_price
        Me.RectangleShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RectangleShape1.BorderColor = System.Drawing.Color.White
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.Location = New System.Drawing.Point(5, 440)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(504, 80)
        '
        'PstockWarning
        '
        Me.PstockWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PstockWarning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PstockWarning.Controls.Add(Me.Label12)
        Me.PstockWarning.Controls.Add(Me.Label11)
        Me.PstockWarning.Controls.Add(Me.Bclose)
        Me.PstockWarning.Controls.Add(Me.Label10)
        Me.PstockWarning.Controls.Add(Me.Label9)
        Me.PstockWarning.Controls.Add(Me.Label8)
        Me.PstockWarning.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.PstockWarning.Location = New System.Drawing.Point(2, 393)
        Me.PstockWarning.Name = "PstockWarning"
        Me.PstockWarning.Size = New System.Drawing.Size(1002, 13)
        Me.PstockWarning.TabIndex = 377
        Me.PstockWarning.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(323, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(616, 16)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "การแก้ไขการรับสินค้าเข้า ระบบจะแก้ไขเฉพาะใบรับสินค้าเข้าสต๊อกเท่านั้น จะไม่ปรับป" & _
            "รุงจำนวนสินค้าคงเหลือในระบบ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(11, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(458, 16)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "ระบบไม่อนุญาตให้แก้ไขใบรับสินค้าที่มีรายการขายออกไปแล้วหรือลบล๊อตออกไปแล้ว"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bclose
        '
        Me.Bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bclose.BackColor = System.Drawing.Color.Red
        Me.Bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclose.FlatAppearance.BorderSize = 0
        Me.Bclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclose.ForeColor = System.Drawing.Color.White
        Me.Bclose.Location = New System.Drawing.Point(962, 0)
        Me.Bclose.Name = "Bclose"
        Me.Bclose.Size = New System.Drawing.Size(40, 26)
        Me.Bclose.TabIndex = 22
        Me.Bclose.Text = "X"
        Me.Bclose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bclose.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Orange
        Me.Label10.Location = New System.Drawing.Point(11, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(257, 20)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "รายการสีส้ม = ล๊อตที่ลบออกจากระบบ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(11, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(257, 20)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "รายการสีแดง = ล๊อตที่ได้ขายออกไปแล้ว"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Red
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1002, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = " แจ้งเตือน"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.BshowPproduct.Location = New System.Drawing.Point(1009, 64)
        Me.BshowPproduct.Name = "BshowPproduct"
        Me.BshowPproduct.Size = New System.Drawing.Size(32, 454)
        Me.BshowPproduct.TabIndex = 379
        Me.BshowPproduct.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T"
        Me.BshowPproduct.UseVisualStyleBackColor = False
        '
        'Bprint
        '
        Me.Bprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bprint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bprint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprint.FlatAppearance.BorderSize = 0
        Me.Bprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.ForeColor = System.Drawing.Color.White
        Me.Bprint.Image = My.Resources.Resources.printer_white_16
        Me.Bprint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bprint.Location = New System.Drawing.Point(540, 398)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(70, 29)
        Me.Bprint.TabIndex = 375
        Me.Bprint.Text = " พิมพ์"
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprint.UseVisualStyleBackColor = False
        '
        'PanelUCproduct
        '
        Me.PanelUCproduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelUCproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanelUCproduct.Location = New System.Drawing.Point(1009, 64)
        Me.PanelUCproduct.Name = "PanelUCproduct"
        Me.PanelUCproduct.Size = New System.Drawing.Size(0, 454)
        Me.PanelUCproduct.TabIndex = 380
        Me.PanelUCproduct.Visible = False
        '
        'frmStockIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1007, 521)
        Me.Controls.Add(Me.BshowPproduct)
        Me.Controls.Add(Me.PanelUCproduct)
        Me.Controls.Add(Me.PstockWarning)
        Me.Controls.Add(Me.cbox_remark)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Tre1)
        Me.Controls.Add(Me.Tre2)
        Me.Controls.Add(Me.Tre3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Tdis)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Badd_PO)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dis_type)
        Me.Controls.Add(Me.Tvat_rate)
        Me.Controls.Add(Me.RvatOut)
        Me.Controls.Add(Me.RvatIn)
        Me.Controls.Add(Me.Tsum_row)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Tdis_del)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Ttotal)
        Me.Controls.Add(Me.Tvat)
        Me.Controls.Add(Me.Tdis_rate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Bedit)
        Me.Controls.Add(Me.Badd_Row)
        Me.Controls.Add(Me.Bdel)
        Me.Controls.Add(Me.dgvData2)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmStockIn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvData2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_Data.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PstockWarning.ResumeLayout(False)
        Me.PstockWarning.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
