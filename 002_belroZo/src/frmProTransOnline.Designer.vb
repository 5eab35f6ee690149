<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProTransOnline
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProTransOnline))
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SearchBar = New System.Windows.Forms.Panel()
        Me.qty = New System.Windows.Forms.Label()
        Me.Cbtype_name = New System.Windows.Forms.ComboBox()
        Me.Tbtype_id = New System.Windows.Forms.TextBox()
        Me.Bsearch = New System.Windows.Forms.Button()
        Me.Rtype = New System.Windows.Forms.RadioButton()
        Me.Rcode = New System.Windows.Forms.RadioButton()
        Me.Pcode = New System.Windows.Forms.TextBox()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.PselectionCopy = New System.Windows.Forms.Panel()
        Me.Bcodenew = New System.Windows.Forms.Button()
        Me.Bcodesame = New System.Windows.Forms.Button()
        Me.BclosePselectionCopy = New System.Windows.Forms.Button()
        Me.ToolStrip2.SuspendLayout()
        Me.SearchBar.SuspendLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PselectionCopy.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1009, 48)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(279, 45)
        Me.ToolStripLabel1.Text = "รายการสินค้าจากระบบออนไลน์"
        '
        'SearchBar
        '
        Me.SearchBar.BackColor = System.Drawing.Color.Transparent
        Me.SearchBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBar.Controls.Add(Me.qty)
        Me.SearchBar.Controls.Add(Me.Cbtype_name)
        Me.SearchBar.Controls.Add(Me.Tbtype_id)
        Me.SearchBar.Controls.Add(Me.Bsearch)
        Me.SearchBar.Controls.Add(Me.Rtype)
        Me.SearchBar.Controls.Add(Me.Rcode)
        Me.SearchBar.Controls.Add(Me.Pcode)
        Me.SearchBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchBar.Location = New System.Drawing.Point(0, 48)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(1009, 42)
        Me.SearchBar.TabIndex = 3
        '
        'qty
        '
        Me.qty.AutoSize = True
        Me.qty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.qty.Location = New System.Drawing.Point(852, 14)
        Me.qty.Name = "qty"
        Me.qty.Size = New System.Drawing.Size(40, 16)
        Me.qty.TabIndex = 5
        Me.qty.Text = "        "
        '
        'Cbtype_name
        '
        Me.Cbtype_name.BackColor = System.Drawing.Color.White
        Me.Cbtype_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbtype_name.DropDownWidth = 320
        Me.Cbtype_name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Cbtype_name.FormattingEnabled = True
        Me.Cbtype_name.Location = New System.Drawing.Point(436, 10)
        Me.Cbtype_name.Name = "Cbtype_name"
        Me.Cbtype_name.Size = New System.Drawing.Size(321, 24)
        Me.Cbtype_name.TabIndex = 29
        '
        'Tbtype_id
        '
        Me.Tbtype_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tbtype_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tbtype_id.Location = New System.Drawing.Point(436, 10)
        Me.Tbtype_id.MaxLength = 25
        Me.Tbtype_id.Name = "Tbtype_id"
        Me.Tbtype_id.ReadOnly = True
        Me.Tbtype_id.Size = New System.Drawing.Size(66, 23)
        Me.Tbtype_id.TabIndex = 30
        '
        'Bsearch
        '
        Me.Bsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Bsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsearch.FlatAppearance.BorderSize = 0
        Me.Bsearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bsearch.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bsearch.ForeColor = System.Drawing.Color.White
        Me.Bsearch.Image = My.Resources.Resources.search_white_16
        Me.Bsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsearch.Location = New System.Drawing.Point(766, 10)
        Me.Bsearch.Name = "Bsearch"
        Me.Bsearch.Size = New System.Drawing.Size(78, 23)
        Me.Bsearch.TabIndex = 2
        Me.Bsearch.Text = "  ค้นหา"
        Me.Bsearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bsearch.UseVisualStyleBackColor = False
        '
        'Rtype
        '
        Me.Rtype.AutoSize = True
        Me.Rtype.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rtype.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rtype.Location = New System.Drawing.Point(332, 14)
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
        Me.Rcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Rcode.Location = New System.Drawing.Point(7, 14)
        Me.Rcode.Name = "Rcode"
        Me.Rcode.Size = New System.Drawing.Size(99, 20)
        Me.Rcode.TabIndex = 3
        Me.Rcode.TabStop = True
        Me.Rcode.Text = "รหัส/ชื่อสินค้า"
        Me.Rcode.UseVisualStyleBackColor = True
        '
        'Pcode
        '
        Me.Pcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Pcode.Location = New System.Drawing.Point(110, 11)
        Me.Pcode.MaxLength = 25
        Me.Pcode.Name = "Pcode"
        Me.Pcode.Size = New System.Drawing.Size(202, 23)
        Me.Pcode.TabIndex = 0
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.dgvData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvData.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(2)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvData.ColumnHeadersHeight = 28
        Me.dgvData.Cursor = System.Windows.Forms.Cursors.Default
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(235, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvData.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvData.EnableHeadersVisualStyles = False
        Me.dgvData.GridColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.dgvData.Location = New System.Drawing.Point(0, 91)
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvData.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(1009, 432)
        Me.dgvData.TabIndex = 4
        '
        'PselectionCopy
        '
        Me.PselectionCopy.BackColor = System.Drawing.Color.Black
        Me.PselectionCopy.Controls.Add(Me.Bcodenew)
        Me.PselectionCopy.Controls.Add(Me.Bcodesame)
        Me.PselectionCopy.Controls.Add(Me.BclosePselectionCopy)
        Me.PselectionCopy.Location = New System.Drawing.Point(212, 195)
        Me.PselectionCopy.Name = "PselectionCopy"
        Me.PselectionCopy.Size = New System.Drawing.Size(580, 208)
        Me.PselectionCopy.TabIndex = 5
        Me.PselectionCopy.Visible = False
        '
        'Bcodenew
        '
        Me.Bcodenew.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Bcodenew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcodenew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcodenew.FlatAppearance.BorderSize = 0
        Me.Bcodenew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcodenew.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcodenew.ForeColor = System.Drawing.Color.White
        Me.Bcodenew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcodenew.Location = New System.Drawing.Point(299, 22)
        Me.Bcodenew.Name = "Bcodenew"
        Me.Bcodenew.Size = New System.Drawing.Size(256, 160)
        Me.Bcodenew.TabIndex = 4
        Me.Bcodenew.Text = "ใช้รหัสสินค้าใหม่"
        Me.Bcodenew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcodenew.UseVisualStyleBackColor = False
        '
        'Bcodesame
        '
        Me.Bcodesame.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Bcodesame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Bcodesame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcodesame.FlatAppearance.BorderSize = 0
        Me.Bcodesame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bcodesame.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bcodesame.ForeColor = System.Drawing.Color.White
        Me.Bcodesame.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bcodesame.Location = New System.Drawing.Point(25, 24)
        Me.Bcodesame.Name = "Bcodesame"
        Me.Bcodesame.Size = New System.Drawing.Size(256, 160)
        Me.Bcodesame.TabIndex = 3
        Me.Bcodesame.Text = "ใช้รหัสสินค้านี้"
        Me.Bcodesame.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bcodesame.UseVisualStyleBackColor = False
        '
        'BclosePselectionCopy
        '
        Me.BclosePselectionCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BclosePselectionCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(96, Byte), Integer))
        Me.BclosePselectionCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BclosePselectionCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BclosePselectionCopy.FlatAppearance.BorderSize = 0
        Me.BclosePselectionCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BclosePselectionCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BclosePselectionCopy.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BclosePselectionCopy.ForeColor = System.Drawing.Color.White
        Me.BclosePselectionCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BclosePselectionCopy.Location = New System.Drawing.Point(546, 0)
        Me.BclosePselectionCopy.Name = "BclosePselectionCopy"
        Me.BclosePselectionCopy.Size = New System.Drawing.Size(34, 31)
        Me.BclosePselectionCopy.TabIndex = 5
        Me.BclosePselectionCopy.Text = "X"
        Me.BclosePselectionCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BclosePselectionCopy.UseVisualStyleBackColor = False
        '
        'frmProTransOnline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1009, 523)
        Me.Controls.Add(Me.PselectionCopy)
        Me.Controls.Add(Me.SearchBar)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.dgvData)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmProTransOnline"
        Me.Text = "frmProTransOnline"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SearchBar.ResumeLayout(False)
        Me.SearchBar.PerformLayout()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PselectionCopy.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SearchBar As System.Windows.Forms.Panel
    Friend WithEvents Bsearch As System.Windows.Forms.Button
    Friend WithEvents Rtype As System.Windows.Forms.RadioButton
    Friend WithEvents Rcode As System.Windows.Forms.RadioButton
    Friend WithEvents Pcode As System.Windows.Forms.TextBox
    Friend WithEvents Cbtype_name As System.Windows.Forms.ComboBox
    Friend WithEvents Tbtype_id As System.Windows.Forms.TextBox
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    Friend WithEvents qty As System.Windows.Forms.Label
    Friend WithEvents PselectionCopy As System.Windows.Forms.Panel
    Friend WithEvents Bcodenew As System.Windows.Forms.Button
    Friend WithEvents Bcodesame As System.Windows.Forms.Button
    Friend WithEvents BclosePselectionCopy As System.Windows.Forms.Button
End Class
