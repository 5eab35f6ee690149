<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockIn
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
    Friend WithEvents Tsend_id As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tsend_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BScom As System.Windows.Forms.Button
    Friend WithEvents Tcom_name As System.Windows.Forms.TextBox
    Friend WithEvents Tstock_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Tcom_id As System.Windows.Forms.TextBox
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Bdel As System.Windows.Forms.Button
    Friend WithEvents dgvData2 As System.Windows.Forms.DataGridView
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Badd_Row As System.Windows.Forms.Button
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Bsearch As System.Windows.Forms.Button
    Friend WithEvents Tre1 As System.Windows.Forms.TextBox
    Friend WithEvents Tre2 As System.Windows.Forms.TextBox
    Friend WithEvents Tre3 As System.Windows.Forms.TextBox
    Friend WithEvents CBbranch As System.Windows.Forms.ComboBox
    Friend WithEvents Raddress_branch As System.Windows.Forms.RadioButton
    Friend WithEvents Raddress_head As System.Windows.Forms.RadioButton
    Friend WithEvents Tbranch_name As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TTI As System.Windows.Forms.TextBox
    Friend WithEvents Tdis As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dis_type As System.Windows.Forms.ComboBox
    Friend WithEvents Tvat_rate As System.Windows.Forms.TextBox
    Friend WithEvents RvatOut As System.Windows.Forms.RadioButton
    Friend WithEvents RvatIn As System.Windows.Forms.RadioButton
    Friend WithEvents Tsum_row As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tdis_del As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ttotal As System.Windows.Forms.TextBox
    Friend WithEvents Tvat As System.Windows.Forms.TextBox
    Friend WithEvents Tdis_rate As System.Windows.Forms.TextBox
    Friend WithEvents Badd_PO As System.Windows.Forms.Button
    Friend WithEvents CMS_Data As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_pro_name As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbox_remark As System.Windows.Forms.CheckBox
    Friend WithEvents Bprint As System.Windows.Forms.Button
End Class
