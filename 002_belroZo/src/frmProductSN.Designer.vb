<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductSN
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lcode = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lname = New System.Windows.Forms.Label()
        Me.dgvData = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TSN = New System.Windows.Forms.TextBox()
        Me.Badd = New System.Windows.Forms.Button()
        Me.Bdel = New System.Windows.Forms.Button()
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "รหัสสินค้า :"
        '
        'Lcode
        '
        Me.Lcode.AutoSize = True
        Me.Lcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lcode.Location = New System.Drawing.Point(110, 15)
        Me.Lcode.Name = "Lcode"
        Me.Lcode.TabIndex = 1
        Me.Lcode.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ชื่อสินค้า :"
        '
        'Lname
        '
        Me.Lname.AutoSize = True
        Me.Lname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lname.Location = New System.Drawing.Point(110, 40)
        Me.Lname.Name = "Lname"
        Me.Lname.TabIndex = 3
        Me.Lname.Text = ""
        '
        'dgvData
        '
        Me.dgvData.AllowUserToAddRows = False
        Me.dgvData.AllowUserToDeleteRows = False
        Me.dgvData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvData.BackgroundColor = System.Drawing.Color.White
        Me.dgvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData.Location = New System.Drawing.Point(12, 70)
        Me.dgvData.MultiSelect = False
        Me.dgvData.Name = "dgvData"
        Me.dgvData.ReadOnly = True
        Me.dgvData.RowHeadersVisible = False
        Me.dgvData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData.Size = New System.Drawing.Size(476, 300)
        Me.dgvData.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 385)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Serial Number / IMEI"
        '
        'TSN
        '
        Me.TSN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TSN.Location = New System.Drawing.Point(12, 405)
        Me.TSN.Name = "TSN"
        Me.TSN.Size = New System.Drawing.Size(280, 23)
        Me.TSN.TabIndex = 6
        '
        'Badd
        '
        Me.Badd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.Location = New System.Drawing.Point(300, 401)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(90, 30)
        Me.Badd.TabIndex = 7
        Me.Badd.Text = "เพิ่ม"
        Me.Badd.UseVisualStyleBackColor = True
        '
        'Bdel
        '
        Me.Bdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Bdel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bdel.Location = New System.Drawing.Point(398, 401)
        Me.Bdel.Name = "Bdel"
        Me.Bdel.Size = New System.Drawing.Size(90, 30)
        Me.Bdel.TabIndex = 8
        Me.Bdel.Text = "ลบ"
        Me.Bdel.UseVisualStyleBackColor = True
        '
        'frmProductSN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 450)
        Me.Controls.Add(Me.Bdel)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.TSN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvData)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lcode)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmProductSN"
        Me.Text = "frmProductSN"
        CType(Me.dgvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lcode As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TSN As System.Windows.Forms.TextBox
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
End Class
