<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSale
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

    Friend WithEvents Tcus_id As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tcus_name As System.Windows.Forms.TextBox
    Friend WithEvents BScus As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tuser As System.Windows.Forms.TextBox
    Friend WithEvents Rcash As System.Windows.Forms.RadioButton
    Friend WithEvents Rcredit As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tcredit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ttime As System.Windows.Forms.TextBox
    Friend WithEvents dgvSale As System.Windows.Forms.DataGridView
    Friend WithEvents Tbarcode As System.Windows.Forms.TextBox
    Friend WithEvents Bbrowse_pro As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CMS_sale As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_price1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_price2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_price As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_price3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_price4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tprice As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tdis_rate As System.Windows.Forms.TextBox
    Friend WithEvents Tvat As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    Friend WithEvents Tdis_del As System.Windows.Forms.TextBox
    Friend WithEvents Bopen As System.Windows.Forms.Button
    Friend WithEvents Bclose As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Bcal As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tsum_row As System.Windows.Forms.TextBox
    Friend WithEvents dgvSale2 As System.Windows.Forms.DataGridView
    Friend WithEvents RvatOut As System.Windows.Forms.RadioButton
    Friend WithEvents RvatIn As System.Windows.Forms.RadioButton
    Friend WithEvents Tvat_rate As System.Windows.Forms.TextBox
    Friend WithEvents CMS_pro_name As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CMS_serial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Tcus_tax_id As System.Windows.Forms.TextBox
    Friend WithEvents Tcus_fax As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Tcus_credit_day As System.Windows.Forms.TextBox
    Friend WithEvents Tcus_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Tcus_address2 As System.Windows.Forms.TextBox
    Friend WithEvents Tcus_address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cserial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cpricesum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Chave As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TTI As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TIV As System.Windows.Forms.TextBox
    Friend WithEvents dtpdue_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Rtransfer As System.Windows.Forms.RadioButton
    Friend WithEvents Rcheque As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cbox_remark As System.Windows.Forms.CheckBox
    Friend WithEvents Tre1 As System.Windows.Forms.TextBox
    Friend WithEvents Tre2 As System.Windows.Forms.TextBox
    Friend WithEvents Tre3 As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BbillBreakList As System.Windows.Forms.Button
    Friend WithEvents BbillBreak As System.Windows.Forms.Button
    Friend WithEvents dis_type As System.Windows.Forms.ComboBox
    Friend WithEvents Tdis As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PrnDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnPreDlg As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Pprint2 As System.Windows.Forms.Panel
    Friend WithEvents BprintTax As System.Windows.Forms.Button
    Friend WithEvents Ctopic_bill_vat As System.Windows.Forms.ComboBox
    Friend WithEvents Bclose_panel2 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Pprint1 As System.Windows.Forms.Panel
    Friend WithEvents bttnprintSend As System.Windows.Forms.Button
    Friend WithEvents bttnprintReceipt As System.Windows.Forms.Button
    Friend WithEvents Bopen_Panel2 As System.Windows.Forms.Button
    Friend WithEvents Lsave_vat As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LproductPrice As System.Windows.Forms.Label
    Friend WithEvents LproductName As System.Windows.Forms.Label
    Friend WithEvents BSerial_input As System.Windows.Forms.Button
    Friend WithEvents BopenCashD As System.Windows.Forms.Button
End Class
