<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMsgBox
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lmsg = New System.Windows.Forms.Label()
        Me.Bok = New System.Windows.Forms.Button()
        Me.TimerClose = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Lmsg
        '
        Me.Lmsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lmsg.Location = New System.Drawing.Point(20, 20)
        Me.Lmsg.Name = "Lmsg"
        Me.Lmsg.Size = New System.Drawing.Size(420, 150)
        Me.Lmsg.TabIndex = 0
        Me.Lmsg.Text = ""
        Me.Lmsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bok
        '
        Me.Bok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bok.Location = New System.Drawing.Point(180, 190)
        Me.Bok.Name = "Bok"
        Me.Bok.Size = New System.Drawing.Size(100, 30)
        Me.Bok.TabIndex = 1
        Me.Bok.Text = "ตกลง"
        Me.Bok.UseVisualStyleBackColor = True
        '
        'TimerClose
        '
        '
        'frmMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 240)
        Me.Controls.Add(Me.Bok)
        Me.Controls.Add(Me.Lmsg)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BackColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmMsgBox"
        Me.Text = "frmMsgBox"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lmsg As System.Windows.Forms.Label
    Friend WithEvents Bok As System.Windows.Forms.Button
    Friend WithEvents TimerClose As System.Windows.Forms.Timer
End Class
