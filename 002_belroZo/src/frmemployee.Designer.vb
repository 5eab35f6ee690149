<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmemployee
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
        Me.Cu2 = New System.Windows.Forms.Label()
        Me.Cu14 = New System.Windows.Forms.Label()
        Me.Cu20 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Cu2
        '
        Me.Cu2.AutoSize = True
        Me.Cu2.Location = New System.Drawing.Point(20, 20)
        Me.Cu2.Name = "Cu2"
        Me.Cu2.TabIndex = 0
        Me.Cu2.Text = "จัดการข้อมูลสินค้า"
        '
        'Cu14
        '
        Me.Cu14.AutoSize = True
        Me.Cu14.Location = New System.Drawing.Point(20, 50)
        Me.Cu14.Name = "Cu14"
        Me.Cu14.TabIndex = 1
        Me.Cu14.Text = "แก้ไขข้อมูลร้านค้า"
        '
        'Cu20
        '
        Me.Cu20.AutoSize = True
        Me.Cu20.Location = New System.Drawing.Point(20, 80)
        Me.Cu20.Name = "Cu20"
        Me.Cu20.TabIndex = 2
        Me.Cu20.Text = "ดูรายงานสินค้าขายดี"
        '
        'frmemployee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.Cu20)
        Me.Controls.Add(Me.Cu14)
        Me.Controls.Add(Me.Cu2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "frmemployee"
        Me.Text = "frmemployee"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cu2 As System.Windows.Forms.Label
    Friend WithEvents Cu14 As System.Windows.Forms.Label
    Friend WithEvents Cu20 As System.Windows.Forms.Label
End Class
