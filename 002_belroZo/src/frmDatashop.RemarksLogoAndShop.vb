' Keeps the shop's settings form in sync with its stores: the MySQL tables datashop, headbill and
' remark, a logo image file at Logo_Path, and a Setclient.txt file beside the executable. On load
' the form reopens the shared connection, fills the fields from the database and locks them until
' Edit is pressed. Database work goes through the shared Conn, Cmd, Dr and Tr, so each routine
' clears Cmd's parameters and sets its text before use. Callers reopen the connection with
' db_conn_now before each save. Remark saves pick their document type from one of nine Flag_
' fields, which save_remark reads and then clears.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class frmDatashop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each prefix box updates a preview label of the first bill number. The preview is the typed
    ''' prefix, then the current year and month as yyMM formatted with dten, a hyphen and the fixed
    ''' sequence 000001. A prefix of "IV" gives "IV", four date digits, "-000001". show_datashop
    ''' sets these boxes in code, which also raises this event, so the previews are filled on load.
    ''' </summary>
    Private Sub TBill_QU_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_QU.TextChanged
        LBill_QU.Text = TBill_QU.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_BI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_BI.TextChanged
        LBill_BI.Text = TBill_BI.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_PO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_PO.TextChanged
        LBill_PO.Text = TBill_PO.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_RP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_RP.TextChanged
        LBill_RP.Text = TBill_RP.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_SALE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_SALE.TextChanged
        LBill_SALE.Text = TBill_SALE.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_IV_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_IV.TextChanged
        LBill_IV.Text = TBill_IV.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    Private Sub TBill_TI_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBill_TI.TextChanged
        LBill_TI.Text = TBill_TI.Text & Now.Date.ToString("yyMM-", dten) & "000001"
    End Sub

    ''' <summary>
    ''' A key typed into any of the three remark boxes of a group hides that group's saved-mark
    ''' picture, which save_remark shows after a commit. Setting Text in code does not raise
    ''' KeyPress, so the reload in show_remark leaves the mark visible.
    ''' </summary>
    Private Sub TSALE1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TSALE1.KeyPress, TSALE2.KeyPress, TSALE3.KeyPress
        PicSALE.Visible = False
    End Sub
    Private Sub TPO1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TPO1.KeyPress, TPO2.KeyPress, TPO3.KeyPress
        PicPO.Visible = False
    End Sub
    Private Sub TRP1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TRP1.KeyPress, TRP2.KeyPress, TRP3.KeyPress
        PicRP.Visible = False
    End Sub
    Private Sub TIV1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TIV1.KeyPress, TIV2.KeyPress, TIV3.KeyPress
        PicIV.Visible = False
    End Sub
    Private Sub TTI1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TTI1.KeyPress, TTI2.KeyPress, TTI3.KeyPress
        PicTI.Visible = False
    End Sub
    Private Sub TBI1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBI1.KeyPress, TBI2.KeyPress, TBI3.KeyPress
        PicBI.Visible = False
    End Sub
    Private Sub TQU1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TQU1.KeyPress, TQU2.KeyPress, TQU3.KeyPress
        PicQU.Visible = False
    End Sub
    Private Sub TTIIV1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TTIIV1.KeyPress, TTIIV2.KeyPress, TTIIV3.KeyPress
        PicTIIV.Visible = False
    End Sub
    Private Sub TTIIVBI1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TTIIVBI1.KeyPress, TTIIVBI2.KeyPress, TTIIVBI3.KeyPress
        PicTIIVBI.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the three remark lines for each of the nine document types into the remark_def_
    ''' arrays, then copies them into the text boxes. Rows are taken by position, 0 to 8, in the
    ''' same order as the ids 001 to 009 that save_remark writes. A table with fewer than nine rows
    ''' raises an exception partway through, and the message box below reports it. Boxes filled
    ''' before the failure keep their new text.
    ''' </summary>
    Sub show_remark()
        Try
            With Cmd
                .CommandType = CommandType.Text
                ' Cmd is shared with the other routines, so parameters left from an earlier save
                ' are cleared before this plain select.
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select re_row1,re_row2,re_row3 From remark"
                Dr = .ExecuteReader

                ' With no rows at all, the reader is closed so the connection can run later
                ' commands, and the boxes keep their current text.
                If Dr.HasRows Then
                    Dim DtRe As New DataTable
                    DtRe.Clear()
                    DtRe.Load(Dr)
                    Dr.Close()

                    ' Index 0, 1 and 2 of each array hold re_row1, re_row2 and re_row3. A NULL
                    ' column becomes an empty string through ToString.
                    remark_def_SALE.SetValue(DtRe.Rows(0).Item("re_row1").ToString, 0)
                    remark_def_SALE.SetValue(DtRe.Rows(0).Item("re_row2").ToString, 1)
                    remark_def_SALE.SetValue(DtRe.Rows(0).Item("re_row3").ToString, 2)
                    remark_def_PO.SetValue(DtRe.Rows(1).Item("re_row1").ToString, 0)
                    remark_def_PO.SetValue(DtRe.Rows(1).Item("re_row2").ToString, 1)
                    remark_def_PO.SetValue(DtRe.Rows(1).Item("re_row3").ToString, 2)
                    remark_def_RP.SetValue(DtRe.Rows(2).Item("re_row1").ToString, 0)
                    remark_def_RP.SetValue(DtRe.Rows(2).Item("re_row2").ToString, 1)
                    remark_def_RP.SetValue(DtRe.Rows(2).Item("re_row3").ToString, 2)
                    remark_def_IV.SetValue(DtRe.Rows(3).Item("re_row1").ToString, 0)
                    remark_def_IV.SetValue(DtRe.Rows(3).Item("re_row2").ToString, 1)
                    remark_def_IV.SetValue(DtRe.Rows(3).Item("re_row3").ToString, 2)
                    remark_def_TI.SetValue(DtRe.Rows(4).Item("re_row1").ToString, 0)
                    remark_def_TI.SetValue(DtRe.Rows(4).Item("re_row2").ToString, 1)
                    remark_def_TI.SetValue(DtRe.Rows(4).Item("re_row3").ToString, 2)
                    remark_def_BI.SetValue(DtRe.Rows(5).Item("re_row1").ToString, 0)
                    remark_def_BI.SetValue(DtRe.Rows(5).Item("re_row2").ToString, 1)
                    remark_def_BI.SetValue(DtRe.Rows(5).Item("re_row3").ToString, 2)
                    remark_def_QU.SetValue(DtRe.Rows(6).Item("re_row1").ToString, 0)
                    remark_def_QU.SetValue(DtRe.Rows(6).Item("re_row2").ToString, 1)
                    remark_def_QU.SetValue(DtRe.Rows(6).Item("re_row3").ToString, 2)
                    remark_def_TIIV.SetValue(DtRe.Rows(7).Item("re_row1").ToString, 0)
                    remark_def_TIIV.SetValue(DtRe.Rows(7).Item("re_row2").ToString, 1)
                    remark_def_TIIV.SetValue(DtRe.Rows(7).Item("re_row3").ToString, 2)
                    remark_def_TIIVBI.SetValue(DtRe.Rows(8).Item("re_row1").ToString, 0)
                    remark_def_TIIVBI.SetValue(DtRe.Rows(8).Item("re_row2").ToString, 1)
                    remark_def_TIIVBI.SetValue(DtRe.Rows(8).Item("re_row3").ToString, 2)


                    ' The boxes are filled from the arrays rather than from the table, so the
                    ' arrays and the screen hold the same values after each load.
                    TSALE1.Text = remark_def_SALE(0)
                    TSALE2.Text = remark_def_SALE(1)
                    TSALE3.Text = remark_def_SALE(2)
                    TPO1.Text = remark_def_PO(0)
                    TPO2.Text = remark_def_PO(1)
                    TPO3.Text = remark_def_PO(2)
                    TRP1.Text = remark_def_RP(0)
                    TRP2.Text = remark_def_RP(1)
                    TRP3.Text = remark_def_RP(2)
                    TIV1.Text = remark_def_IV(0)
                    TIV2.Text = remark_def_IV(1)
                    TIV3.Text = remark_def_IV(2)
                    TTI1.Text = remark_def_TI(0)
                    TTI2.Text = remark_def_TI(1)
                    TTI3.Text = remark_def_TI(2)
                    TBI1.Text = remark_def_BI(0)
                    TBI2.Text = remark_def_BI(1)
                    TBI3.Text = remark_def_BI(2)
                    TQU1.Text = remark_def_QU(0)
                    TQU2.Text = remark_def_QU(1)
                    TQU3.Text = remark_def_QU(2)
                    TTIIV1.Text = remark_def_TIIV(0)
                    TTIIV2.Text = remark_def_TIIV(1)
                    TTIIV3.Text = remark_def_TIIV(2)
                    TTIIVBI1.Text = remark_def_TIIVBI(0)
                    TTIIVBI2.Text = remark_def_TIIVBI(1)
                    TTIIVBI3.Text = remark_def_TIIVBI(2)


                Else
                    Dr.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Each remark Save button reopens the connection, then sets only its own flag. This lets one
    ''' save_remark routine choose the remark row and the text boxes, and show the saved mark for
    ''' that group.
    ''' </summary>
    Private Sub BsaveSALE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveSALE.Click
        db_conn_now()
        Flag_SALE = True
        save_remark()
    End Sub
    Private Sub BsavePO_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsavePO.Click
        db_conn_now()
        Flag_PO = True
        save_remark()
    End Sub
    Private Sub BsaveRP_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveRP.Click
        db_conn_now()
        Flag_RP = True
        save_remark()
    End Sub
    Private Sub BsaveIV_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveIV.Click
        db_conn_now()
        Flag_IV = True
        save_remark()
    End Sub
    Private Sub BsaveTI_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveTI.Click
        db_conn_now()
        Flag_TI = True
        save_remark()
    End Sub
    Private Sub BsaveBI_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveBI.Click
        db_conn_now()
        Flag_BI = True
        save_remark()
    End Sub
    Private Sub BsaveQU_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveQU.Click
        db_conn_now()
        Flag_QU = True
        save_remark()
    End Sub
    Private Sub BsaveTIIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveTIIV.Click
        db_conn_now()
        Flag_TIIV = True
        save_remark()
    End Sub
    Private Sub BsaveTIIVBI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BsaveTIIVBI.Click
        db_conn_now()
        Flag_TIIVBI = True
        save_remark()
    End Sub

    ''' <summary>
    ''' This always closes and reopens Conn; a failure is shown to the user.
    ''' </summary>
    Sub db_conn_now()
        ' If the connection is open, it is closed first, because the connection string can only be
        ' changed while the connection is closed. A failure to open is reported here and not
        ' rethrown. A caller's next command then fails and shows its own error.
        Try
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
    End Sub

    ''' <summary>
    ''' Writes the three trimmed remark lines of one document type into its remark row inside a
    ''' transaction. On success it shows that group's saved mark and reloads every remark from the
    ''' database. Any exception rolls back through rollback_tr and is shown. In every case the
    ''' Finally block clears all nine flags, so the next button press starts clean.
    ''' </summary>
    Sub save_remark()
        Try
            Dim sRow1 As String = ""
            Dim sRow2 As String = ""
            Dim sRow3 As String = ""
            With Cmd
                ' The transaction is begun on the connection that db_conn_now has just reopened,
                ' so the caller must run db_conn_now first.
                Tr = Conn.BeginTransaction
                .CommandType = CommandType.Text
                ' Only the first flag found true in this chain is saved. Each button sets one
                ' flag, and all flags are cleared after every save, failed or not.
                If Flag_SALE = True Then
                    sRow1 = TSALE1.Text.Trim
                    sRow2 = TSALE2.Text.Trim
                    sRow3 = TSALE3.Text.Trim
                    ' The ids 001 to 009 follow the order SALE, PO, RP, IV, TI, BI, QU, TIIV,
                    ' TIIVBI. These are the same positions show_remark reads from, row 0 to row 8.
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='001'"
                ElseIf Flag_PO = True Then
                    sRow1 = TPO1.Text.Trim
                    sRow2 = TPO2.Text.Trim
                    sRow3 = TPO3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='002'"
                ElseIf Flag_RP = True Then
                    sRow1 = TRP1.Text.Trim
                    sRow2 = TRP2.Text.Trim
                    sRow3 = TRP3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='003'"
                ElseIf Flag_IV = True Then
                    sRow1 = TIV1.Text.Trim
                    sRow2 = TIV2.Text.Trim
                    sRow3 = TIV3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='004'"
                ElseIf Flag_TI = True Then
                    sRow1 = TTI1.Text.Trim
                    sRow2 = TTI2.Text.Trim
                    sRow3 = TTI3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='005'"
                ElseIf Flag_BI = True Then
                    sRow1 = TBI1.Text.Trim
                    sRow2 = TBI2.Text.Trim
                    sRow3 = TBI3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='006'"
                ElseIf Flag_QU = True Then
                    sRow1 = TQU1.Text.Trim
                    sRow2 = TQU2.Text.Trim
                    sRow3 = TQU3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='007'"
                ElseIf Flag_TIIV = True Then
                    sRow1 = TTIIV1.Text.Trim
                    sRow2 = TTIIV2.Text.Trim
                    sRow3 = TTIIV3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='008'"
                ElseIf Flag_TIIVBI = True Then
                    sRow1 = TTIIVBI1.Text.Trim
                    sRow2 = TTIIVBI2.Text.Trim
                    sRow3 = TTIIVBI3.Text.Trim
                    .CommandText = "update remark set re_row1=@re_row1,re_row2=@re_row2,re_row3=@re_row3 where re_id='009'"
                End If
                .Connection = Conn
                .Parameters.Clear()
                ' The values go in as parameters, so quotes or other SQL characters in a remark
                ' are stored as typed.
                .Parameters.AddWithValue("@re_row1", sRow1)
                .Parameters.AddWithValue("@re_row2", sRow2)
                .Parameters.AddWithValue("@re_row3", sRow3)
                .Transaction = Tr
                .ExecuteNonQuery()
                Tr.Commit()
                ' The mark is chosen by the same flag order as the update, so it matches the row
                ' just committed.
                If Flag_SALE = True Then
                    PicSALE.Visible = True
                ElseIf Flag_PO = True Then
                    PicPO.Visible = True
                ElseIf Flag_RP = True Then
                    PicRP.Visible = True
                ElseIf Flag_IV = True Then
                    PicIV.Visible = True
                ElseIf Flag_TI = True Then
                    PicTI.Visible = True
                ElseIf Flag_BI = True Then
                    PicBI.Visible = True
                ElseIf Flag_QU = True Then
                    PicQU.Visible = True
                ElseIf Flag_TIIV = True Then
                    PicTIIV.Visible = True
                ElseIf Flag_TIIVBI = True Then
                    PicTIIVBI.Visible = True
                End If
                ' Reloading after the commit brings every remark box and array back to what the
                ' table now holds.
                show_remark()
            End With
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        Finally
            Flag_SALE = False
            Flag_PO = False
            Flag_RP = False
            Flag_IV = False
            Flag_TI = False
            Flag_BI = False
            Flag_QU = False
            Flag_TIIV = False
            Flag_TIIVBI = False
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a single JPEG as the shop logo. An image wider than logo_width or taller
    ''' than logo_height is refused with a warning, and it is neither saved nor shown. An image
    ''' within both limits is copied to Logo_Path by save_logo and shown in the box. A file that
    ''' cannot be read as an image lands in the catch and gets one generic warning.
    ''' </summary>
    Private Sub picboxLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picboxLogo.Click
        Try
            Dim file_path As String
            With OpenFileDialog1
                .Title = "เลือกรูปภาพ"
                .Filter = "Picture File(*.jpg)|*.jpg"
                .FileName = ("")
                .Multiselect = False
                If .ShowDialog = DialogResult.OK Then
                    file_path = .FileName
                    ' save_logo takes its source from this field rather than a parameter, so it
                    ' must be set before save_logo is called.
                    source_logo_path = file_path
                    img = Image.FromFile(file_path)
                    If img.Width > logo_width Or img.Height > logo_height Then
                        MsgBox("รูปภาพโลโก้จะต้องมีความกว้างไม่เกิน " & logo_width & " Pixel, ความสูงไม่เกิน " & logo_height & " Pixel.", MsgBoxStyle.Exclamation, msgbox_warning)
                    Else
                        save_logo()
                        picboxLogo.Image = img
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox("ไฟล์รูปภาพที่เลือก ไม่สามารถใช้งานได้", MsgBoxStyle.Exclamation, msgbox_warning)
        End Try
    End Sub
    Sub show_logo()
        Try
            If IO.File.Exists(Logo_Path) Then
                ' Reading through a stream that is closed straight away keeps Logo_Path from
                ' staying open. save_logo and the remove link need that, because they delete the
                ' file.
                Dim fs As New FileStream(Logo_Path, FileMode.Open, FileAccess.Read)
                picboxLogo.Image = Image.FromStream(fs)
                fs.Close()
                LRemoveLogo.Visible = True
            Else
                ' When no logo file exists, the built-in resource image is shown and the remove
                ' link is hidden, because there is nothing to delete.
                picboxLogo.Image = My.Resources.Simple_logo
                LRemoveLogo.Visible = False
            End If
        Catch ex As Exception
            MsgBox("ไม่สามารถแสดงรูปภาพโลโก้ได้ " & ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the chosen image from source_logo_path to Logo_Path. File.Copy without an overwrite
    ''' flag throws when the target exists, so an existing logo is deleted first. If the delete
    ''' fails, the method stops and the old logo file stays in place. The remove link is shown only
    ''' after a successful copy.
    ''' </summary>
    Sub save_logo()
        Try
            If IO.File.Exists(Logo_Path) Then
                Try
                    IO.File.Delete(Logo_Path)
                Catch ex As Exception
                    MsgBox("ไม่สามารถลบรูปภาพที่มีอยู่แล้วได้ : " & ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End Try
                Try
                    IO.File.Copy(source_logo_path, Logo_Path)
                    MsgBox("บันทึกรูปภาพสำเร็จ", MsgBoxStyle.Information, msgbox_info)
                    LRemoveLogo.Visible = True
                Catch ex As Exception
                    MsgBox("ไม่สามารถบันทึกรูปภาพได้ : " & ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End Try
            Else
                IO.File.Copy(source_logo_path, Logo_Path)
                MsgBox("บันทึกรูปภาพสำเร็จ", MsgBoxStyle.Information, msgbox_info)
                LRemoveLogo.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LRemoveLogo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LRemoveLogo.LinkClicked
        ' The file is deleted only after a Yes answer. If Logo_Path no longer exists, the Yes
        ' changes nothing on screen.
        If MsgBox("ต้องการลบรูปภาพโลโก้ใช่หรือไม่?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, msgbox_confirm) = MsgBoxResult.Yes Then
            If IO.File.Exists(Logo_Path) Then
                Try
                    IO.File.Delete(Logo_Path)
                    picboxLogo.Image = My.Resources.Simple_logo
                    LRemoveLogo.Visible = False
                Catch ex As Exception
                    MsgBox("ไม่สามารถลบรูปภาพที่มีอยู่แล้วได้ : " & ex.Message, MsgBoxStyle.Exclamation, msgbox_warning)
                    Exit Sub
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' On the tabs with zero-based index 2 or 3, the shared Edit, Save and Cancel buttons are
    ''' hidden. Those buttons act only on the shop and bill-prefix fields, and every other tab shows
    ''' them again.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 2 Or TabControl1.SelectedIndex = 3 Then
            Bedit.Visible = False
            Bsave.Visible = False
            Bcancel.Visible = False
        Else
            Bedit.Visible = True
            Bsave.Visible = True
            Bcancel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds Setclient.txt from the printer controls on the three printing tabs and the receipt
    ''' and customer-display controls. The file has four lines of comma-separated fields and is
    ''' overwritten as a whole on every save. Each of the three save links calls this same routine,
    ''' so saving from any tab also writes the settings of the other tabs as they stand on screen.
    ''' After writing, show_printerdevice is called.
    ''' </summary>
    Sub write_SetClient()
        Dim sComStream As String = ""
        Dim sPrinterName As String = ""
        Dim sSizePaper As String = "1"
        Dim sCopy_type As String = "0"
        Dim sPrint_Preview As String = "0"
        Dim sFooter As String = ""
        Dim sCash As String = "0"
        Dim sPortType As String = ""
        Dim sPortName As String = ""

        sPrinterName = Cprinter_list.Text
        ' Paper size is stored as a code from 1 to 5 for the five radio buttons in this order. If
        ' none is checked, the default "1" stays.
        If Rpaper1.Checked = True Then
            sSizePaper = "1"
        ElseIf Rpaper2.Checked = True Then
            sSizePaper = "2"
        ElseIf Rpaper3.Checked = True Then
            sSizePaper = "3"
        ElseIf Rslip58.Checked = True Then
            sSizePaper = "4"
        ElseIf Rslip80.Checked = True Then
            sSizePaper = "5"
        End If
        If Ccopy_type.Checked = True Then
            sCopy_type = "1"
        ElseIf Ccopy_type.Checked = False Then
            sCopy_type = "0"
        End If
        If Cprint_preview.Checked = True Then
            sPrint_Preview = "1"
        ElseIf Cprint_preview.Checked = False Then
            sPrint_Preview = "0"
        End If
        sFooter = Tfooter.Text.Trim()
        If Rnocash.Checked = True Then
            sCash = "0"
        ElseIf Rcash.Checked = True Then
            sCash = "1"
        End If
        ' Port type is "1" for a COM port, with the COM combo's text as the name, and "2" for USB,
        ' with the USB combo's text as the name. With neither option checked, both fields stay
        ' empty.
        If RcomPort.Checked = True Then
            sPortType = "1"
            sPortName = CcomPortName.Text
        ElseIf Rusbport.Checked = True Then
            sPortType = "2"
            sPortName = CusbPortName.Text
        End If

        Dim wComStream As String = ""
        Dim wPrinterName As String = ""
        Dim wSizePaper As String = "1"
        Dim wCopy_type As String = "0"
        Dim wPrint_Preview As String = "0"
        Dim wFooter As String = ""
        Dim wCash As String = "0"
        Dim wPortType As String = ""
        Dim wPortName As String = ""

        ' The second and third lines fill only the printer name, paper size, copy type and preview
        ' flag from their own tabs. Their footer, cash and port fields keep the defaults declared
        ' above, so those positions are always written as "", "0", "" and "".
        wPrinterName = Cprinter_list2.Text
        If Rpaper1_2.Checked = True Then
            wSizePaper = "1"
        ElseIf Rpaper2_2.Checked = True Then
            wSizePaper = "2"
        ElseIf Rpaper3_2.Checked = True Then
            wSizePaper = "3"
        ElseIf Rslip58_2.Checked = True Then
            wSizePaper = "4"
        ElseIf Rslip80_2.Checked = True Then
            wSizePaper = "5"
        End If
        If Ccopy_type2.Checked = True Then
            wCopy_type = "1"
        ElseIf Ccopy_type2.Checked = False Then
            wCopy_type = "0"
        End If
        If Cprint_preview2.Checked = True Then
            wPrint_Preview = "1"
        ElseIf Cprint_preview2.Checked = False Then
            wPrint_Preview = "0"
        End If

        Dim qComStream As String = ""
        Dim qPrinterName As String = ""
        Dim qSizePaper As String = "1"
        Dim qCopy_type As String = "0"
        Dim qPrint_Preview As String = "0"
        Dim qFooter As String = ""
        Dim qCash As String = "0"
        Dim qPortType As String = ""
        Dim qPortName As String = ""

        qPrinterName = Cprinter_list3.Text
        If Rpaper1_3.Checked = True Then
            qSizePaper = "1"
        ElseIf Rpaper2_3.Checked = True Then
            qSizePaper = "2"
        ElseIf Rpaper3_3.Checked = True Then
            qSizePaper = "3"
        ElseIf Rslip58_3.Checked = True Then
            qSizePaper = "4"
        ElseIf Rslip80_3.Checked = True Then
            qSizePaper = "5"
        End If
        If Ccopy_type3.Checked = True Then
            qCopy_type = "1"
        ElseIf Ccopy_type3.Checked = False Then
            qCopy_type = "0"
        End If
        If Cprint_preview3.Checked = True Then
            qPrint_Preview = "1"
        ElseIf Cprint_preview3.Checked = False Then
            qPrint_Preview = "0"
        End If

        Dim mComStream As String = ""
        Dim sMarginRight As String = "0"
        Dim sHeadReceipt As String = ""
        Dim sSubMargin_left As String = ""
        Dim sSubMargin_Right As String = ""
        Dim sCustomerDisplay As String = ""
        Dim sCusDisplayPortType As String = ""
        Dim sCusDisplayPortName As String = ""
        Dim sPathAPWIN As String = ""

        sMarginRight = TrightMargin.Text.Trim()
        sHeadReceipt = THeadBillReceipt.Text.Trim()
        ' The two track bar positions are stored as their integer values in text form.
        sSubMargin_left = TrackBarLeft.Value.ToString()
        sSubMargin_Right = TrackBarRight.Value.ToString()
        If RnoCusDisplay.Checked = True Then
            sCustomerDisplay = "0"
        ElseIf RCusDisplay.Checked = True Then
            sCustomerDisplay = "1"
        End If
        If RcomPortCusDisplay.Checked = True Then
            sCusDisplayPortType = "1"
            sCusDisplayPortName = CcomPortNameCusDisplay.Text
        ElseIf RusbPortCusDisplay.Checked = True Then
            sCusDisplayPortType = "2"
            sCusDisplayPortName = CusbPortNameCusDisplay.Text
        End If

        Try
            Dim FILE_NAME As String = Application.StartupPath & "\Setclient.txt"
            ' Passing False to StreamWriter replaces any existing file instead of appending to it.
            Dim objWriter As New System.IO.StreamWriter(FILE_NAME, False, Encoding.UTF8)
            ' Each of the first three lines ends with a comma before the line break, so every one
            ' carries nine fields and a trailing separator. The fourth line has nine fields, with
            ' no trailing comma. The first field of every line and the last field of the fourth
            ' line are always written empty.
            objWriter.Write(sComStream & "," & sPrinterName & "," & sSizePaper & "," & sCopy_type & "," & sPrint_Preview & "," & sFooter & "," & sCash & "," & sPortType & "," & sPortName & "," &
                            vbNewLine & wComStream & "," & wPrinterName & "," & wSizePaper & "," & wCopy_type & "," & wPrint_Preview & "," & wFooter & "," & wCash & "," & wPortType & "," & wPortName & "," &
                            vbNewLine & qComStream & "," & qPrinterName & "," & qSizePaper & "," & qCopy_type & "," & qPrint_Preview & "," & qFooter & "," & qCash & "," & qPortType & "," & qPortName & "," &
                            vbNewLine & mComStream & "," & sMarginRight & "," & sHeadReceipt & "," & sSubMargin_left & "," & sSubMargin_Right & "," & sCustomerDisplay & "," & sCusDisplayPortType & "," & sCusDisplayPortName & "," & sPathAPWIN)
            objWriter.Close()
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, msgbox_info)
            show_printerdevice()
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub Lsave_Printing_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lsave_Printing.LinkClicked
        write_SetClient()
    End Sub
    Private Sub Lsave_Printing2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lsave_Printing2.LinkClicked
        write_SetClient()
    End Sub
    Private Sub Lsave_Printing3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lsave_Printing3.LinkClicked
        write_SetClient()
    End Sub
    ''' <summary>
    ''' This handler has an empty body, so clicking the cash-drawer save link changes nothing.
    ''' </summary>
    Private Sub Lsave_CashDrawer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lsave_CashDrawer.LinkClicked
    End Sub

    ''' <summary>
    ''' The order of these steps matters. The connection must be open before the three database
    ''' loads, and disable_txt runs last so the fields just filled are locked for viewing until Edit
    ''' is pressed.
    ''' </summary>
    Private Sub frmDatashop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db_conn_now()
        show_datashop()
        show_remark()
        show_logo()
        show_SetClient()
        disable_txt()
    End Sub

    ''' <summary>
    ''' Shows the first row of datashop and of headbill, as frmMain reads them at start. sh_address
    ''' "1" is a branch, anything else the head office.
    ''' </summary>
    Sub show_datashop()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                .CommandText = "Select * From datashop"
                Dim dt As New DataTable
                dt.Load(.ExecuteReader)
                If dt.Rows.Count > 0 Then
                    Tname.Text = dt.Rows(0).Item("sh_name").ToString
                    Towner.Text = dt.Rows(0).Item("sh_owner").ToString
                    ' Exactly one of the two address radios ends up checked, because head office
                    ' is set as the opposite of branch. Setting Checked here raises
                    ' Raddress_branch_CheckedChanged, which enables Tbranch only while the radio
                    ' itself is enabled.
                    Raddress_branch.Checked = (dt.Rows(0).Item("sh_address").ToString = "1")
                    Raddress_head.Checked = Not Raddress_branch.Checked
                    Tbranch.Text = dt.Rows(0).Item("sh_branch_no").ToString
                    Tregis.Text = dt.Rows(0).Item("sh_regis").ToString
                    Tvat_no.Text = dt.Rows(0).Item("sh_vat_no").ToString
                    Taddress1.Text = dt.Rows(0).Item("sh_address1").ToString
                    Taddress2.Text = dt.Rows(0).Item("sh_address2").ToString
                    Ttel.Text = dt.Rows(0).Item("sh_tel").ToString
                    Tfax.Text = dt.Rows(0).Item("sh_fax").ToString
                    Twebsite.Text = dt.Rows(0).Item("sh_website").ToString
                    Temail.Text = dt.Rows(0).Item("sh_email").ToString
                    Tvat_rate.Text = dt.Rows(0).Item("sh_vat_rate").ToString
                End If
                ' Only the first row of headbill is read. TBill_TIIV and TBill_TIIVBI do not
                ' exist, so only seven prefixes appear here.
                .CommandText = "Select * From headbill"
                Dim dtBill As New DataTable
                dtBill.Load(.ExecuteReader)
                If dtBill.Rows.Count > 0 Then
                    TBill_SALE.Text = dtBill.Rows(0).Item("Bill_SALE").ToString
                    TBill_PO.Text = dtBill.Rows(0).Item("Bill_PO").ToString
                    TBill_RP.Text = dtBill.Rows(0).Item("Bill_RP").ToString
                    TBill_IV.Text = dtBill.Rows(0).Item("Bill_IV").ToString
                    TBill_TI.Text = dtBill.Rows(0).Item("Bill_TI").ToString
                    TBill_BI.Text = dtBill.Rows(0).Item("Bill_BI").ToString
                    TBill_QU.Text = dtBill.Rows(0).Item("Bill_QU").ToString
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Tbranch is left out of the loop because it can be edited only when the branch radio is
    ''' checked. Edit is disabled while Save and Cancel are enabled, so the form is either in view
    ''' mode or in edit mode.
    ''' </summary>
    Sub enable_txt()
        For Each ctl As Control In New Control() {Tname, Towner, Raddress_head, Raddress_branch, Tregis, Tvat_no, Taddress1, Taddress2, Ttel, Tfax, Twebsite, Temail, Tvat_rate, TBill_SALE, TBill_PO, TBill_RP, TBill_IV, TBill_TI, TBill_BI, TBill_QU}
            ctl.Enabled = True
        Next
        Tbranch.Enabled = Raddress_branch.Checked
        Bedit.Enabled = False
        Bsave.Enabled = True
        Bcancel.Enabled = True
    End Sub

    Sub disable_txt()
        For Each ctl As Control In New Control() {Tname, Towner, Raddress_head, Raddress_branch, Tbranch, Tregis, Tvat_no, Taddress1, Taddress2, Ttel, Tfax, Twebsite, Temail, Tvat_rate, TBill_SALE, TBill_PO, TBill_RP, TBill_IV, TBill_TI, TBill_BI, TBill_QU}
            ctl.Enabled = False
        Next
        Bedit.Enabled = True
        Bsave.Enabled = False
        Bcancel.Enabled = False
    End Sub

    Private Sub Raddress_branch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Raddress_branch.CheckedChanged
        ' The And with Enabled keeps Tbranch locked when the radio changes in view mode, for
        ' example during show_datashop, while all the fields are disabled.
        Tbranch.Enabled = Raddress_branch.Checked And Raddress_branch.Enabled
    End Sub

    Private Sub Bedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bedit.Click
        enable_txt()
        Tname.Focus()
    End Sub

    ''' <summary>
    ''' Cancel discards any edits by reloading the shop and prefix data from the database, then
    ''' locks the fields again.
    ''' </summary>
    Private Sub Bcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcancel.Click
        db_conn_now()
        show_datashop()
        disable_txt()
    End Sub

    ''' <summary>
    ''' Saves the shop data and the bill prefixes in one transaction. The main window reads them
    ''' at its next start.
    ''' </summary>
    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        ' A blank shop name and a VAT rate that IsNumeric rejects stop the save before any
        ' database work, and the focus moves to the field that needs fixing.
        If Tname.Text.Trim = "" Then
            MsgBox("กรุณาระบุชื่อกิจการ", MsgBoxStyle.Exclamation, msgbox_warning)
            Tname.Focus()
            Exit Sub
        End If
        If Not IsNumeric(Tvat_rate.Text) Then
            MsgBox("กรุณาระบุอัตราภาษีมูลค่าเพิ่มเป็นตัวเลข", MsgBoxStyle.Exclamation, msgbox_warning)
            Tvat_rate.Focus()
            Exit Sub
        End If
        db_conn_now()
        Try
            Tr = Conn.BeginTransaction
            With Cmd
                .CommandType = CommandType.Text
                .Connection = Conn
                .Transaction = Tr
                .Parameters.Clear()
                .Parameters.AddWithValue("@sh_name", Tname.Text.Trim)
                .Parameters.AddWithValue("@sh_owner", Towner.Text.Trim)
                .Parameters.AddWithValue("@sh_address", IIf(Raddress_branch.Checked, "1", "0"))
                .Parameters.AddWithValue("@sh_branch_no", Tbranch.Text.Trim)
                .Parameters.AddWithValue("@sh_regis", Tregis.Text.Trim)
                .Parameters.AddWithValue("@sh_vat_no", Tvat_no.Text.Trim)
                .Parameters.AddWithValue("@sh_address1", Taddress1.Text.Trim)
                .Parameters.AddWithValue("@sh_address2", Taddress2.Text.Trim)
                .Parameters.AddWithValue("@sh_tel", Ttel.Text.Trim)
                .Parameters.AddWithValue("@sh_fax", Tfax.Text.Trim)
                .Parameters.AddWithValue("@sh_website", Twebsite.Text.Trim)
                .Parameters.AddWithValue("@sh_email", Temail.Text.Trim)
                ' The rate has already passed IsNumeric, so CDbl converts it with the current
                ' culture's number format.
                .Parameters.AddWithValue("@sh_vat_rate", CDbl(Tvat_rate.Text))
                ' This update has no WHERE clause, so it rewrites every row of datashop, which is
                ' meant to hold a single row.
                .CommandText = "update datashop set sh_name=@sh_name,sh_owner=@sh_owner,sh_address=@sh_address,sh_branch_no=@sh_branch_no,sh_regis=@sh_regis,sh_vat_no=@sh_vat_no," &
                               "sh_address1=@sh_address1,sh_address2=@sh_address2,sh_tel=@sh_tel,sh_fax=@sh_fax,sh_website=@sh_website,sh_email=@sh_email,sh_vat_rate=@sh_vat_rate"
                ' An empty table gets its first row.
                If .ExecuteNonQuery() = 0 Then
                    .CommandText = "insert into datashop (sh_name,sh_owner,sh_address,sh_branch_no,sh_regis,sh_vat_no,sh_address1,sh_address2,sh_tel,sh_fax,sh_website,sh_email,sh_vat_rate) " &
                                   "values (@sh_name,@sh_owner,@sh_address,@sh_branch_no,@sh_regis,@sh_vat_no,@sh_address1,@sh_address2,@sh_tel,@sh_fax,@sh_website,@sh_email,@sh_vat_rate)"
                    .ExecuteNonQuery()
                End If
                ' The shop parameters are cleared before the prefixes are added, so the headbill
                ' statements see only their own seven parameters.
                .Parameters.Clear()
                .Parameters.AddWithValue("@Bill_SALE", TBill_SALE.Text.Trim)
                .Parameters.AddWithValue("@Bill_PO", TBill_PO.Text.Trim)
                .Parameters.AddWithValue("@Bill_RP", TBill_RP.Text.Trim)
                .Parameters.AddWithValue("@Bill_IV", TBill_IV.Text.Trim)
                .Parameters.AddWithValue("@Bill_TI", TBill_TI.Text.Trim)
                .Parameters.AddWithValue("@Bill_BI", TBill_BI.Text.Trim)
                .Parameters.AddWithValue("@Bill_QU", TBill_QU.Text.Trim)
                .CommandText = "update headbill set Bill_SALE=@Bill_SALE,Bill_PO=@Bill_PO,Bill_RP=@Bill_RP,Bill_IV=@Bill_IV,Bill_TI=@Bill_TI,Bill_BI=@Bill_BI,Bill_QU=@Bill_QU"
                If .ExecuteNonQuery() = 0 Then
                    .CommandText = "insert into headbill (Bill_SALE,Bill_PO,Bill_RP,Bill_IV,Bill_TI,Bill_BI,Bill_QU) values (@Bill_SALE,@Bill_PO,@Bill_RP,@Bill_IV,@Bill_TI,@Bill_BI,@Bill_QU)"
                    .ExecuteNonQuery()
                End If
                ' Both tables are committed together, so a failure in either one rolls both back
                ' through rollback_tr in the catch.
                Tr.Commit()
                ' Detaching the committed transaction keeps later commands on the shared Cmd from
                ' running under a finished transaction.
                .Transaction = Nothing
            End With
            MsgBox("บันทึกข้อมูลเสร็จสมบูรณ์แล้ว", MsgBoxStyle.Information, msgbox_info)
            ' The fields are locked again only after a successful commit. On failure they stay
            ' editable, so the user can correct the values and save again.
            disable_txt()
        Catch ex As Exception
            rollback_tr(Tr)
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub
End Class
