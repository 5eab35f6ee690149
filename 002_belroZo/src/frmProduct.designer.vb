<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProduct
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Windows Form Designer ใช้สำหรับการติดตั้ง
    'โปรดอย่าแก้ไขโดยใช้ตัวแก้ไขโค้ด
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProduct))
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.CMS_product = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_product_data = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_addstock = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_addSN = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_SplitUnit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_nosale = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_PriceAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.qty = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pprice = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Pcost = New System.Windows.Forms.TextBox()
        Me.Bwarn1 = New System.Windows.Forms.Button()
        Me.Bwarn2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Pmsg = New System.Windows.Forms.Panel()
        Me.Lmsg = New System.Windows.Forms.Label()
        Me.BclosePmsg = New System.Windows.Forms.Button()
        Me.what_search = New System.Windows.Forms.Label()
        Me.dgvList_type = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tsearch_type = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SearchBar = New System.Windows.Forms.Panel()
        Me.type_name = New System.Windows.Forms.TextBox()
        Me.Ccomp = New System.Windows.Forms.ComboBox()
        Me.Bsearch = New System.Windows.Forms.Button()
        Me.Rqty = New System.Windows.Forms.RadioButton()
        Me.Tqty = New System.Windows.Forms.TextBox()
        Me.Rtype = New System.Windows.Forms.RadioButton()
        Me.Rcode = New System.Windows.Forms.RadioButton()
        Me.type_id = New System.Windows.Forms.TextBox()
        Me.Pcode = New System.Windows.Forms.TextBox()
        Me.BStype = New System.Windows.Forms.Button()
        Me.MenuToolBar = New System.Windows.Forms.ToolStrip()
        Me.MENUBAR_addproduct = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_addstock = New System.Windows.Forms.ToolStripButton()
        Me.MENUBAR_protype = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_listtype = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MENUBAR_ProductAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_list_date = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_Promo_InDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_Promo_OutDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_NoActive = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_ProTimeSale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_stock_warn1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_stock_warn2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_nosale = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MENUBAR_stock_log = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_stock_log2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_stock_logTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENUBAR_print = New System.Windows.Forms.ToolStripButton()
        Me.Bclear_search = New System.Windows.Forms.Button()
        Me.TimerPmsg = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPmsgDelay = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_product.SuspendLayout()
        Me.Pmsg.SuspendLayout()
        CType(Me.dgvList_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.SearchBar.SuspendLayout()
        Me.MenuToolBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvData.ColumnHeadersHeight = 28
        Me.dgvData.ContextMenuStrip = Me.CMS_product
        Me.dgvData.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.GridColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgvData.Location = New System.Drawing.Point(0, 143)
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvData.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvData.RowTemplate.Height = 23
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(1009, 340)
        Me.dgvData.TabIndex = 3
        '
        'CMS_product
        '
        Me.CMS_product.BackColor = System.Drawing.Color.White
        Me.CMS_product.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_product.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_product_data, Me.ToolStripSeparator3, Me.CMS_edit, Me.CMS_addstock, Me.CMS_addSN, Me.CMS_SplitUnit, Me.ToolStripSeparator9, Me.CMS_nosale, Me.CMS_del, Me.ToolStripSeparator1, Me.CMS_PriceAll})
        Me.CMS_product.Name = "CMS_product"
        Me.CMS_product.Size = New System.Drawing.Size(197, 198)
        '
        'CMS_product_data
        '
        Me.CMS_product_data.BackColor = System.Drawing.Color.White
        Me.CMS_product_data.Enabled = False
        Me.CMS_product_data.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_product_data.ForeColor = System.Drawing.Color.Black
        Me.CMS_product_data.Image = My.Resources.Resources.pin_sq_right
        Me.CMS_product_data.Name = "CMS_product_data"
        Me.CMS_product_data.Size = New System.Drawing.Size(196, 22)
        Me.CMS_product_data.Text = "Product"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(193, 6)
        '
        'CMS_edit
        '
        Me.CMS_edit.Image = My.Resources.Resources.checkreport
        Me.CMS_edit.Name = "CMS_edit"
        Me.CMS_edit.Size = New System.Drawing.Size(196, 22)
        Me.CMS_edit.Text = "ดูรายละเอียด / แก้ไข"
        '
        'CMS_addstock
        '
        Me.CMS_addstock.Image = My.Resources.Resources._22
        Me.CMS_addstock.Name = "CMS_addstock"
        Me.CMS_addstock.Size = New System.Drawing.Size(196, 22)
        Me.CMS_addstock.Text = "ปรับปรุงสต๊อกสินค้า"
        '
        'CMS_addSN
        '
        Me.CMS_addSN.Image = My.Resources.Resources._23
        Me.CMS_addSN.Name = "CMS_addSN"
        Me.CMS_addSN.Size = New System.Drawing.Size(196, 22)
        Me.CMS_addSN.Text = "Serial Number / IMEI"
        '
        'CMS_SplitUnit
        '
        Me.CMS_SplitUnit.Image = My.Resources.Resources.inventory_32
        Me.CMS_SplitUnit.Name = "CMS_SplitUnit"
        Me.CMS_SplitUnit.Size = New System.Drawing.Size(196, 22)
        Me.CMS_SplitUnit.Text = "แตกหน่วยสินค้า"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(193, 6)
        '
        'CMS_nosale
        '
        Me.CMS_nosale.Image = My.Resources.Resources.cancel_32
        Me.CMS_nosale.Name = "CMS_nosale"
        Me.CMS_nosale.Size = New System.Drawing.Size(196, 22)
        Me.CMS_nosale.Text = "ยกเลิกการจำหน่าย"
        '
        'CMS_del
        '
        Me.CMS_del.Image = My.Resources.Resources.deletered
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(196, 22)
        Me.CMS_del.Text = "ลบสินค้า"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        '
        'CMS_PriceAll
        '
        Me.CMS_PriceAll.Image = My.Resources.Resources.table_select_column
        Me.CMS_PriceAll.Name = "CMS_PriceAll"
        Me.CMS_PriceAll.Size = New System.Drawing.Size(196, 22)
        Me.CMS_PriceAll.Text = " "
        '
        'qty
        '
        Me.qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qty.BackColor = System.Drawing.Color.Transparent
        Me.qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.qty.Location = New System.Drawing.Point(0, 505)
        Me.qty.Name = "qty"
        Me.qty.Size = New System.Drawing.Size(259, 18)
        Me.qty.TabIndex = 5
        Me.qty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(544, 493)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "ราคาขายปกติ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Pprice
        '
        Me.Pprice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pprice.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Pprice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pprice.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pprice.ForeColor = System.Drawing.Color.Cyan
        Me.Pprice.Location = New System.Drawing.Point(641, 490)
        Me.Pprice.Name = "Pprice"
        Me.Pprice.ReadOnly = True
        Me.Pprice.Size = New System.Drawing.Size(136, 27)
        Me.Pprice.TabIndex = 9
        Me.Pprice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(777, 493)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "ราคาต้นทุน"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Pcost
        '
        Me.Pcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pcost.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.Pcost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pcost.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Pcost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Pcost.Location = New System.Drawing.Point(873, 490)
        Me.Pcost.Name = "Pcost"
        Me.Pcost.ReadOnly = True
        Me.Pcost.Size = New System.Drawing.Size(136, 27)
        Me.Pcost.TabIndex = 7
        Me.Pcost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bwarn1
        '
        Me.Bwarn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bwarn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bwarn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bwarn1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Bwarn1.FlatAppearance.BorderSize = 0
        Me.Bwarn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bwarn1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bwarn1.ForeColor = System.Drawing.Color.White
        Me.Bwarn1.Location = New System.Drawing.Point(262, 491)
        Me.Bwarn1.Name = "Bwarn1"
        Me.Bwarn1.Size = New System.Drawing.Size(46, 26)
        Me.Bwarn1.TabIndex = 10
        Me.Bwarn1.Text = "0"
        Me.Bwarn1.UseVisualStyleBackColor = False
        '
        'Bwarn2
        '
        Me.Bwarn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bwarn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Bwarn2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bwarn2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Bwarn2.FlatAppearance.BorderSize = 0
        Me.Bwarn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bwarn2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bwarn2.ForeColor = System.Drawing.Color.White
        Me.Bwarn2.Location = New System.Drawing.Point(395, 491)
        Me.Bwarn2.Name = "Bwarn2"
        Me.Bwarn2.Size = New System.Drawing.Size(46, 26)
        Me.Bwarn2.TabIndex = 12
        Me.Bwarn2.Text = "0"
        Me.Bwarn2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(308, 491)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 26)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "เตือนระดับต่ำ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(441, 491)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 26)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "เตือนระดับต่ำสุด"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pmsg
        '
        Me.Pmsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pmsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Pmsg.Controls.Add(Me.Lmsg)
        Me.Pmsg.Controls.Add(Me.BclosePmsg)
        Me.Pmsg.Location = New System.Drawing.Point(0, 480)
        Me.Pmsg.Name = "Pmsg"
        Me.Pmsg.Size = New System.Drawing.Size(200, 43)
        Me.Pmsg.TabIndex = 4
        Me.Pmsg.Visible = False
        '
        'Lmsg
        '
        Me.Lmsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Lmsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lmsg.ForeColor = System.Drawing.Color.White
        Me.Lmsg.Image = My.Resources.Resources.add_to_cart_w32
        Me.Lmsg.Location = New System.Drawing.Point(2, 2)
        Me.Lmsg.Name = "Lmsg"
        Me.Lmsg.Size = New System.Drawing.Size(196, 39)
        Me.Lmsg.TabIndex = 0
        Me.Lmsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BclosePmsg
        '
        Me.BclosePmsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BclosePmsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BclosePmsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePmsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePmsg.FlatAppearance.BorderSize = 0
        Me.BclosePmsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePmsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePmsg.ForeColor = System.Drawing.Color.White
        Me.BclosePmsg.Location = New System.Drawing.Point(172, -1)
        Me.BclosePmsg.Name = "BclosePmsg"
        Me.BclosePmsg.Size = New System.Drawing.Size(29, 23)
        Me.BclosePmsg.TabIndex = 1
        Me.BclosePmsg.Text = "X"
        Me.BclosePmsg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclosePmsg.UseVisualStyleBackColor = False
        Me.BclosePmsg.Visible = False
        '
        'what_search
        '
        Me.what_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.what_search.BackColor = System.Drawing.Color.Transparent
        Me.what_search.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.what_search.Location = New System.Drawing.Point(0, 486)
        Me.what_search.Name = "what_search"
        Me.what_search.Size = New System.Drawing.Size(259, 18)
        Me.what_search.TabIndex = 14
        Me.what_search.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvList_type
        '
        Me.dgvList_type.AllowUserToAddRows = False
        Me.dgvList_type.AllowUserToDeleteRows = False
        Me.dgvList_type.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dgvList_type.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvList_type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvList_type.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvList_type.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.dgvList_type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvList_type.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvList_type.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvList_type.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvList_type.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvList_type.ColumnHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvList_type.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvList_type.EnableHeadersVisualStyles = False
        Me.dgvList_type.GridColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.dgvList_type.Location = New System.Drawing.Point(0, 192)
        Me.dgvList_type.MultiSelect = False
        Me.dgvList_type.Name = "dgvList_type"
        Me.dgvList_type.ReadOnly = True
        Me.dgvList_type.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvList_type.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvList_type.RowHeadersVisible = False
        Me.dgvList_type.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvList_type.RowTemplate.Height = 18
        Me.dgvList_type.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvList_type.Size = New System.Drawing.Size(212, 291)
        Me.dgvList_type.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 27)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "ประเภทสินค้า"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tsearch_type
        '
        Me.Tsearch_type.BackColor = System.Drawing.Color.White
        Me.Tsearch_type.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tsearch_type.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tsearch_type.Location = New System.Drawing.Point(0, 170)
        Me.Tsearch_type.MaxLength = 60
        Me.Tsearch_type.Name = "Tsearch_type"
        Me.Tsearch_type.Size = New System.Drawing.Size(212, 23)
        Me.Tsearch_type.TabIndex = 20
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1009, 48)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(124, 45)
        Me.ToolStripLabel1.Text = "รายการสินค้า"
        '
        'SearchBar
        '
        Me.SearchBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchBar.BackColor = System.Drawing.Color.Transparent
        Me.SearchBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBar.Controls.Add(Me.type_name)
        Me.SearchBar.Controls.Add(Me.Ccomp)
        Me.SearchBar.Controls.Add(Me.Bsearch)
        Me.SearchBar.Controls.Add(Me.Rqty)
        Me.SearchBar.Controls.Add(Me.Tqty)
        Me.SearchBar.Controls.Add(Me.Rtype)
        Me.SearchBar.Controls.Add(Me.Rcode)
        Me.SearchBar.Controls.Add(Me.type_id)
        Me.SearchBar.Controls.Add(Me.Pcode)
        Me.SearchBar.Controls.Add(Me.BStype)
        Me.SearchBar.Location = New System.Drawing.Point(0, 104)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(1009, 38)
        Me.SearchBar.TabIndex = 2
        '
        'type_name
        '
        Me.type_name.BackColor = System.Drawing.Color.White
        Me.type_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.type_name.Location = New System.Drawing.Point(424, 9)
        Me.type_name.MaxLength = 60
        Me.type_name.Name = "type_name"
        Me.type_name.ReadOnly = True
        Me.type_name.Size = New System.Drawing.Size(211, 23)
        Me.type_name.TabIndex = 6
        '
        'Ccomp
        '
        Me.Ccomp.BackColor = System.Drawing.Color.White
        Me.Ccomp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ccomp.Enabled = False
        Me.Ccomp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ccomp.FormattingEnabled = True
        Me.Ccomp.Items.AddRange(New Object() {"=", ">", "<"})
        Me.Ccomp.Location = New System.Drawing.Point(760, 9)
        Me.Ccomp.Name = "Ccomp"
        Me.Ccomp.Size = New System.Drawing.Size(59, 22)
        Me.Ccomp.TabIndex = 8
        '
        'Bsearch
        '
        Me.Bsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch.FlatAppearance.BorderSize = 0
        Me.Bsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch.ForeColor = System.Drawing.Color.White
        Me.Bsearch.Image = My.Resources.Resources.search_white_16
        Me.Bsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsearch.Location = New System.Drawing.Point(877, 9)
        Me.Bsearch.Name = "Bsearch"
        Me.Bsearch.Size = New System.Drawing.Size(127, 23)
        Me.Bsearch.TabIndex = 2
        Me.Bsearch.Text = " ค้นหา / Refresh"
        Me.Bsearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch.UseVisualStyleBackColor = False
        '
        'Rqty
        '
        Me.Rqty.AutoSize = True
        Me.Rqty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rqty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rqty.Location = New System.Drawing.Point(654, 12)
        Me.Rqty.Name = "Rqty"
        Me.Rqty.Size = New System.Drawing.Size(103, 20)
        Me.Rqty.TabIndex = 7
        Me.Rqty.Text = "จำนวนคงเหลือ"
        Me.Rqty.UseVisualStyleBackColor = True
        '
        'Tqty
        '
        Me.Tqty.BackColor = System.Drawing.Color.White
        Me.Tqty.Enabled = False
        Me.Tqty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Tqty.Location = New System.Drawing.Point(820, 9)
        Me.Tqty.MaxLength = 25
        Me.Tqty.Name = "Tqty"
        Me.Tqty.Size = New System.Drawing.Size(54, 23)
        Me.Tqty.TabIndex = 9
        Me.Tqty.Text = "0"
        Me.Tqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Rtype
        '
        Me.Rtype.AutoSize = True
        Me.Rtype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rtype.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rtype.Location = New System.Drawing.Point(321, 12)
        Me.Rtype.Name = "Rtype"
        Me.Rtype.Size = New System.Drawing.Size(97, 20)
        Me.Rtype.TabIndex = 4
        Me.Rtype.Text = "ประเภทสินค้า"
        Me.Rtype.UseVisualStyleBackColor = True
        '
        'Rcode
        '
        Me.Rcode.AutoSize = True
        Me.Rcode.Checked = True
        Me.Rcode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rcode.Location = New System.Drawing.Point(7, 12)
        Me.Rcode.Name = "Rcode"
        Me.Rcode.Size = New System.Drawing.Size(99, 20)
        Me.Rcode.TabIndex = 3
        Me.Rcode.TabStop = True
        Me.Rcode.Text = "รหัส/ชื่อสินค้า"
        Me.Rcode.UseVisualStyleBackColor = True
        '
        'type_id
        '
        Me.type_id.BackColor = System.Drawing.Color.White
        Me.type_id.Location = New System.Drawing.Point(424, 9)
        Me.type_id.MaxLength = 4
        Me.type_id.Name = "type_id"
        Me.type_id.ReadOnly = True
        Me.type_id.Size = New System.Drawing.Size(43, 23)
        Me.type_id.TabIndex = 5
        '
        'Pcode
        '
        Me.Pcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Pcode.Location = New System.Drawing.Point(108, 9)
        Me.Pcode.MaxLength = 25
        Me.Pcode.Name = "Pcode"
        Me.Pcode.Size = New System.Drawing.Size(195, 23)
        Me.Pcode.TabIndex = 0
        '
        'BStype
        '
        Me.BStype.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BStype.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BStype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BStype.Enabled = False
        Me.BStype.FlatAppearance.BorderSize = 0
        Me.BStype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BStype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BStype.ForeColor = System.Drawing.Color.White
        Me.BStype.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BStype.Location = New System.Drawing.Point(603, 9)
        Me.BStype.Name = "BStype"
        Me.BStype.Size = New System.Drawing.Size(32, 23)
        Me.BStype.TabIndex = 1
        Me.BStype.Text = "..."
        Me.BStype.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BStype.UseVisualStyleBackColor = False
        Me.BStype.Visible = False
        '
        'MenuToolBar
        '
        Me.MenuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuToolBar.AutoSize = False
        Me.MenuToolBar.BackColor = System.Drawing.Color.Transparent
        Me.MenuToolBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuToolBar.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MenuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENUBAR_addproduct, Me.MENUBAR_addstock, Me.MENUBAR_protype, Me.ToolStripSeparator2, Me.MENUBAR_listtype, Me.MENUBAR_print})
        Me.MenuToolBar.Location = New System.Drawing.Point(0, 49)
        Me.MenuToolBar.Name = "MenuToolBar"
        Me.MenuToolBar.Size = New System.Drawing.Size(1009, 56)
        Me.MenuToolBar.TabIndex = 1
        Me.MenuToolBar.Text = "ToolStrip1"
        '
        'MENUBAR_addproduct
        '
        Me.MENUBAR_addproduct.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_addproduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MENUBAR_addproduct.Image = My.Resources.Resources._19
        Me.MENUBAR_addproduct.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_addproduct.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_addproduct.Name = "MENUBAR_addproduct"
        Me.MENUBAR_addproduct.Size = New System.Drawing.Size(79, 53)
        Me.MENUBAR_addproduct.Text = "  เพิ่มสินค้า  "
        Me.MENUBAR_addproduct.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_addstock
        '
        Me.MENUBAR_addstock.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_addstock.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MENUBAR_addstock.Image = My.Resources.Resources._22
        Me.MENUBAR_addstock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_addstock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_addstock.Name = "MENUBAR_addstock"
        Me.MENUBAR_addstock.Size = New System.Drawing.Size(86, 53)
        Me.MENUBAR_addstock.Text = "ปรับปรุงสต๊อก"
        Me.MENUBAR_addstock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_protype
        '
        Me.MENUBAR_protype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_protype.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MENUBAR_protype.Image = My.Resources.Resources.catalog
        Me.MENUBAR_protype.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_protype.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_protype.Name = "MENUBAR_protype"
        Me.MENUBAR_protype.Size = New System.Drawing.Size(83, 53)
        Me.MENUBAR_protype.Text = "ประเภทสินค้า"
        Me.MENUBAR_protype.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 56)
        '
        'MENUBAR_listtype
        '
        Me.MENUBAR_listtype.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENUBAR_ProductAll, Me.MENUBAR_list_date, Me.ToolStripSeparator5, Me.MENUBAR_Promo_InDate, Me.MENUBAR_Promo_OutDate, Me.ToolStripSeparator6, Me.MENUBAR_NoActive, Me.MENUBAR_ProTimeSale, Me.ToolStripSeparator4, Me.MENUBAR_stock_warn1, Me.MENUBAR_stock_warn2, Me.ToolStripSeparator7, Me.MENUBAR_nosale, Me.ToolStripSeparator8, Me.MENUBAR_stock_log, Me.MENUBAR_stock_log2, Me.MENUBAR_stock_logTrans})
        Me.MENUBAR_listtype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_listtype.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MENUBAR_listtype.Image = My.Resources.Resources.checklist
        Me.MENUBAR_listtype.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_listtype.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_listtype.Name = "MENUBAR_listtype"
        Me.MENUBAR_listtype.Size = New System.Drawing.Size(119, 53)
        Me.MENUBAR_listtype.Text = "เลือกแสดงรายการ"
        Me.MENUBAR_listtype.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MENUBAR_ProductAll
        '
        Me.MENUBAR_ProductAll.Name = "MENUBAR_ProductAll"
        Me.MENUBAR_ProductAll.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_ProductAll.Text = "รายการสินค้าทั้งหมด"
        '
        'MENUBAR_list_date
        '
        Me.MENUBAR_list_date.Name = "MENUBAR_list_date"
        Me.MENUBAR_list_date.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_list_date.Text = "รายการสินค้าที่เพิ่มวันนี้"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(282, 6)
        '
        'MENUBAR_Promo_InDate
        '
        Me.MENUBAR_Promo_InDate.Name = "MENUBAR_Promo_InDate"
        Me.MENUBAR_Promo_InDate.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_Promo_InDate.Text = "รายการสินค้าที่อยู่ในระยะเวลาโปรโมชั่น"
        '
        'MENUBAR_Promo_OutDate
        '
        Me.MENUBAR_Promo_OutDate.Name = "MENUBAR_Promo_OutDate"
        Me.MENUBAR_Promo_OutDate.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_Promo_OutDate.Text = "รายการสินค้าที่หมดระยะเวลาโปรโมชั่น"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(282, 6)
        '
        'MENUBAR_NoActive
        '
        Me.MENUBAR_NoActive.Image = My.Resources.Resources.alarm_32
        Me.MENUBAR_NoActive.Name = "MENUBAR_NoActive"
        Me.MENUBAR_NoActive.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_NoActive.Text = "รายการสินค้าที่ไม่เคลื่อนไหว"
        '
        'MENUBAR_ProTimeSale
        '
        Me.MENUBAR_ProTimeSale.Image = My.Resources.Resources.alarm_32
        Me.MENUBAR_ProTimeSale.Name = "MENUBAR_ProTimeSale"
        Me.MENUBAR_ProTimeSale.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_ProTimeSale.Text = "รายการสินค้าที่เคลื่อนไหวตามระยะเวลา"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(282, 6)
        '
        'MENUBAR_stock_warn1
        '
        Me.MENUBAR_stock_warn1.Name = "MENUBAR_stock_warn1"
        Me.MENUBAR_stock_warn1.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_stock_warn1.Text = "สินค้าจำนวนเตือนระดับต่ำ"
        '
        'MENUBAR_stock_warn2
        '
        Me.MENUBAR_stock_warn2.Name = "MENUBAR_stock_warn2"
        Me.MENUBAR_stock_warn2.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_stock_warn2.Text = "สินค้าจำนวนเตือนระดับต่ำสุด"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(282, 6)
        '
        'MENUBAR_nosale
        '
        Me.MENUBAR_nosale.Name = "MENUBAR_nosale"
        Me.MENUBAR_nosale.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_nosale.Text = "รายการสินค้าที่ยกเลิกการจำหน่าย"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(282, 6)
        '
        'MENUBAR_stock_log
        '
        Me.MENUBAR_stock_log.Name = "MENUBAR_stock_log"
        Me.MENUBAR_stock_log.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_stock_log.Text = "รายการปรับปรุงสต๊อกสินค้า"
        '
        'MENUBAR_stock_log2
        '
        Me.MENUBAR_stock_log2.Name = "MENUBAR_stock_log2"
        Me.MENUBAR_stock_log2.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_stock_log2.Text = "รายการเปลี่ยนแปลงสต๊อกสินค้า"
        '
        'MENUBAR_stock_logTrans
        '
        Me.MENUBAR_stock_logTrans.Name = "MENUBAR_stock_logTrans"
        Me.MENUBAR_stock_logTrans.Size = New System.Drawing.Size(285, 22)
        Me.MENUBAR_stock_logTrans.Text = "รายการโอนสินค้าต่างสาขา"
        '
        'MENUBAR_print
        '
        Me.MENUBAR_print.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MENUBAR_print.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.MENUBAR_print.Image = My.Resources.Resources.printer2
        Me.MENUBAR_print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MENUBAR_print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MENUBAR_print.Name = "MENUBAR_print"
        Me.MENUBAR_print.Size = New System.Drawing.Size(86, 53)
        Me.MENUBAR_print.Text = " พิมพ์รายการ "
        Me.MENUBAR_print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Bclear_search
        '
        Me.Bclear_search.BackColor = System.Drawing.Color.White
        Me.Bclear_search.FlatAppearance.BorderSize = 0
        Me.Bclear_search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclear_search.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclear_search.Location = New System.Drawing.Point(189, 171)
        Me.Bclear_search.Name = "Bclear_search"
        Me.Bclear_search.Size = New System.Drawing.Size(21, 19)
        Me.Bclear_search.TabIndex = 21
        Me.Bclear_search.Text = "X"
        Me.Bclear_search.UseVisualStyleBackColor = False
        Me.Bclear_search.Visible = False
        '
        'TimerPmsg
        '
        Me.TimerPmsg.Interval = 1
        '
        'TimerPmsgDelay
        '
        Me.TimerPmsgDelay.Interval = 1000
        '
        'frmProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1009, 523)
        Me.Controls.Add(Me.Pmsg)
        Me.Controls.Add(Me.what_search)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.SearchBar)
        Me.Controls.Add(Me.Pcost)
        Me.Controls.Add(Me.Pprice)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuToolBar)
        Me.Controls.Add(Me.Bwarn2)
        Me.Controls.Add(Me.qty)
        Me.Controls.Add(Me.Bwarn1)
        Me.Controls.Add(Me.dgvList_type)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Bclear_search)
        Me.Controls.Add(Me.Tsearch_type)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_product.ResumeLayout(False)
        Me.Pmsg.ResumeLayout(False)
        CType(Me.dgvList_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SearchBar.ResumeLayout(False)
        Me.SearchBar.PerformLayout()
        Me.MenuToolBar.ResumeLayout(False)
        Me.MenuToolBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
