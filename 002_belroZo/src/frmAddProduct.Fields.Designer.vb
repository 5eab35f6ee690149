<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddProduct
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

    Friend WithEvents Pcode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LpriceA As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LpriceB As System.Windows.Forms.Label
    Friend WithEvents Cauto_code As System.Windows.Forms.CheckBox
    Friend WithEvents type_name As System.Windows.Forms.TextBox
    Friend WithEvents Pname1 As System.Windows.Forms.TextBox
    Friend WithEvents Pname2 As System.Windows.Forms.TextBox
    Friend WithEvents Pcost As System.Windows.Forms.TextBox
    Friend WithEvents Pprice1 As System.Windows.Forms.TextBox
    Friend WithEvents Pprice2 As System.Windows.Forms.TextBox
    Friend WithEvents Pwarn1 As System.Windows.Forms.TextBox
    Friend WithEvents Pwarn2 As System.Windows.Forms.TextBox
    Friend WithEvents BStype As System.Windows.Forms.Button
    Friend WithEvents Badd As System.Windows.Forms.Button
    Friend WithEvents Bcopy As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents Pqty As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents type_id As System.Windows.Forms.TextBox
    Friend WithEvents Lcodelen As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Punit As System.Windows.Forms.ComboBox
    Friend WithEvents Pprice4 As System.Windows.Forms.TextBox
    Friend WithEvents Pprice3 As System.Windows.Forms.TextBox
    Friend WithEvents LpriceD As System.Windows.Forms.Label
    Friend WithEvents LpriceC As System.Windows.Forms.Label
    Friend WithEvents Pprice As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Psn As System.Windows.Forms.CheckBox
    Friend WithEvents Tdis_cal1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Rproduct As System.Windows.Forms.RadioButton
    Friend WithEvents Rdiscount As System.Windows.Forms.RadioButton
    Friend WithEvents Pname_promo As System.Windows.Forms.TextBox
    Friend WithEvents Pcode_promo As System.Windows.Forms.TextBox
    Friend WithEvents BSpro_promo As System.Windows.Forms.Button
    Friend WithEvents Cmyproduct As System.Windows.Forms.CheckBox
    Friend WithEvents Tdis As System.Windows.Forms.TextBox
    Friend WithEvents dis_type As System.Windows.Forms.ComboBox
    Friend WithEvents Tdis_rate As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
