' Declares the controls of a Windows Forms window: a DataGridView for rows, a ToolStrip menu bar
' with buttons and drop-down items, a right-click ContextMenuStrip, a panel of radio buttons, text
' boxes and buttons, a message panel, and a second grid. Every field is Friend WithEvents, so code
' in the same assembly can reach the controls, and methods of this class can bind to their events
' with Handles clauses. Each field starts as Nothing. A Handles-bound handler only fires after a
' control is assigned to its field, because WithEvents re-attaches handlers on each assignment.
Partial Public Class frmProduct
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuToolBar As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Because this is WithEvents, assigning a new grid to this field moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents dgvData As System.Windows.Forms.DataGridView
    Friend WithEvents qty As System.Windows.Forms.Label
    ''' <summary>
    ''' The context-menu entries CMS_edit, CMS_del, CMS_addstock, CMS_product_data and CMS_PriceAll
    ''' are separate ToolStripMenuItem fields, so each can carry its own Click handler.
    ''' </summary>
    Friend WithEvents CMS_product As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CMS_edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMS_del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Pprice As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pcost As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Rtype, Rcode and Rqty are mutually exclusive only among radio buttons that share the same
    ''' parent control, so their container decides which of them switch each other off.
    ''' </summary>
    Friend WithEvents SearchBar As System.Windows.Forms.Panel
    Friend WithEvents Pcode As System.Windows.Forms.TextBox
    Friend WithEvents Rtype As System.Windows.Forms.RadioButton
    Friend WithEvents Rcode As System.Windows.Forms.RadioButton
    Friend WithEvents type_id As System.Windows.Forms.TextBox
    Friend WithEvents BStype As System.Windows.Forms.Button
    Friend WithEvents type_name As System.Windows.Forms.TextBox
    Friend WithEvents Bsearch As System.Windows.Forms.Button
    Friend WithEvents Rqty As System.Windows.Forms.RadioButton
    Friend WithEvents Tqty As System.Windows.Forms.TextBox
    Friend WithEvents CMS_addstock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ccomp As System.Windows.Forms.ComboBox
    Friend WithEvents Bwarn1 As System.Windows.Forms.Button
    Friend WithEvents Bwarn2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MENUBAR_addproduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_protype As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Pmsg is a Panel, Lmsg a Label and BclosePmsg a Button.
    ''' </summary>
    Friend WithEvents Pmsg As System.Windows.Forms.Panel
    Friend WithEvents Lmsg As System.Windows.Forms.Label
    Friend WithEvents BclosePmsg As System.Windows.Forms.Button
    Friend WithEvents CMS_product_data As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MENUBAR_listtype As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MENUBAR_list_date As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_stock_log As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CMS_PriceAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_stock_warn1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_stock_warn2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_NoActive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_ProTimeSale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_ProductAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_Promo_InDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_Promo_OutDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents what_search As System.Windows.Forms.Label
    ''' <summary>
    ''' A second grid, separate from dgvData, so each keeps its own columns, data source and
    ''' selection.
    ''' </summary>
    Friend WithEvents dgvList_type As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
