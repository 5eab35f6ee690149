' Runs the window behaviour of the main form: a colour bar that tracks whichever menu button the
' mouse is over, custom minimize, maximize and exit buttons, moving the form by dragging its title
' area, and opening child forms inside it. Dragging relies on state shared by three handlers:
' MouseDown on Panel2 or Ltitle sets drag and records the grab offset, MouseMove repositions the
' form only while drag is set, and MouseUp clears it. The menu handlers attach a default form
' instance as an MDI child and show it maximized.
Imports MySql.Data.MySqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only between a MouseDown and the next MouseUp on Panel2 or Ltitle; MouseMove ignores
    ''' movement while it is False.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner in screen coordinates, captured at MouseDown
    ''' so the form keeps the same grab point while moving.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Moves the bar to this button's top-left and stretches it to the button's width while keeping
    ''' the bar's own height; the eleven handlers below follow the same pattern. It runs on every
    ''' mouse move over the button, repeating the same assignment each time.
    ''' </summary>
    Private Sub bttn_sale_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_sale.MouseMove
        bttn_colorbar.Location = New Point(bttn_sale.Location.X, bttn_sale.Location.Y)
        bttn_colorbar.Size = New Size(bttn_sale.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_product_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_product.MouseMove
        bttn_colorbar.Location = New Point(bttn_product.Location.X, bttn_product.Location.Y)
        bttn_colorbar.Size = New Size(bttn_product.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_PO_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_PO.MouseMove
        bttn_colorbar.Location = New Point(bttn_PO.Location.X, bttn_PO.Location.Y)
        bttn_colorbar.Size = New Size(bttn_PO.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_stockin_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_stockin.MouseMove
        bttn_colorbar.Location = New Point(bttn_stockin.Location.X, bttn_stockin.Location.Y)
        bttn_colorbar.Size = New Size(bttn_stockin.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_QU_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_QU.MouseMove
        bttn_colorbar.Location = New Point(bttn_QU.Location.X, bttn_QU.Location.Y)
        bttn_colorbar.Size = New Size(bttn_QU.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_INVbill_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_INVbill.MouseMove
        bttn_colorbar.Location = New Point(bttn_INVbill.Location.X, bttn_INVbill.Location.Y)
        bttn_colorbar.Size = New Size(bttn_INVbill.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_salelist_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_salelist.MouseMove
        bttn_colorbar.Location = New Point(bttn_salelist.Location.X, bttn_salelist.Location.Y)
        bttn_colorbar.Size = New Size(bttn_salelist.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_saledata_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_saledata.MouseMove
        bttn_colorbar.Location = New Point(bttn_saledata.Location.X, bttn_saledata.Location.Y)
        bttn_colorbar.Size = New Size(bttn_saledata.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_Credit_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_Credit.MouseMove
        bttn_colorbar.Location = New Point(bttn_Credit.Location.X, bttn_Credit.Location.Y)
        bttn_colorbar.Size = New Size(bttn_Credit.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_Barcode_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_Barcode.MouseMove
        bttn_colorbar.Location = New Point(bttn_Barcode.Location.X, bttn_Barcode.Location.Y)
        bttn_colorbar.Size = New Size(bttn_Barcode.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_summary_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_summary.MouseMove
        bttn_colorbar.Location = New Point(bttn_summary.Location.X, bttn_summary.Location.Y)
        bttn_colorbar.Size = New Size(bttn_summary.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub bttn_exit_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bttn_exit.MouseMove
        bttn_colorbar.Location = New Point(bttn_exit.Location.X, bttn_exit.Location.Y)
        bttn_colorbar.Size = New Size(bttn_exit.Size.Width, bttn_colorbar.Size.Height)
    End Sub

    Private Sub Bminimize_Click(sender As Object, e As System.EventArgs) Handles Bminimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Toggles between Maximized and Normal and swaps the button image, so maximize_box2_white
    ''' shows in the normal state and maximize_box1_white in the maximized state.
    ''' </summary>
    Private Sub Bmaximize_Click(sender As Object, e As System.EventArgs) Handles Bmaximize.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
            Bmaximize.Image = My.Resources.maximize_box2_white
        Else
            Me.WindowState = FormWindowState.Maximized
            Bmaximize.Image = My.Resources.maximize_box1_white
        End If
    End Sub


    ''' <summary>
    ''' Routes the title-bar exit through bttn_exit, so both exit controls share bttn_exit's Click
    ''' handling.
    ''' </summary>
    Private Sub Bexit_Click(sender As Object, e As System.EventArgs) Handles Bexit.Click
        bttn_exit.PerformClick()
    End Sub

    ''' <summary>
    ''' Double-clicking the title label or Panel2 goes through Bmaximize, so the state toggle and
    ''' image swap stay in one place.
    ''' </summary>
    Private Sub Ltitle_DoubleClick(sender As Object, e As System.EventArgs) Handles Ltitle.DoubleClick, Panel2.DoubleClick
        Bmaximize.PerformClick()
    End Sub

    ''' <summary>
    ''' Example: with the cursor at X 500 and the form's Left at 300, mousex becomes 200.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown, Ltitle.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Subtracting the stored offset keeps the grab point under the cursor; continuing the example,
    ''' a cursor at X 520 sets Left to 320.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove, Ltitle.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub


    ''' <summary>
    ''' Without clearing the flag, later moves over the title area with no button held would still
    ''' move the form.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp, Ltitle.MouseUp
        drag = False
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub Ltitle_Click(sender As Object, e As System.EventArgs) Handles Ltitle.Click

    End Sub

    ''' <summary>
    ''' My.Forms returns the default instance, so repeated clicks reuse one frmChart2 instead of
    ''' opening copies. Setting Normal before Maximized means the child always passes through Normal
    ''' before being maximized, whatever state it was left in.
    ''' </summary>
    Private Sub MENU_Chart2_Click(sender As System.Object, e As System.EventArgs) Handles MENU_Chart2.Click
        My.Forms.frmChart2.MdiParent = Me
        My.Forms.frmChart2.Show()
        My.Forms.frmChart2.Activate()
        My.Forms.frmChart2.WindowState = FormWindowState.Normal
        My.Forms.frmChart2.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Same sequence as the chart menu, applied to the default frmSNTrans instance.
    ''' </summary>
    Private Sub MENU_SNTrans_Click(sender As System.Object, e As System.EventArgs) Handles MENU_SNTrans.Click
        My.Forms.frmSNTrans.MdiParent = Me
        My.Forms.frmSNTrans.Show()
        My.Forms.frmSNTrans.Activate()
        My.Forms.frmSNTrans.WindowState = FormWindowState.Normal
        My.Forms.frmSNTrans.WindowState = FormWindowState.Maximized
    End Sub


End Class
