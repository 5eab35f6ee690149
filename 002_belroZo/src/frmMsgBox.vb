''' <summary>
''' Message shown over frmBackground. The caller sets frmmsgbox_text (the message),
''' frmmsgbox_ok_show (whether the OK button shows) and frmmsgbox_ok_number (seconds before the
''' message closes by itself when there is no OK button). A click or a key also closes it, and the
''' background goes with it.
''' </summary>
Public Class frmMsgBox

    Private Sub frmMsgBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lmsg.Text = frmmsgbox_text
        Bok.Visible = frmmsgbox_ok_show
        If frmmsgbox_ok_show = False Then
            If frmmsgbox_ok_number > 0 Then
                TimerClose.Interval = frmmsgbox_ok_number * 1000
                TimerClose.Enabled = True
            End If
        End If
    End Sub

    Private Sub frmMsgBox_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        TimerClose.Enabled = False
        frmBackground.Close()
    End Sub

    Private Sub TimerClose_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClose.Tick
        Me.Close()
    End Sub

    Private Sub Bok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bok.Click
        Me.Close()
    End Sub

    Private Sub Lmsg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lmsg.Click, Me.Click
        Me.Close()
    End Sub

    Private Sub frmMsgBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Me.Close()
    End Sub
End Class
