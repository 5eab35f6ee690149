' Declares the controls and the shared state of frmDatashop, a Windows Forms form marked as
' designer-generated. The class is declared Partial, so any other declaration of frmDatashop is
' merged into this one class and can use every field here. The controls include text boxes and
' labels, a four-page tab control, radio buttons and check boxes, two serial ports, a print
' document with print and preview dialogs, and two track bars. Below them sit MySQL data-access
' objects, Boolean flags, an image and a path string. Every method of the class reads and writes
' these fields directly.
Imports MySql.Data.MySqlClient
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Net.Mail


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDatashop
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach each control and lets methods handle
    ''' its events with a Handles clause. Assigning a new object to one of these fields moves those
    ''' handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tname As System.Windows.Forms.TextBox
    Friend WithEvents Bedit As System.Windows.Forms.Button
    Friend WithEvents Towner As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tvat_no As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Taddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ttel As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tfax As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Twebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Temail As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Tregis As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tvat_rate As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Bcancel As System.Windows.Forms.Button
    Friend WithEvents Ccopy_type As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Taddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Cprinter_list As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The tab control owns four TabPage fields. Which controls appear on which page depends on
    ''' where they are added as child controls, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven TBill_ text boxes share their suffixes with the seven LBill_ labels and with seven
    ''' of the nine Flag_ fields. Keep the sets in step when adding or renaming one.
    ''' </summary>
    Friend WithEvents TBill_QU As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TBill_TI As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TBill_BI As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TBill_IV As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TBill_RP As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TBill_PO As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TBill_SALE As System.Windows.Forms.TextBox
    Friend WithEvents Tbranch As System.Windows.Forms.TextBox
    Friend WithEvents Raddress_branch As System.Windows.Forms.RadioButton
    Friend WithEvents Raddress_head As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Cprint_preview As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons are mutually exclusive only among siblings in the same parent container. Which
    ''' of these options switch each other off therefore depends on the GroupBox or panel each is
    ''' placed in.
    ''' </summary>
    Friend WithEvents Rslip80 As System.Windows.Forms.RadioButton
    Friend WithEvents Rslip58 As System.Windows.Forms.RadioButton
    Friend WithEvents Rpaper3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rpaper2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rpaper1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBill_PO As System.Windows.Forms.Label
    Friend WithEvents LBill_QU As System.Windows.Forms.Label
    Friend WithEvents LBill_BI As System.Windows.Forms.Label
    Friend WithEvents LBill_RP As System.Windows.Forms.Label
    Friend WithEvents LBill_SALE As System.Windows.Forms.Label
    Friend WithEvents LBill_TI As System.Windows.Forms.Label
    Friend WithEvents LBill_IV As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Tfooter As System.Windows.Forms.TextBox
    Friend WithEvents LRemoveLogo As System.Windows.Forms.LinkLabel
    Friend WithEvents CusbPortName As System.Windows.Forms.ComboBox
    Friend WithEvents Rusbport As System.Windows.Forms.RadioButton
    Friend WithEvents Lsave_CashDrawer As System.Windows.Forms.LinkLabel
    Friend WithEvents LPrintTest80 As System.Windows.Forms.LinkLabel
    Friend WithEvents LPrintTest58 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Only one open SerialPort object can hold a given port at a time. Opening a port that is
    ''' already open elsewhere throws, so this port and SerialPortCusDisplay below must name
    ''' different ports if both are open together.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' PrnDoc raises PrintPage once per page while printing or previewing. PrnDlg and PrnPreDlg act
    ''' on whatever PrintDocument is assigned to their Document property.
    ''' </summary>
    Friend WithEvents PrnDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrnDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents PrnPreDlg As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PtestPrintSlip As System.Windows.Forms.Panel
    Friend WithEvents TrightMargin As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents PprintSlip As System.Windows.Forms.Panel
    Friend WithEvents THeadBillReceipt As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblValueRight As System.Windows.Forms.Label
    Friend WithEvents lblValueLeft As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value must stay between its Minimum and Maximum, and setting it outside that
    ''' range throws ArgumentOutOfRangeException. The lblValue labels beside them hold only what
    ''' code writes to them.
    ''' </summary>
    Friend WithEvents TrackBarRight As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarLeft As System.Windows.Forms.TrackBar
    Friend WithEvents GBOXcusdisplay As System.Windows.Forms.GroupBox
    Friend WithEvents RCusDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents RnoCusDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RusbPortCusDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents CusbPortNameCusDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents LtestCusDisplay As System.Windows.Forms.LinkLabel
    Friend WithEvents RcomPortCusDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents CcomPortNameCusDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents SerialPortCusDisplay As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Class-level Dim makes these Private fields shared by all the form's methods. Conn and Cmd
    ''' are created with the form, while da, ds, dt, Tr and Dr stay Nothing until assigned, so using
    ''' them earlier throws NullReferenceException.
    ''' </summary>
    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    Dim da As MySqlDataAdapter
    Dim ds As DataSet
    Dim dt As DataTable
    ''' <summary>
    ''' A MySqlTransaction is bound to the connection that began it. Commands meant to run inside it
    ''' must use that same connection and have their Transaction set to it.
    ''' </summary>
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' A MySqlConnection allows only one open data reader at a time, so Dr must be closed before
    ''' Cmd runs another query on Conn.
    ''' </summary>
    Dim Dr As MySqlDataReader
    ''' <summary>
    ''' All flags start False and keep their values between method calls for as long as the form
    ''' lives.
    ''' </summary>
    Dim Flag_SALE, Flag_PO, Flag_RP, Flag_IV, Flag_TI, Flag_BI, Flag_QU, Flag_TIIV, Flag_TIIVBI As Boolean
    Dim img As System.Drawing.Image
    ''' <summary>
    ''' Starts as Nothing, so calling String methods on it before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Dim source_logo_path As String

End Class
