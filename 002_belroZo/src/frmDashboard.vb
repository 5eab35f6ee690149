''' <summary>
''' When loaded, titles the window with Module1.program_name and fills PanelUCdasboard with a new
''' frmUCdashboard.
''' </summary>
Public Class frmDashboard
    Private Sub frmDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Module1.program_name

        Dim childForm As New frmUCdashboard
        PanelUCdasboard.Visible = True
        PanelUCdasboard.Controls.Add(childForm)
        childForm.Width = PanelUCdasboard.Width
        ' Fill docking keeps the child sized to the panel, overriding the width set above.
        childForm.Dock = DockStyle.Fill


    End Sub
End Class
