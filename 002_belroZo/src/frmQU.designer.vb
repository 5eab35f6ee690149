Partial Class frmQU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQU))
        Me.CMS_QU = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_pro_name = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_up = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_down = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_addrow = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tre1 = New System.Windows.Forms.TextBox()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.Tre2 = New System.Windows.Forms.TextBox()
        Me.Bedit = New System.Windows.Forms.Button()
        Me.Bdel = New System.Windows.Forms.Button()
        Me.Tre3 = New System.Windows.Forms.TextBox()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Badd_product = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Tprice = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Tstatus = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Tcondition = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Tsale_name = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tcus_contact = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tcus_fax = New System.Windows.Forms.TextBox()
        Me.dtpdate = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.dtpterm = New System.Windows.Forms.DateTimePicker()
        Me.Tcus_tel = New System.Windows.Forms.TextBox()
        Me.Bsearch_id = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tcus_address2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tcus_address1 = New System.Windows.Forms.TextBox()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tterm = New System.Windows.Forms.TextBox()
        Me.BScus = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tcus_id = New System.Windows.Forms.TextBox()
        Me.Tcus_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgvSale = New System.Windows.Forms.DataGridView()
        Me.Cseq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Citem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctype_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cpricesum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bcopy = New System.Windows.Forms.Button()
        Me.Tdis = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cbox_remark = New System.Windows.Forms.CheckBox()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BcopyToSale = New System.Windows.Forms.Button()
        Me.BshowPproduct = New System.Windows.Forms.Button()
        Me.PanelUCproduct = New System.Windows.Forms.Panel()
        Me.CMS_QU.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMS_QU
        '
        Me.CMS_QU.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_QU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_pro_name, Me.ToolStripSeparator1, Me.CMS_up, Me.CMS_down, Me.ToolStripSeparator3, Me.CMS_addrow, Me.ToolStripSeparator2, Me.CMS_del})
        Me.CMS_QU.Name = "CMS_product"
        Me.CMS_QU.Size = New System.Drawing.Size(160, 132)
        '
        'CMS_pro_name
        '
        Me.CMS_pro_name.Enabled = False
        Me.CMS_pro_name.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_pro_name.Image = My.Resources.Resources.pin_sq_right
        Me.CMS_pro_name.Name = "CMS_pro_name"
        Me.CMS_pro_name.Size = New System.Drawing.Size(159, 22)
        Me.CMS_pro_name.Text = "รายการสินค้า"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(156, 6)
        '
        'CMS_up
        '
        Me.CMS_up.Image = My.Resources.Resources.arrow_up
        Me.CMS_up.Name = "CMS_up"
        Me.CMS_up.Size = New System.Drawing.Size(159, 22)
        Me.CMS_up.Text = "ขึ้นบน"
        '
        'CMS_down
        '
        Me.CMS_down.Image = My.Resources.Resources.arrow_down
        Me.CMS_down.Name = "CMS_down"
        Me.CMS_down.Size = New System.Drawing.Size(159, 22)
        Me.CMS_down.Text = "ลงล่าง"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(156, 6)
        '
        'CMS_addrow
        '
        Me.CMS_addrow.Image = My.Resources.Resources.insert_row
        Me.CMS_addrow.Name = "CMS_addrow"
        Me.CMS_addrow.Size = New System.Drawing.Size(159, 22)
        Me.CMS_addrow.Text = "เพิ่มรายละเอียด"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(156, 6)
        '
        'CMS_del
        '
        Me.CMS_del.Image = My.Resources.Resources.deletered
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(159, 22)
        Me.CMS_del.Text = "ลบรายการ"
        '
        'Tre1
        '
        Me.Tre1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre1.BackColor = System.Drawing.Color.White
        Me.Tre1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre1.Location = New System.Drawing.Point(11, 459)
        Me.Tre1.MaxLength = 120
        Me.Tre1.Name = "Tre1"
        Me.Tre1.Size = New System.Drawing.Size(492, 21)
        Me.Tre1.TabIndex = 0
        '
        'Bcancel
        '
        Me.Bcancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.FlatAppearance.BorderSize = 0
        Me.Bcancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.White
        Me.Bcancel.Location = New System.Drawing.Point(263, 403)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(60, 29)
        Me.Bcancel.TabIndex = 7
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bcancel.UseVisualStyleBackColor = False
        '
        'Tre2
        '
        Me.Tre2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre2.BackColor = System.Drawing.Color.White
        Me.Tre2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre2.Location = New System.Drawing.Point(11, 479)
        Me.Tre2.MaxLength = 120
        Me.Tre2.Name = "Tre2"
        Me.Tre2.Size = New System.Drawing.Size(492, 21)
        Me.Tre2.TabIndex = 1
        '
        'Bedit
        '
        Me.Bedit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bedit.FlatAppearance.BorderSize = 0
        Me.Bedit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bedit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bedit.ForeColor = System.Drawing.Color.White
        Me.Bedit.Location = New System.Drawing.Point(128, 403)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(60, 29)
        Me.Bedit.TabIndex = 5
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bedit.UseVisualStyleBackColor = False
        '
        'Bdel
        '
        Me.Bdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bdel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bdel.FlatAppearance.BorderSize = 0
        Me.Bdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bdel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bdel.ForeColor = System.Drawing.Color.White
        Me.Bdel.Location = New System.Drawing.Point(66, 403)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(60, 29)
        Me.Bdel.TabIndex = 4
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bdel.UseVisualStyleBackColor = False
        '
        'Tre3
        '
        Me.Tre3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre3.BackColor = System.Drawing.Color.White
        Me.Tre3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre3.Location = New System.Drawing.Point(11, 499)
        Me.Tre3.MaxLength = 120
        Me.Tre3.Name = "Tre3"
        Me.Tre3.Size = New System.Drawing.Size(492, 21)
        Me.Tre3.TabIndex = 2
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Enabled = False
        Me.Bsave.FlatAppearance.BorderSize = 0
        Me.Bsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.White
        Me.Bsave.Location = New System.Drawing.Point(190, 403)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(60, 29)
        Me.Bsave.TabIndex = 6
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bsave.UseVisualStyleBackColor = False
        '
        'Badd
        '
        Me.Badd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.FlatAppearance.BorderSize = 0
        Me.Badd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.White
        Me.Badd.Location = New System.Drawing.Point(4, 403)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(60, 29)
        Me.Badd.TabIndex = 3
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd.UseVisualStyleBackColor = False
        '
        'Badd_product
        '
        Me.Badd_product.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd_product.BackColor = System.Drawing.Color.Green
        Me.Badd_product.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd_product.Enabled = False
        Me.Badd_product.FlatAppearance.BorderSize = 0
        Me.Badd_product.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd_product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_product.ForeColor = System.Drawing.Color.White
        Me.Badd_product.Location = New System.Drawing.Point(348, 403)
        Me.Badd_product.Name = "Badd_product"
        Me.Badd_product.Size = New System.Drawing.Size(92, 29)
        Me.Badd_product.TabIndex = 8
        Me.Badd_product.Text = "เลือกสินค้า"
        Me.Badd_product.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd_product.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.Tprice)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Tstatus)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Tcondition)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Tsale_name)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Tcus_contact)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Tcus_fax)
        Me.GroupBox3.Controls.Add(Me.dtpdate)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.dtpterm)
        Me.GroupBox3.Controls.Add(Me.Tcus_tel)
        Me.GroupBox3.Controls.Add(Me.Bsearch_id)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Tcus_address2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Tcus_address1)
        Me.GroupBox3.Controls.Add(Me.Tid)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Tterm)
        Me.GroupBox3.Controls.Add(Me.BScus)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Tcus_id)
        Me.GroupBox3.Controls.Add(Me.Tcus_name)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 55)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(998, 198)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ข้อมูลใบเสนอราคา"
        '
        'Tprice
        '
        Me.Tprice.BackColor = System.Drawing.Color.White
        Me.Tprice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tprice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tprice.FormattingEnabled = True
        Me.Tprice.Location = New System.Drawing.Point(311, 166)
        Me.Tprice.Name = "Tprice"
        Me.Tprice.Size = New System.Drawing.Size(147, 24)
        Me.Tprice.TabIndex = 262
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(311, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 16)
        Me.Label12.TabIndex = 261
        Me.Label12.Text = "ระดับราคาขาย"
        '
        'Tstatus
        '
        Me.Tstatus.BackColor = System.Drawing.Color.White
        Me.Tstatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tstatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tstatus.FormattingEnabled = True
        Me.Tstatus.Location = New System.Drawing.Point(81, 166)
        Me.Tstatus.Name = "Tstatus"
        Me.Tstatus.Size = New System.Drawing.Size(184, 24)
        Me.Tstatus.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(16, 174)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 16)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "สถานะ"
        '
        'Tcondition
        '
        Me.Tcondition.BackColor = System.Drawing.Color.White
        Me.Tcondition.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tcondition.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcondition.FormattingEnabled = True
        Me.Tcondition.Location = New System.Drawing.Point(833, 137)
        Me.Tcondition.Name = "Tcondition"
        Me.Tcondition.Size = New System.Drawing.Size(157, 24)
        Me.Tcondition.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(706, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "พนักงานขาย"
        '
        'Tsale_name
        '
        Me.Tsale_name.BackColor = System.Drawing.Color.White
        Me.Tsale_name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tsale_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tsale_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsale_name.FormattingEnabled = True
        Me.Tsale_name.Location = New System.Drawing.Point(833, 166)
        Me.Tsale_name.Name = "Tsale_name"
        Me.Tsale_name.Size = New System.Drawing.Size(157, 24)
        Me.Tsale_name.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(706, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "เงื่อนไขการชำระเงิน"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(905, 89)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "(วัน)"
        '
        'Tcus_contact
        '
        Me.Tcus_contact.BackColor = System.Drawing.Color.White
        Me.Tcus_contact.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_contact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_contact.Location = New System.Drawing.Point(82, 133)
        Me.Tcus_contact.Name = "Tcus_contact"
        Me.Tcus_contact.ReadOnly = True
        Me.Tcus_contact.Size = New System.Drawing.Size(148, 23)
        Me.Tcus_contact.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(16, 138)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "ผู้ติดต่อ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(706, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "เลขที่ใบเสนอราคา"
        '
        'Tcus_fax
        '
        Me.Tcus_fax.BackColor = System.Drawing.Color.White
        Me.Tcus_fax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_fax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_fax.Location = New System.Drawing.Point(311, 104)
        Me.Tcus_fax.MaxLength = 70
        Me.Tcus_fax.Name = "Tcus_fax"
        Me.Tcus_fax.ReadOnly = True
        Me.Tcus_fax.Size = New System.Drawing.Size(148, 23)
        Me.Tcus_fax.TabIndex = 14
        '
        'dtpdate
        '
        Me.dtpdate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpdate.Location = New System.Drawing.Point(833, 46)
        Me.dtpdate.Name = "dtpdate"
        Me.dtpdate.Size = New System.Drawing.Size(157, 23)
        Me.dtpdate.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(249, 107)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 16)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "โทรสาร"
        '
        'dtpterm
        '
        Me.dtpterm.Enabled = False
        Me.dtpterm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpterm.Location = New System.Drawing.Point(833, 110)
        Me.dtpterm.Name = "dtpterm"
        Me.dtpterm.Size = New System.Drawing.Size(157, 23)
        Me.dtpterm.TabIndex = 4
        '
        'Tcus_tel
        '
        Me.Tcus_tel.BackColor = System.Drawing.Color.White
        Me.Tcus_tel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_tel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_tel.Location = New System.Drawing.Point(82, 104)
        Me.Tcus_tel.MaxLength = 70
        Me.Tcus_tel.Name = "Tcus_tel"
        Me.Tcus_tel.ReadOnly = True
        Me.Tcus_tel.Size = New System.Drawing.Size(148, 23)
        Me.Tcus_tel.TabIndex = 12
        '
        'Bsearch_id
        '
        Me.Bsearch_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsearch_id.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch_id.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch_id.FlatAppearance.BorderSize = 0
        Me.Bsearch_id.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsearch_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch_id.ForeColor = System.Drawing.Color.White
        Me.Bsearch_id.Location = New System.Drawing.Point(958, 19)
        Me.Bsearch_id.Name = "Bsearch_id"
        Me.Bsearch_id.Size = New System.Drawing.Size(32, 23)
        Me.Bsearch_id.TabIndex = 1
        Me.Bsearch_id.Text = "..."
        Me.Bsearch_id.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch_id.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(16, 107)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 16)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "โทรศัพท์"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(706, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 16)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "วันครบกำหนด"
        '
        'Tcus_address2
        '
        Me.Tcus_address2.BackColor = System.Drawing.Color.White
        Me.Tcus_address2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_address2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_address2.Location = New System.Drawing.Point(82, 76)
        Me.Tcus_address2.MaxLength = 70
        Me.Tcus_address2.Name = "Tcus_address2"
        Me.Tcus_address2.ReadOnly = True
        Me.Tcus_address2.Size = New System.Drawing.Size(377, 23)
        Me.Tcus_address2.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(706, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "ยืนราคาภายใน"
        '
        'Tcus_address1
        '
        Me.Tcus_address1.BackColor = System.Drawing.Color.White
        Me.Tcus_address1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_address1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_address1.Location = New System.Drawing.Point(82, 54)
        Me.Tcus_address1.MaxLength = 70
        Me.Tcus_address1.Name = "Tcus_address1"
        Me.Tcus_address1.ReadOnly = True
        Me.Tcus_address1.Size = New System.Drawing.Size(377, 23)
        Me.Tcus_address1.TabIndex = 10
        '
        'Tid
        '
        Me.Tid.BackColor = System.Drawing.Color.White
        Me.Tid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tid.Location = New System.Drawing.Point(833, 19)
        Me.Tid.MaxLength = 13
        Me.Tid.Name = "Tid"
        Me.Tid.ReadOnly = True
        Me.Tid.Size = New System.Drawing.Size(126, 23)
        Me.Tid.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(16, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "ที่อยู่"
        '
        'Tterm
        '
        Me.Tterm.BackColor = System.Drawing.Color.White
        Me.Tterm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tterm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tterm.Location = New System.Drawing.Point(833, 83)
        Me.Tterm.MaxLength = 30
        Me.Tterm.Name = "Tterm"
        Me.Tterm.Size = New System.Drawing.Size(66, 23)
        Me.Tterm.TabIndex = 3
        Me.Tterm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BScus
        '
        Me.BScus.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BScus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BScus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BScus.Enabled = False
        Me.BScus.FlatAppearance.BorderSize = 0
        Me.BScus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BScus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BScus.ForeColor = System.Drawing.Color.White
        Me.BScus.Location = New System.Drawing.Point(427, 24)
        Me.BScus.Name = "BScus"
        Me.BScus.Size = New System.Drawing.Size(32, 23)
        Me.BScus.TabIndex = 9
        Me.BScus.Text = "..."
        Me.BScus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BScus.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(706, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "วันที่ใบเสนอราคา"
        '
        'Tcus_id
        '
        Me.Tcus_id.BackColor = System.Drawing.Color.White
        Me.Tcus_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_id.Location = New System.Drawing.Point(82, 24)
        Me.Tcus_id.Name = "Tcus_id"
        Me.Tcus_id.ReadOnly = True
        Me.Tcus_id.Size = New System.Drawing.Size(55, 23)
        Me.Tcus_id.TabIndex = 7
        Me.Tcus_id.Text = "000000"
        '
        'Tcus_name
        '
        Me.Tcus_name.BackColor = System.Drawing.Color.White
        Me.Tcus_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcus_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcus_name.Location = New System.Drawing.Point(136, 24)
        Me.Tcus_name.Name = "Tcus_name"
        Me.Tcus_name.ReadOnly = True
        Me.Tcus_name.Size = New System.Drawing.Size(291, 23)
        Me.Tcus_name.TabIndex = 8
        Me.Tcus_name.Text = "เงินสด"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(16, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "ชื่อลูกค้า"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(706, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "___________________________________________"
        '
        'dgvSale
        '
        Me.dgvSale.AllowUserToAddRows = False
        Me.dgvSale.AllowUserToDeleteRows = False
        Me.dgvSale.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvSale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvSale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvSale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSale.BackgroundColor = System.Drawing.Color.White
        Me.dgvSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSale.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cseq, Me.Citem, Me.Ccode, Me.Ctype_name, Me.Cname, Me.Cqty, Me.Cunit, Me.Cprice, Me.Cdiscount, Me.Cpricesum})
        Me.dgvSale.ContextMenuStrip = Me.CMS_QU
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvSale.EnableHeadersVisualStyles = False
        Me.dgvSale.GridColor = System.Drawing.Color.Silver
        Me.dgvSale.Location = New System.Drawing.Point(4, 258)
        Me.dgvSale.MultiSelect = False
        Me.dgvSale.Name = "dgvSale"
        Me.dgvSale.RowHeadersVisible = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvSale.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvSale.Size = New System.Drawing.Size(998, 140)
        Me.dgvSale.TabIndex = 2
        '
        'Cseq
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cseq.DefaultCellStyle = DataGridViewCellStyle14
        Me.Cseq.FillWeight = 30.0!
        Me.Cseq.HeaderText = "seq"
        Me.Cseq.MaxInputLength = 3
        Me.Cseq.Name = "Cseq"
        Me.Cseq.ReadOnly = True
        Me.Cseq.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Cseq.Visible = False
        '
        'Citem
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Citem.DefaultCellStyle = DataGridViewCellStyle15
        Me.Citem.FillWeight = 30.0!
        Me.Citem.HeaderText = "ที่"
        Me.Citem.MaxInputLength = 3
        Me.Citem.Name = "Citem"
        Me.Citem.ReadOnly = True
        Me.Citem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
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
        Me.Ctype_name.ReadOnly = True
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cqty.DefaultCellStyle = DataGridViewCellStyle16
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
        'Cprice
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Cprice.DefaultCellStyle = DataGridViewCellStyle10
        Me.Cprice.FillWeight = 60.0!
        Me.Cprice.HeaderText = "หน่วยละ"
        Me.Cprice.MaxInputLength = 10
        Me.Cprice.Name = "Cprice"
        Me.Cprice.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Cprice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cdiscount
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Cdiscount.DefaultCellStyle = DataGridViewCellStyle11
        Me.Cdiscount.FillWeight = 60.0!
        Me.Cdiscount.HeaderText = "ส่วนลด/หน่วย"
        Me.Cdiscount.MaxInputLength = 10
        Me.Cdiscount.Name = "Cdiscount"
        Me.Cdiscount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cpricesum
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Cpricesum.DefaultCellStyle = DataGridViewCellStyle7
        Me.Cpricesum.FillWeight = 60.0!
        Me.Cpricesum.HeaderText = "จำนวนเงิน"
        Me.Cpricesum.MaxInputLength = 10
        Me.Cpricesum.Name = "Cpricesum"
        Me.Cpricesum.ReadOnly = True
        Me.Cpricesum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bcopy
        '
        Me.Bcopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bcopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcopy.FlatAppearance.BorderSize = 0
        Me.Bcopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcopy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcopy.ForeColor = System.Drawing.Color.White
        Me.Bcopy.Location = New System.Drawing.Point(443, 403)
        Me.Bcopy.Name = "Bcopy"
        Me.Bcopy.Size = New System.Drawing.Size(65, 29)
        Me.Bcopy.TabIndex = 9
        Me.Bcopy.Text = "คัดลอก"
        Me.Bcopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bcopy.UseVisualStyleBackColor = False
        '
        'Tdis
        '
        Me.Tdis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tdis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis.Location = New System.Drawing.Point(899, 419)
        Me.Tdis.Name = "Tdis"
        Me.Tdis.ReadOnly = True
        Me.Tdis.Size = New System.Drawing.Size(103, 23)
        Me.Tdis.TabIndex = 14
        Me.Tdis.Text = "0.00"
        Me.Tdis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(591, 424)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "หลังหักส่วนลด"
        Me.Label11.Visible = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(675, 426)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 16)
        Me.Label18.TabIndex = 21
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
        Me.dis_type.Location = New System.Drawing.Point(846, 419)
        Me.dis_type.Name = "dis_type"
        Me.dis_type.Size = New System.Drawing.Size(51, 22)
        Me.dis_type.TabIndex = 13
        '
        'Tvat_rate
        '
        Me.Tvat_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat_rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_rate.Location = New System.Drawing.Point(786, 471)
        Me.Tvat_rate.Name = "Tvat_rate"
        Me.Tvat_rate.Size = New System.Drawing.Size(111, 23)
        Me.Tvat_rate.TabIndex = 15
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
        Me.RvatOut.Location = New System.Drawing.Point(702, 477)
        Me.RvatOut.Name = "RvatOut"
        Me.RvatOut.Size = New System.Drawing.Size(79, 20)
        Me.RvatOut.TabIndex = 23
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
        Me.RvatIn.Location = New System.Drawing.Point(626, 477)
        Me.RvatIn.Name = "RvatIn"
        Me.RvatIn.Size = New System.Drawing.Size(70, 20)
        Me.RvatIn.TabIndex = 22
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
        Me.Tsum_row.Location = New System.Drawing.Point(786, 445)
        Me.Tsum_row.Name = "Tsum_row"
        Me.Tsum_row.Size = New System.Drawing.Size(216, 23)
        Me.Tsum_row.TabIndex = 11
        Me.Tsum_row.Text = "0.00"
        Me.Tsum_row.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(678, 452)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "ยอดคงเหลือ:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tdis_del
        '
        Me.Tdis_del.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_del.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Tdis_del.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_del.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_del.Location = New System.Drawing.Point(678, 418)
        Me.Tdis_del.Name = "Tdis_del"
        Me.Tdis_del.ReadOnly = True
        Me.Tdis_del.Size = New System.Drawing.Size(44, 23)
        Me.Tdis_del.TabIndex = 18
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
        Me.Label13.Location = New System.Drawing.Point(642, 503)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 23)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "รวมเงินทั้งสิ้น:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ttotal
        '
        Me.Ttotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ttotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ttotal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttotal.Location = New System.Drawing.Point(786, 497)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(216, 27)
        Me.Ttotal.TabIndex = 17
        Me.Ttotal.Text = "0.00"
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tvat
        '
        Me.Tvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat.Location = New System.Drawing.Point(899, 471)
        Me.Tvat.Name = "Tvat"
        Me.Tvat.ReadOnly = True
        Me.Tvat.Size = New System.Drawing.Size(103, 23)
        Me.Tvat.TabIndex = 16
        Me.Tvat.Text = "0.00"
        Me.Tvat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tdis_rate
        '
        Me.Tdis_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_rate.BackColor = System.Drawing.Color.White
        Me.Tdis_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_rate.Location = New System.Drawing.Point(786, 419)
        Me.Tdis_rate.Name = "Tdis_rate"
        Me.Tdis_rate.Size = New System.Drawing.Size(61, 23)
        Me.Tdis_rate.TabIndex = 12
        Me.Tdis_rate.Text = "0.00"
        Me.Tdis_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(122, 45)
        Me.ToolStripLabel1.Text = "ใบเสนอราคา"
        '
        'cbox_remark
        '
        Me.cbox_remark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbox_remark.AutoSize = True
        Me.cbox_remark.Enabled = False
        Me.cbox_remark.Location = New System.Drawing.Point(11, 436)
        Me.cbox_remark.Name = "cbox_remark"
        Me.cbox_remark.Size = New System.Drawing.Size(111, 20)
        Me.cbox_remark.TabIndex = 323
        Me.cbox_remark.Text = "หมายเหตุเริ่มต้น"
        Me.cbox_remark.UseVisualStyleBackColor = True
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
        Me.Bprint.Location = New System.Drawing.Point(514, 403)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(70, 29)
        Me.Bprint.TabIndex = 373
        Me.Bprint.Text = " พิมพ์"
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprint.UseVisualStyleBackColor = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackgroundImage = My.Resources.Resources.bg_price
        Me.RectangleShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RectangleShape1.BorderColor = System.Drawing.Color.White
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.Location = New System.Drawing.Point(5, 446)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(504, 80)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1007, 527)
        Me.ShapeContainer1.TabIndex = 374
        Me.ShapeContainer1.TabStop = False
        '
        'BcopyToSale
        '
        Me.BcopyToSale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BcopyToSale.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BcopyToSale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BcopyToSale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcopyToSale.FlatAppearance.BorderSize = 0
        Me.BcopyToSale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BcopyToSale.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BcopyToSale.ForeColor = System.Drawing.Color.White
        Me.BcopyToSale.Image = My.Resources.Resources.add_to_cart_w32
        Me.BcopyToSale.Location = New System.Drawing.Point(514, 446)
        Me.BcopyToSale.Name = "BcopyToSale"
        Me.BcopyToSale.Size = New System.Drawing.Size(70, 78)
        Me.BcopyToSale.TabIndex = 376
        Me.BcopyToSale.Text = vbCrLf & "ขายสินค้า"
        Me.BcopyToSale.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BcopyToSale.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BcopyToSale.UseVisualStyleBackColor = False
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
        Me.BshowPproduct.Location = New System.Drawing.Point(1009, 63)
        Me.BshowPproduct.Name = "BshowPproduct"
        Me.BshowPproduct.Size = New System.Drawing.Size(32, 461)
        Me.BshowPproduct.TabIndex = 381
        Me.BshowPproduct.Text = "P" & vbCrLf & vbCrLf & "R" & vbCrLf & vbCrLf & "O" & vbCrLf & vbCrLf & "D" & vbCrLf & vbCrLf & "U" & vbCrLf & vbCrLf & "C" & vbCrLf & vbCrLf & "T"
        Me.BshowPproduct.UseVisualStyleBackColor = False
        '
        'PanelUCproduct
        '
        Me.PanelUCproduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelUCproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanelUCproduct.Location = New System.Drawing.Point(1009, 63)
        Me.PanelUCproduct.Name = "PanelUCproduct"
        Me.PanelUCproduct.Size = New System.Drawing.Size(0, 461)
        Me.PanelUCproduct.TabIndex = 382
        Me.PanelUCproduct.Visible = False
        '
        'frmQU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1007, 527)
        Me.Controls.Add(Me.BshowPproduct)
        Me.Controls.Add(Me.PanelUCproduct)
        Me.Controls.Add(Me.BcopyToSale)
        Me.Controls.Add(Me.Tre1)
        Me.Controls.Add(Me.Tre2)
        Me.Controls.Add(Me.cbox_remark)
        Me.Controls.Add(Me.Tre3)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Tdis)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dis_type)
        Me.Controls.Add(Me.Tvat_rate)
        Me.Controls.Add(Me.RvatOut)
        Me.Controls.Add(Me.RvatIn)
        Me.Controls.Add(Me.Tsum_row)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Tdis_del)
        Me.Controls.Add(Me.Ttotal)
        Me.Controls.Add(Me.Tvat)
        Me.Controls.Add(Me.Tdis_rate)
        Me.Controls.Add(Me.Bcopy)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Bedit)
        Me.Controls.Add(Me.Bdel)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Badd_product)
        Me.Controls.Add(Me.dgvSale)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmQU"
        Me.CMS_QU.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
