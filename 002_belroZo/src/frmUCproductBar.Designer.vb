<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUCproductBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.SearchBar = New System.Windows.Forms.Panel()
        Me.Pcode_name = New System.Windows.Forms.TextBox()
        Me.BrefreshProduct = New System.Windows.Forms.Button()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'SearchBar
        '
        Me.SearchBar.Controls.Add(Me.BrefreshProduct)
        Me.SearchBar.Controls.Add(Me.Pcode_name)
        Me.SearchBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.SearchBar.Location = New System.Drawing.Point(0, 0)
        Me.SearchBar.Name = "SearchBar"
        Me.SearchBar.Size = New System.Drawing.Size(340, 40)
        Me.SearchBar.TabIndex = 0
        '
        'Pcode_name
        '
        Me.Pcode_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pcode_name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Pcode_name.Location = New System.Drawing.Point(8, 8)
        Me.Pcode_name.Name = "Pcode_name"
        Me.Pcode_name.Size = New System.Drawing.Size(258, 23)
        Me.Pcode_name.TabIndex = 1
        Me.Pcode_name.Text = "ค้นหารหัส ชื่อสินค้า..."
        '
        'BrefreshProduct
        '
        Me.BrefreshProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrefreshProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BrefreshProduct.Location = New System.Drawing.Point(272, 5)
        Me.BrefreshProduct.Name = "BrefreshProduct"
        Me.BrefreshProduct.Size = New System.Drawing.Size(62, 30)
        Me.BrefreshProduct.TabIndex = 2
        Me.BrefreshProduct.Text = "ค้นหา"
        Me.BrefreshProduct.UseVisualStyleBackColor = True
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvData.Location = New System.Drawing.Point(0, 40)
        Me.dgvData.MultiSelect = False
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(340, 415)
        Me.dgvData.TabIndex = 3
        '
        'frmUCproductBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(340, 455)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.SearchBar)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Name = "frmUCproductBar"
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchBar.ResumeLayout(False)
        Me.SearchBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SearchBar As System.Windows.Forms.Panel
    Friend WithEvents Pcode_name As System.Windows.Forms.TextBox
    Friend WithEvents BrefreshProduct As System.Windows.Forms.Button
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
End Class
