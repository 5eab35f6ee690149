Partial Class frmAddProduct
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddProduct))
        Me.Pcode = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LpriceA = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LpriceB = New System.Windows.Forms.Label()
        Me.Cauto_code = New System.Windows.Forms.CheckBox()
        Me.type_name = New System.Windows.Forms.TextBox()
        Me.Pname1 = New System.Windows.Forms.TextBox()
        Me.Pname2 = New System.Windows.Forms.TextBox()
        Me.Pcost = New System.Windows.Forms.TextBox()
        Me.Pprice1 = New System.Windows.Forms.TextBox()
        Me.Pprice2 = New System.Windows.Forms.TextBox()
        Me.Pwarn1 = New System.Windows.Forms.TextBox()
        Me.Pwarn2 = New System.Windows.Forms.TextBox()
        Me.Pqty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.type_id = New System.Windows.Forms.TextBox()
        Me.Lcodelen = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Psn = New System.Windows.Forms.CheckBox()
        Me.BsplitUnit = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Punit = New System.Windows.Forms.ComboBox()
        Me.Pprice4 = New System.Windows.Forms.TextBox()
        Me.Pprice3 = New System.Windows.Forms.TextBox()
        Me.LpriceD = New System.Windows.Forms.Label()
        Me.LpriceC = New System.Windows.Forms.Label()
        Me.Pprice = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Bcopy = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Tdis_cal1 = New System.Windows.Forms.TextBox()
        Me.BStype = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PsplitUnit = New System.Windows.Forms.Panel()
        Me.Bok = New System.Windows.Forms.Button()
        Me.BClosePsplitUnit = New System.Windows.Forms.Button()
        Me.TcostSplit = New System.Windows.Forms.TextBox()
        Me.TqtySplit = New System.Windows.Forms.TextBox()
        Me.TcostPacket = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Ldis_cal4 = New System.Windows.Forms.LinkLabel()
        Me.Ldis_cal3 = New System.Windows.Forms.LinkLabel()
        Me.Ldis_cal2 = New System.Windows.Forms.LinkLabel()
        Me.Ldis_cal1 = New System.Windows.Forms.LinkLabel()
        Me.Lprice_copy = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Cpromotion = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Tdiscount_unit_net = New System.Windows.Forms.TextBox()
        Me.Tdiscount_buy_qty = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Tpromo_qty = New System.Windows.Forms.TextBox()
        Me.Tbuy_qty = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Rdiscount = New System.Windows.Forms.RadioButton()
        Me.Pname_promo = New System.Windows.Forms.TextBox()
        Me.Rproduct = New System.Windows.Forms.RadioButton()
        Me.Pcode_promo = New System.Windows.Forms.TextBox()
        Me.Tdis_rate = New System.Windows.Forms.TextBox()
        Me.BSpro_promo = New System.Windows.Forms.Button()
        Me.Cmyproduct = New System.Windows.Forms.CheckBox()
        Me.dis_type = New System.Windows.Forms.ComboBox()
        Me.Tdis = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTopicFrm = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PsplitUnit.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pcode
        '
        Me.Pcode.BackColor = System.Drawing.Color.White
        Me.Pcode.Enabled = False
        Me.Pcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pcode.Location = New System.Drawing.Point(116, 25)
        Me.Pcode.MaxLength = 25
        Me.Pcode.Name = "Pcode"
        Me.Pcode.Size = New System.Drawing.Size(190, 23)
        Me.Pcode.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(16, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 18)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "รหัสสินค้า"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 18)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "ประเภทสินค้า"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 18)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "ชื่อสินค้า"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(16, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 18)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "รายละเอียด"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(16, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 18)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "ราคาต้นทุน"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LpriceA
        '
        Me.LpriceA.BackColor = System.Drawing.Color.Transparent
        Me.LpriceA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpriceA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LpriceA.Location = New System.Drawing.Point(16, 215)
        Me.LpriceA.Name = "LpriceA"
        Me.LpriceA.Size = New System.Drawing.Size(98, 18)
        Me.LpriceA.TabIndex = 25
        Me.LpriceA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(246, 362)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 18)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "เตือนระดับต่ำสุด"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(16, 365)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 18)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "เตือนระดับต่ำ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LpriceB
        '
        Me.LpriceB.BackColor = System.Drawing.Color.Transparent
        Me.LpriceB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpriceB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LpriceB.Location = New System.Drawing.Point(16, 244)
        Me.LpriceB.Name = "LpriceB"
        Me.LpriceB.Size = New System.Drawing.Size(98, 18)
        Me.LpriceB.TabIndex = 26
        Me.LpriceB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cauto_code
        '
        Me.Cauto_code.AutoSize = True
        Me.Cauto_code.BackColor = System.Drawing.Color.Transparent
        Me.Cauto_code.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cauto_code.Enabled = False
        Me.Cauto_code.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cauto_code.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Cauto_code.Location = New System.Drawing.Point(312, 29)
        Me.Cauto_code.Name = "Cauto_code"
        Me.Cauto_code.Size = New System.Drawing.Size(95, 20)
        Me.Cauto_code.TabIndex = 17
        Me.Cauto_code.Text = "รหัสอัตโนมัติ"
        Me.Cauto_code.UseVisualStyleBackColor = False
        '
        'type_name
        '
        Me.type_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.type_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.type_name.Location = New System.Drawing.Point(169, 54)
        Me.type_name.MaxLength = 60
        Me.type_name.Name = "type_name"
        Me.type_name.ReadOnly = True
        Me.type_name.Size = New System.Drawing.Size(241, 23)
        Me.type_name.TabIndex = 34
        '
        'Pname1
        '
        Me.Pname1.BackColor = System.Drawing.Color.White
        Me.Pname1.Enabled = False
        Me.Pname1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pname1.Location = New System.Drawing.Point(116, 83)
        Me.Pname1.MaxLength = 80
        Me.Pname1.Name = "Pname1"
        Me.Pname1.Size = New System.Drawing.Size(326, 23)
        Me.Pname1.TabIndex = 2
        '
        'Pname2
        '
        Me.Pname2.BackColor = System.Drawing.Color.White
        Me.Pname2.Enabled = False
        Me.Pname2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pname2.Location = New System.Drawing.Point(116, 112)
        Me.Pname2.MaxLength = 100
        Me.Pname2.Name = "Pname2"
        Me.Pname2.Size = New System.Drawing.Size(326, 23)
        Me.Pname2.TabIndex = 3
        '
        'Pcost
        '
        Me.Pcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pcost.Enabled = False
        Me.Pcost.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pcost.ForeColor = System.Drawing.Color.Maroon
        Me.Pcost.Location = New System.Drawing.Point(116, 145)
        Me.Pcost.MaxLength = 12
        Me.Pcost.Name = "Pcost"
        Me.Pcost.ReadOnly = True
        Me.Pcost.Size = New System.Drawing.Size(116, 23)
        Me.Pcost.TabIndex = 4
        Me.Pcost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pprice1
        '
        Me.Pprice1.BackColor = System.Drawing.Color.White
        Me.Pprice1.Enabled = False
        Me.Pprice1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pprice1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pprice1.Location = New System.Drawing.Point(116, 209)
        Me.Pprice1.MaxLength = 12
        Me.Pprice1.Name = "Pprice1"
        Me.Pprice1.Size = New System.Drawing.Size(116, 23)
        Me.Pprice1.TabIndex = 6
        Me.Pprice1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pprice2
        '
        Me.Pprice2.BackColor = System.Drawing.Color.White
        Me.Pprice2.Enabled = False
        Me.Pprice2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pprice2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pprice2.Location = New System.Drawing.Point(116, 238)
        Me.Pprice2.MaxLength = 12
        Me.Pprice2.Name = "Pprice2"
        Me.Pprice2.Size = New System.Drawing.Size(116, 23)
        Me.Pprice2.TabIndex = 7
        Me.Pprice2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pwarn1
        '
        Me.Pwarn1.BackColor = System.Drawing.Color.White
        Me.Pwarn1.Enabled = False
        Me.Pwarn1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pwarn1.Location = New System.Drawing.Point(116, 359)
        Me.Pwarn1.MaxLength = 9
        Me.Pwarn1.Name = "Pwarn1"
        Me.Pwarn1.Size = New System.Drawing.Size(116, 23)
        Me.Pwarn1.TabIndex = 12
        Me.Pwarn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pwarn2
        '
        Me.Pwarn2.BackColor = System.Drawing.Color.White
        Me.Pwarn2.Enabled = False
        Me.Pwarn2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pwarn2.Location = New System.Drawing.Point(355, 359)
        Me.Pwarn2.MaxLength = 9
        Me.Pwarn2.Name = "Pwarn2"
        Me.Pwarn2.Size = New System.Drawing.Size(87, 23)
        Me.Pwarn2.TabIndex = 13
        Me.Pwarn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pqty
        '
        Me.Pqty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pqty.Enabled = False
        Me.Pqty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pqty.ForeColor = System.Drawing.Color.Maroon
        Me.Pqty.Location = New System.Drawing.Point(116, 330)
        Me.Pqty.MaxLength = 9
        Me.Pqty.Name = "Pqty"
        Me.Pqty.ReadOnly = True
        Me.Pqty.Size = New System.Drawing.Size(116, 23)
        Me.Pqty.TabIndex = 10
        Me.Pqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(16, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 18)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "จำนวน"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'type_id
        '
        Me.type_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.type_id.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.type_id.Location = New System.Drawing.Point(116, 54)
        Me.type_id.MaxLength = 4
        Me.type_id.Name = "type_id"
        Me.type_id.ReadOnly = True
        Me.type_id.Size = New System.Drawing.Size(54, 23)
        Me.type_id.TabIndex = 33
        '
        'Lcodelen
        '
        Me.Lcodelen.BackColor = System.Drawing.Color.Red
        Me.Lcodelen.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcodelen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lcodelen.Location = New System.Drawing.Point(0, 48)
        Me.Lcodelen.Name = "Lcodelen"
        Me.Lcodelen.Size = New System.Drawing.Size(454, 26)
        Me.Lcodelen.TabIndex = 18
        Me.Lcodelen.Text = "รหัสสินค้าที่กำหนดเองต้องมีความยาวไม่เท่ากับ 7 ตัวอักษร"
        Me.Lcodelen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lcodelen.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.Tag = ""
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "ตัวเลือกนี้ใช้ทำอะไร?"
        '
        'Psn
        '
        Me.Psn.AutoSize = True
        Me.Psn.BackColor = System.Drawing.Color.Transparent
        Me.Psn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Psn.Enabled = False
        Me.Psn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Psn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Psn.Location = New System.Drawing.Point(116, 391)
        Me.Psn.Name = "Psn"
        Me.Psn.Size = New System.Drawing.Size(193, 20)
        Me.Psn.TabIndex = 40
        Me.Psn.Text = " สินค้ามี Serial Number / IMEI"
        Me.ToolTip1.SetToolTip(Me.Psn, resources.GetString("Psn.ToolTip"))
        Me.Psn.UseVisualStyleBackColor = False
        '
        'BsplitUnit
        '
        Me.BsplitUnit.BackColor = System.Drawing.Color.Red
        Me.BsplitUnit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BsplitUnit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BsplitUnit.Enabled = False
        Me.BsplitUnit.FlatAppearance.BorderSize = 0
        Me.BsplitUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BsplitUnit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BsplitUnit.ForeColor = System.Drawing.Color.White
        Me.BsplitUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BsplitUnit.Location = New System.Drawing.Point(246, 145)
        Me.BsplitUnit.Name = "BsplitUnit"
        Me.BsplitUnit.Size = New System.Drawing.Size(164, 23)
        Me.BsplitUnit.TabIndex = 52
        Me.BsplitUnit.Text = "คำนวณต้นทุนแตกหน่วย"
        Me.BsplitUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BsplitUnit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.BsplitUnit, "การเแตกหน่วยสินค้า เช่น ซื้อสินค้ามาเป็นโหล แต่นำมาขายปลีกเป็นชิ้น จะคำนวณต้นทุน" &
        "เฉลี่ยต่อชิ้น")
        Me.BsplitUnit.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(246, 333)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 18)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "หน่วยนับ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Punit
        '
        Me.Punit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Punit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Punit.BackColor = System.Drawing.Color.White
        Me.Punit.Enabled = False
        Me.Punit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Punit.FormattingEnabled = True
        Me.Punit.Location = New System.Drawing.Point(310, 329)
        Me.Punit.MaxLength = 12
        Me.Punit.Name = "Punit"
        Me.Punit.Size = New System.Drawing.Size(132, 24)
        Me.Punit.TabIndex = 11
        '
        'Pprice4
        '
        Me.Pprice4.BackColor = System.Drawing.Color.White
        Me.Pprice4.Enabled = False
        Me.Pprice4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pprice4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pprice4.Location = New System.Drawing.Point(116, 296)
        Me.Pprice4.MaxLength = 12
        Me.Pprice4.Name = "Pprice4"
        Me.Pprice4.Size = New System.Drawing.Size(116, 23)
        Me.Pprice4.TabIndex = 9
        Me.Pprice4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pprice3
        '
        Me.Pprice3.BackColor = System.Drawing.Color.White
        Me.Pprice3.Enabled = False
        Me.Pprice3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pprice3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pprice3.Location = New System.Drawing.Point(116, 267)
        Me.Pprice3.MaxLength = 12
        Me.Pprice3.Name = "Pprice3"
        Me.Pprice3.Size = New System.Drawing.Size(116, 23)
        Me.Pprice3.TabIndex = 8
        Me.Pprice3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LpriceD
        '
        Me.LpriceD.BackColor = System.Drawing.Color.Transparent
        Me.LpriceD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpriceD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LpriceD.Location = New System.Drawing.Point(16, 302)
        Me.LpriceD.Name = "LpriceD"
        Me.LpriceD.Size = New System.Drawing.Size(98, 18)
        Me.LpriceD.TabIndex = 28
        Me.LpriceD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LpriceC
        '
        Me.LpriceC.BackColor = System.Drawing.Color.Transparent
        Me.LpriceC.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LpriceC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LpriceC.Location = New System.Drawing.Point(16, 273)
        Me.LpriceC.Name = "LpriceC"
        Me.LpriceC.Size = New System.Drawing.Size(98, 18)
        Me.LpriceC.TabIndex = 27
        Me.LpriceC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pprice
        '
        Me.Pprice.BackColor = System.Drawing.Color.White
        Me.Pprice.Enabled = False
        Me.Pprice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pprice.Location = New System.Drawing.Point(116, 180)
        Me.Pprice.MaxLength = 12
        Me.Pprice.Name = "Pprice"
        Me.Pprice.Size = New System.Drawing.Size(116, 23)
        Me.Pprice.TabIndex = 5
        Me.Pprice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(16, 186)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 18)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "ราคาขายปกติ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Badd)
        Me.Panel1.Controls.Add(Me.Bcopy)
        Me.Panel1.Controls.Add(Me.Bsave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 504)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(950, 52)
        Me.Panel1.TabIndex = 37
        '
        'Badd
        '
        Me.Badd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Badd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Badd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.FlatAppearance.BorderSize = 0
        Me.Badd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Badd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Badd.ForeColor = System.Drawing.Color.White
        Me.Badd.Image = Global.belroZo.My.Resources.Resources.file_add_w_32
        Me.Badd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Badd.Location = New System.Drawing.Point(596, 4)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(112, 40)
        Me.Badd.TabIndex = 14
        Me.Badd.Text = " เพิ่มใหม่"
        Me.Badd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Badd.UseVisualStyleBackColor = False
        '
        'Bcopy
        '
        Me.Bcopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bcopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bcopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcopy.FlatAppearance.BorderSize = 0
        Me.Bcopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcopy.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcopy.ForeColor = System.Drawing.Color.White
        Me.Bcopy.Image = Global.belroZo.My.Resources.Resources.copy_edit
        Me.Bcopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcopy.Location = New System.Drawing.Point(713, 4)
        Me.Bcopy.Name = "Bcopy"
        Me.Bcopy.Size = New System.Drawing.Size(102, 40)
        Me.Bcopy.TabIndex = 15
        Me.Bcopy.Text = " คัดลอก"
        Me.Bcopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcopy.UseVisualStyleBackColor = False
        '
        'Bsave
        '
        Me.Bsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.Enabled = False
        Me.Bsave.FlatAppearance.BorderSize = 0
        Me.Bsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsave.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsave.ForeColor = System.Drawing.Color.White
        Me.Bsave.Image = Global.belroZo.My.Resources.Resources.file_save_w_32
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(846, 4)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(99, 40)
        Me.Bsave.TabIndex = 16
        Me.Bsave.Text = " บันทึก"
        Me.Bsave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsave.UseVisualStyleBackColor = False
        '
        'Tdis_cal1
        '
        Me.Tdis_cal1.BackColor = System.Drawing.Color.White
        Me.Tdis_cal1.Enabled = False
        Me.Tdis_cal1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tdis_cal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_cal1.Location = New System.Drawing.Point(364, 209)
        Me.Tdis_cal1.MaxLength = 12
        Me.Tdis_cal1.Name = "Tdis_cal1"
        Me.Tdis_cal1.Size = New System.Drawing.Size(52, 23)
        Me.Tdis_cal1.TabIndex = 42
        Me.Tdis_cal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Tdis_cal1.Visible = False
        '
        'BStype
        '
        Me.BStype.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BStype.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BStype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BStype.Enabled = False
        Me.BStype.FlatAppearance.BorderSize = 0
        Me.BStype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BStype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BStype.ForeColor = System.Drawing.Color.White
        Me.BStype.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BStype.Location = New System.Drawing.Point(410, 54)
        Me.BStype.Name = "BStype"
        Me.BStype.Size = New System.Drawing.Size(32, 23)
        Me.BStype.TabIndex = 1
        Me.BStype.Text = "..."
        Me.BStype.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BStype.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PsplitUnit)
        Me.GroupBox1.Controls.Add(Me.BsplitUnit)
        Me.GroupBox1.Controls.Add(Me.Ldis_cal4)
        Me.GroupBox1.Controls.Add(Me.Ldis_cal3)
        Me.GroupBox1.Controls.Add(Me.Ldis_cal2)
        Me.GroupBox1.Controls.Add(Me.Ldis_cal1)
        Me.GroupBox1.Controls.Add(Me.Lprice_copy)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Pcode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tdis_cal1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.LpriceA)
        Me.GroupBox1.Controls.Add(Me.Psn)
        Me.GroupBox1.Controls.Add(Me.LpriceB)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Pprice)
        Me.GroupBox1.Controls.Add(Me.Cauto_code)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.type_name)
        Me.GroupBox1.Controls.Add(Me.Pprice4)
        Me.GroupBox1.Controls.Add(Me.Pname1)
        Me.GroupBox1.Controls.Add(Me.Pprice3)
        Me.GroupBox1.Controls.Add(Me.Pname2)
        Me.GroupBox1.Controls.Add(Me.LpriceD)
        Me.GroupBox1.Controls.Add(Me.Pcost)
        Me.GroupBox1.Controls.Add(Me.LpriceC)
        Me.GroupBox1.Controls.Add(Me.Pprice1)
        Me.GroupBox1.Controls.Add(Me.Punit)
        Me.GroupBox1.Controls.Add(Me.Pprice2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Pwarn1)
        Me.GroupBox1.Controls.Add(Me.Pwarn2)
        Me.GroupBox1.Controls.Add(Me.type_id)
        Me.GroupBox1.Controls.Add(Me.BStype)
        Me.GroupBox1.Controls.Add(Me.Pqty)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(451, 421)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลสินค้า"
        '
        'PsplitUnit
        '
        Me.PsplitUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.PsplitUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PsplitUnit.Controls.Add(Me.Bok)
        Me.PsplitUnit.Controls.Add(Me.BClosePsplitUnit)
        Me.PsplitUnit.Controls.Add(Me.TcostSplit)
        Me.PsplitUnit.Controls.Add(Me.TqtySplit)
        Me.PsplitUnit.Controls.Add(Me.TcostPacket)
        Me.PsplitUnit.Controls.Add(Me.Label20)
        Me.PsplitUnit.Controls.Add(Me.Label21)
        Me.PsplitUnit.Controls.Add(Me.Label22)
        Me.PsplitUnit.Controls.Add(Me.Label23)
        Me.PsplitUnit.Location = New System.Drawing.Point(246, 145)
        Me.PsplitUnit.Name = "PsplitUnit"
        Me.PsplitUnit.Size = New System.Drawing.Size(196, 178)
        Me.PsplitUnit.TabIndex = 53
        Me.PsplitUnit.Visible = False
        '
        'Bok
        '
        Me.Bok.BackColor = System.Drawing.Color.Transparent
        Me.Bok.BackgroundImage = Global.belroZo.My.Resources.Resources._true
        Me.Bok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bok.FlatAppearance.BorderSize = 0
        Me.Bok.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bok.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bok.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bok.ForeColor = System.Drawing.Color.White
        Me.Bok.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bok.Location = New System.Drawing.Point(167, 139)
        Me.Bok.Name = "Bok"
        Me.Bok.Size = New System.Drawing.Size(26, 26)
        Me.Bok.TabIndex = 38
        Me.Bok.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bok.UseVisualStyleBackColor = False
        '
        'BClosePsplitUnit
        '
        Me.BClosePsplitUnit.BackColor = System.Drawing.Color.Red
        Me.BClosePsplitUnit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BClosePsplitUnit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BClosePsplitUnit.FlatAppearance.BorderSize = 0
        Me.BClosePsplitUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BClosePsplitUnit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BClosePsplitUnit.ForeColor = System.Drawing.Color.White
        Me.BClosePsplitUnit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BClosePsplitUnit.Location = New System.Drawing.Point(164, 0)
        Me.BClosePsplitUnit.Name = "BClosePsplitUnit"
        Me.BClosePsplitUnit.Size = New System.Drawing.Size(32, 23)
        Me.BClosePsplitUnit.TabIndex = 37
        Me.BClosePsplitUnit.Text = "X"
        Me.BClosePsplitUnit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BClosePsplitUnit.UseVisualStyleBackColor = False
        '
        'TcostSplit
        '
        Me.TcostSplit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TcostSplit.Location = New System.Drawing.Point(8, 140)
        Me.TcostSplit.Name = "TcostSplit"
        Me.TcostSplit.ReadOnly = True
        Me.TcostSplit.Size = New System.Drawing.Size(156, 23)
        Me.TcostSplit.TabIndex = 36
        Me.TcostSplit.Text = "0.00"
        Me.TcostSplit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TqtySplit
        '
        Me.TqtySplit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TqtySplit.Location = New System.Drawing.Point(8, 93)
        Me.TqtySplit.Name = "TqtySplit"
        Me.TqtySplit.Size = New System.Drawing.Size(156, 23)
        Me.TqtySplit.TabIndex = 35
        Me.TqtySplit.Text = "0"
        Me.TqtySplit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TcostPacket
        '
        Me.TcostPacket.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TcostPacket.Location = New System.Drawing.Point(8, 46)
        Me.TcostPacket.Name = "TcostPacket"
        Me.TcostPacket.Size = New System.Drawing.Size(156, 23)
        Me.TcostPacket.TabIndex = 34
        Me.TcostPacket.Text = "0.00"
        Me.TcostPacket.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Red
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(164, 23)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = " คำนวณต้นทุนแตกหน่วย"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(5, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(165, 18)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "ราคาต้นทุน (หน่วยใหญ่)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(5, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 18)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "ราคาต้นทุน (หน่วยย่อย)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(5, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(165, 18)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "จำนวนชิ้น"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ldis_cal4
        '
        Me.Ldis_cal4.AutoSize = True
        Me.Ldis_cal4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldis_cal4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Ldis_cal4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Ldis_cal4.Location = New System.Drawing.Point(243, 303)
        Me.Ldis_cal4.Name = "Ldis_cal4"
        Me.Ldis_cal4.Size = New System.Drawing.Size(105, 16)
        Me.Ldis_cal4.TabIndex = 50
        Me.Ldis_cal4.TabStop = True
        Me.Ldis_cal4.Text = "คำนวณ % ส่วนลด"
        '
        'Ldis_cal3
        '
        Me.Ldis_cal3.AutoSize = True
        Me.Ldis_cal3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldis_cal3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Ldis_cal3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Ldis_cal3.Location = New System.Drawing.Point(243, 274)
        Me.Ldis_cal3.Name = "Ldis_cal3"
        Me.Ldis_cal3.Size = New System.Drawing.Size(105, 16)
        Me.Ldis_cal3.TabIndex = 49
        Me.Ldis_cal3.TabStop = True
        Me.Ldis_cal3.Text = "คำนวณ % ส่วนลด"
        '
        'Ldis_cal2
        '
        Me.Ldis_cal2.AutoSize = True
        Me.Ldis_cal2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldis_cal2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Ldis_cal2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Ldis_cal2.Location = New System.Drawing.Point(243, 245)
        Me.Ldis_cal2.Name = "Ldis_cal2"
        Me.Ldis_cal2.Size = New System.Drawing.Size(105, 16)
        Me.Ldis_cal2.TabIndex = 48
        Me.Ldis_cal2.TabStop = True
        Me.Ldis_cal2.Text = "คำนวณ % ส่วนลด"
        '
        'Ldis_cal1
        '
        Me.Ldis_cal1.AutoSize = True
        Me.Ldis_cal1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldis_cal1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Ldis_cal1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Ldis_cal1.Location = New System.Drawing.Point(243, 216)
        Me.Ldis_cal1.Name = "Ldis_cal1"
        Me.Ldis_cal1.Size = New System.Drawing.Size(105, 16)
        Me.Ldis_cal1.TabIndex = 47
        Me.Ldis_cal1.TabStop = True
        Me.Ldis_cal1.Text = "คำนวณ % ส่วนลด"
        '
        'Lprice_copy
        '
        Me.Lprice_copy.AutoSize = True
        Me.Lprice_copy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lprice_copy.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lprice_copy.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Lprice_copy.Location = New System.Drawing.Point(243, 187)
        Me.Lprice_copy.Name = "Lprice_copy"
        Me.Lprice_copy.Size = New System.Drawing.Size(161, 16)
        Me.Lprice_copy.TabIndex = 46
        Me.Lprice_copy.TabStop = True
        Me.Lprice_copy.Text = "ใช้ราคาขายเหมือนกันทั้งหมด"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Cpromotion)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.dtpEnd)
        Me.GroupBox2.Controls.Add(Me.dtpBegin)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(463, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(482, 421)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        '
        'Cpromotion
        '
        Me.Cpromotion.AutoSize = True
        Me.Cpromotion.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Cpromotion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cpromotion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cpromotion.ForeColor = System.Drawing.Color.Black
        Me.Cpromotion.Location = New System.Drawing.Point(11, -1)
        Me.Cpromotion.Name = "Cpromotion"
        Me.Cpromotion.Size = New System.Drawing.Size(116, 20)
        Me.Cpromotion.TabIndex = 318
        Me.Cpromotion.Text = "โปรโมชั่นสินค้า"
        Me.Cpromotion.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Tdiscount_unit_net)
        Me.GroupBox3.Controls.Add(Me.Tdiscount_buy_qty)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Tpromo_qty)
        Me.GroupBox3.Controls.Add(Me.Tbuy_qty)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Rdiscount)
        Me.GroupBox3.Controls.Add(Me.Pname_promo)
        Me.GroupBox3.Controls.Add(Me.Rproduct)
        Me.GroupBox3.Controls.Add(Me.Pcode_promo)
        Me.GroupBox3.Controls.Add(Me.Tdis_rate)
        Me.GroupBox3.Controls.Add(Me.BSpro_promo)
        Me.GroupBox3.Controls.Add(Me.Cmyproduct)
        Me.GroupBox3.Controls.Add(Me.dis_type)
        Me.GroupBox3.Controls.Add(Me.Tdis)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 77)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(469, 338)
        Me.GroupBox3.TabIndex = 313
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "รายการโปรโมชั่น"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(237, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 20)
        Me.Label18.TabIndex = 327
        Me.Label18.Text = "ส่วนลด/หน่วย"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(253, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 16)
        Me.Label12.TabIndex = 326
        Me.Label12.Text = "(ส่วนลด)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(16, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(129, 16)
        Me.Label24.TabIndex = 324
        Me.Label24.Text = "เหลือราคาขาย/หน่วย"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tdiscount_unit_net
        '
        Me.Tdiscount_unit_net.BackColor = System.Drawing.Color.White
        Me.Tdiscount_unit_net.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdiscount_unit_net.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdiscount_unit_net.Location = New System.Drawing.Point(146, 97)
        Me.Tdiscount_unit_net.Name = "Tdiscount_unit_net"
        Me.Tdiscount_unit_net.ReadOnly = True
        Me.Tdiscount_unit_net.Size = New System.Drawing.Size(80, 23)
        Me.Tdiscount_unit_net.TabIndex = 325
        Me.Tdiscount_unit_net.Text = "0.00"
        Me.Tdiscount_unit_net.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tdiscount_buy_qty
        '
        Me.Tdiscount_buy_qty.BackColor = System.Drawing.Color.White
        Me.Tdiscount_buy_qty.Enabled = False
        Me.Tdiscount_buy_qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdiscount_buy_qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdiscount_buy_qty.Location = New System.Drawing.Point(146, 68)
        Me.Tdiscount_buy_qty.Name = "Tdiscount_buy_qty"
        Me.Tdiscount_buy_qty.Size = New System.Drawing.Size(80, 23)
        Me.Tdiscount_buy_qty.TabIndex = 319
        Me.Tdiscount_buy_qty.Text = "0"
        Me.Tdiscount_buy_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(-1, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(146, 20)
        Me.Label17.TabIndex = 318
        Me.Label17.Text = "เมื่อซื้อครบจำนวน(ขึ้นไป)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tpromo_qty
        '
        Me.Tpromo_qty.BackColor = System.Drawing.Color.White
        Me.Tpromo_qty.Enabled = False
        Me.Tpromo_qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tpromo_qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tpromo_qty.Location = New System.Drawing.Point(139, 288)
        Me.Tpromo_qty.Name = "Tpromo_qty"
        Me.Tpromo_qty.Size = New System.Drawing.Size(121, 23)
        Me.Tpromo_qty.TabIndex = 317
        Me.Tpromo_qty.Text = "0"
        Me.Tpromo_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tbuy_qty
        '
        Me.Tbuy_qty.BackColor = System.Drawing.Color.White
        Me.Tbuy_qty.Enabled = False
        Me.Tbuy_qty.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbuy_qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tbuy_qty.Location = New System.Drawing.Point(139, 259)
        Me.Tbuy_qty.Name = "Tbuy_qty"
        Me.Tbuy_qty.Size = New System.Drawing.Size(121, 23)
        Me.Tbuy_qty.TabIndex = 316
        Me.Tbuy_qty.Text = "0"
        Me.Tbuy_qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 295)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 20)
        Me.Label16.TabIndex = 315
        Me.Label16.Text = "สินค้าสมนาคุณจำนวน"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 20)
        Me.Label15.TabIndex = 314
        Me.Label15.Text = "เมื่อซื้อครบจำนวน"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 229)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 20)
        Me.Label13.TabIndex = 313
        Me.Label13.Text = "ชื่อสินค้า"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Rdiscount
        '
        Me.Rdiscount.AutoSize = True
        Me.Rdiscount.BackColor = System.Drawing.Color.Transparent
        Me.Rdiscount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rdiscount.Enabled = False
        Me.Rdiscount.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdiscount.ForeColor = System.Drawing.Color.Black
        Me.Rdiscount.Location = New System.Drawing.Point(12, 28)
        Me.Rdiscount.Name = "Rdiscount"
        Me.Rdiscount.Size = New System.Drawing.Size(73, 20)
        Me.Rdiscount.TabIndex = 303
        Me.Rdiscount.Text = "ลดราคา"
        Me.Rdiscount.UseVisualStyleBackColor = False
        '
        'Pname_promo
        '
        Me.Pname_promo.BackColor = System.Drawing.Color.White
        Me.Pname_promo.Enabled = False
        Me.Pname_promo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pname_promo.Location = New System.Drawing.Point(258, 226)
        Me.Pname_promo.MaxLength = 60
        Me.Pname_promo.Name = "Pname_promo"
        Me.Pname_promo.ReadOnly = True
        Me.Pname_promo.Size = New System.Drawing.Size(173, 23)
        Me.Pname_promo.TabIndex = 312
        '
        'Rproduct
        '
        Me.Rproduct.AutoSize = True
        Me.Rproduct.BackColor = System.Drawing.Color.Transparent
        Me.Rproduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rproduct.Enabled = False
        Me.Rproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rproduct.ForeColor = System.Drawing.Color.Black
        Me.Rproduct.Location = New System.Drawing.Point(12, 172)
        Me.Rproduct.Name = "Rproduct"
        Me.Rproduct.Size = New System.Drawing.Size(105, 20)
        Me.Rproduct.TabIndex = 304
        Me.Rproduct.Text = "ของสมนาคุณ"
        Me.Rproduct.UseVisualStyleBackColor = False
        '
        'Pcode_promo
        '
        Me.Pcode_promo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Pcode_promo.Enabled = False
        Me.Pcode_promo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pcode_promo.Location = New System.Drawing.Point(139, 226)
        Me.Pcode_promo.MaxLength = 4
        Me.Pcode_promo.Name = "Pcode_promo"
        Me.Pcode_promo.ReadOnly = True
        Me.Pcode_promo.Size = New System.Drawing.Size(121, 23)
        Me.Pcode_promo.TabIndex = 311
        '
        'Tdis_rate
        '
        Me.Tdis_rate.BackColor = System.Drawing.Color.White
        Me.Tdis_rate.Enabled = False
        Me.Tdis_rate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis_rate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis_rate.Location = New System.Drawing.Point(331, 68)
        Me.Tdis_rate.Name = "Tdis_rate"
        Me.Tdis_rate.Size = New System.Drawing.Size(80, 23)
        Me.Tdis_rate.TabIndex = 305
        Me.Tdis_rate.Text = "0.00"
        Me.Tdis_rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BSpro_promo
        '
        Me.BSpro_promo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BSpro_promo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BSpro_promo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BSpro_promo.Enabled = False
        Me.BSpro_promo.FlatAppearance.BorderSize = 0
        Me.BSpro_promo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BSpro_promo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BSpro_promo.ForeColor = System.Drawing.Color.White
        Me.BSpro_promo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BSpro_promo.Location = New System.Drawing.Point(431, 226)
        Me.BSpro_promo.Name = "BSpro_promo"
        Me.BSpro_promo.Size = New System.Drawing.Size(32, 23)
        Me.BSpro_promo.TabIndex = 310
        Me.BSpro_promo.Text = "..."
        Me.BSpro_promo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BSpro_promo.UseVisualStyleBackColor = False
        '
        'Cmyproduct
        '
        Me.Cmyproduct.AutoSize = True
        Me.Cmyproduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmyproduct.Enabled = False
        Me.Cmyproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cmyproduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Cmyproduct.Location = New System.Drawing.Point(139, 200)
        Me.Cmyproduct.Name = "Cmyproduct"
        Me.Cmyproduct.Size = New System.Drawing.Size(123, 20)
        Me.Cmyproduct.TabIndex = 309
        Me.Cmyproduct.Text = "สินค้าชนิดเดียวกัน"
        Me.Cmyproduct.UseVisualStyleBackColor = True
        '
        'dis_type
        '
        Me.dis_type.BackColor = System.Drawing.Color.White
        Me.dis_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dis_type.Enabled = False
        Me.dis_type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dis_type.FormattingEnabled = True
        Me.dis_type.Location = New System.Drawing.Point(412, 68)
        Me.dis_type.Name = "dis_type"
        Me.dis_type.Size = New System.Drawing.Size(53, 24)
        Me.dis_type.TabIndex = 307
        '
        'Tdis
        '
        Me.Tdis.BackColor = System.Drawing.Color.White
        Me.Tdis.Enabled = False
        Me.Tdis.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tdis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tdis.Location = New System.Drawing.Point(331, 97)
        Me.Tdis.Name = "Tdis"
        Me.Tdis.ReadOnly = True
        Me.Tdis.Size = New System.Drawing.Size(80, 23)
        Me.Tdis.TabIndex = 308
        Me.Tdis.Text = "0.00"
        Me.Tdis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(11, 142)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(456, 16)
        Me.Label19.TabIndex = 321
        Me.Label19.Text = "________________________________________________________________"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(294, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 16)
        Me.Label10.TabIndex = 302
        Me.Label10.Text = "ถึง"
        '
        'dtpEnd
        '
        Me.dtpEnd.Enabled = False
        Me.dtpEnd.Location = New System.Drawing.Point(319, 36)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(155, 23)
        Me.dtpEnd.TabIndex = 301
        '
        'dtpBegin
        '
        Me.dtpBegin.Enabled = False
        Me.dtpBegin.Location = New System.Drawing.Point(136, 36)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(155, 23)
        Me.dtpBegin.TabIndex = 300
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(13, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "ระยะเวลาโปรโมชั่น"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTopicFrm
        '
        Me.lblTopicFrm.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.lblTopicFrm.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTopicFrm.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblTopicFrm.ForeColor = System.Drawing.Color.White
        Me.lblTopicFrm.Location = New System.Drawing.Point(0, 0)
        Me.lblTopicFrm.Name = "lblTopicFrm"
        Me.lblTopicFrm.Size = New System.Drawing.Size(950, 46)
        Me.lblTopicFrm.TabIndex = 48
        Me.lblTopicFrm.Text = "เพิ่มรายการสินค้า"
        Me.lblTopicFrm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAddProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(950, 556)
        Me.Controls.Add(Me.lblTopicFrm)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Lcodelen)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddProduct"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PsplitUnit.ResumeLayout(False)
        Me.PsplitUnit.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
