<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductLot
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
        Me.dgvLot = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tqty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tcost = New System.Windows.Forms.TextBox()
        Me.Badd = New System.Windows.Forms.Button()
        CType(Me.dgvLot, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dgvLot
        '
        Me.dgvLot.AllowUserToAddRows = False
        Me.dgvLot.AllowUserToDeleteRows = False
        Me.dgvLot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvLot.BackgroundColor = System.Drawing.Color.White
        Me.dgvLot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLot.Location = New System.Drawing.Point(12, 70)
        Me.dgvLot.MultiSelect = False
        Me.dgvLot.Name = "dgvLot"
        Me.dgvLot.ReadOnly = True
        Me.dgvLot.RowHeadersVisible = False
        Me.dgvLot.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLot.Size = New System.Drawing.Size(676, 328)
        Me.dgvLot.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 415)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "จำนวนรับเข้า"
        '
        'Tqty
        '
        Me.Tqty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tqty.Location = New System.Drawing.Point(110, 412)
        Me.Tqty.Name = "Tqty"
        Me.Tqty.Size = New System.Drawing.Size(100, 23)
        Me.Tqty.TabIndex = 6
        Me.Tqty.Text = "0"
        Me.Tqty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(230, 415)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "ราคาต้นทุน"
        '
        'Tcost
        '
        Me.Tcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tcost.Location = New System.Drawing.Point(320, 412)
        Me.Tcost.Name = "Tcost"
        Me.Tcost.Size = New System.Drawing.Size(100, 23)
        Me.Tcost.TabIndex = 8
        Me.Tcost.Text = "0.00"
        Me.Tcost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Badd
        '
        Me.Badd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Badd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Badd.Location = New System.Drawing.Point(440, 408)
        Me.Badd.Name = "Badd"
        Me.Badd.Size = New System.Drawing.Size(160, 30)
        Me.Badd.TabIndex = 9
        Me.Badd.Text = "เพิ่มสต๊อก (Lot ใหม่)"
        Me.Badd.UseVisualStyleBackColor = True
        '
        'frmProductLot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.Controls.Add(Me.Badd)
        Me.Controls.Add(Me.Tcost)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tqty)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvLot)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lcode)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmProductLot"
        Me.Text = "frmProductLot"
        CType(Me.dgvLot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lcode As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents dgvLot As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tqty As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tcost As System.Windows.Forms.TextBox
    Friend WithEvents Badd As System.Windows.Forms.Button
End Class
