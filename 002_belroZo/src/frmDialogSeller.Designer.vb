<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogSeller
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cseller = New System.Windows.Forms.ComboBox()
        Me.Bok = New System.Windows.Forms.Button()
        Me.Bcancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "พนักงานขาย"
        '
        'Cseller
        '
        Me.Cseller.FormattingEnabled = True
        Me.Cseller.Location = New System.Drawing.Point(110, 17)
        Me.Cseller.MaxLength = 30
        Me.Cseller.Name = "Cseller"
        Me.Cseller.Size = New System.Drawing.Size(238, 24)
        Me.Cseller.TabIndex = 1
        '
        'Bok
        '
        Me.Bok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bok.Location = New System.Drawing.Point(152, 60)
        Me.Bok.Name = "Bok"
        Me.Bok.Size = New System.Drawing.Size(95, 30)
        Me.Bok.TabIndex = 2
        Me.Bok.Text = "ตกลง"
        Me.Bok.UseVisualStyleBackColor = True
        '
        'Bcancel
        '
        Me.Bcancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcancel.Location = New System.Drawing.Point(253, 60)
        Me.Bcancel.Name = "Bcancel"
        Me.Bcancel.Size = New System.Drawing.Size(95, 30)
        Me.Bcancel.TabIndex = 3
        Me.Bcancel.Text = "ยกเลิก"
        Me.Bcancel.UseVisualStyleBackColor = True
        '
        'frmDialogSeller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 105)
        Me.Controls.Add(Me.Bcancel)
        Me.Controls.Add(Me.Bok)
        Me.Controls.Add(Me.Cseller)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.AcceptButton = Me.Bok
        Me.CancelButton = Me.Bcancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmDialogSeller"
        Me.Text = "frmDialogSeller"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cseller As System.Windows.Forms.ComboBox
    Friend WithEvents Bok As System.Windows.Forms.Button
    Friend WithEvents Bcancel As System.Windows.Forms.Button
End Class
