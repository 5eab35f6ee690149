Partial Class frmPO
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPO))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bsearch_id = New System.Windows.Forms.Button()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.Torder_date = New System.Windows.Forms.DateTimePicker()
        Me.Tcom_fax = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tcom_tel = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tcom_address2 = New System.Windows.Forms.TextBox()
        Me.Tcom_address1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BScom = New System.Windows.Forms.Button()
        Me.Tcom_id = New System.Windows.Forms.TextBox()
        Me.Tcom_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CBbranch = New System.Windows.Forms.ComboBox()
        Me.Tbranch_name = New System.Windows.Forms.TextBox()
        Me.Raddress_branch = New System.Windows.Forms.RadioButton()
        Me.Raddress_head = New System.Windows.Forms.RadioButton()
        Me.Tcredit_day = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tcontact = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tcondition = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tsend_date = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.dgvSale = New System.Windows.Forms.DataGridView()
        Me.Ccode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctype_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccostsum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CMS_PO = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_pro_name = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.Badd_Row = New System.Windows.Forms.Button()
        Me.dgvSale2 = New System.Windows.Forms.DataGridView()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Bdel = New System.Windows.Forms.Button()
        Me.Bedit = New System.Windows.Forms.Button()
        Me.Bcancel = New System.Windows.Forms.Button()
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
        Me.cbox_remark = New System.Windows.Forms.CheckBox()
        Me.Tre1 = New System.Windows.Forms.TextBox()
        Me.Tre2 = New System.Windows.Forms.TextBox()
        Me.Tre3 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.BshowPproduct = New System.Windows.Forms.Button()
        Me.PanelUCproduct = New System.Windows.Forms.Panel()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_PO.SuspendLayout()
        CType(Me.dgvSale2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(14, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "เลขที่ใบสั่งซื้อ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(342, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 16)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "วันที่ใบสั่งซื้อ"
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
        Me.Bsearch_id.Location = New System.Drawing.Point(248, 25)
        Me.Bsearch_id.Name = "Bsearch_id"
        Me.Bsearch_id.Size = New System.Drawing.Size(32, 23)
        Me.Bsearch_id.TabIndex = 1
        Me.Bsearch_id.Text = "..."
        Me.Bsearch_id.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch_id.UseVisualStyleBackColor = False
        '
        'Tid
        '
        Me.Tid.BackColor = System.Drawing.Color.White
        Me.Tid.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tid.Location = New System.Drawing.Point(113, 25)
        Me.Tid.MaxLength = 25
        Me.Tid.Name = "Tid"
        Me.Tid.ReadOnly = True
        Me.Tid.Size = New System.Drawing.Size(135, 23)
        Me.Tid.TabIndex = 0
        '
        'Torder_date
        '
        Me.Torder_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Torder_date.Location = New System.Drawing.Point(444, 25)
        Me.Torder_date.Name = "Torder_date"
        Me.Torder_date.Size = New System.Drawing.Size(167, 23)
        Me.Torder_date.TabIndex = 2
        '
        'Tcom_fax
        '
        Me.Tcom_fax.BackColor = System.Drawing.Color.White
        Me.Tcom_fax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_fax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_fax.Location = New System.Drawing.Point(666, 172)
        Me.Tcom_fax.MaxLength = 40
        Me.Tcom_fax.Name = "Tcom_fax"
        Me.Tcom_fax.ReadOnly = True
        Me.Tcom_fax.Size = New System.Drawing.Size(195, 23)
        Me.Tcom_fax.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(559, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 16)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "โทรสาร"
        '
        'Tcom_tel
        '
        Me.Tcom_tel.BackColor = System.Drawing.Color.White
        Me.Tcom_tel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_tel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_tel.Location = New System.Drawing.Point(666, 144)
        Me.Tcom_tel.MaxLength = 40
        Me.Tcom_tel.Name = "Tcom_tel"
        Me.Tcom_tel.ReadOnly = True
        Me.Tcom_tel.Size = New System.Drawing.Size(195, 23)
        Me.Tcom_tel.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(559, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "โทรศัพท์"
        '
        'Tcom_address2
        '
        Me.Tcom_address2.BackColor = System.Drawing.Color.White
        Me.Tcom_address2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_address2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_address2.Location = New System.Drawing.Point(113, 172)
        Me.Tcom_address2.MaxLength = 70
        Me.Tcom_address2.Name = "Tcom_address2"
        Me.Tcom_address2.ReadOnly = True
        Me.Tcom_address2.Size = New System.Drawing.Size(423, 23)
        Me.Tcom_address2.TabIndex = 15
        '
        'Tcom_address1
        '
        Me.Tcom_address1.BackColor = System.Drawing.Color.White
        Me.Tcom_address1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_address1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_address1.Location = New System.Drawing.Point(113, 144)
        Me.Tcom_address1.MaxLength = 70
        Me.Tcom_address1.Name = "Tcom_address1"
        Me.Tcom_address1.ReadOnly = True
        Me.Tcom_address1.Size = New System.Drawing.Size(423, 23)
        Me.Tcom_address1.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(14, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "ที่อยู่"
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
        Me.BScom.Location = New System.Drawing.Point(504, 114)
        Me.BScom.Name = "BScom"
        Me.BScom.Size = New System.Drawing.Size(32, 23)
        Me.BScom.TabIndex = 9
        Me.BScom.Text = "..."
        Me.BScom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BScom.UseVisualStyleBackColor = False
        '
        'Tcom_id
        '
        Me.Tcom_id.BackColor = System.Drawing.Color.White
        Me.Tcom_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_id.Location = New System.Drawing.Point(114, 114)
        Me.Tcom_id.MaxLength = 5
        Me.Tcom_id.Name = "Tcom_id"
        Me.Tcom_id.ReadOnly = True
        Me.Tcom_id.Size = New System.Drawing.Size(50, 23)
        Me.Tcom_id.TabIndex = 7
        Me.Tcom_id.Text = "00000"
        '
        'Tcom_name
        '
        Me.Tcom_name.BackColor = System.Drawing.Color.White
        Me.Tcom_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcom_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcom_name.Location = New System.Drawing.Point(163, 114)
        Me.Tcom_name.MaxLength = 80
        Me.Tcom_name.Name = "Tcom_name"
        Me.Tcom_name.ReadOnly = True
        Me.Tcom_name.Size = New System.Drawing.Size(341, 23)
        Me.Tcom_name.TabIndex = 8
        Me.Tcom_name.Text = "ไม่ระบุ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(14, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "ชื่อผู้ขาย"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.CBbranch)
        Me.GroupBox3.Controls.Add(Me.Tbranch_name)
        Me.GroupBox3.Controls.Add(Me.Raddress_branch)
        Me.GroupBox3.Controls.Add(Me.Raddress_head)
        Me.GroupBox3.Controls.Add(Me.Tcredit_day)
        Me.GroupBox3.Controls.Add(Me.Tcom_fax)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Tcom_tel)
        Me.GroupBox3.Controls.Add(Me.Tcom_name)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Tcom_id)
        Me.GroupBox3.Controls.Add(Me.Tcom_address2)
        Me.GroupBox3.Controls.Add(Me.BScom)
        Me.GroupBox3.Controls.Add(Me.Tcom_address1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Tcontact)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Bsearch_id)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Tid)
        Me.GroupBox3.Controls.Add(Me.Tcondition)
        Me.GroupBox3.Controls.Add(Me.Torder_date)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Tsend_date)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 57)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(998, 202)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ข้อมูลใบสั่งซื้อ"
        '
        'CBbranch
        '
        Me.CBbranch.BackColor = System.Drawing.Color.White
        Me.CBbranch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CBbranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBbranch.Enabled = False
        Me.CBbranch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CBbranch.ForeColor = System.Drawing.Color.Black
        Me.CBbranch.FormattingEnabled = True
        Me.CBbranch.Location = New System.Drawing.Point(750, 113)
        Me.CBbranch.Name = "CBbranch"
        Me.CBbranch.Size = New System.Drawing.Size(66, 24)
        Me.CBbranch.TabIndex = 12
        '
        'Tbranch_name
        '
        Me.Tbranch_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Tbranch_name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tbranch_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbranch_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tbranch_name.Location = New System.Drawing.Point(828, 117)
        Me.Tbranch_name.MaxLength = 25
        Me.Tbranch_name.Name = "Tbranch_name"
        Me.Tbranch_name.ReadOnly = True
        Me.Tbranch_name.Size = New System.Drawing.Size(160, 16)
        Me.Tbranch_name.TabIndex = 13
        '
        'Raddress_branch
        '
        Me.Raddress_branch.AutoSize = True
        Me.Raddress_branch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Raddress_branch.Enabled = False
        Me.Raddress_branch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Raddress_branch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Raddress_branch.Location = New System.Drawing.Point(687, 119)
        Me.Raddress_branch.Name = "Raddress_branch"
        Me.Raddress_branch.Size = New System.Drawing.Size(54, 20)
        Me.Raddress_branch.TabIndex = 10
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
        Me.Raddress_head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Raddress_head.Location = New System.Drawing.Point(562, 119)
        Me.Raddress_head.Name = "Raddress_head"
        Me.Raddress_head.Size = New System.Drawing.Size(101, 20)
        Me.Raddress_head.TabIndex = 11
        Me.Raddress_head.TabStop = True
        Me.Raddress_head.Text = "สำนักงานใหญ่"
        Me.Raddress_head.UseVisualStyleBackColor = True
        '
        'Tcredit_day
        '
        Me.Tcredit_day.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcredit_day.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcredit_day.FormattingEnabled = True
        Me.Tcredit_day.Items.AddRange(New Object() {"เงินสด", "7 วัน", "15 วัน", "30 วัน", "45 วัน", "60 วัน", "90 วัน", "120 วัน"})
        Me.Tcredit_day.Location = New System.Drawing.Point(444, 54)
        Me.Tcredit_day.MaxLength = 20
        Me.Tcredit_day.Name = "Tcredit_day"
        Me.Tcredit_day.Size = New System.Drawing.Size(167, 24)
        Me.Tcredit_day.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(8, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 16)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "ข้อมูลผู้ขาย"
        '
        'Tcontact
        '
        Me.Tcontact.BackColor = System.Drawing.Color.White
        Me.Tcontact.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcontact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcontact.Location = New System.Drawing.Point(775, 25)
        Me.Tcontact.MaxLength = 50
        Me.Tcontact.Name = "Tcontact"
        Me.Tcontact.Size = New System.Drawing.Size(195, 23)
        Me.Tcontact.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(668, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "ผู้ติดต่อ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(668, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "เงื่อนไขการชำระ"
        '
        'Tcondition
        '
        Me.Tcondition.BackColor = System.Drawing.Color.White
        Me.Tcondition.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcondition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tcondition.Location = New System.Drawing.Point(775, 55)
        Me.Tcondition.MaxLength = 40
        Me.Tcondition.Name = "Tcondition"
        Me.Tcondition.Size = New System.Drawing.Size(195, 23)
        Me.Tcondition.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(14, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "วันที่กำหนดส่ง"
        '
        'Tsend_date
        '
        Me.Tsend_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tsend_date.Location = New System.Drawing.Point(113, 54)
        Me.Tsend_date.Name = "Tsend_date"
        Me.Tsend_date.Size = New System.Drawing.Size(167, 23)
        Me.Tsend_date.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(342, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "จำนวนวันเครดิต"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 19)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(992, 180)
        Me.ShapeContainer1.TabIndex = 21
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Silver
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 966
        Me.LineShape1.Y1 = 79
        Me.LineShape1.Y2 = 79
        '
        'dgvSale
        '
        Me.dgvSale.AllowUserToAddRows = False
        Me.dgvSale.AllowUserToDeleteRows = False
        Me.dgvSale.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvSale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvSale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvSale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSale.BackgroundColor = System.Drawing.Color.White
        Me.dgvSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSale.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ccode, Me.Ctype_name, Me.Cname, Me.Cqty, Me.Cunit, Me.Ccost, Me.Cdiscount, Me.Ccostsum})
        Me.dgvSale.ContextMenuStrip = Me.CMS_PO
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvSale.EnableHeadersVisualStyles = False
        Me.dgvSale.GridColor = System.Drawing.Color.Silver
        Me.dgvSale.Location = New System.Drawing.Point(4, 263)
        Me.dgvSale.Name = "dgvSale"
        Me.dgvSale.RowHeadersVisible = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvSale.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvSale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvSale.Size = New System.Drawing.Size(998, 135)
        Me.dgvSale.TabIndex = 18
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cqty.DefaultCellStyle = DataGridViewCellStyle6
        Me.Cqty.FillWeight = 40.0!
        Me.Cqty.HeaderText = "จำนวน"
        Me.Cqty.MaxInputLength = 7
        Me.Cqty.Name = "Cqty"
        Me.Cqty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cunit
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Cunit.DefaultCellStyle = DataGridViewCellStyle7
        Me.Cunit.FillWeight = 50.0!
        Me.Cunit.HeaderText = "หน่วยนับ"
        Me.Cunit.MaxInputLength = 12
        Me.Cunit.Name = "Cunit"
        Me.Cunit.ReadOnly = True
        Me.Cunit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Ccost
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.Ccost.DefaultCellStyle = DataGridViewCellStyle8
        Me.Ccost.FillWeight = 60.0!
        Me.Ccost.HeaderText = "หน่วยละ"
        Me.Ccost.MaxInputLength = 10
        Me.Ccost.Name = "Ccost"
        Me.Ccost.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ccost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Cdiscount
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Cdiscount.DefaultCellStyle = DataGridViewCellStyle9
        Me.Cdiscount.FillWeight = 60.0!
        Me.Cdiscount.HeaderText = "ส่วนลด/หน่วย"
        Me.Cdiscount.MaxInputLength = 10
        Me.Cdiscount.Name = "Cdiscount"
        Me.Cdiscount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Ccostsum
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Ccostsum.DefaultCellStyle = DataGridViewCellStyle12
        Me.Ccostsum.FillWeight = 60.0!
        Me.Ccostsum.HeaderText = "จำนวนเงิน"
        Me.Ccostsum.MaxInputLength = 10
        Me.Ccostsum.Name = "Ccostsum"
        Me.Ccostsum.ReadOnly = True
        Me.Ccostsum.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CMS_PO
        '
        Me.CMS_PO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_PO.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_pro_name, Me.ToolStripSeparator1, Me.CMS_del})
        Me.CMS_PO.Name = "CMS_product"
        Me.CMS_PO.Size = New System.Drawing.Size(156, 54)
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
        'CMS_del
        '
        Me.CMS_del.Image = My.Resources.Resources.deletered
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(155, 22)
        Me.CMS_del.Text = "ลบรายการ"
        '
        'Badd_Row
        '
        Me.Badd_Row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd_Row.BackColor = System.Drawing.Color.Green
        Me.Badd_Row.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd_Row.Enabled = False
        Me.Badd_Row.FlatAppearance.BorderSize = 0
        Me.Badd_Row.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd_Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd_Row.ForeColor = System.Drawing.Color.White
        Me.Badd_Row.Location = New System.Drawing.Point(348, 404)
        Me.Badd_Row.Name = "Badd_Row"
        Me.Badd_Row.Size = New System.Drawing.Size(92, 29)
        Me.Badd_Row.TabIndex = 15
        Me.Badd_Row.Text = "เลือกสินค้า"
        Me.Badd_Row.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd_Row.UseVisualStyleBackColor = False
        '
        'dgvSale2
        '
        Me.dgvSale2.AllowUserToAddRows = False
        Me.dgvSale2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvSale2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSale2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSale2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSale2.BackgroundColor = System.Drawing.Color.White
        Me.dgvSale2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvSale2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2, 4, 2, 2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSale2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(239, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSale2.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvSale2.EnableHeadersVisualStyles = False
        Me.dgvSale2.GridColor = System.Drawing.Color.Silver
        Me.dgvSale2.Location = New System.Drawing.Point(13, 359)
        Me.dgvSale2.Name = "dgvSale2"
        Me.dgvSale2.RowHeadersVisible = False
        Me.dgvSale2.Size = New System.Drawing.Size(372, 30)
        Me.dgvSale2.TabIndex = 17
        Me.dgvSale2.Visible = False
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
        Me.Bsave.Location = New System.Drawing.Point(190, 404)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(60, 29)
        Me.Bsave.TabIndex = 13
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
        Me.Badd.Location = New System.Drawing.Point(4, 404)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(60, 29)
        Me.Badd.TabIndex = 10
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Badd.UseVisualStyleBackColor = False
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
        Me.Bdel.Location = New System.Drawing.Point(66, 404)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(60, 29)
        Me.Bdel.TabIndex = 11
        Me.Bdel.Text = "ลบ"
        Me.Bdel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bdel.UseVisualStyleBackColor = False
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
        Me.Bedit.Location = New System.Drawing.Point(128, 404)
        Me.Bedit.Name = "Bedit"
        Me.Bedit.Size = New System.Drawing.Size(60, 29)
        Me.Bedit.TabIndex = 12
        Me.Bedit.Text = "แก้ไข"
        Me.Bedit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bedit.UseVisualStyleBackColor = False
        '
        'Bcancel
        '
        Me.Bcancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bcancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Enabled = False
        Me.Bcancel.FlatAppearance.BorderSize = 0
        Me.Bcancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcancel.ForeColor = System.Drawing.Color.White
        Me.Bcancel.Location = New System.Drawing.Point(263, 404)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(60, 29)
        Me.Bcancel.TabIndex = 14
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bcancel.UseVisualStyleBackColor = False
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
        Me.Bcopy.Location = New System.Drawing.Point(443, 404)
        Me.Bcopy.Name = "Bcopy"
        Me.Bcopy.Size = New System.Drawing.Size(65, 29)
        Me.Bcopy.TabIndex = 16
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
        Me.Tdis.Location = New System.Drawing.Point(899, 414)
        Me.Tdis.Name = "Tdis"
        Me.Tdis.ReadOnly = True
        Me.Tdis.Size = New System.Drawing.Size(103, 23)
        Me.Tdis.TabIndex = 5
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
        Me.Label11.Location = New System.Drawing.Point(587, 419)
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
        Me.Label18.Location = New System.Drawing.Point(675, 421)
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
        Me.dis_type.Location = New System.Drawing.Point(846, 414)
        Me.dis_type.Name = "dis_type"
        Me.dis_type.Size = New System.Drawing.Size(51, 22)
        Me.dis_type.TabIndex = 4
        '
        'Tvat_rate
        '
        Me.Tvat_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat_rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat_rate.Location = New System.Drawing.Point(786, 466)
        Me.Tvat_rate.Name = "Tvat_rate"
        Me.Tvat_rate.Size = New System.Drawing.Size(111, 23)
        Me.Tvat_rate.TabIndex = 6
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
        Me.RvatOut.Location = New System.Drawing.Point(702, 472)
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
        Me.RvatIn.Location = New System.Drawing.Point(626, 472)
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
        Me.Tsum_row.Location = New System.Drawing.Point(786, 440)
        Me.Tsum_row.Name = "Tsum_row"
        Me.Tsum_row.Size = New System.Drawing.Size(216, 23)
        Me.Tsum_row.TabIndex = 2
        Me.Tsum_row.Text = "0.00"
        Me.Tsum_row.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(678, 447)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 16)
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
        Me.Tdis_del.Location = New System.Drawing.Point(674, 413)
        Me.Tdis_del.Name = "Tdis_del"
        Me.Tdis_del.ReadOnly = True
        Me.Tdis_del.Size = New System.Drawing.Size(44, 23)
        Me.Tdis_del.TabIndex = 20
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
        Me.Label13.Location = New System.Drawing.Point(642, 498)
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
        Me.Ttotal.Location = New System.Drawing.Point(786, 492)
        Me.Ttotal.Name = "Ttotal"
        Me.Ttotal.ReadOnly = True
        Me.Ttotal.Size = New System.Drawing.Size(216, 27)
        Me.Ttotal.TabIndex = 8
        Me.Ttotal.Text = "0.00"
        Me.Ttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tvat
        '
        Me.Tvat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tvat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tvat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tvat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tvat.Location = New System.Drawing.Point(899, 466)
        Me.Tvat.Name = "Tvat"
        Me.Tvat.ReadOnly = True
        Me.Tvat.Size = New System.Drawing.Size(103, 23)
        Me.Tvat.TabIndex = 7
        Me.Tvat.Text = "0.00"
        Me.Tvat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tdis_rate
        '
        Me.Tdis_rate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tdis_rate.BackColor = System.Drawing.Color.White
        Me.Tdis_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_rate.Location = New System.Drawing.Point(786, 414)
        Me.Tdis_rate.Name = "Tdis_rate"
        Me.Tdis_rate.Size = New System.Drawing.Size(61, 23)
        Me.Tdis_rate.TabIndex = 3
        Me.Tdis_rate.Text = "0.00"
        Me.Tdis_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbox_remark
        '
        Me.cbox_remark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbox_remark.AutoSize = True
        Me.cbox_remark.BackColor = System.Drawing.Color.Transparent
        Me.cbox_remark.Enabled = False
        Me.cbox_remark.Location = New System.Drawing.Point(11, 438)
        Me.cbox_remark.Name = "cbox_remark"
        Me.cbox_remark.Size = New System.Drawing.Size(111, 20)
        Me.cbox_remark.TabIndex = 322
        Me.cbox_remark.Text = "หมายเหตุเริ่มต้น"
        Me.cbox_remark.UseVisualStyleBackColor = False
        '
        'Tre1
        '
        Me.Tre1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tre1.BackColor = System.Drawing.Color.White
        Me.Tre1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tre1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tre1.Location = New System.Drawing.Point(11, 461)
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
        Me.Tre2.Location = New System.Drawing.Point(11, 481)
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
        Me.Tre3.Location = New System.Drawing.Point(11, 501)
        Me.Tre3.MaxLength = 120
        Me.Tre3.Name = "Tre3"
        Me.Tre3.Size = New System.Drawing.Size(492, 21)
        Me.Tre3.TabIndex = 2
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
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(133, 45)
        Me.ToolStripLabel1.Text = "ใบสั่งซื้อสินค้า"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1007, 527)
        Me.ShapeContainer2.TabIndex = 27
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackgroundImage = My.Resources.Resources.bg_price
        Me.RectangleShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RectangleShape1.BorderColor = System.Drawing.Color.White
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.Location = New System.Drawing.Point(5, 447)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(504, 80)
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
        Me.Bprint.Location = New System.Drawing.Point(514, 404)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(70, 29)
        Me.Bprint.TabIndex = 374
        Me.Bprint.Text = " พิมพ์"
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bprint.UseVisualStyleBackColor = False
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
        Me.BshowPproduct.Size = New System.Drawing.Size(32, 455)
        Me.BshowPproduct.TabIndex = 381
        Me.BshowPproduct.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T"
        Me.BshowPproduct.UseVisualStyleBackColor = False
        '
        'PanelUCproduct
        '
        Me.PanelUCproduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelUCproduct.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanelUCproduct.Location = New System.Drawing.Point(1009, 64)
        Me.PanelUCproduct.Name = "PanelUCproduct"
        Me.PanelUCproduct.Size = New System.Drawing.Size(0, 455)
        Me.PanelUCproduct.TabIndex = 382
        Me.PanelUCproduct.Visible = False
        '
        'frmPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1007, 527)
        Me.Controls.Add(Me.BshowPproduct)
        Me.Controls.Add(Me.PanelUCproduct)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Tre1)
        Me.Controls.Add(Me.cbox_remark)
        Me.Controls.Add(Me.Tre2)
        Me.Controls.Add(Me.Tre3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Tdis_rate)
        Me.Controls.Add(Me.Tvat)
        Me.Controls.Add(Me.Tdis)
        Me.Controls.Add(Me.Bcopy)
        Me.Controls.Add(Me.Ttotal)
        Me.Controls.Add(Me.dgvSale2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Bedit)
        Me.Controls.Add(Me.Tdis_del)
        Me.Controls.Add(Me.Bdel)
        Me.Controls.Add(Me.dis_type)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.Tvat_rate)
        Me.Controls.Add(Me.dgvSale)
        Me.Controls.Add(Me.Tsum_row)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.RvatOut)
        Me.Controls.Add(Me.Badd_Row)
        Me.Controls.Add(Me.RvatIn)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPO"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_PO.ResumeLayout(False)
        CType(Me.dgvSale2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
