' Stand-in for ActiveReports' GrapeCity.ActiveReports SectionReport and its Viewer control, which are not to be
' had here: a report's document is lines of text, which the viewer lists and prints (through the text printer of
' the Crystal Reports stand-in). Declared under Global. because the project holds a namespace belroZo.GrapeCity.
Namespace Global.GrapeCity.ActiveReports

    Public Class ReportPrinter
        Public Property PrinterName As String = ""
    End Class

    Public Class SectionDocument
        Friend ReadOnly Lines As New Global.System.Collections.Generic.List(Of String)
        Public ReadOnly Property Printer As New ReportPrinter

        Friend Title As String = ""

        Public Sub Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean)
            Dim name As String = Printer.PrinterName
            If showPrintDialog Then
                Using dlg As New System.Windows.Forms.PrintDialog
                    If name <> "" Then dlg.PrinterSettings.PrinterName = name
                    If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                    name = dlg.PrinterSettings.PrinterName
                End Using
            End If
            Global.CrystalDecisions.CrystalReports.Engine.TextPrinting.PrintLines(Title, Lines, name, 1, False, New System.Drawing.Printing.Margins(50, 50, 50, 50))
        End Sub
    End Class

    Public Class SectionReport
        Public ReadOnly Property Document As New SectionDocument With {.Title = Me.GetType().Name}

        ' Raised as Run starts laying the report out: the report writes its document's lines here.
        Public Event ReportStart As EventHandler

        ' Lays the report out into its document anew.
        Public Sub Run(Optional ByVal syncDocument As Boolean = True)
            Document.Lines.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace Global.GrapeCity.ActiveReports.Viewer.Win

    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New System.Windows.Forms.ToolStrip
    End Class

    ' Lists the document's lines; its toolbar holds a line count, a separator and the Print button (index 2).
    Public Class Viewer
        Inherits System.Windows.Forms.UserControl
        Private ReadOnly _list As New System.Windows.Forms.ListBox
        Private ReadOnly _count As New System.Windows.Forms.ToolStripLabel
        Private _document As Global.GrapeCity.ActiveReports.SectionDocument
        Public ReadOnly Property Toolbar As New ViewerToolbar

        Public Sub New()
            _list.Dock = System.Windows.Forms.DockStyle.Fill
            _list.IntegralHeight = False
            Toolbar.ToolStrip.Items.Add(_count)
            Toolbar.ToolStrip.Items.Add(New System.Windows.Forms.ToolStripSeparator)
            Toolbar.ToolStrip.Items.Add("Print", Nothing, AddressOf Print_Click)
            Controls.Add(_list)
            Controls.Add(Toolbar.ToolStrip)
        End Sub

        Public Property Document As Global.GrapeCity.ActiveReports.SectionDocument
            Get
                Return _document
            End Get
            Set(ByVal value As Global.GrapeCity.ActiveReports.SectionDocument)
                _document = value
                _list.Items.Clear()
                If value IsNot Nothing Then _list.Items.AddRange(value.Lines.ToArray())
                _count.Text = _list.Items.Count.ToString()
            End Set
        End Property

        Private Sub Print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
            If _document Is Nothing Then Exit Sub
            Try
                _document.Print(True, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End Sub
    End Class

End Namespace
