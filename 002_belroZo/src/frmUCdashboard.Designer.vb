<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUCdashboard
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
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.PanelTopSale = New System.Windows.Forms.Panel()
        Me.dgvTopSale = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelAllProduct = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Bwarn2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Bwarn1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BnoActive = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProductQty = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.PanelSummary = New System.Windows.Forms.Panel()
        Me.Ttype_total = New System.Windows.Forms.Label()
        Me.Tcheque = New System.Windows.Forms.Label()
        Me.Ttransfer = New System.Windows.Forms.Label()
        Me.Tcredit = New System.Windows.Forms.Label()
        Me.Tcash = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PanelSaleCredit = New System.Windows.Forms.Panel()
        Me.Tafterpaid = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dgvSaleCredit = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelChart = New System.Windows.Forms.Panel()
        Me.Bchartfull = New System.Windows.Forms.Button()
        Me.CBchartPeriod = New System.Windows.Forms.ComboBox()
        Me.CBchartType = New System.Windows.Forms.ComboBox()
        Me.lblTopic = New System.Windows.Forms.Label()
        Me.dtpYearSelect = New System.Windows.Forms.DateTimePicker()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tmrCountdown = New System.Windows.Forms.Timer(Me.components)
        Me.lblCountdown = New System.Windows.Forms.Label()
        Me.Brefresh = New System.Windows.Forms.Button()
        Me.PanelTopSale.SuspendLayout()
        CType(Me.dgvTopSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAllProduct.SuspendLayout()
        Me.PanelSummary.SuspendLayout()
        Me.PanelSaleCredit.SuspendLayout()
        CType(Me.dgvSaleCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelChart.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelTopSale
        '
        Me.PanelTopSale.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelTopSale.Controls.Add(Me.dgvTopSale)
        Me.PanelTopSale.Controls.Add(Me.Label1)
        Me.PanelTopSale.Location = New System.Drawing.Point(80, 312)
        Me.PanelTopSale.Name = "PanelTopSale"
        Me.PanelTopSale.Size = New System.Drawing.Size(300, 302)
        Me.PanelTopSale.TabIndex = 0
        '
        'dgvTopSale
        '
        Me.dgvTopSale.AllowUserToAddRows = False
        Me.dgvTopSale.AllowUserToDeleteRows = False
        Me.dgvTopSale.AllowUserToResizeColumns = False
        Me.dgvTopSale.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvTopSale.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgvTopSale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvTopSale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTopSale.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.dgvTopSale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvTopSale.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvTopSale.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTopSale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvTopSale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTopSale.ColumnHeadersVisible = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTopSale.DefaultCellStyle = DataGridViewCellStyle18
        Me.dgvTopSale.GridColor = System.Drawing.Color.Gainsboro
        Me.dgvTopSale.Location = New System.Drawing.Point(6, 38)
        Me.dgvTopSale.Name = "dgvTopSale"
        Me.dgvTopSale.ReadOnly = True
        Me.dgvTopSale.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTopSale.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgvTopSale.RowHeadersVisible = False
        Me.dgvTopSale.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvTopSale.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvTopSale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTopSale.Size = New System.Drawing.Size(288, 257)
        Me.dgvTopSale.StandardTab = True
        Me.dgvTopSale.TabIndex = 277
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(300, 36)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "สินค้าขายดีวันนี้"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAllProduct
        '
        Me.PanelAllProduct.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelAllProduct.Controls.Add(Me.Label7)
        Me.PanelAllProduct.Controls.Add(Me.Bwarn2)
        Me.PanelAllProduct.Controls.Add(Me.Label3)
        Me.PanelAllProduct.Controls.Add(Me.Bwarn1)
        Me.PanelAllProduct.Controls.Add(Me.Label14)
        Me.PanelAllProduct.Controls.Add(Me.BnoActive)
        Me.PanelAllProduct.Controls.Add(Me.Label2)
        Me.PanelAllProduct.Controls.Add(Me.ProductQty)
        Me.PanelAllProduct.Controls.Add(Me.ShapeContainer2)
        Me.PanelAllProduct.Location = New System.Drawing.Point(383, 312)
        Me.PanelAllProduct.Name = "PanelAllProduct"
        Me.PanelAllProduct.Size = New System.Drawing.Size(300, 302)
        Me.PanelAllProduct.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(208, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 32)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "เตือนระดับ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ต่ำสุด"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bwarn2
        '
        Me.Bwarn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Bwarn2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bwarn2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Bwarn2.FlatAppearance.BorderSize = 0
        Me.Bwarn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Bwarn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Bwarn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bwarn2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bwarn2.ForeColor = System.Drawing.Color.White
        Me.Bwarn2.Location = New System.Drawing.Point(199, 214)
        Me.Bwarn2.Name = "Bwarn2"
        Me.Bwarn2.Size = New System.Drawing.Size(80, 32)
        Me.Bwarn2.TabIndex = 16
        Me.Bwarn2.Text = "88"
        Me.Bwarn2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 255)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "เตือนระดับต่ำ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bwarn1
        '
        Me.Bwarn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bwarn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bwarn1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Bwarn1.FlatAppearance.BorderSize = 0
        Me.Bwarn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bwarn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bwarn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bwarn1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Bwarn1.ForeColor = System.Drawing.Color.White
        Me.Bwarn1.Location = New System.Drawing.Point(20, 218)
        Me.Bwarn1.Name = "Bwarn1"
        Me.Bwarn1.Size = New System.Drawing.Size(80, 32)
        Me.Bwarn1.TabIndex = 14
        Me.Bwarn1.Text = "88"
        Me.Bwarn1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(108, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 16)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "ไม่เคลื่อนไหว"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BnoActive
        '
        Me.BnoActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BnoActive.Cursor = System.Windows.Forms.Cursors.Default
        Me.BnoActive.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BnoActive.FlatAppearance.BorderSize = 0
        Me.BnoActive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BnoActive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.BnoActive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BnoActive.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BnoActive.ForeColor = System.Drawing.Color.White
        Me.BnoActive.Location = New System.Drawing.Point(109, 145)
        Me.BnoActive.Name = "BnoActive"
        Me.BnoActive.Size = New System.Drawing.Size(80, 32)
        Me.BnoActive.TabIndex = 19
        Me.BnoActive.Text = "88"
        Me.BnoActive.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Size = New System.Drawing.Size(300, 36)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "รายการสินค้า"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductQty
        '
        Me.ProductQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductQty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProductQty.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ProductQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProductQty.Location = New System.Drawing.Point(4, 43)
        Me.ProductQty.Name = "ProductQty"
        Me.ProductQty.Size = New System.Drawing.Size(292, 65)
        Me.ProductQty.TabIndex = 18
        Me.ProductQty.Text = "8,888"
        Me.ProductQty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1, Me.OvalShape3, Me.OvalShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(300, 302)
        Me.ShapeContainer2.TabIndex = 19
        Me.ShapeContainer2.TabStop = False
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.BorderColor = System.Drawing.Color.White
        Me.OvalShape1.BorderWidth = 3
        Me.OvalShape1.Location = New System.Drawing.Point(95, 117)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.SelectionColor = System.Drawing.Color.White
        Me.OvalShape1.Size = New System.Drawing.Size(108, 108)
        '
        'OvalShape3
        '
        Me.OvalShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.OvalShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape3.BorderColor = System.Drawing.Color.White
        Me.OvalShape3.BorderWidth = 3
        Me.OvalShape3.Location = New System.Drawing.Point(184, 188)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.SelectionColor = System.Drawing.Color.White
        Me.OvalShape3.Size = New System.Drawing.Size(108, 108)
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OvalShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2.BorderColor = System.Drawing.Color.White
        Me.OvalShape2.BorderWidth = 3
        Me.OvalShape2.Location = New System.Drawing.Point(5, 188)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.SelectionColor = System.Drawing.Color.White
        Me.OvalShape2.Size = New System.Drawing.Size(108, 108)
        '
        'PanelSummary
        '
        Me.PanelSummary.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelSummary.Controls.Add(Me.Ttype_total)
        Me.PanelSummary.Controls.Add(Me.Tcheque)
        Me.PanelSummary.Controls.Add(Me.Ttransfer)
        Me.PanelSummary.Controls.Add(Me.Tcredit)
        Me.PanelSummary.Controls.Add(Me.Tcash)
        Me.PanelSummary.Controls.Add(Me.Label5)
        Me.PanelSummary.Controls.Add(Me.Label10)
        Me.PanelSummary.Controls.Add(Me.Label9)
        Me.PanelSummary.Controls.Add(Me.Label8)
        Me.PanelSummary.Controls.Add(Me.Label6)
        Me.PanelSummary.Controls.Add(Me.Label11)
        Me.PanelSummary.Controls.Add(Me.ShapeContainer1)
        Me.PanelSummary.Location = New System.Drawing.Point(686, 4)
        Me.PanelSummary.Name = "PanelSummary"
        Me.PanelSummary.Size = New System.Drawing.Size(300, 302)
        Me.PanelSummary.TabIndex = 2
        '
        'Ttype_total
        '
        Me.Ttype_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ttype_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Ttype_total.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttype_total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttype_total.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ttype_total.Location = New System.Drawing.Point(101, 249)
        Me.Ttype_total.Name = "Ttype_total"
        Me.Ttype_total.Padding = New System.Windows.Forms.Padding(15, 0, 8, 0)
        Me.Ttype_total.Size = New System.Drawing.Size(196, 51)
        Me.Ttype_total.TabIndex = 382
        Me.Ttype_total.Text = "0.00"
        Me.Ttype_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tcheque
        '
        Me.Tcheque.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcheque.BackColor = System.Drawing.Color.Transparent
        Me.Tcheque.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcheque.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcheque.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tcheque.Location = New System.Drawing.Point(101, 183)
        Me.Tcheque.Name = "Tcheque"
        Me.Tcheque.Padding = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.Tcheque.Size = New System.Drawing.Size(196, 31)
        Me.Tcheque.TabIndex = 381
        Me.Tcheque.Text = "0.00"
        Me.Tcheque.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ttransfer
        '
        Me.Ttransfer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ttransfer.BackColor = System.Drawing.Color.Transparent
        Me.Ttransfer.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Ttransfer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ttransfer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ttransfer.Location = New System.Drawing.Point(101, 139)
        Me.Ttransfer.Name = "Ttransfer"
        Me.Ttransfer.Padding = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.Ttransfer.Size = New System.Drawing.Size(196, 31)
        Me.Ttransfer.TabIndex = 380
        Me.Ttransfer.Text = "0.00"
        Me.Ttransfer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tcredit
        '
        Me.Tcredit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcredit.BackColor = System.Drawing.Color.Transparent
        Me.Tcredit.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcredit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcredit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tcredit.Location = New System.Drawing.Point(101, 95)
        Me.Tcredit.Name = "Tcredit"
        Me.Tcredit.Padding = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.Tcredit.Size = New System.Drawing.Size(196, 31)
        Me.Tcredit.TabIndex = 379
        Me.Tcredit.Text = "0.00"
        Me.Tcredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tcash
        '
        Me.Tcash.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tcash.BackColor = System.Drawing.Color.Transparent
        Me.Tcash.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tcash.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tcash.Location = New System.Drawing.Point(101, 51)
        Me.Tcash.Name = "Tcash"
        Me.Tcash.Padding = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.Tcash.Size = New System.Drawing.Size(196, 31)
        Me.Tcash.TabIndex = 378
        Me.Tcash.Text = "0.00"
        Me.Tcash.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(300, 36)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "ยอดขายวันนี้"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(2, 249)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label10.Size = New System.Drawing.Size(107, 51)
        Me.Label10.TabIndex = 376
        Me.Label10.Text = "รวมทั้งสิ้น"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(2, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label9.Size = New System.Drawing.Size(107, 31)
        Me.Label9.TabIndex = 372
        Me.Label9.Text = "เช็ค"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(2, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label8.Size = New System.Drawing.Size(107, 31)
        Me.Label8.TabIndex = 371
        Me.Label8.Text = "เงินโอน"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(2, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label6.Size = New System.Drawing.Size(107, 31)
        Me.Label6.TabIndex = 369
        Me.Label6.Text = "เงินสด"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(2, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label11.Size = New System.Drawing.Size(107, 31)
        Me.Label11.TabIndex = 370
        Me.Label11.Text = "เงินเชื่อ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(300, 302)
        Me.ShapeContainer1.TabIndex = 383
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 10
        Me.LineShape4.X2 = 284
        Me.LineShape4.Y1 = 220
        Me.LineShape4.Y2 = 220
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 10
        Me.LineShape3.X2 = 284
        Me.LineShape3.Y1 = 176
        Me.LineShape3.Y2 = 176
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 284
        Me.LineShape2.Y1 = 132
        Me.LineShape2.Y2 = 132
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 9
        Me.LineShape1.X2 = 283
        Me.LineShape1.Y1 = 88
        Me.LineShape1.Y2 = 88
        '
        'PanelSaleCredit
        '
        Me.PanelSaleCredit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelSaleCredit.Controls.Add(Me.Tafterpaid)
        Me.PanelSaleCredit.Controls.Add(Me.Label13)
        Me.PanelSaleCredit.Controls.Add(Me.dgvSaleCredit)
        Me.PanelSaleCredit.Controls.Add(Me.Label4)
        Me.PanelSaleCredit.Location = New System.Drawing.Point(686, 312)
        Me.PanelSaleCredit.Name = "PanelSaleCredit"
        Me.PanelSaleCredit.Size = New System.Drawing.Size(300, 302)
        Me.PanelSaleCredit.TabIndex = 3
        '
        'Tafterpaid
        '
        Me.Tafterpaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tafterpaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Tafterpaid.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Tafterpaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tafterpaid.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Tafterpaid.Location = New System.Drawing.Point(101, 249)
        Me.Tafterpaid.Name = "Tafterpaid"
        Me.Tafterpaid.Padding = New System.Windows.Forms.Padding(15, 0, 5, 0)
        Me.Tafterpaid.Size = New System.Drawing.Size(196, 51)
        Me.Tafterpaid.TabIndex = 384
        Me.Tafterpaid.Text = "0.00"
        Me.Tafterpaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(2, 249)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(8, 0, 5, 0)
        Me.Label13.Size = New System.Drawing.Size(107, 51)
        Me.Label13.TabIndex = 383
        Me.Label13.Text = "รวมทั้งสิ้น"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvSaleCredit
        '
        Me.dgvSaleCredit.AllowUserToAddRows = False
        Me.dgvSaleCredit.AllowUserToDeleteRows = False
        Me.dgvSaleCredit.AllowUserToResizeColumns = False
        Me.dgvSaleCredit.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvSaleCredit.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvSaleCredit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSaleCredit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSaleCredit.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.dgvSaleCredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSaleCredit.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvSaleCredit.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(3)
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSaleCredit.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvSaleCredit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSaleCredit.ColumnHeadersVisible = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSaleCredit.DefaultCellStyle = DataGridViewCellStyle13
        Me.dgvSaleCredit.GridColor = System.Drawing.Color.Gainsboro
        Me.dgvSaleCredit.Location = New System.Drawing.Point(6, 38)
        Me.dgvSaleCredit.Name = "dgvSaleCredit"
        Me.dgvSaleCredit.ReadOnly = True
        Me.dgvSaleCredit.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(95, Byte), Integer), CType(CType(145, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSaleCredit.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvSaleCredit.RowHeadersVisible = False
        Me.dgvSaleCredit.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dgvSaleCredit.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvSaleCredit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSaleCredit.Size = New System.Drawing.Size(288, 208)
        Me.dgvSaleCredit.StandardTab = True
        Me.dgvSaleCredit.TabIndex = 277
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(300, 36)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "ลูกหนี้"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelChart
        '
        Me.PanelChart.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelChart.Controls.Add(Me.Bchartfull)
        Me.PanelChart.Controls.Add(Me.CBchartPeriod)
        Me.PanelChart.Controls.Add(Me.CBchartType)
        Me.PanelChart.Controls.Add(Me.lblTopic)
        Me.PanelChart.Controls.Add(Me.dtpYearSelect)
        Me.PanelChart.Controls.Add(Me.Chart1)
        Me.PanelChart.Location = New System.Drawing.Point(80, 4)
        Me.PanelChart.Name = "PanelChart"
        Me.PanelChart.Size = New System.Drawing.Size(602, 302)
        Me.PanelChart.TabIndex = 4
        '
        'Bchartfull
        '
        Me.Bchartfull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bchartfull.BackColor = System.Drawing.Color.Silver
        Me.Bchartfull.FlatAppearance.BorderSize = 0
        Me.Bchartfull.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bchartfull.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bchartfull.Image = Global.belroZo.My.Resources.Resources.maximize_box2_black
        Me.Bchartfull.Location = New System.Drawing.Point(571, 0)
        Me.Bchartfull.Name = "Bchartfull"
        Me.Bchartfull.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Bchartfull.Size = New System.Drawing.Size(31, 24)
        Me.Bchartfull.TabIndex = 14
        Me.Bchartfull.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Bchartfull.UseVisualStyleBackColor = False
        '
        'CBchartPeriod
        '
        Me.CBchartPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBchartPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBchartPeriod.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CBchartPeriod.FormattingEnabled = True
        Me.CBchartPeriod.Items.AddRange(New Object() {"7 วันก่อน", "15 วันก่อน", "30 วันก่อน", "เดือนปัจุบัน", "เดือนก่อน"})
        Me.CBchartPeriod.Location = New System.Drawing.Point(408, 0)
        Me.CBchartPeriod.Name = "CBchartPeriod"
        Me.CBchartPeriod.Size = New System.Drawing.Size(82, 24)
        Me.CBchartPeriod.TabIndex = 13
        '
        'CBchartType
        '
        Me.CBchartType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBchartType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBchartType.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.CBchartType.FormattingEnabled = True
        Me.CBchartType.Items.AddRange(New Object() {"Line", "Column", "Spline", "Bar", "Pie", "Donut"})
        Me.CBchartType.Location = New System.Drawing.Point(489, 0)
        Me.CBchartType.Name = "CBchartType"
        Me.CBchartType.Size = New System.Drawing.Size(82, 24)
        Me.CBchartType.TabIndex = 11
        '
        'lblTopic
        '
        Me.lblTopic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTopic.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTopic.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblTopic.ForeColor = System.Drawing.Color.White
        Me.lblTopic.Location = New System.Drawing.Point(0, 0)
        Me.lblTopic.Name = "lblTopic"
        Me.lblTopic.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblTopic.Size = New System.Drawing.Size(602, 36)
        Me.lblTopic.TabIndex = 12
        Me.lblTopic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpYearSelect
        '
        Me.dtpYearSelect.CustomFormat = "yyyy"
        Me.dtpYearSelect.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpYearSelect.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpYearSelect.Location = New System.Drawing.Point(6, 17)
        Me.dtpYearSelect.Name = "dtpYearSelect"
        Me.dtpYearSelect.ShowUpDown = True
        Me.dtpYearSelect.Size = New System.Drawing.Size(88, 23)
        Me.dtpYearSelect.TabIndex = 10
        Me.dtpYearSelect.Visible = False
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea5.Area3DStyle.PointDepth = 20
        ChartArea5.Area3DStyle.PointGapDepth = 10
        ChartArea5.Area3DStyle.WallWidth = 5
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.LabelStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea5.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.IsLabelAutoFit = False
        ChartArea5.AxisY.LabelStyle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.LabelStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea5.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.BackColor = System.Drawing.Color.White
        ChartArea5.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea5)
        Legend5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend5.IsTextAutoFit = False
        Legend5.Name = "Legend1"
        Legend5.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend5)
        Me.Chart1.Location = New System.Drawing.Point(0, 30)
        Me.Chart1.Name = "Chart1"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Doughnut
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(113, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(43, Byte), Integer))
        Series3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series3.IsValueShownAsLabel = True
        Series3.LabelBackColor = System.Drawing.Color.White
        Series3.LabelBorderColor = System.Drawing.Color.Green
        Series3.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series3.LabelForeColor = System.Drawing.Color.Green
        Series3.LabelFormat = "#,##0.00"
        Series3.Legend = "Legend1"
        Series3.MarkerBorderColor = System.Drawing.Color.Green
        Series3.MarkerColor = System.Drawing.Color.Green
        Series3.MarkerImageTransparentColor = System.Drawing.Color.Transparent
        Series3.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series3.Name = "Series1"
        Series3.ShadowOffset = 1
        Series3.YValuesPerPoint = 6
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(602, 272)
        Me.Chart1.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(88, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 618)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCountdown
        '
        Me.lblCountdown.AutoSize = True
        Me.lblCountdown.BackColor = System.Drawing.Color.Transparent
        Me.lblCountdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCountdown.Location = New System.Drawing.Point(642, 592)
        Me.lblCountdown.Name = "lblCountdown"
        Me.lblCountdown.Size = New System.Drawing.Size(89, 16)
        Me.lblCountdown.TabIndex = 6
        Me.lblCountdown.Text = "Refresh 10:00"
        Me.lblCountdown.Visible = False
        '
        'Brefresh
        '
        Me.Brefresh.BackColor = System.Drawing.Color.Gray
        Me.Brefresh.FlatAppearance.BorderSize = 0
        Me.Brefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Brefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Brefresh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Brefresh.Image = Global.belroZo.My.Resources.Resources.refresh_circle_24
        Me.Brefresh.Location = New System.Drawing.Point(0, 0)
        Me.Brefresh.Name = "Brefresh"
        Me.Brefresh.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Brefresh.Size = New System.Drawing.Size(74, 40)
        Me.Brefresh.TabIndex = 15
        Me.Brefresh.Text = "15:00"
        Me.Brefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Brefresh.UseVisualStyleBackColor = False
        '
        'frmUCdashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Controls.Add(Me.Brefresh)
        Me.Controls.Add(Me.PanelChart)
        Me.Controls.Add(Me.PanelSaleCredit)
        Me.Controls.Add(Me.PanelSummary)
        Me.Controls.Add(Me.PanelTopSale)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PanelAllProduct)
        Me.Controls.Add(Me.lblCountdown)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmUCdashboard"
        Me.Size = New System.Drawing.Size(990, 618)
        Me.PanelTopSale.ResumeLayout(False)
        CType(Me.dgvTopSale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAllProduct.ResumeLayout(False)
        Me.PanelAllProduct.PerformLayout()
        Me.PanelSummary.ResumeLayout(False)
        Me.PanelSaleCredit.ResumeLayout(False)
        CType(Me.dgvSaleCredit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelChart.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelTopSale As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelAllProduct As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProductQty As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Bwarn2 As System.Windows.Forms.Button
    Friend WithEvents Bwarn1 As System.Windows.Forms.Button
    Friend WithEvents PanelSummary As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Ttype_total As System.Windows.Forms.Label
    Friend WithEvents Tcheque As System.Windows.Forms.Label
    Friend WithEvents Ttransfer As System.Windows.Forms.Label
    Friend WithEvents Tcredit As System.Windows.Forms.Label
    Friend WithEvents Tcash As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dgvTopSale As System.Windows.Forms.DataGridView
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PanelSaleCredit As System.Windows.Forms.Panel
    Friend WithEvents dgvSaleCredit As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tafterpaid As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelChart As System.Windows.Forms.Panel
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents dtpYearSelect As System.Windows.Forms.DateTimePicker
    Friend WithEvents CBchartType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTopic As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CBchartPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents Bchartfull As System.Windows.Forms.Button
    Friend WithEvents tmrCountdown As System.Windows.Forms.Timer
    Friend WithEvents lblCountdown As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BnoActive As System.Windows.Forms.Button
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Brefresh As System.Windows.Forms.Button

End Class
