<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    Friend WithEvents MENUBAR_QU As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENU_QU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MENU_INVbill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENUBAR_INVbill As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENU_ReturnData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_POData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_QUData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_StockLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_INVbillData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_CancelData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_StockIn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_StockInData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_ChequeData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_TaxInvBuy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_BestSale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_BankCompany As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Product As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_ProductType As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_Salelist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_Summary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Barcode2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_ClearData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Chart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_summary As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_StockLog2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerCheckConn As System.Windows.Forms.Timer
    Friend WithEvents MENU_DatashopBranch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_BuySoftware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_StockLogTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents bttn_colorbar As System.Windows.Forms.Button
    Friend WithEvents bttn_exit As System.Windows.Forms.Button
    Friend WithEvents bttn_summary As System.Windows.Forms.Button
    Friend WithEvents bttn_Barcode As System.Windows.Forms.Button
    Friend WithEvents bttn_Credit As System.Windows.Forms.Button
    Friend WithEvents STimer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ldate As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LSuser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LSdate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LStime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents MENUBAR_sale As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_product As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_PO As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_stockin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_salelist As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_saledata As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_Credit As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_Barcode As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENUBAR_cus As System.Windows.Forms.ToolStripButton
    Friend WithEvents MENUBAR_exit As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MENU1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Customer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Company As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Sale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_PO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Credit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Cancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Return As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_TaxInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Datashop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Employee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_DBaddress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_Register As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MENU_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MENU_About As System.Windows.Forms.ToolStripMenuItem
End Class
