<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarcode2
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarcode2))
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.CMS_manager = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CMS_del = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CMS_input_text = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bprint = New System.Windows.Forms.Button()
        Me.CautoTarget = New System.Windows.Forms.CheckBox()
        Me.Bclear = New System.Windows.Forms.Button()
        Me.RcolumnType1 = New System.Windows.Forms.RadioButton()
        Me.RcolumnType2 = New System.Windows.Forms.RadioButton()
        Me.Ttop = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tleft = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tright = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tbottom = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CautoWidth = New System.Windows.Forms.CheckBox()
        Me.CshowShop = New System.Windows.Forms.CheckBox()
        Me.CshowBorder = New System.Windows.Forms.CheckBox()
        Me.PprnpreviewOption = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CBzoom = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RcolumnType3 = New System.Windows.Forms.RadioButton()
        Me.CshowPrice = New System.Windows.Forms.CheckBox()
        Me.Lsave = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tbox_height = New System.Windows.Forms.TextBox()
        Me.Tbox_width = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tspace_col = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tspace_row = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Rtype2 = New System.Windows.Forms.RadioButton()
        Me.Rtype1 = New System.Windows.Forms.RadioButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.PrnDoc = New System.Drawing.Printing.PrintDocument()
        Me.PrnDlg = New System.Windows.Forms.PrintDialog()
        Me.PrnPreDlg = New System.Windows.Forms.PrintPreviewDialog()
        Me.Bprint2 = New System.Windows.Forms.Button()
        Me.Bprint3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PinputBox = New System.Windows.Forms.Panel()
        Me.LinputTopic = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LinputName = New System.Windows.Forms.Label()
        Me.LinputCode = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TinputBox = New System.Windows.Forms.TextBox()
        Me.BinputBox = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblPrinterName = New System.Windows.Forms.Label()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_manager.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PprnpreviewOption.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.PinputBox.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData.ContextMenuStrip = Me.CMS_manager
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.GridColor = System.Drawing.Color.Silver
        Me.dgvData.Location = New System.Drawing.Point(4, 184)
        Me.dgvData.MultiSelect = False
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvData.Size = New System.Drawing.Size(998, 302)
        Me.dgvData.TabIndex = 21
        '
        'CMS_manager
        '
        Me.CMS_manager.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMS_manager.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMS_del, Me.ToolStripSeparator1, Me.CMS_input_text})
        Me.CMS_manager.Name = "CMS_manager"
        Me.CMS_manager.Size = New System.Drawing.Size(161, 54)
        '
        'CMS_del
        '
        Me.CMS_del.Name = "CMS_del"
        Me.CMS_del.Size = New System.Drawing.Size(160, 22)
        Me.CMS_del.Text = "ลบ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'CMS_input_text
        '
        Me.CMS_input_text.Name = "CMS_input_text"
        Me.CMS_input_text.Size = New System.Drawing.Size(160, 22)
        Me.CMS_input_text.Text = "เปลี่ยนช่องราคา"
        '
        'Bprint
        '
        Me.Bprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bprint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprint.FlatAppearance.BorderSize = 0
        Me.Bprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bprint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint.ForeColor = System.Drawing.Color.White
        Me.Bprint.Location = New System.Drawing.Point(522, 492)
        Me.Bprint.Name = "Bprint"
        Me.Bprint.Size = New System.Drawing.Size(82, 37)
        Me.Bprint.TabIndex = 22
        Me.Bprint.Text = "พิมพ์ Barcode CR"
        Me.Bprint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bprint.UseVisualStyleBackColor = False
        Me.Bprint.Visible = False
        '
        'CautoTarget
        '
        Me.CautoTarget.AutoSize = True
        Me.CautoTarget.BackColor = System.Drawing.Color.Transparent
        Me.CautoTarget.Checked = True
        Me.CautoTarget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CautoTarget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CautoTarget.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CautoTarget.ForeColor = System.Drawing.Color.Black
        Me.CautoTarget.Location = New System.Drawing.Point(132, 99)
        Me.CautoTarget.Name = "CautoTarget"
        Me.CautoTarget.Size = New System.Drawing.Size(127, 20)
        Me.CautoTarget.TabIndex = 23
        Me.CautoTarget.Text = "เรียงลำดับอัตโนมัติ"
        Me.CautoTarget.UseVisualStyleBackColor = False
        '
        'Bclear
        '
        Me.Bclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bclear.BackColor = System.Drawing.Color.Red
        Me.Bclear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bclear.FlatAppearance.BorderSize = 0
        Me.Bclear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bclear.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bclear.ForeColor = System.Drawing.Color.White
        Me.Bclear.Location = New System.Drawing.Point(704, 492)
        Me.Bclear.Name = "Bclear"
        Me.Bclear.Size = New System.Drawing.Size(146, 37)
        Me.Bclear.TabIndex = 24
        Me.Bclear.Text = "ล้างข้อมูล"
        Me.Bclear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bclear.UseVisualStyleBackColor = False
        '
        'RcolumnType1
        '
        Me.RcolumnType1.AutoSize = True
        Me.RcolumnType1.BackColor = System.Drawing.Color.Transparent
        Me.RcolumnType1.Checked = True
        Me.RcolumnType1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RcolumnType1.Enabled = False
        Me.RcolumnType1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RcolumnType1.ForeColor = System.Drawing.Color.Black
        Me.RcolumnType1.Location = New System.Drawing.Point(19, 27)
        Me.RcolumnType1.Name = "RcolumnType1"
        Me.RcolumnType1.Size = New System.Drawing.Size(81, 20)
        Me.RcolumnType1.TabIndex = 25
        Me.RcolumnType1.TabStop = True
        Me.RcolumnType1.Text = "3 คอลัมน์"
        Me.RcolumnType1.UseVisualStyleBackColor = False
        '
        'RcolumnType2
        '
        Me.RcolumnType2.AutoSize = True
        Me.RcolumnType2.BackColor = System.Drawing.Color.Transparent
        Me.RcolumnType2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RcolumnType2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RcolumnType2.ForeColor = System.Drawing.Color.Black
        Me.RcolumnType2.Location = New System.Drawing.Point(19, 52)
        Me.RcolumnType2.Name = "RcolumnType2"
        Me.RcolumnType2.Size = New System.Drawing.Size(81, 20)
        Me.RcolumnType2.TabIndex = 26
        Me.RcolumnType2.Text = "4 คอลัมน์"
        Me.RcolumnType2.UseVisualStyleBackColor = False
        '
        'Ttop
        '
        Me.Ttop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttop.Location = New System.Drawing.Point(266, 60)
        Me.Ttop.Name = "Ttop"
        Me.Ttop.Size = New System.Drawing.Size(84, 23)
        Me.Ttop.TabIndex = 27
        Me.Ttop.Text = "9.5"
        Me.Ttop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(197, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "ขอบบน"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(194, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "ขอบซ้าย"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tleft
        '
        Me.Tleft.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tleft.Location = New System.Drawing.Point(266, 29)
        Me.Tleft.Name = "Tleft"
        Me.Tleft.Size = New System.Drawing.Size(84, 23)
        Me.Tleft.TabIndex = 29
        Me.Tleft.Text = "12.5"
        Me.Tleft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(380, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 16)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "ขอบขวา"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tright
        '
        Me.Tright.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tright.Location = New System.Drawing.Point(456, 29)
        Me.Tright.Name = "Tright"
        Me.Tright.Size = New System.Drawing.Size(84, 23)
        Me.Tright.TabIndex = 31
        Me.Tright.Text = "12.5"
        Me.Tright.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(387, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "ขอบล่าง"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tbottom
        '
        Me.Tbottom.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbottom.Location = New System.Drawing.Point(456, 60)
        Me.Tbottom.Name = "Tbottom"
        Me.Tbottom.Size = New System.Drawing.Size(84, 23)
        Me.Tbottom.TabIndex = 33
        Me.Tbottom.Text = "9.5"
        Me.Tbottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.CautoWidth)
        Me.GroupBox1.Controls.Add(Me.CshowShop)
        Me.GroupBox1.Controls.Add(Me.CshowBorder)
        Me.GroupBox1.Controls.Add(Me.PprnpreviewOption)
        Me.GroupBox1.Controls.Add(Me.RcolumnType3)
        Me.GroupBox1.Controls.Add(Me.CshowPrice)
        Me.GroupBox1.Controls.Add(Me.Lsave)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Tbox_height)
        Me.GroupBox1.Controls.Add(Me.Tbox_width)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tspace_col)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tspace_row)
        Me.GroupBox1.Controls.Add(Me.RcolumnType2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CautoTarget)
        Me.GroupBox1.Controls.Add(Me.RcolumnType1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Ttop)
        Me.GroupBox1.Controls.Add(Me.Tbottom)
        Me.GroupBox1.Controls.Add(Me.Tleft)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Tright)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(998, 125)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "รูปแบบการพิมพ์และระยะห่าง (หน่วยวัดเป็นมิลลิเมตร - มม.)"
        '
        'CautoWidth
        '
        Me.CautoWidth.AutoSize = True
        Me.CautoWidth.BackColor = System.Drawing.Color.Transparent
        Me.CautoWidth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CautoWidth.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CautoWidth.ForeColor = System.Drawing.Color.Black
        Me.CautoWidth.Location = New System.Drawing.Point(628, 99)
        Me.CautoWidth.Name = "CautoWidth"
        Me.CautoWidth.Size = New System.Drawing.Size(139, 20)
        Me.CautoWidth.TabIndex = 54
        Me.CautoWidth.Text = "ขยายบาร์โค้ดเต็มดวง"
        Me.CautoWidth.UseVisualStyleBackColor = False
        '
        'CshowShop
        '
        Me.CshowShop.AutoSize = True
        Me.CshowShop.BackColor = System.Drawing.Color.Transparent
        Me.CshowShop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CshowShop.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CshowShop.ForeColor = System.Drawing.Color.Black
        Me.CshowShop.Location = New System.Drawing.Point(391, 99)
        Me.CshowShop.Name = "CshowShop"
        Me.CshowShop.Size = New System.Drawing.Size(89, 20)
        Me.CshowShop.TabIndex = 53
        Me.CshowShop.Text = "พิมพ์ชื่อร้าน"
        Me.CshowShop.UseVisualStyleBackColor = False
        '
        'CshowBorder
        '
        Me.CshowBorder.AutoSize = True
        Me.CshowBorder.BackColor = System.Drawing.Color.Transparent
        Me.CshowBorder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CshowBorder.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CshowBorder.ForeColor = System.Drawing.Color.Black
        Me.CshowBorder.Location = New System.Drawing.Point(492, 99)
        Me.CshowBorder.Name = "CshowBorder"
        Me.CshowBorder.Size = New System.Drawing.Size(127, 20)
        Me.CshowBorder.TabIndex = 52
        Me.CshowBorder.Text = "พิมพ์กรอบสี่เหลี่ยม"
        Me.CshowBorder.UseVisualStyleBackColor = False
        '
        'PprnpreviewOption
        '
        Me.PprnpreviewOption.Controls.Add(Me.Label9)
        Me.PprnpreviewOption.Controls.Add(Me.CBzoom)
        Me.PprnpreviewOption.Controls.Add(Me.Label10)
        Me.PprnpreviewOption.Location = New System.Drawing.Point(13, 128)
        Me.PprnpreviewOption.Name = "PprnpreviewOption"
        Me.PprnpreviewOption.Size = New System.Drawing.Size(226, 36)
        Me.PprnpreviewOption.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 16)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "ย่อ/ขยายตัวอย่าง"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBzoom
        '
        Me.CBzoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBzoom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CBzoom.FormattingEnabled = True
        Me.CBzoom.Location = New System.Drawing.Point(117, 6)
        Me.CBzoom.Name = "CBzoom"
        Me.CBzoom.Size = New System.Drawing.Size(70, 22)
        Me.CBzoom.TabIndex = 47
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(190, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 16)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcolumnType3
        '
        Me.RcolumnType3.AutoSize = True
        Me.RcolumnType3.BackColor = System.Drawing.Color.Transparent
        Me.RcolumnType3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RcolumnType3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.RcolumnType3.ForeColor = System.Drawing.Color.Black
        Me.RcolumnType3.Location = New System.Drawing.Point(19, 77)
        Me.RcolumnType3.Name = "RcolumnType3"
        Me.RcolumnType3.Size = New System.Drawing.Size(81, 20)
        Me.RcolumnType3.TabIndex = 50
        Me.RcolumnType3.Text = "5 คอลัมน์"
        Me.RcolumnType3.UseVisualStyleBackColor = False
        '
        'CshowPrice
        '
        Me.CshowPrice.AutoSize = True
        Me.CshowPrice.BackColor = System.Drawing.Color.Transparent
        Me.CshowPrice.Checked = True
        Me.CshowPrice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CshowPrice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CshowPrice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CshowPrice.ForeColor = System.Drawing.Color.Black
        Me.CshowPrice.Location = New System.Drawing.Point(270, 99)
        Me.CshowPrice.Name = "CshowPrice"
        Me.CshowPrice.Size = New System.Drawing.Size(109, 20)
        Me.CshowPrice.TabIndex = 44
        Me.CshowPrice.Text = "พิมพ์ราคาสินค้า"
        Me.CshowPrice.UseVisualStyleBackColor = False
        '
        'Lsave
        '
        Me.Lsave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Lsave.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lsave.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lsave.LinkColor = System.Drawing.Color.White
        Me.Lsave.Location = New System.Drawing.Point(793, 93)
        Me.Lsave.Name = "Lsave"
        Me.Lsave.Size = New System.Drawing.Size(200, 24)
        Me.Lsave.TabIndex = 43
        Me.Lsave.TabStop = True
        Me.Lsave.Text = "บันทึกหน่วยวัดแบบ 3 คอลัมน์"
        Me.Lsave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lsave.VisitedLinkColor = System.Drawing.Color.White
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(587, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "ความสูง"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tbox_height
        '
        Me.Tbox_height.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbox_height.Location = New System.Drawing.Point(655, 60)
        Me.Tbox_height.Name = "Tbox_height"
        Me.Tbox_height.Size = New System.Drawing.Size(84, 23)
        Me.Tbox_height.TabIndex = 41
        Me.Tbox_height.Text = "28"
        Me.Tbox_height.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tbox_width
        '
        Me.Tbox_width.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tbox_width.Location = New System.Drawing.Point(655, 29)
        Me.Tbox_width.Name = "Tbox_width"
        Me.Tbox_width.Size = New System.Drawing.Size(84, 23)
        Me.Tbox_width.TabIndex = 39
        Me.Tbox_width.Text = "55"
        Me.Tbox_width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(583, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 16)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "ความกว้าง"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(778, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "ระยะห่างของคอลัมน์"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tspace_col
        '
        Me.Tspace_col.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tspace_col.Location = New System.Drawing.Point(909, 29)
        Me.Tspace_col.Name = "Tspace_col"
        Me.Tspace_col.Size = New System.Drawing.Size(84, 23)
        Me.Tspace_col.TabIndex = 37
        Me.Tspace_col.Text = "10"
        Me.Tspace_col.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(778, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 16)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "ระยะห่างของแถว"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tspace_row
        '
        Me.Tspace_row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tspace_row.Location = New System.Drawing.Point(909, 60)
        Me.Tspace_row.Name = "Tspace_row"
        Me.Tspace_row.Size = New System.Drawing.Size(84, 23)
        Me.Tspace_row.TabIndex = 35
        Me.Tspace_row.Text = "0"
        Me.Tspace_row.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Rtype2)
        Me.Panel1.Controls.Add(Me.Rtype1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(4, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(928, 36)
        Me.Panel1.TabIndex = 46
        '
        'Rtype2
        '
        Me.Rtype2.AutoSize = True
        Me.Rtype2.BackColor = System.Drawing.Color.Transparent
        Me.Rtype2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rtype2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rtype2.ForeColor = System.Drawing.Color.Black
        Me.Rtype2.Location = New System.Drawing.Point(132, 8)
        Me.Rtype2.Name = "Rtype2"
        Me.Rtype2.Size = New System.Drawing.Size(195, 20)
        Me.Rtype2.TabIndex = 1
        Me.Rtype2.Text = "กระดาษตราม้า , กระดาษเทสโก้"
        Me.Rtype2.UseVisualStyleBackColor = False
        Me.Rtype2.Visible = False
        '
        'Rtype1
        '
        Me.Rtype1.AutoSize = True
        Me.Rtype1.BackColor = System.Drawing.Color.Transparent
        Me.Rtype1.Checked = True
        Me.Rtype1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rtype1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rtype1.ForeColor = System.Drawing.Color.Black
        Me.Rtype1.Location = New System.Drawing.Point(5, 8)
        Me.Rtype1.Name = "Rtype1"
        Me.Rtype1.Size = New System.Drawing.Size(89, 20)
        Me.Rtype1.TabIndex = 0
        Me.Rtype1.TabStop = True
        Me.Rtype1.Text = "กระดาษ A4"
        Me.Rtype1.UseVisualStyleBackColor = False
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
        Me.ToolStrip2.Size = New System.Drawing.Size(1007, 48)
        Me.ToolStrip2.TabIndex = 20
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(194, 45)
        Me.ToolStripLabel1.Text = "พิมพ์ Barcode สินค้า"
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
        'Bprint2
        '
        Me.Bprint2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint2.BackColor = System.Drawing.Color.Red
        Me.Bprint2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprint2.FlatAppearance.BorderSize = 0
        Me.Bprint2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bprint2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint2.ForeColor = System.Drawing.Color.White
        Me.Bprint2.Location = New System.Drawing.Point(610, 492)
        Me.Bprint2.Name = "Bprint2"
        Me.Bprint2.Size = New System.Drawing.Size(82, 37)
        Me.Bprint2.TabIndex = 36
        Me.Bprint2.Text = "พิมพ์ Barcode VB"
        Me.Bprint2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bprint2.UseVisualStyleBackColor = False
        Me.Bprint2.Visible = False
        '
        'Bprint3
        '
        Me.Bprint3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bprint3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Bprint3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bprint3.FlatAppearance.BorderSize = 0
        Me.Bprint3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bprint3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bprint3.ForeColor = System.Drawing.Color.White
        Me.Bprint3.Location = New System.Drawing.Point(856, 492)
        Me.Bprint3.Name = "Bprint3"
        Me.Bprint3.Size = New System.Drawing.Size(146, 37)
        Me.Bprint3.TabIndex = 47
        Me.Bprint3.Text = "พิมพ์ Barcode"
        Me.Bprint3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Bprint3.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(0, 493)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(169, 16)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "* พิมพ์ได้ครั้งละ 1 แผ่นเท่านั้น"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PinputBox
        '
        Me.PinputBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PinputBox.Controls.Add(Me.LinputTopic)
        Me.PinputBox.Controls.Add(Me.Panel2)
        Me.PinputBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PinputBox.Location = New System.Drawing.Point(339, 251)
        Me.PinputBox.Name = "PinputBox"
        Me.PinputBox.Size = New System.Drawing.Size(330, 180)
        Me.PinputBox.TabIndex = 51
        Me.PinputBox.Visible = False
        '
        'LinputTopic
        '
        Me.LinputTopic.Dock = System.Windows.Forms.DockStyle.Top
        Me.LinputTopic.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LinputTopic.ForeColor = System.Drawing.Color.Black
        Me.LinputTopic.Location = New System.Drawing.Point(0, 0)
        Me.LinputTopic.Name = "LinputTopic"
        Me.LinputTopic.Size = New System.Drawing.Size(328, 32)
        Me.LinputTopic.TabIndex = 1
        Me.LinputTopic.Text = "ใส่ข้อความ"
        Me.LinputTopic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.LinputName)
        Me.Panel2.Controls.Add(Me.LinputCode)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.TinputBox)
        Me.Panel2.Controls.Add(Me.BinputBox)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(328, 146)
        Me.Panel2.TabIndex = 0
        '
        'LinputName
        '
        Me.LinputName.AutoSize = True
        Me.LinputName.ForeColor = System.Drawing.Color.Black
        Me.LinputName.Location = New System.Drawing.Point(66, 36)
        Me.LinputName.Name = "LinputName"
        Me.LinputName.Size = New System.Drawing.Size(20, 16)
        Me.LinputName.TabIndex = 55
        Me.LinputName.Text = "   "
        '
        'LinputCode
        '
        Me.LinputCode.AutoSize = True
        Me.LinputCode.ForeColor = System.Drawing.Color.Black
        Me.LinputCode.Location = New System.Drawing.Point(66, 11)
        Me.LinputCode.Name = "LinputCode"
        Me.LinputCode.Size = New System.Drawing.Size(20, 16)
        Me.LinputCode.TabIndex = 54
        Me.LinputCode.Text = "   "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(12, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 16)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "สินค้า :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(12, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 16)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "รหัส :"
        '
        'TinputBox
        '
        Me.TinputBox.BackColor = System.Drawing.Color.White
        Me.TinputBox.Location = New System.Drawing.Point(15, 65)
        Me.TinputBox.Name = "TinputBox"
        Me.TinputBox.Size = New System.Drawing.Size(300, 23)
        Me.TinputBox.TabIndex = 51
        '
        'BinputBox
        '
        Me.BinputBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BinputBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.BinputBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BinputBox.FlatAppearance.BorderSize = 0
        Me.BinputBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BinputBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BinputBox.ForeColor = System.Drawing.Color.White
        Me.BinputBox.Location = New System.Drawing.Point(243, 106)
        Me.BinputBox.Name = "BinputBox"
        Me.BinputBox.Size = New System.Drawing.Size(72, 31)
        Me.BinputBox.TabIndex = 50
        Me.BinputBox.Text = "ตกลง"
        Me.BinputBox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BinputBox.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(1, 513)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(265, 16)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "* แนะนำให้ตั้งค่าช่องขอบขวา และขอบล่างเป็น 0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPrinterName
        '
        Me.lblPrinterName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrinterName.BackColor = System.Drawing.Color.Transparent
        Me.lblPrinterName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblPrinterName.ForeColor = System.Drawing.Color.Green
        Me.lblPrinterName.Location = New System.Drawing.Point(198, 492)
        Me.lblPrinterName.Name = "lblPrinterName"
        Me.lblPrinterName.Size = New System.Drawing.Size(494, 16)
        Me.lblPrinterName.TabIndex = 57
        Me.lblPrinterName.Text = "        "
        Me.lblPrinterName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBarcode2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.BackgroundImage = Global.belroZo.My.Resources.Resources.bgwhitegray2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1007, 534)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PinputBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.Bprint3)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Bprint)
        Me.Controls.Add(Me.Bprint2)
        Me.Controls.Add(Me.Bclear)
        Me.Controls.Add(Me.lblPrinterName)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBarcode2"
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_manager.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PprnpreviewOption.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.PinputBox.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Bprint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CautoWidth As System.Windows.Forms.CheckBox
    Friend WithEvents CshowShop As System.Windows.Forms.CheckBox
    Friend WithEvents CshowBorder As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PrnDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents Bprint2 As System.Windows.Forms.Button
    Friend WithEvents Bprint3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LinputTopic As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
