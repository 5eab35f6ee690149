<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManageDBbelroZo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmManageDBbelroZo))
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Lrestore_processing = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.bttnselectpath = New System.Windows.Forms.Button()
        Me.txtfilesource = New System.Windows.Forms.TextBox()
        Me.bttnRestoreDB = New System.Windows.Forms.Button()
        Me.bttnRefresh3 = New System.Windows.Forms.Button()
        Me.bttnsavepath = New System.Windows.Forms.Button()
        Me.txtfileto = New System.Windows.Forms.TextBox()
        Me.bttnBackupDB = New System.Windows.Forms.Button()
        Me.bttnRefresh2 = New System.Windows.Forms.Button()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.L2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.bttnCompactDB = New System.Windows.Forms.Button()
        Me.bttnRefresh1 = New System.Windows.Forms.Button()
        Me.L1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Lbackup_processing = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TabPage3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Lrestore_processing)
        Me.TabPage3.Controls.Add(Me.L3)
        Me.TabPage3.Controls.Add(Me.bttnselectpath)
        Me.TabPage3.Controls.Add(Me.txtfilesource)
        Me.TabPage3.Controls.Add(Me.bttnRestoreDB)
        Me.TabPage3.Controls.Add(Me.bttnRefresh3)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 32)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(562, 250)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "เรียกคืนฐานข้อมูล "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Lrestore_processing
        '
        Me.Lrestore_processing.BackColor = System.Drawing.Color.Transparent
        Me.Lrestore_processing.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lrestore_processing.ForeColor = System.Drawing.Color.Blue
        Me.Lrestore_processing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lrestore_processing.Location = New System.Drawing.Point(6, 113)
        Me.Lrestore_processing.Name = "Lrestore_processing"
        Me.Lrestore_processing.Size = New System.Drawing.Size(550, 34)
        Me.Lrestore_processing.TabIndex = 12
        Me.Lrestore_processing.Text = "กำลังทำการเรียกคืนข้อมูล..."
        Me.Lrestore_processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lrestore_processing.Visible = False
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.L3.ForeColor = System.Drawing.Color.Red
        Me.L3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L3.Location = New System.Drawing.Point(35, 15)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(492, 60)
        Me.L3.TabIndex = 10
        Me.L3.Text = "โปรแกรมกำลังเปิดใช้งานอยู่" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "..กรุณาปิดโปรแกรมก่อนดำเนินการ.."
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L3.Visible = False
        '
        'bttnselectpath
        '
        Me.bttnselectpath.BackColor = System.Drawing.Color.LightCyan
        Me.bttnselectpath.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnselectpath.Location = New System.Drawing.Point(422, 87)
        Me.bttnselectpath.Name = "bttnselectpath"
        Me.bttnselectpath.Size = New System.Drawing.Size(134, 23)
        Me.bttnselectpath.TabIndex = 9
        Me.bttnselectpath.Text = "เลือกไฟล์ฐานข้อมูล"
        Me.bttnselectpath.UseVisualStyleBackColor = False
        '
        'txtfilesource
        '
        Me.txtfilesource.BackColor = System.Drawing.Color.White
        Me.txtfilesource.ForeColor = System.Drawing.Color.Black
        Me.txtfilesource.Location = New System.Drawing.Point(6, 87)
        Me.txtfilesource.Name = "txtfilesource"
        Me.txtfilesource.Size = New System.Drawing.Size(415, 23)
        Me.txtfilesource.TabIndex = 8
        '
        'bttnRestoreDB
        '
        Me.bttnRestoreDB.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.bttnRestoreDB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnRestoreDB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnRestoreDB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bttnRestoreDB.Location = New System.Drawing.Point(285, 193)
        Me.bttnRestoreDB.Name = "bttnRestoreDB"
        Me.bttnRestoreDB.Size = New System.Drawing.Size(271, 42)
        Me.bttnRestoreDB.TabIndex = 5
        Me.bttnRestoreDB.Text = "เริ่มการเรียกคืนฐานข้อมูล"
        Me.bttnRestoreDB.UseVisualStyleBackColor = False
        '
        'bttnRefresh3
        '
        Me.bttnRefresh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bttnRefresh3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnRefresh3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnRefresh3.ForeColor = System.Drawing.Color.Gray
        Me.bttnRefresh3.Location = New System.Drawing.Point(6, 193)
        Me.bttnRefresh3.Name = "bttnRefresh3"
        Me.bttnRefresh3.Size = New System.Drawing.Size(136, 42)
        Me.bttnRefresh3.TabIndex = 4
        Me.bttnRefresh3.Text = "Refresh"
        Me.bttnRefresh3.UseVisualStyleBackColor = False
        '
        'bttnsavepath
        '
        Me.bttnsavepath.BackColor = System.Drawing.Color.LightCyan
        Me.bttnsavepath.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnsavepath.Location = New System.Drawing.Point(422, 87)
        Me.bttnsavepath.Name = "bttnsavepath"
        Me.bttnsavepath.Size = New System.Drawing.Size(134, 23)
        Me.bttnsavepath.TabIndex = 7
        Me.bttnsavepath.Text = "เลือกที่เก็บฐานข้อมูล"
        Me.bttnsavepath.UseVisualStyleBackColor = False
        '
        'txtfileto
        '
        Me.txtfileto.BackColor = System.Drawing.Color.White
        Me.txtfileto.ForeColor = System.Drawing.Color.Black
        Me.txtfileto.Location = New System.Drawing.Point(6, 87)
        Me.txtfileto.Name = "txtfileto"
        Me.txtfileto.Size = New System.Drawing.Size(415, 23)
        Me.txtfileto.TabIndex = 6
        '
        'bttnBackupDB
        '
        Me.bttnBackupDB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bttnBackupDB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnBackupDB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnBackupDB.ForeColor = System.Drawing.Color.DarkGreen
        Me.bttnBackupDB.Location = New System.Drawing.Point(285, 193)
        Me.bttnBackupDB.Name = "bttnBackupDB"
        Me.bttnBackupDB.Size = New System.Drawing.Size(271, 42)
        Me.bttnBackupDB.TabIndex = 5
        Me.bttnBackupDB.Text = "เริ่มการสำรองฐานข้อมูล"
        Me.bttnBackupDB.UseVisualStyleBackColor = False
        '
        'bttnRefresh2
        '
        Me.bttnRefresh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bttnRefresh2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttnRefresh2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnRefresh2.ForeColor = System.Drawing.Color.Gray
        Me.bttnRefresh2.Location = New System.Drawing.Point(6, 193)
        Me.bttnRefresh2.Name = "bttnRefresh2"
        Me.bttnRefresh2.Size = New System.Drawing.Size(136, 42)
        Me.bttnRefresh2.TabIndex = 4
        Me.bttnRefresh2.Text = "Refresh"
        Me.bttnRefresh2.UseVisualStyleBackColor = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(34, 47)
        Me.ToolStripLabel1.Text = "   "
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.Transparent
        Me.L2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.L2.ForeColor = System.Drawing.Color.Red
        Me.L2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L2.Location = New System.Drawing.Point(35, 15)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(492, 60)
        Me.L2.TabIndex = 8
        Me.L2.Text = "โปรแกรมกำลังเปิดใช้งานอยู่" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "..กรุณาปิดโปรแกรมก่อนดำเนินการ.."
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L2.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "CompactDB.ico")
        Me.ImageList1.Images.SetKeyName(1, "DB.ico")
        Me.ImageList1.Images.SetKeyName(2, "RestoreDB.ico")
        Me.ImageList1.Images.SetKeyName(3, "BackupDB.ico")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(69, 28)
        Me.TabControl1.Location = New System.Drawing.Point(0, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(570, 286)
        Me.TabControl1.TabIndex = 289
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.bttnCompactDB)
        Me.TabPage1.Controls.Add(Me.bttnRefresh1)
        Me.TabPage1.Controls.Add(Me.L1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 32)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(562, 250)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "กระชับและซ่อมแซมฐานข้อมูล "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'bttnCompactDB
        '
        Me.bttnCompactDB.BackColor = System.Drawing.Color.LightCyan
        Me.bttnCompactDB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnCompactDB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnCompactDB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bttnCompactDB.Location = New System.Drawing.Point(285, 193)
        Me.bttnCompactDB.Name = "bttnCompactDB"
        Me.bttnCompactDB.Size = New System.Drawing.Size(271, 42)
        Me.bttnCompactDB.TabIndex = 3
        Me.bttnCompactDB.Text = "เริ่มการกระชับและซ่อมแซมฐานข้อมูล"
        Me.bttnCompactDB.UseVisualStyleBackColor = False
        '
        'bttnRefresh1
        '
        Me.bttnRefresh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bttnRefresh1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.bttnRefresh1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.bttnRefresh1.ForeColor = System.Drawing.Color.Gray
        Me.bttnRefresh1.Location = New System.Drawing.Point(6, 193)
        Me.bttnRefresh1.Name = "bttnRefresh1"
        Me.bttnRefresh1.Size = New System.Drawing.Size(136, 42)
        Me.bttnRefresh1.TabIndex = 2
        Me.bttnRefresh1.Text = "Refresh"
        Me.bttnRefresh1.UseVisualStyleBackColor = False
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Red
        Me.L1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.L1.Location = New System.Drawing.Point(35, 15)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(492, 60)
        Me.L1.TabIndex = 1
        Me.L1.Text = "โปรแกรมกำลังเปิดใช้งานอยู่" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "..กรุณาปิดโปรแกรมก่อนดำเนินการ.."
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Lbackup_processing)
        Me.TabPage2.Controls.Add(Me.L2)
        Me.TabPage2.Controls.Add(Me.bttnsavepath)
        Me.TabPage2.Controls.Add(Me.txtfileto)
        Me.TabPage2.Controls.Add(Me.bttnBackupDB)
        Me.TabPage2.Controls.Add(Me.bttnRefresh2)
        Me.TabPage2.ImageIndex = 3
        Me.TabPage2.Location = New System.Drawing.Point(4, 32)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(562, 250)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "สำรองฐานข้อมูล "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Lbackup_processing
        '
        Me.Lbackup_processing.BackColor = System.Drawing.Color.Transparent
        Me.Lbackup_processing.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbackup_processing.ForeColor = System.Drawing.Color.Blue
        Me.Lbackup_processing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbackup_processing.Location = New System.Drawing.Point(6, 113)
        Me.Lbackup_processing.Name = "Lbackup_processing"
        Me.Lbackup_processing.Size = New System.Drawing.Size(550, 34)
        Me.Lbackup_processing.TabIndex = 13
        Me.Lbackup_processing.Text = "กำลังทำการสำรองข้อมูล..."
        Me.Lbackup_processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbackup_processing.Visible = False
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
        Me.ToolStrip1.Size = New System.Drawing.Size(570, 50)
        Me.ToolStrip1.TabIndex = 288
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'frmManageDBbelroZo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(570, 336)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmManageDBbelroZo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Management"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Lrestore_processing As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents bttnselectpath As System.Windows.Forms.Button
    Friend WithEvents txtfilesource As System.Windows.Forms.TextBox
    Friend WithEvents bttnRestoreDB As System.Windows.Forms.Button
    Friend WithEvents bttnRefresh3 As System.Windows.Forms.Button
    Friend WithEvents bttnsavepath As System.Windows.Forms.Button
    Friend WithEvents txtfileto As System.Windows.Forms.TextBox
    Friend WithEvents bttnBackupDB As System.Windows.Forms.Button
    Friend WithEvents bttnRefresh2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents bttnCompactDB As System.Windows.Forms.Button
    Friend WithEvents bttnRefresh1 As System.Windows.Forms.Button
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Lbackup_processing As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip

End Class
