<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddProductList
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
        Me.Padd = New System.Windows.Forms.Panel()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.Bclear = New System.Windows.Forms.Button()
        Me.LinksetAutoCode = New System.Windows.Forms.LinkLabel()
        Me.Lcurrentcell = New System.Windows.Forms.Label()
        Me.LsaveInfo = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.Cblock = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Cblock2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Cdup = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Ccode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ctype_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cunit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ccost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpriceA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpriceB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpriceC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CpriceD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cwarn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cwarn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cdelete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cmsAutoProCode = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsSetAutoProCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ppro_type = New System.Windows.Forms.Panel()
        Me.BpinType = New System.Windows.Forms.Button()
        Me.Tsearch_type = New System.Windows.Forms.TextBox()
        Me.dgvList_type = New System.Windows.Forms.DataGridView()
        Me.PanelUnitView = New System.Windows.Forms.Panel()
        Me.Tsearch_unit = New System.Windows.Forms.TextBox()
        Me.dgvUnitView = New System.Windows.Forms.DataGridView()
        Me.Unit1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Unit6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Padd.SuspendLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsAutoProCode.SuspendLayout()
        Me.Ppro_type.SuspendLayout()
        CType(Me.dgvList_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUnitView.SuspendLayout()
        CType(Me.dgvUnitView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Padd
        '
        Me.Padd.Controls.Add(Me.Badd)
        Me.Padd.Controls.Add(Me.Bsave)
        Me.Padd.Controls.Add(Me.Bclear)
        Me.Padd.Controls.Add(Me.LinksetAutoCode)
        Me.Padd.Controls.Add(Me.Lcurrentcell)
        Me.Padd.Controls.Add(Me.LsaveInfo)
        Me.Padd.Controls.Add(Me.Button1)
        Me.Padd.Location = New System.Drawing.Point(3, 3)
        Me.Padd.Name = "Padd"
        Me.Padd.Size = New System.Drawing.Size(760, 40)
        Me.Padd.TabIndex = 0
        '
        'Badd
        '
        Me.Badd.Location = New System.Drawing.Point(3, 5)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(90, 30)
        Me.Badd.TabIndex = 0
        Me.Badd.Text = "เพิ่ม (F1)"
        Me.Badd.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Location = New System.Drawing.Point(99, 5)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(90, 30)
        Me.Bsave.TabIndex = 1
        Me.Bsave.Text = "บันทึก"
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'Bclear
        '
        Me.Bclear.Location = New System.Drawing.Point(195, 5)
        Me.Bclear.Name = "Bclear"
        Me.Bclear.Size = New System.Drawing.Size(90, 30)
        Me.Bclear.TabIndex = 2
        Me.Bclear.Text = "ล้าง"
        Me.Bclear.UseVisualStyleBackColor = True
        '
        'LinksetAutoCode
        '
        Me.LinksetAutoCode.AutoSize = True
        Me.LinksetAutoCode.Enabled = False
        Me.LinksetAutoCode.Location = New System.Drawing.Point(295, 12)
        Me.LinksetAutoCode.Name = "LinksetAutoCode"
        Me.LinksetAutoCode.Size = New System.Drawing.Size(90, 16)
        Me.LinksetAutoCode.TabIndex = 3
        Me.LinksetAutoCode.TabStop = True
        Me.LinksetAutoCode.Text = "รหัสอัตโนมัติ"
        '
        'Lcurrentcell
        '
        Me.Lcurrentcell.AutoSize = True
        Me.Lcurrentcell.Location = New System.Drawing.Point(400, 12)
        Me.Lcurrentcell.Name = "Lcurrentcell"
        Me.Lcurrentcell.Size = New System.Drawing.Size(0, 16)
        Me.Lcurrentcell.TabIndex = 4
        '
        'LsaveInfo
        '
        Me.LsaveInfo.AutoSize = True
        Me.LsaveInfo.Location = New System.Drawing.Point(520, 12)
        Me.LsaveInfo.Name = "LsaveInfo"
        Me.LsaveInfo.Size = New System.Drawing.Size(0, 16)
        Me.LsaveInfo.TabIndex = 5
        Me.LsaveInfo.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(680, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        Me.dgvData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.ColumnHeadersHeight = 44
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cblock, Me.Cblock2, Me.Cdup, Me.Ccode, Me.Ctype_id, Me.Cname, Me.Cqty, Me.Cunit, Me.Ccost, Me.Cprice, Me.CpriceA, Me.CpriceB, Me.CpriceC, Me.CpriceD, Me.Cwarn1, Me.Cwarn2, Me.Cdelete})
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.Location = New System.Drawing.Point(3, 46)
        Me.dgvData.Name = "dgvData"
        Me.dgvData.RowHeadersWidth = 30
        Me.dgvData.Size = New System.Drawing.Size(994, 551)
        Me.dgvData.TabIndex = 1
        '
        'Cblock
        '
        Me.Cblock.FillWeight = 30.0!
        Me.Cblock.HeaderText = ""
        Me.Cblock.Name = "Cblock"
        Me.Cblock.ReadOnly = True
        '
        'Cblock2
        '
        Me.Cblock2.FillWeight = 30.0!
        Me.Cblock2.HeaderText = ""
        Me.Cblock2.Name = "Cblock2"
        Me.Cblock2.ReadOnly = True
        '
        'Cdup
        '
        Me.Cdup.FillWeight = 40.0!
        Me.Cdup.HeaderText = ""
        Me.Cdup.Name = "Cdup"
        '
        'Ccode
        '
        Me.Ccode.ContextMenuStrip = Me.cmsAutoProCode
        Me.Ccode.FillWeight = 120.0!
        Me.Ccode.HeaderText = "รหัสสินค้า"
        Me.Ccode.Name = "Ccode"
        '
        'Ctype_id
        '
        Me.Ctype_id.HeaderText = "type_id"
        Me.Ctype_id.Name = "Ctype_id"
        Me.Ctype_id.Visible = False
        '
        'Cname
        '
        Me.Cname.FillWeight = 200.0!
        Me.Cname.HeaderText = "ชื่อสินค้า"
        Me.Cname.Name = "Cname"
        '
        'Cqty
        '
        Me.Cqty.HeaderText = "จำนวน"
        Me.Cqty.Name = "Cqty"
        '
        'Cunit
        '
        Me.Cunit.HeaderText = "หน่วย"
        Me.Cunit.Name = "Cunit"
        '
        'Ccost
        '
        Me.Ccost.HeaderText = "Ccost"
        Me.Ccost.Name = "Ccost"
        '
        'Cprice
        '
        Me.Cprice.HeaderText = "ราคาขาย"
        Me.Cprice.Name = "Cprice"
        '
        'CpriceA
        '
        Me.CpriceA.HeaderText = "CpriceA"
        Me.CpriceA.Name = "CpriceA"
        '
        'CpriceB
        '
        Me.CpriceB.HeaderText = "CpriceB"
        Me.CpriceB.Name = "CpriceB"
        '
        'CpriceC
        '
        Me.CpriceC.HeaderText = "CpriceC"
        Me.CpriceC.Name = "CpriceC"
        '
        'CpriceD
        '
        Me.CpriceD.HeaderText = "CpriceD"
        Me.CpriceD.Name = "CpriceD"
        '
        'Cwarn1
        '
        Me.Cwarn1.HeaderText = "Cwarn1"
        Me.Cwarn1.Name = "Cwarn1"
        '
        'Cwarn2
        '
        Me.Cwarn2.HeaderText = "Cwarn2"
        Me.Cwarn2.Name = "Cwarn2"
        '
        'Cdelete
        '
        Me.Cdelete.FillWeight = 40.0!
        Me.Cdelete.HeaderText = ""
        Me.Cdelete.Name = "Cdelete"
        '
        'cmsAutoProCode
        '
        Me.cmsAutoProCode.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsSetAutoProCode})
        Me.cmsAutoProCode.Name = "cmsAutoProCode"
        Me.cmsAutoProCode.Size = New System.Drawing.Size(160, 26)
        '
        'cmsSetAutoProCode
        '
        Me.cmsSetAutoProCode.Name = "cmsSetAutoProCode"
        Me.cmsSetAutoProCode.Size = New System.Drawing.Size(159, 22)
        Me.cmsSetAutoProCode.Text = "รหัสอัตโนมัติ"
        '
        'Ppro_type
        '
        Me.Ppro_type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ppro_type.Controls.Add(Me.BpinType)
        Me.Ppro_type.Controls.Add(Me.Tsearch_type)
        Me.Ppro_type.Controls.Add(Me.dgvList_type)
        Me.Ppro_type.Location = New System.Drawing.Point(3, 3)
        Me.Ppro_type.Name = "Ppro_type"
        Me.Ppro_type.Size = New System.Drawing.Size(230, 594)
        Me.Ppro_type.TabIndex = 2
        Me.Ppro_type.Visible = False
        '
        'BpinType
        '
        Me.BpinType.Image = Global.belroZo.My.Resources.Resources.left_panel
        Me.BpinType.Location = New System.Drawing.Point(200, 3)
        Me.BpinType.Name = "BpinType"
        Me.BpinType.Size = New System.Drawing.Size(27, 27)
        Me.BpinType.TabIndex = 1
        Me.BpinType.UseVisualStyleBackColor = True
        '
        'Tsearch_type
        '
        Me.Tsearch_type.ForeColor = System.Drawing.Color.DarkGray
        Me.Tsearch_type.Location = New System.Drawing.Point(3, 5)
        Me.Tsearch_type.Name = "Tsearch_type"
        Me.Tsearch_type.Size = New System.Drawing.Size(193, 23)
        Me.Tsearch_type.TabIndex = 0
        Me.Tsearch_type.Text = "ค้นหาประเภทสินค้า"
        '
        'dgvList_type
        '
        Me.dgvList_type.AllowUserToAddRows = False
        Me.dgvList_type.AllowUserToDeleteRows = False
        Me.dgvList_type.AllowUserToResizeRows = False
        Me.dgvList_type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvList_type.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvList_type.BackgroundColor = System.Drawing.Color.White
        Me.dgvList_type.Location = New System.Drawing.Point(3, 34)
        Me.dgvList_type.MultiSelect = False
        Me.dgvList_type.Name = "dgvList_type"
        Me.dgvList_type.ReadOnly = True
        Me.dgvList_type.RowHeadersVisible = False
        Me.dgvList_type.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvList_type.Size = New System.Drawing.Size(224, 557)
        Me.dgvList_type.TabIndex = 2
        '
        'PanelUnitView
        '
        Me.PanelUnitView.Controls.Add(Me.Tsearch_unit)
        Me.PanelUnitView.Controls.Add(Me.dgvUnitView)
        Me.PanelUnitView.Location = New System.Drawing.Point(300, 120)
        Me.PanelUnitView.Name = "PanelUnitView"
        Me.PanelUnitView.Size = New System.Drawing.Size(436, 170)
        Me.PanelUnitView.TabIndex = 3
        Me.PanelUnitView.Visible = False
        '
        'Tsearch_unit
        '
        Me.Tsearch_unit.Location = New System.Drawing.Point(8, 6)
        Me.Tsearch_unit.Name = "Tsearch_unit"
        Me.Tsearch_unit.Size = New System.Drawing.Size(420, 23)
        Me.Tsearch_unit.TabIndex = 0
        '
        'dgvUnitView
        '
        Me.dgvUnitView.AllowUserToAddRows = False
        Me.dgvUnitView.AllowUserToDeleteRows = False
        Me.dgvUnitView.AllowUserToResizeColumns = False
        Me.dgvUnitView.AllowUserToResizeRows = False
        Me.dgvUnitView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvUnitView.ColumnHeadersVisible = False
        Me.dgvUnitView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Unit1, Me.Unit2, Me.Unit3, Me.Unit4, Me.Unit5, Me.Unit6})
        Me.dgvUnitView.DefaultCellStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvUnitView.Location = New System.Drawing.Point(8, 34)
        Me.dgvUnitView.MultiSelect = False
        Me.dgvUnitView.Name = "dgvUnitView"
        Me.dgvUnitView.ReadOnly = True
        Me.dgvUnitView.RowHeadersVisible = False
        Me.dgvUnitView.RowTemplate.Height = 26
        Me.dgvUnitView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvUnitView.Size = New System.Drawing.Size(420, 130)
        Me.dgvUnitView.TabIndex = 1
        '
        'Unit1
        '
        Me.Unit1.Name = "Unit1"
        Me.Unit1.Width = 70
        '
        'Unit2
        '
        Me.Unit2.Name = "Unit2"
        Me.Unit2.Width = 70
        '
        'Unit3
        '
        Me.Unit3.Name = "Unit3"
        Me.Unit3.Width = 70
        '
        'Unit4
        '
        Me.Unit4.Name = "Unit4"
        Me.Unit4.Width = 70
        '
        'Unit5
        '
        Me.Unit5.Name = "Unit5"
        Me.Unit5.Width = 70
        '
        'Unit6
        '
        Me.Unit6.Name = "Unit6"
        Me.Unit6.Width = 70
        '
        'frmAddProductList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.PanelUnitView)
        Me.Controls.Add(Me.Ppro_type)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.Padd)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmAddProductList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddProductList"
        Me.Padd.ResumeLayout(False)
        Me.Padd.PerformLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAutoProCode.ResumeLayout(False)
        Me.Ppro_type.ResumeLayout(False)
        Me.Ppro_type.PerformLayout()
        CType(Me.dgvList_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUnitView.ResumeLayout(False)
        Me.PanelUnitView.PerformLayout()
        CType(Me.dgvUnitView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Padd As System.Windows.Forms.Panel
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Bclear As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmsAutoProCode As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsSetAutoProCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ppro_type As System.Windows.Forms.Panel
    Friend WithEvents BpinType As System.Windows.Forms.Button
    Friend WithEvents Tsearch_type As System.Windows.Forms.TextBox
    Friend WithEvents Unit1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
