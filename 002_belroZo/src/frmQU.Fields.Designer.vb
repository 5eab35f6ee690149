<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQU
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

    Friend WithEvents CMS_QU As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_pro_name As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tre1 As System.Windows.Forms.TextBox
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Tre2 As System.Windows.Forms.TextBox
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
    Friend WithEvents Tre3 As System.Windows.Forms.TextBox
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Badd_product As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvSale As System.Windows.Forms.DataGridView
    Friend WithEvents Tcus_fax As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Tcus_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Tcus_address2 As System.Windows.Forms.TextBox
    Friend WithEvents Tcus_address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BScus As System.Windows.Forms.Button
    Friend WithEvents Tcus_id As System.Windows.Forms.TextBox
    Friend WithEvents Tcus_name As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents dtpdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tterm As System.Windows.Forms.TextBox
    Friend WithEvents Bsearch_id As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_up As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_down As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_addrow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tcus_contact As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpterm As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Tsale_name As System.Windows.Forms.ComboBox
    Friend WithEvents Tcondition As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tstatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Bcopy As System.Windows.Forms.Button
    Friend WithEvents Tdis As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dis_type As System.Windows.Forms.ComboBox
    Friend WithEvents Tvat_rate As System.Windows.Forms.TextBox
    Friend WithEvents Tprice As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Cseq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Citem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cpricesum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RvatOut As System.Windows.Forms.RadioButton
    Friend WithEvents RvatIn As System.Windows.Forms.RadioButton
    Friend WithEvents Tsum_row As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tdis_del As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    Friend WithEvents Tvat As System.Windows.Forms.TextBox
    Friend WithEvents Tdis_rate As System.Windows.Forms.TextBox
    Friend WithEvents cbox_remark As System.Windows.Forms.CheckBox
    Friend WithEvents Bprint As System.Windows.Forms.Button
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents BcopyToSale As System.Windows.Forms.Button
    Friend WithEvents BshowPproduct As System.Windows.Forms.Button
    Friend WithEvents PanelUCproduct As System.Windows.Forms.Panel
End Class
