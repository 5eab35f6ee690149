' Enters a new product or edits an existing one in the MySQL product table, with its promotion row
' and, for a new product, its first stocklog lot. Flag_Product, as it stands when the form loads,
' picks the mode: False inserts and True updates the row matching Pcode. enable_txt and
' disable_txt open or lock the fields to match that mode. Bsave_Click validates the input, then
' writes the product, then the promotion, then (new products only) the stock, each in its own
' transaction on the form's one connection. A single shared command, reader and transaction field
' serve every query, so each method resets the parameters and closes its reader before the next
' runs. Handlers on the text boxes format money and quantities, compute discounts and unit cost,
' and keep dependent fields such as the free product and the code-length warning in step.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Drawing

Partial Public Class frmAddProduct
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tpromo_qty As System.Windows.Forms.TextBox
    Friend WithEvents Tbuy_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Cpromotion As System.Windows.Forms.CheckBox
    Friend WithEvents Tdiscount_buy_qty As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Lprice_copy As System.Windows.Forms.LinkLabel
    Friend WithEvents Ldis_cal1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ldis_cal4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ldis_cal3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Ldis_cal2 As System.Windows.Forms.LinkLabel
    Friend WithEvents BsplitUnit As System.Windows.Forms.Button
    ''' <summary>
    ''' PsplitUnit holds the split-unit calculator: TcostPacket and TqtySplit feed TcostSplit, Bok
    ''' copies the result into Pcost, and BClosePsplitUnit hides the panel.
    ''' </summary>
    Friend WithEvents PsplitUnit As System.Windows.Forms.Panel
    Friend WithEvents TcostSplit As System.Windows.Forms.TextBox
    Friend WithEvents TqtySplit As System.Windows.Forms.TextBox
    Friend WithEvents TcostPacket As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents BClosePsplitUnit As System.Windows.Forms.Button
    Friend WithEvents Bok As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the normal price less the per-unit discount, set by cal_discount and show_Select_Pro;
    ''' no save reads it.
    ''' </summary>
    Friend WithEvents Tdiscount_unit_net As System.Windows.Forms.TextBox
    Friend WithEvents lblTopicFrm As System.Windows.Forms.Label

    ''' <summary>
    ''' Disposing this form also disposes frmBackground, the backdrop shown in Load.
    ''' </summary>
    Private Sub frmAddProduct_Disposed(sender As System.Object, e As System.EventArgs) Handles Me.Disposed
        frmBackground.Dispose()
    End Sub
    Private Sub frmAddProduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resetting the mode means the next opening starts in new-product mode unless Flag_Product
        ' is set True again. Closing the connection is best-effort, and its errors are ignored.
        Flag_Product = False
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
            End With
        Catch ex As Exception
        End Try
        frmBackground.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the form's connection afresh, closing it first if it is open. Errors are swallowed, so
    ''' callers check Conn.State afterwards, as Bsave_Click does.
    ''' </summary>
    Sub db_conn_now()
        Try
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With

        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmAddProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus on from Pcode raises Pcode_LostFocus, which trims the code, before the form
        ' closes.
        If Pcode.Focus() = True Then
            Pname1.Focus()
        End If

    End Sub

    Private Sub frmAddProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A connection left open is closed and reopened with strconn, so the form starts with
            ' a fresh one. A failure is reported, but the form still loads.
            With Conn
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try
        ' True opens the fields for editing; False leaves them locked until Badd or Bcopy starts a
        ' new product.
        If Flag_Product = True Then
            enable_txt()
        Else
            disable_txt()
        End If

        Me.Text = program_name
        ' The four price-level captions come from entries 1 to 4 of PriceLevel.
        LpriceA.Text = PriceLevel(1)
        LpriceB.Text = PriceLevel(2)
        LpriceC.Text = PriceLevel(3)
        LpriceD.Text = PriceLevel(4)

        ' DisType(0) is selected first; cal_discount treats that entry as a percent and any other
        ' entry as an amount.
        dis_type.Items.AddRange(DisType)
        dis_type.Text = DisType(0)

        ' frmBackground is shown behind this form and disposed when this form closes, and TopMost keeps
        ' this form above it.
        frmBackground.Show()
        Me.TopMost = True

    End Sub

    Private Sub BStype_Click(sender As Object, e As System.EventArgs) Handles BStype.Click
        ' Before frmProductType opens on top, exactly one of the three Type_to_ flags is True: the
        ' one for this form.
        Type_to_AddProduct = True
        Type_to_Product = False
        Type_to_ProductPromo = False
        frmProductType.Show()
        frmProductType.TopMost = True
    End Sub

    Private Sub Bsave_Click(sender As Object, e As System.EventArgs) Handles Bsave.Click
        ' The connection is reopened before each save; if that fails, nothing is written.
        Call db_conn_now()
        If Conn.State <> ConnectionState.Open Then
            MsgBox(dbconnect_error, MsgBoxStyle.Exclamation, msgbox_error)
            Exit Sub
        End If
        Dim strIN As String
        Dim strEDIT As String

        ' Validation stops at the first failure: an empty code, then (for a new typed code) a
        ' length equal to len_id_code, which is kept for automatic codes, then a missing type_id.
        If Me.Pcode.Text.Trim.Length = 0 Then
            MsgBox("กรุณาใส่รหัสสินค้า", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        ElseIf Cauto_code.Checked = False And Flag_Product = False Then
            If Me.Pcode.Text.Trim.Length = len_id_code Then
                Lcodelen.Visible = True
                Lcodelen.Text = "รหัสสินค้าที่กำหนดเองต้องมีความยาวไม่เท่ากับ 7 ตัวอักษร"
                Exit Sub
            Else
                Lcodelen.Visible = False
            End If
        End If
        If type_id.Text = "" Then
            MsgBox("กรุณาใส่ประเภทสินค้า   ", MsgBoxStyle.Exclamation, msgbox_warning)
            Exit Sub
        End If
        ' Only a new product is checked for a duplicate code. Answering Yes loads the existing
        ' product into the form read-only, with Badd and Bcopy open and Bsave closed; No returns
        ' to the code box. Either way nothing is saved.
        If Flag_Product = False Then
            Call Check_Code_Already()
            If Code_Already = True Then
                If MsgBox("มีสินค้ารหัส: " & Pcode.Text & " อยู่ในระบบแล้ว ต้องการดูข้อมูลสินค้าหรือไม่?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, msgbox_warning) = MsgBoxResult.Yes Then
                    show_Select_Pro()
                    Badd.Enabled = True
                    Bcopy.Enabled = True
                    Bsave.Enabled = False
                    disable_txt()
                    Exit Sub
                Else
                    Pcode.Focus()
                    Exit Sub
                End If

            End If
        End If

        Try
            With Cmd
                ' The product row gets its own transaction. The promotion and stock writes after
                ' it use separate transactions, so a failure there leaves the committed product
                ' row in place.
                Tr = Conn.BeginTransaction()

                .CommandType = CommandType.Text

                If Flag_Product = False Then

                    ' Psn and Ppromotion go into the SQL as literal '1' or '0' taken from the
                    ' check boxes; every other value is a parameter.
                    strIN = "insert into product(Pcode, type_id, Pname1, Pname2, Pqty, Punit, Pcost, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Pwarn1, Pwarn2, Psn, Paddby, Pdate, Ptime, Ppromotion)"
                    strIN = strIN & "Values(@Pcode,"
                    strIN = strIN & "@type_id,"
                    strIN = strIN & "@Pname1,"
                    strIN = strIN & "@Pname2,"
                    strIN = strIN & "@Pqty,"
                    strIN = strIN & "@Punit,"
                    strIN = strIN & "@Pcost,"
                    strIN = strIN & "@Pprice,"
                    strIN = strIN & "@Pprice1,"
                    strIN = strIN & "@Pprice2,"
                    strIN = strIN & "@Pprice3,"
                    strIN = strIN & "@Pprice4,"
                    strIN = strIN & "@Pwarn1,"
                    strIN = strIN & "@Pwarn2,"
                    If Psn.Checked = True Then
                        strIN = strIN & "'1',"
                    Else
                        strIN = strIN & "'0',"
                    End If
                    strIN = strIN & "@Paddby,"
                    strIN = strIN & "@Pdate,"
                    strIN = strIN & "@Ptime,"

                    If Cpromotion.Checked = True Then
                        strIN = strIN & "'1')"
                    Else
                        strIN = strIN & "'0')"
                    End If
                    .CommandText = strIN

                Else
                    ' The update keys on Pcode and leaves Paddby, Pdate and Ptime as they were
                    ' first written.
                    strEDIT = "update product set type_id=@type_id,"
                    strEDIT = strEDIT & "Pname1=@Pname1,"
                    strEDIT = strEDIT & "Pname2=@Pname2,"
                    strEDIT = strEDIT & "Pqty=@Pqty,"
                    strEDIT = strEDIT & "Punit=@Punit,"
                    strEDIT = strEDIT & "Pcost=@Pcost,"
                    strEDIT = strEDIT & "Pprice=@Pprice,"
                    strEDIT = strEDIT & "Pprice1=@Pprice1,"
                    strEDIT = strEDIT & "Pprice2=@Pprice2,"
                    strEDIT = strEDIT & "Pprice3=@Pprice3,"
                    strEDIT = strEDIT & "Pprice4=@Pprice4,"
                    strEDIT = strEDIT & "Pwarn1=@Pwarn1,"
                    strEDIT = strEDIT & "Pwarn2=@Pwarn2,"
                    If Psn.Checked = True Then
                        strEDIT = strEDIT & "Psn='1',"
                    Else
                        strEDIT = strEDIT & "Psn='0',"
                    End If
                    If Cpromotion.Checked = True Then
                        strEDIT = strEDIT & "Ppromotion='1'Where Pcode=@Pcode"
                    Else
                        strEDIT = strEDIT & "Ppromotion='0'Where Pcode=@Pcode"
                    End If

                    .CommandText = strEDIT
                End If
                .Connection = Conn
                .Parameters.Clear()
                ' Both statements share these parameters. Prices pass through CommaCut, while
                ' Pqty, Pwarn1 and Pwarn2 go as their trimmed text.
                .Parameters.AddWithValue("@Pcode", Pcode.Text.Trim)
                .Parameters.AddWithValue("@type_id", type_id.Text.Trim)
                .Parameters.AddWithValue("@Pname1", Pname1.Text.Trim)
                .Parameters.AddWithValue("@Pname2", Pname2.Text.Trim)
                .Parameters.AddWithValue("@Pqty", Pqty.Text.Trim)
                .Parameters.AddWithValue("@Punit", Punit.Text.Trim)
                .Parameters.AddWithValue("@Pcost", CommaCut(Pcost.Text.Trim))
                .Parameters.AddWithValue("@Pprice", CommaCut(Pprice.Text.Trim))
                .Parameters.AddWithValue("@Pprice1", CommaCut(Pprice1.Text.Trim))
                .Parameters.AddWithValue("@Pprice2", CommaCut(Pprice2.Text.Trim))
                .Parameters.AddWithValue("@Pprice3", CommaCut(Pprice3.Text.Trim))
                .Parameters.AddWithValue("@Pprice4", CommaCut(Pprice4.Text.Trim))
                .Parameters.AddWithValue("@Pwarn1", Pwarn1.Text.Trim)
                .Parameters.AddWithValue("@Pwarn2", Pwarn2.Text.Trim)
                ' The add-by, date and time parameters exist only for an insert. The date is
                ' written as yyyy-MM-dd with the dten culture.
                If Flag_Product = False Then
                    .Parameters.AddWithValue("@Paddby", login_name)
                    .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                    .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                End If
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                ' After the commit, the buttons switch to the saved state before the follow-up
                ' writes run.
                Badd.Enabled = True
                Bcopy.Enabled = True
                Bsave.Enabled = False
                ' For a new product, save_promotion writes a promotion row whether or not
                ' Cpromotion is checked, and save_first_log then opens its stock. An edit rewrites
                ' the promotion row, or creates one, through edit_promotion.
                If Flag_Product = False Then

                    save_promotion() '--- save promotion price
                    save_first_log()

                Else
                    edit_promotion() '--- edit promotion price
                End If

                MsgBox("บันทึกข้อมูลสินค้าเสร็จสมบูรณ์", MsgBoxStyle.Information, msgbox_info)
                ' An open product list is refreshed by clicking its search button.
                If frmProduct.Visible Then frmProduct.Bsearch.PerformClick()
                ' Before the form closes, the mode is reset and the fields are locked, with cost
                ' and quantity back to read-only on the light yellow background.
                Flag_Product = False
                disable_txt()
                Pcost.ReadOnly = True
                Pqty.ReadOnly = True
                Pcost.BackColor = Color.FromArgb(255, 255, 192)
                Pqty.BackColor = Color.FromArgb(255, 255, 192)

                Close()


            End With

        Catch ex As Exception
            ' A failure in the product write rolls back through rollback_tr and shows the message;
            ' the form stays open with its input.
            rollback_tr(Tr)
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' One connection, command, transaction and reader per form serve every query here. Each method
    ''' sets the command's type, text, connection and parameters before use.
    ''' </summary>
    Dim Conn As New MySqlConnection
    Dim Cmd As New MySqlCommand
    Dim Tr As MySqlTransaction
    ''' <summary>
    ''' Each read closes Dr before the next command, since a MySqlConnection carries only one open
    ''' reader at a time.
    ''' </summary>
    Dim Dr As MySqlDataReader
    ''' <summary>
    ''' Set by Check_Code_Already and read right after it in Bsave_Click.
    ''' </summary>
    Dim Code_Already As Boolean

    ''' <summary>
    ''' The title label under the name other forms use for it.
    ''' </summary>
    Friend ReadOnly Property lblTopicform As System.Windows.Forms.Label
        Get
            Return lblTopicFrm
        End Get
    End Property
    ''' <summary>
    ''' Other forms colour this button with the rest of the form's buttons; the screen holds no
    ''' close button of this name, so it is a button of its own that is not on the form.
    ''' </summary>
    Friend WithEvents Bclose As New System.Windows.Forms.Button

    ''' <summary>
    ''' Opens the product fields for input. The code stays locked when an existing product is
    ''' edited, because the save matches the row on Pcode. The promotion fields open as far as
    ''' Cpromotion and the kind of promotion allow.
    ''' </summary>
    Sub enable_txt()
        ' With Cauto_code checked the code is generated, so the box stays locked even for a new
        ' product.
        Pcode.Enabled = Not Flag_Product And Not Cauto_code.Checked
        Cauto_code.Enabled = Not Flag_Product
        Pname1.Enabled = True
        Pname2.Enabled = True
        Pqty.Enabled = True
        Punit.Enabled = True
        Pcost.Enabled = True
        Pprice.Enabled = True
        Pprice1.Enabled = True
        Pprice2.Enabled = True
        Pprice3.Enabled = True
        Pprice4.Enabled = True
        Pwarn1.Enabled = True
        Pwarn2.Enabled = True
        Psn.Enabled = True
        BStype.Enabled = True
        BsplitUnit.Enabled = True
        Tdis_cal1.Enabled = True
        Cpromotion.Enabled = True
        ' BSpro_promo stays closed when Cmyproduct makes the product its own free gift, because
        ' then there is no other code to look up.
        dtpBegin.Enabled = Cpromotion.Checked
        dtpEnd.Enabled = Cpromotion.Checked
        Rdiscount.Enabled = Cpromotion.Checked
        Rproduct.Enabled = Cpromotion.Checked
        Tdiscount_buy_qty.Enabled = Cpromotion.Checked And Rdiscount.Checked
        Tdis_rate.Enabled = Cpromotion.Checked And Rdiscount.Checked
        dis_type.Enabled = Cpromotion.Checked And Rdiscount.Checked
        Tdis.Enabled = Cpromotion.Checked And Rdiscount.Checked
        Cmyproduct.Enabled = Cpromotion.Checked And Rproduct.Checked
        Pcode_promo.Enabled = Cpromotion.Checked And Rproduct.Checked
        Pname_promo.Enabled = Cpromotion.Checked And Rproduct.Checked
        BSpro_promo.Enabled = Cpromotion.Checked And Rproduct.Checked And Not Cmyproduct.Checked
        Tbuy_qty.Enabled = Cpromotion.Checked And Rproduct.Checked
        Tpromo_qty.Enabled = Cpromotion.Checked And Rproduct.Checked
    End Sub

    ''' <summary>
    ''' Locks every product and promotion field, as the form starts.
    ''' </summary>
    Sub disable_txt()
        Pcode.Enabled = False
        Cauto_code.Enabled = False
        Pname1.Enabled = False
        Pname2.Enabled = False
        Pqty.Enabled = False
        Punit.Enabled = False
        Pcost.Enabled = False
        Pprice.Enabled = False
        Pprice1.Enabled = False
        Pprice2.Enabled = False
        Pprice3.Enabled = False
        Pprice4.Enabled = False
        Pwarn1.Enabled = False
        Pwarn2.Enabled = False
        Psn.Enabled = False
        BStype.Enabled = False
        BsplitUnit.Enabled = False
        Tdis_cal1.Enabled = False
        Cpromotion.Enabled = False
        dtpBegin.Enabled = False
        dtpEnd.Enabled = False
        Rdiscount.Enabled = False
        Rproduct.Enabled = False
        Tdiscount_buy_qty.Enabled = False
        Tdis_rate.Enabled = False
        dis_type.Enabled = False
        Tdis.Enabled = False
        Cmyproduct.Enabled = False
        Pcode_promo.Enabled = False
        Pname_promo.Enabled = False
        BSpro_promo.Enabled = False
        Tbuy_qty.Enabled = False
        Tpromo_qty.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets Code_Already when a product with the code in Pcode is in the table. A failed lookup
    ''' counts as found, so nothing is saved over an unknown state.
    ''' </summary>
    Sub Check_Code_Already()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pcode From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", Pcode.Text.Trim)
                Dr = .ExecuteReader
                ' Any matching row means the code is taken. The code is trimmed here just as it is
                ' in the save.
                Code_Already = Dr.HasRows
                Dr.Close()
            End With
        Catch ex As Exception
            Code_Already = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the form with the product whose code is in Pcode: its row, its stock balance from
    ''' stocklog, its type, and its promotion row.
    ''' </summary>
    Sub show_Select_Pro()
        Try
            Dim dt As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Quantity is the sum of Pqty_balance over all of the product's stocklog lots, or
                ' 0 when it has none. The LEFT JOIN keeps a product whose type row is gone, giving
                ' it an empty type name.
                .CommandText = "SELECT p.Pcode, p.type_id, pt.type_name, p.Pname1, p.Pname2, IFNULL((SELECT SUM(sl.Pqty_balance) FROM stocklog sl WHERE sl.Pcode = p.Pcode), 0) AS Pqty_balance, p.Punit, p.Pcost, p.Pprice, p.Pprice1, p.Pprice2, p.Pprice3, p.Pprice4, p.Pwarn1, p.Pwarn2, p.Psn, p.Ppromotion " &
                               "FROM product p LEFT JOIN producttype pt ON p.type_id = pt.type_id WHERE p.Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", Pcode.Text.Trim)
                Dr = .ExecuteReader
                dt.Load(Dr)
                Dr.Close()
            End With
            ' When no product row is found, the form is left as it was.
            If dt.Rows.Count < 1 Then Exit Sub
            With dt.Rows(0)
                type_id.Text = .Item("type_id").ToString
                type_name.Text = .Item("type_name").ToString
                Pname1.Text = .Item("Pname1").ToString
                Pname2.Text = .Item("Pname2").ToString
                Pqty.Text = .Item("Pqty_balance").ToString
                Punit.Text = .Item("Punit").ToString
                ' Money columns go through Val and are shown with thousands commas and two
                ' decimals, so 1234.5 shows as 1,234.50.
                Pcost.Text = Val(.Item("Pcost")).ToString("#,##0.00")
                Pprice.Text = Val(.Item("Pprice")).ToString("#,##0.00")
                Pprice1.Text = Val(.Item("Pprice1")).ToString("#,##0.00")
                Pprice2.Text = Val(.Item("Pprice2")).ToString("#,##0.00")
                Pprice3.Text = Val(.Item("Pprice3")).ToString("#,##0.00")
                Pprice4.Text = Val(.Item("Pprice4")).ToString("#,##0.00")
                Pwarn1.Text = .Item("Pwarn1").ToString
                Pwarn2.Text = .Item("Pwarn2").ToString
                ' A flag column counts as set only when its text is exactly 1.
                Psn.Checked = (.Item("Psn").ToString = "1")
                Cpromotion.Checked = (.Item("Ppromotion").ToString = "1")
            End With

            Dim dtp As New DataTable
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' The free product is joined back to product to get its name; a missing free
                ' product gives an empty name.
                .CommandText = "SELECT pr.PdateBegin, pr.PdateEnd, pr.Pdiscount, pr.Pdis_rate, pr.Pdis_type, pr.Pdis, pr.Pproduct, pr.Pmyproduct, pr.Pprocode, pp.Pname1, pr.Pbuy_qty, pr.Ppromo_qty " &
                               "FROM promotion pr LEFT JOIN product pp ON pr.Pprocode = pp.Pcode WHERE pr.Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", Pcode.Text.Trim)
                Dr = .ExecuteReader
                dtp.Load(Dr)
                Dr.Close()
            End With
            ' A product without a promotion row keeps whatever the promotion fields already held.
            If dtp.Rows.Count < 1 Then Exit Sub
            With dtp.Rows(0)
                ' CDate throws on a NULL date, which lands in the catch and skips the rest of the
                ' fill.
                dtpBegin.Value = CDate(.Item("PdateBegin"))
                dtpEnd.Value = CDate(.Item("PdateEnd"))
                Rdiscount.Checked = (.Item("Pdiscount").ToString = "1")
                Rproduct.Checked = (.Item("Pproduct").ToString = "1")
                Tdis_rate.Text = Val(.Item("Pdis_rate")).ToString("#,##0.00")
                dis_type.Text = .Item("Pdis_type").ToString
                Tdis.Text = Val(.Item("Pdis")).ToString("#,##0.00")
                ' The net price is the normal price just filled in minus the stored discount:
                ' 200.00 less 20 gives 180.00.
                Tdiscount_unit_net.Text = (Val(CommaCut(Pprice.Text)) - Val(.Item("Pdis"))).ToString("#,##0.00")
                Cmyproduct.Checked = (.Item("Pmyproduct").ToString = "1")
                Pcode_promo.Text = .Item("Pprocode").ToString
                Pname_promo.Text = .Item("Pname1").ToString
                ' One buying quantity serves both kinds of promotion.
                If Rdiscount.Checked Then Tdiscount_buy_qty.Text = .Item("Pbuy_qty").ToString Else Tbuy_qty.Text = .Item("Pbuy_qty").ToString
                Tpromo_qty.Text = .Item("Ppromo_qty").ToString
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the product's promotion row from the promotion fields, in its own transaction. The
    ''' buying quantity comes from the box of the kind chosen.
    ''' </summary>
    Sub save_promotion()
        Try
            With Cmd
                ' Runs after the product transaction has committed, so it opens a fresh
                ' transaction on the same connection.
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .CommandText = "insert into promotion(Pcode, PdateBegin, PdateEnd, Pdiscount, Pdis_rate, Pdis_type, Pdis, Pproduct, Pmyproduct, Pprocode, Pbuy_qty, Ppromo_qty) " &
                               "Values(@Pcode, @PdateBegin, @PdateEnd, @Pdiscount, @Pdis_rate, @Pdis_type, @Pdis, @Pproduct, @Pmyproduct, @Pprocode, @Pbuy_qty, @Ppromo_qty)"
                .Connection = Conn
                ' The same parameter set serves the update in edit_promotion.
                add_promotion_parameters()
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
            End With
        Catch ex As Exception
            ' A failure rolls back only the promotion; the product row stays saved.
            rollback_tr(Tr)
            MsgBox("บันทึกโปรโมชั่นสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the product's promotion row; a product that has none gets one.
    ''' </summary>
    Sub edit_promotion()
        Dim n_row As Integer
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                .CommandText = "update promotion set PdateBegin=@PdateBegin, PdateEnd=@PdateEnd, Pdiscount=@Pdiscount, Pdis_rate=@Pdis_rate, Pdis_type=@Pdis_type, Pdis=@Pdis, " &
                               "Pproduct=@Pproduct, Pmyproduct=@Pmyproduct, Pprocode=@Pprocode, Pbuy_qty=@Pbuy_qty, Ppromo_qty=@Ppromo_qty Where Pcode=@Pcode"
                .Connection = Conn
                add_promotion_parameters()
                .Transaction = Tr
                ' n_row is the count the server reports for the update.
                n_row = .ExecuteNonQuery()
                Tr.Commit()
            End With
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox("แก้ไขโปรโมชั่นสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
            ' After a failed update, no insert is tried.
            Exit Sub
        End Try
        ' When the update reports no row, save_promotion inserts one with the same values in a new
        ' transaction.
        If n_row = 0 Then save_promotion()
    End Sub

    ''' <summary>
    ''' Clears and refills the shared command's parameters. The promotion fields are written as they
    ''' stand, even when Cpromotion is unchecked. Flags go as '1' or '0' text, and numbers go
    ''' through Val after CommaCut, so an empty box gives 0.
    ''' </summary>
    Private Sub add_promotion_parameters()
        With Cmd.Parameters
            .Clear()
            .AddWithValue("@Pcode", Pcode.Text.Trim)
            .AddWithValue("@PdateBegin", dtpBegin.Value.Date.ToString("yyyy-MM-dd", dten))
            .AddWithValue("@PdateEnd", dtpEnd.Value.Date.ToString("yyyy-MM-dd", dten))
            .AddWithValue("@Pdiscount", If(Rdiscount.Checked, "1", "0"))
            .AddWithValue("@Pdis_rate", Val(CommaCut(Tdis_rate.Text)))
            .AddWithValue("@Pdis_type", dis_type.Text)
            .AddWithValue("@Pdis", Val(CommaCut(Tdis.Text)))
            .AddWithValue("@Pproduct", If(Rproduct.Checked, "1", "0"))
            .AddWithValue("@Pmyproduct", If(Cmyproduct.Checked, "1", "0"))
            .AddWithValue("@Pprocode", Pcode_promo.Text.Trim)
            ' Reads Tdiscount_buy_qty for a discount and Tbuy_qty otherwise, matching how
            ' show_Select_Pro splits the stored value between the two boxes.
            .AddWithValue("@Pbuy_qty", Val(CommaCut(If(Rdiscount.Checked, Tdiscount_buy_qty.Text, Tbuy_qty.Text))))
            .AddWithValue("@Ppromo_qty", Val(CommaCut(Tpromo_qty.Text)))
        End With
    End Sub

    ''' <summary>
    ''' Opens the new product's stock in stocklog: lot 00001 with the quantity and cost entered,
    ''' all of it still in stock.
    ''' </summary>
    Sub save_first_log()
        Try
            With Cmd
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                ' The one @Pqty value fills both the in column and the balance column; Pstatus
                ' starts as '0'.
                .CommandText = "insert into stocklog(Pcode,Plot_id,Pqty_in,Pcost,Pqty_balance,Paddby,Pdate,Ptime,Pstatus) " &
                               "Values(@Pcode,'00001',@Pqty,@Pcost,@Pqty,@Paddby,@Pdate,@Ptime,'0')"
                .Connection = Conn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Pcode", Pcode.Text.Trim)
                .Parameters.AddWithValue("@Pqty", Val(CommaCut(Pqty.Text)))
                .Parameters.AddWithValue("@Pcost", Val(CommaCut(Pcost.Text)))
                .Parameters.AddWithValue("@Paddby", login_name)
                .Parameters.AddWithValue("@Pdate", Now.Date.ToString("yyyy-MM-dd", dten))
                .Parameters.AddWithValue("@Ptime", Now.ToShortTimeString)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
            End With
        Catch ex As Exception
            ' A failure here leaves the product and promotion rows saved without a stock lot.
            rollback_tr(Tr)
            MsgBox("บันทึกสต๊อกสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the product of the code for editing (Flag_Product True): its fields filled and open,
    ''' the cost open too; the quantity stays the stock of its lots. Badd and Bcopy still start a
    ''' new product from here.
    ''' </summary>
    Friend Sub edit_product(ByVal code As String)
        ' The code box must hold the code first, because show_Select_Pro reads Pcode.
        Pcode.Text = code
        show_Select_Pro()
        enable_txt()
        Pcost.ReadOnly = False
        Pcost.BackColor = Color.White
        Bsave.Enabled = True
        Badd.Enabled = True
        Bcopy.Enabled = True
    End Sub

    ''' <summary>
    ''' The next automatic code: the two-digit year and the running number after the highest code of
    ''' len_id_code characters, e.g. "2600043" after "2500042" (the number does not restart with
    ''' the year).
    ''' </summary>
    Function auto_code() As String
        ' n starts at 1, so the number becomes 00001 when no code has that length, the maximum is
        ' not numeric, or the query fails.
        Dim n As Integer = 1
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' MAX compares the five right-hand characters as text. Because they have a fixed
                ' width, all-digit values sort the same as numbers; any other value fails
                ' IsNumeric below.
                .CommandText = "SELECT MAX(RIGHT(Pcode,5)) FROM product where LENGTH(Pcode) = @len_id_code"
                .Parameters.AddWithValue("@len_id_code", len_id_code)
                Dim max_code As Object = .ExecuteScalar
                If Not IsDBNull(max_code) AndAlso IsNumeric(max_code) Then n = CInt(max_code) + 1
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        ' The number is padded to five digits after the two-digit year in dten. Above 99999 it
        ' keeps all its digits, so the code grows by one character.
        Return Now.Date.ToString("yy", dten) & n.ToString("00000")
    End Function

    ''' <summary>
    ''' Starts a new product from the fields as they stand (Flag_Product False): all open, cost and
    ''' quantity too; the code is the next automatic one or typed by the user.
    ''' </summary>
    Sub new_product()
        ' Badd and Bcopy stay closed until the save. set_code runs last, after enable_txt has
        ' opened Pcode, so focus can land in the code box.
        Flag_Product = False
        enable_txt()
        Pcost.ReadOnly = False
        Pqty.ReadOnly = False
        Pcost.BackColor = Color.White
        Pqty.BackColor = Color.White
        Bsave.Enabled = True
        Badd.Enabled = False
        Bcopy.Enabled = False
        set_code()
    End Sub

    ''' <summary>
    ''' The next automatic code, or an empty code box for the user to type in.
    ''' </summary>
    Sub set_code()
        If Cauto_code.Checked Then
            Pcode.Text = auto_code()
        Else
            Pcode.Clear()
            Pcode.Focus()
        End If
    End Sub

    Private Sub Badd_Click(sender As Object, e As EventArgs) Handles Badd.Click
        ' Every field is emptied: text boxes blank, money boxes 0.00, quantities 0, checks off,
        ' both dates today. Then a new product starts.
        For Each t As TextBox In New TextBox() {type_id, type_name, Pname1, Pname2, Pcode_promo, Pname_promo}
            t.Clear()
        Next
        Punit.Text = ""
        For Each t As TextBox In New TextBox() {Pcost, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Tdis_rate, Tdis, Tdiscount_unit_net}
            t.Text = "0.00"
        Next
        For Each t As TextBox In New TextBox() {Pqty, Pwarn1, Pwarn2, Tdiscount_buy_qty, Tbuy_qty, Tpromo_qty}
            t.Text = "0"
        Next
        Psn.Checked = False
        Cpromotion.Checked = False
        Rdiscount.Checked = False
        Rproduct.Checked = False
        Cmyproduct.Checked = False
        dtpBegin.Value = Now.Date
        dtpEnd.Value = Now.Date
        new_product()
    End Sub

    ''' <summary>
    ''' A new product with the fields of the one shown, under a new code and with no stock yet.
    ''' </summary>
    Private Sub Bcopy_Click(sender As Object, e As EventArgs) Handles Bcopy.Click
        ' Every other field, the promotion included, is kept and goes into the new row.
        Pqty.Text = "0"
        new_product()
    End Sub

    Private Sub Cauto_code_CheckedChanged(sender As Object, e As EventArgs) Handles Cauto_code.CheckedChanged
        ' The Enabled guard keeps changes made while the box is locked, as in edit mode, from
        ' regenerating the code.
        If Cauto_code.Enabled = False Then Exit Sub
        Pcode.Enabled = Not Cauto_code.Checked
        set_code()
    End Sub

    ''' <summary>
    ''' The promotion fields open as the promotion and its kind are chosen; a new promotion is a
    ''' discount until the user picks a free product.
    ''' </summary>
    Private Sub Cpromotion_CheckedChanged(sender As Object, e As EventArgs) Handles Cpromotion.CheckedChanged, Rdiscount.CheckedChanged, Rproduct.CheckedChanged
        ' One handler serves three controls. Checking Rdiscount here raises it again, which only
        ' runs enable_txt once more.
        If Cpromotion.Enabled = False Then Exit Sub
        ' Ticking Cpromotion with no kind chosen selects Rdiscount, which opens the discount
        ' fields.
        If Cpromotion.Checked And Not Rdiscount.Checked And Not Rproduct.Checked Then Rdiscount.Checked = True
        enable_txt()
    End Sub

    ''' <summary>
    ''' The free product is the product itself.
    ''' </summary>
    Private Sub Cmyproduct_CheckedChanged(sender As Object, e As EventArgs) Handles Cmyproduct.CheckedChanged
        ' The guard keeps loaded values intact when Cmyproduct changes while locked, as during
        ' show_Select_Pro's fill of a locked form.
        If Cmyproduct.Enabled = False Then Exit Sub
        If Cmyproduct.Checked Then
            Pcode_promo.Text = Pcode.Text.Trim
            Pname_promo.Text = Pname1.Text.Trim
        Else
            Pcode_promo.Clear()
            Pname_promo.Clear()
        End If
        enable_txt()
    End Sub

    ''' <summary>
    ''' The free product is another product, found by its code.
    ''' </summary>
    Private Sub BSpro_promo_Click(sender As Object, e As EventArgs) Handles BSpro_promo.Click
        ' An empty or cancelled entry does nothing.
        Dim code As String = InputBox("ใส่รหัสสินค้าสมนาคุณ", msgbox_info).Trim
        If code = "" Then Exit Sub
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select Pname1 From product where Pcode=@Pcode"
                .Parameters.AddWithValue("@Pcode", code)
                Dim name As Object = .ExecuteScalar
                ' ExecuteScalar gives Nothing when no row matches; a NULL name would come back as
                ' DBNull and show as empty.
                If name Is Nothing Then
                    MsgBox("ไม่มีรหัสสินค้า : " & code & " อยู่ในระบบ", MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End If
                Pcode_promo.Text = code
                Pname_promo.Text = name.ToString
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' The discount of one unit: a percent of the normal price or an amount in baht, as dis_type
    ''' says; the net price is what is left of the normal price.
    ''' </summary>
    Sub cal_discount()
        Dim price As Double = Val(CommaCut(Pprice.Text))
        Dim rate As Double = Val(CommaCut(Tdis_rate.Text))
        Dim dis As Double = rate
        ' With price 200 and rate 10, the percent kind gives a discount of 20.00 and a net price
        ' of 180.00. Any other kind takes 10 as the amount, giving a net price of 190.00.
        If dis_type.Text = DisType(0) Then dis = price * rate / 100
        Tdis.Text = dis.ToString("#,##0.00")
        Tdiscount_unit_net.Text = (price - dis).ToString("#,##0.00")
    End Sub

    Private Sub dis_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles dis_type.SelectedIndexChanged
        ' Changing the kind reruns the calculation with the same rate, so 10 becomes either 10
        ' percent or 10 baht.
        cal_discount()
    End Sub

    ''' <summary>
    ''' Money boxes are typed without thousands commas and shown with them; an empty value is
    ''' cleared on focus and comes back as 0.00.
    ''' </summary>
    Private Sub money_GotFocus(sender As Object, e As EventArgs) Handles Pcost.GotFocus, Pprice.GotFocus, Pprice1.GotFocus, Pprice2.GotFocus, Pprice3.GotFocus, Pprice4.GotFocus, Tdis_rate.GotFocus, TcostPacket.GotFocus
        Dim t As TextBox = CType(sender, TextBox)
        ' Read-only boxes keep their formatting. A zero value such as 0.00 is cleared, so typing
        ' replaces it instead of adding to it.
        If t.ReadOnly Then Exit Sub
        t.Text = CommaCut(t.Text)
        If Val(t.Text) = 0 Then t.Clear()
        t.SelectAll()
    End Sub

    Private Sub money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Pcost.KeyPress, Pprice.KeyPress, Pprice1.KeyPress, Pprice2.KeyPress, Pprice3.KeyPress, Pprice4.KeyPress, Tdis_rate.KeyPress, TcostPacket.KeyPress, Pqty.KeyPress, Pwarn1.KeyPress, Pwarn2.KeyPress, Tbuy_qty.KeyPress, Tdiscount_buy_qty.KeyPress, Tpromo_qty.KeyPress, TqtySplit.KeyPress
        ' CheckDigitOnly returns True for a key to refuse, and Handled True drops that key. This
        ' one handler serves money and quantity boxes alike.
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
    End Sub

    Private Sub money_LostFocus(sender As Object, e As EventArgs) Handles Pcost.LostFocus, Pprice.LostFocus, Pprice1.LostFocus, Pprice2.LostFocus, Pprice3.LostFocus, Pprice4.LostFocus, Tdis_rate.LostFocus, TcostPacket.LostFocus
        Dim t As TextBox = CType(sender, TextBox)
        If t.ReadOnly Then Exit Sub
        ' Every money box leaving focus reruns cal_discount, so Tdis and the net price follow
        ' Pprice and Tdis_rate. An empty box becomes 0.00.
        t.Text = Val(CommaCut(t.Text)).ToString("#,##0.00")
        cal_discount()
    End Sub

    ''' <summary>
    ''' Quantities are plain numbers (the save passes them as typed); an empty one comes back as 0.
    ''' </summary>
    Private Sub qty_GotFocus(sender As Object, e As EventArgs) Handles Pqty.GotFocus, Pwarn1.GotFocus, Pwarn2.GotFocus, Tbuy_qty.GotFocus, Tdiscount_buy_qty.GotFocus, Tpromo_qty.GotFocus, TqtySplit.GotFocus
        Dim t As TextBox = CType(sender, TextBox)
        If t.ReadOnly Then Exit Sub
        ' Unlike the money boxes, the text is not selected; a zero is simply cleared.
        If Val(t.Text) = 0 Then t.Clear()
    End Sub

    Private Sub qty_LostFocus(sender As Object, e As EventArgs) Handles Pqty.LostFocus, Pwarn1.LostFocus, Pwarn2.LostFocus, Tbuy_qty.LostFocus, Tdiscount_buy_qty.LostFocus, Tpromo_qty.LostFocus, TqtySplit.LostFocus
        Dim t As TextBox = CType(sender, TextBox)
        If t.ReadOnly Then Exit Sub
        ' Val stops at the first character it cannot read, so 12abc becomes 12 and an empty box
        ' becomes 0.
        t.Text = Val(CommaCut(t.Text)).ToString
    End Sub

    ''' <summary>
    ''' Text that reaches a quantity box another way than typing (a paste) keeps only what money_KeyPress lets through.
    ''' </summary>
    Private Sub qty_TextChanged(sender As Object, e As EventArgs) Handles Pqty.TextChanged, Tbuy_qty.TextChanged, Tdiscount_buy_qty.TextChanged, Tpromo_qty.TextChanged
        Dim t As TextBox = CType(sender, TextBox)
        If t.ReadOnly Then Exit Sub
        ' Keeps only the characters CheckDigitOnly lets through and puts the caret at the end. The
        ' reassignment fires the event again, which then finds nothing to remove.
        Dim s As String = New String(t.Text.Where(Function(c) Not CheckDigitOnly(Asc(c))).ToArray())
        If s <> t.Text Then t.Text = s : t.SelectionStart = s.Length
    End Sub

    ''' <summary>
    ''' The split-unit calculator: the cost of one small unit is the pack's cost over its pieces;
    ''' Bok puts it into the cost.
    ''' </summary>
    Private Sub split_TextChanged(sender As Object, e As EventArgs) Handles TcostPacket.TextChanged, TqtySplit.TextChanged
        Dim n As Double = Val(CommaCut(TqtySplit.Text))
        ' A pack cost of 120 over 12 pieces gives 10.00. Zero or empty pieces give 0.00 instead of
        ' a division by zero.
        If n > 0 Then TcostSplit.Text = (Val(CommaCut(TcostPacket.Text)) / n).ToString("#,##0.00") Else TcostSplit.Text = "0.00"
    End Sub

    Private Sub BsplitUnit_Click(sender As Object, e As EventArgs) Handles BsplitUnit.Click
        PsplitUnit.Visible = True
        PsplitUnit.BringToFront()
        TcostPacket.Focus()
    End Sub

    Private Sub BClosePsplitUnit_Click(sender As Object, e As EventArgs) Handles BClosePsplitUnit.Click
        PsplitUnit.Visible = False
    End Sub

    Private Sub Bok_Click(sender As Object, e As EventArgs) Handles Bok.Click
        ' TcostSplit is already in the money format the cost box shows.
        Pcost.Text = TcostSplit.Text
        PsplitUnit.Visible = False
    End Sub

    Private Sub Lprice_copy_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lprice_copy.LinkClicked
        ' Works only while the prices are open for input.
        If Pprice.Enabled = False Then Exit Sub
        Pprice1.Text = Pprice.Text
        Pprice2.Text = Pprice.Text
        Pprice3.Text = Pprice.Text
        Pprice4.Text = Pprice.Text
    End Sub

    ''' <summary>
    ''' The price level whose percent helper is open: Tdis_cal1 takes a percent off the normal
    ''' price for it.
    ''' </summary>
    Dim dis_cal_price As TextBox

    Private Sub Ldis_cal_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Ldis_cal1.LinkClicked, Ldis_cal2.LinkClicked, Ldis_cal3.LinkClicked, Ldis_cal4.LinkClicked
        If Tdis_cal1.Enabled = False Then Exit Sub
        ' The link and price arrays line up by position, so Ldis_cal3 picks Pprice3. The helper
        ' box then moves to that price's row.
        dis_cal_price = New TextBox() {Pprice1, Pprice2, Pprice3, Pprice4}(Array.IndexOf(New LinkLabel() {Ldis_cal1, Ldis_cal2, Ldis_cal3, Ldis_cal4}, sender))
        Tdis_cal1.Clear()
        Tdis_cal1.Location = New Point(Tdis_cal1.Left, dis_cal_price.Top)
        Tdis_cal1.Visible = True
        Tdis_cal1.Focus()
    End Sub

    Private Sub Tdis_cal1_TextChanged(sender As Object, e As EventArgs) Handles Tdis_cal1.TextChanged
        ' Nothing happens until a link has chosen a price and the helper is showing.
        If dis_cal_price Is Nothing Or Tdis_cal1.Visible = False Then Exit Sub
        Dim price As Double = Val(CommaCut(Pprice.Text))
        ' A normal price of 200.00 with 15 typed gives 170.00; an empty helper gives the full
        ' price.
        dis_cal_price.Text = (price - price * Val(Tdis_cal1.Text) / 100).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Enter closes the percent helper and goes back to the price it set.
    ''' </summary>
    Private Sub Tdis_cal1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tdis_cal1.KeyPress
        e.Handled = CheckDigitOnly(Asc(e.KeyChar))
        ' Enter hides the helper and leaves the computed price in place.
        If e.KeyChar = Chr(13) Then
            Tdis_cal1.Visible = False
            dis_cal_price.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Codes are typed in English letters and digits, as the sale screen's barcode box takes them.
    ''' </summary>
    Private Sub Pcode_GotFocus(sender As Object, e As EventArgs) Handles Pcode.GotFocus
        Try
            ' Switches to dten's input language; if that fails, the current layout stays.
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(dten)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Pcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Pcode.KeyPress
        ' CheckNum_UpperChar returns True for a key to refuse; Enter moves on to Pname1.
        e.Handled = CheckNum_UpperChar(Asc(e.KeyChar))
        If e.KeyChar = Chr(13) Then Pname1.Focus()
    End Sub

    Private Sub Pcode_LostFocus(sender As Object, e As EventArgs) Handles Pcode.LostFocus
        ' Keeps the box matching the trimmed code that the save, the duplicate check and the
        ' lookups use.
        Pcode.Text = Pcode.Text.Trim
    End Sub

    ''' <summary>
    ''' A typed code of len_id_code characters is the form of the automatic codes, so Lcodelen warns
    ''' while it stands; the product's own free gift follows the code.
    ''' </summary>
    Private Sub Pcode_TextChanged(sender As Object, e As EventArgs) Handles Pcode.TextChanged
        ' Uses the same condition Bsave_Click uses to refuse a code, but shows it while the user
        ' types.
        Lcodelen.Visible = (Cauto_code.Checked = False And Flag_Product = False And Pcode.Text.Trim.Length = len_id_code)
        ' Keeps the free-product code equal to the product's own code while Cmyproduct is ticked.
        If Cmyproduct.Checked Then Pcode_promo.Text = Pcode.Text.Trim
    End Sub

    ''' <summary>
    ''' The title bar moves the screen.
    ''' </summary>
    Dim drag_from As Point
    Dim dragging As Boolean

    Private Sub lblTopicFrm_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTopicFrm.MouseDown
        If e.Button = MouseButtons.Left Then
            dragging = True
            ' drag_from is the press point inside the label. Since the label moves with the form,
            ' each move shifts the form by the mouse's offset from that point: a press at (10,5)
            ' and a move to (30,8) shifts the form 20 right and 3 down.
            drag_from = e.Location
        End If
    End Sub

    Private Sub lblTopicFrm_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTopicFrm.MouseMove
        If dragging Then Me.Location = New Point(Me.Left + e.X - drag_from.X, Me.Top + e.Y - drag_from.Y)
    End Sub

    Private Sub lblTopicFrm_MouseUp(sender As Object, e As MouseEventArgs) Handles lblTopicFrm.MouseUp
        ' Releasing the button ends the drag, so later moves over the label do nothing.
        dragging = False
    End Sub
End Class
