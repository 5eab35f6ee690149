<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductTransferRec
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
    Friend WithEvents Panel_loading As System.Windows.Forms.Panel
    Friend WithEvents Panel_loading0 As System.Windows.Forms.Panel
    Friend WithEvents loading_msg As System.Windows.Forms.Label
    Friend WithEvents PproductBranch As System.Windows.Forms.Panel
    Friend WithEvents dgvProductBranch As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSNbranch As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Psn_branch As System.Windows.Forms.Panel
    Friend WithEvents LtopicPanelSerial As System.Windows.Forms.Label
    Friend WithEvents Bclose_Psn_branch As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_trans_status As System.Windows.Forms.Label
    Friend WithEvents lbl_branch_db As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_sum_qty_unit As System.Windows.Forms.Label
    Friend WithEvents lbl_sum_cost As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_sum_price As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl_sum_qty As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents lbl_trans_user_receive As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbl_trans_user As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbl_trans_date As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_trans_date_receive As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_shop_address As System.Windows.Forms.Label
    Friend WithEvents lbl_shop_name As System.Windows.Forms.Label
    Friend WithEvents BsaveReceive As System.Windows.Forms.Button
    Friend WithEvents PaddType As System.Windows.Forms.Panel
    Friend WithEvents BaddTypeOrg As System.Windows.Forms.Button
    Friend WithEvents lbl_panel_topic1 As System.Windows.Forms.Label
    Friend WithEvents PaddTypeList As System.Windows.Forms.Panel
    Friend WithEvents BclosePaddType As System.Windows.Forms.Button
    Friend WithEvents PaddProduct As System.Windows.Forms.Panel
    Friend WithEvents BclosePaddProduct As System.Windows.Forms.Button
    Friend WithEvents PaddProductList As System.Windows.Forms.Panel
    Friend WithEvents lbl_panel_topic2 As System.Windows.Forms.Label
    Friend WithEvents lbl_add_name As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_add_code As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BaddProduct As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_warning_topic As System.Windows.Forms.Label
    Friend WithEvents lbl_add_name_exists As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_serial_already As System.Windows.Forms.Label
    Friend WithEvents Ccode_branch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Csn_branch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cdel_branch As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Cidx_branch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_compare_code_sn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbl_warning_autocode As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents PtransferData As System.Windows.Forms.Panel
    Friend WithEvents Breject As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BclosePqty_lot_branch As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents popup_step3 As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents lbl_panel_topic3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TBbranch_no As System.Windows.Forms.TextBox
    Friend WithEvents LchangeProName As System.Windows.Forms.LinkLabel
    Friend WithEvents p_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_type_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_type_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_lot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_costsum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_price1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_price2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_price3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_price4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_pricesum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_warn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_warn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_sn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_multiple_lot As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents p_delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents p_idx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_lotid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_compare_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p_compare_type_id As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
