<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPO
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

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Bsearch_id As System.Windows.Forms.Button
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Torder_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents BScom As System.Windows.Forms.Button
    Friend WithEvents Tcom_id As System.Windows.Forms.TextBox
    Friend WithEvents Tcom_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tcom_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tcom_address2 As System.Windows.Forms.TextBox
    Friend WithEvents Tcom_address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tsend_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tcom_fax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tcondition As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgvSale As System.Windows.Forms.DataGridView
    Friend WithEvents Badd_Row As System.Windows.Forms.Button
    Friend WithEvents CMS_PO As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_pro_name As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Tre1 As System.Windows.Forms.TextBox
    Friend WithEvents Tre2 As System.Windows.Forms.TextBox
    Friend WithEvents Tre3 As System.Windows.Forms.TextBox
    Friend WithEvents dgvSale2 As System.Windows.Forms.DataGridView
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Tcredit_day As System.Windows.Forms.ComboBox
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Bcopy As System.Windows.Forms.Button
    Friend WithEvents Tbranch_name As System.Windows.Forms.TextBox
    Friend WithEvents Raddress_branch As System.Windows.Forms.RadioButton
    Friend WithEvents Raddress_head As System.Windows.Forms.RadioButton
    Friend WithEvents CBbranch As System.Windows.Forms.ComboBox
    Friend WithEvents Tdis As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dis_type As System.Windows.Forms.ComboBox
    Friend WithEvents Tvat_rate As System.Windows.Forms.TextBox
    Friend WithEvents RvatOut As System.Windows.Forms.RadioButton
    Friend WithEvents RvatIn As System.Windows.Forms.RadioButton
    Friend WithEvents Tsum_row As System.Windows.Forms.TextBox
    Friend WithEvents Ccode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ctype_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cunit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ccostsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tdis_del As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    Friend WithEvents Tvat As System.Windows.Forms.TextBox
    Friend WithEvents Tdis_rate As System.Windows.Forms.TextBox
    Friend WithEvents cbox_remark As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Bprint As System.Windows.Forms.Button
    Friend WithEvents BshowPproduct As System.Windows.Forms.Button
    Friend WithEvents PanelUCproduct As System.Windows.Forms.Panel
End Class
