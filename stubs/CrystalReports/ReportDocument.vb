' Stand-in for Crystal Reports' CrystalDecisions.CrystalReports.Engine and CrystalDecisions.Shared types, which
' are not to be had here: a report keeps what the program hands it and prints its data rows as lines of text.
Namespace Global.CrystalDecisions.Shared

    ''' <summary>
    ''' Only Portrait exists here and printing ignores it; Crystal's enum also has Landscape and
    ''' DefaultPaperOrientation.
    ''' </summary>
    Public Enum PaperOrientation
        Portrait
    End Enum

    ' Margins in twips, in the order left, top, right, bottom.
    Public Structure PageMargins
        Friend ReadOnly Left, Top, Right, Bottom As Integer

        Public Sub New(ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer, ByVal bottomMargin As Integer)
            Left = leftMargin
            Top = topMargin
            Right = rightMargin
            Bottom = bottomMargin
        End Sub
    End Structure

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Friend Margins As Global.CrystalDecisions.Shared.PageMargins
        Public Property PrinterName As String = ""
        Public Property PaperOrientation As Global.CrystalDecisions.Shared.PaperOrientation = Global.CrystalDecisions.Shared.PaperOrientation.Portrait

        Public Sub ApplyPageMargins(ByVal margins As Global.CrystalDecisions.Shared.PageMargins)
            Me.Margins = margins
        End Sub
    End Class

    Public Class ObjectFormat
        ''' <summary>
        ''' Nothing here reads EnableSuppress or Left, so suppressing or moving an object changes no
        ''' output, unlike Crystal, where a suppressed object is hidden.
        ''' </summary>
        Public Property EnableSuppress As Boolean
    End Class

    Public Class ReportObject
        Friend ReadOnly Name As String
        Public Property Left As Integer
        Public ReadOnly Property ObjectFormat As New ObjectFormat

        Friend Sub New(ByVal objectName As String)
            Name = objectName
        End Sub
    End Class

    ' Looked up by name; a name the report does not hold throws.
    Public Class ReportObjects
        Inherits Global.System.Collections.ObjectModel.KeyedCollection(Of String, ReportObject)

        Protected Overrides Function GetKeyForItem(ByVal item As ReportObject) As String
            Return item.Name
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class Section
        Public Property Height As Integer
    End Class

    Public Class ReportDocument
        Private ReadOnly _table As String
        Private _data As System.Data.DataSet
        Friend ReadOnly Parameters As New Global.System.Collections.Generic.Dictionary(Of String, Object)
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property ReportDefinition As New ReportDefinition

        ' tableName: the table of the data set whose rows the report shows.
        Protected Sub New(ByVal tableName As String, ByVal ParamArray objectNames() As String)
            _table = tableName
            For Each n As String In objectNames
                ReportDefinition.ReportObjects.Add(New ReportObject(n))
            Next
        End Sub

        Public Sub SetDataSource(ByVal dataSet As System.Data.DataSet)
            _data = dataSet
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            ' Any name is accepted here, and a later value for the same name replaces the earlier
            ' one; Crystal rejects a parameter name that the report does not declare.
            Parameters(name) = val
        End Sub

        Friend ReadOnly Property Table As System.Data.DataTable
            Get
                If _data Is Nothing OrElse Not _data.Tables.Contains(_table) Then Return Nothing
                Return _data.Tables(_table)
            End Get
        End Property

        ' The data rows, each with its fields apart and broken into lines that fit the page, then the parameter values.
        Friend Function Lines() As Global.System.Collections.Generic.List(Of String)
            Dim list As New Global.System.Collections.Generic.List(Of String)
            If Table IsNot Nothing Then
                For Each row As System.Data.DataRow In Table.Rows
                    list.AddRange(TextPrinting.Wrap(String.Join("  ", Global.System.Linq.Enumerable.Select(row.ItemArray, Function(v) Convert.ToString(v)))))
                Next
            End If
            For Each v As Object In Parameters.Values
                list.AddRange(TextPrinting.Wrap(Convert.ToString(v)))
            Next
            Return list
        End Function

        ''' <summary>
        ''' startPageN and endPageN are ignored, so every line is printed as plain text, whereas
        ''' Crystal prints only the given page range of the report's layout.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            PrintTo(PrintOptions.PrinterName, nCopies, collated)
        End Sub

        ' Lets go of the data and parameter values.
        Public Sub Close()
            _data = Nothing
            Parameters.Clear()
        End Sub

        ''' <summary>
        ''' Dispose only calls Close, and this ReportDocument does not implement IDisposable, unlike
        ''' Crystal's, which derives from Component, so it cannot be the object of a Using block.
        ''' </summary>
        Public Sub Dispose()
            Close()
        End Sub

        Friend Sub PrintTo(ByVal printerName As String, ByVal copies As Integer, ByVal collated As Boolean)
            Dim pm As Global.CrystalDecisions.Shared.PageMargins = PrintOptions.Margins
            Dim m As New System.Drawing.Printing.Margins(CInt(pm.Left / 14.4), CInt(pm.Right / 14.4), CInt(pm.Top / 14.4), CInt(pm.Bottom / 14.4))
            TextPrinting.PrintLines(Me.GetType().Name, Lines(), printerName, copies, collated, m)
        End Sub
    End Class

    ' Sends lines of text to a printer page by page (the default printer when the name is empty).
    Friend Module TextPrinting
        ' The characters of the print font that a line of an A4 page holds within margins of half an inch.
        Friend Const LineChars As Integer = 80

        ' Breaks a line at its spaces (a longer word anywhere) into lines of at most LineChars characters.
        Friend Function Wrap(ByVal line As String) As Global.System.Collections.Generic.List(Of String)
            Dim list As New Global.System.Collections.Generic.List(Of String)
            Do While line.Length > LineChars
                Dim cut As Integer = line.LastIndexOf(" "c, LineChars)
                If cut <= 0 Then cut = LineChars
                list.Add(line.Substring(0, cut).TrimEnd())
                line = line.Substring(cut).TrimStart()
            Loop
            list.Add(line)
            Return list
        End Function

        Friend Sub PrintLines(ByVal title As String, ByVal lines As Global.System.Collections.Generic.List(Of String), ByVal printerName As String, ByVal copies As Integer, ByVal collated As Boolean, ByVal margins As System.Drawing.Printing.Margins)
            Using doc As New System.Drawing.Printing.PrintDocument, font As New System.Drawing.Font("Tahoma", 9)
                If printerName <> "" Then
                    ' Mono fails with a NullReferenceException on a printer name it does not know.
                    If Not Global.System.Linq.Enumerable.Contains(Global.System.Linq.Enumerable.Cast(Of String)(System.Drawing.Printing.PrinterSettings.InstalledPrinters), printerName) Then
                        Throw New ArgumentException("ไม่พบเครื่องพิมพ์ " & printerName)
                    End If
                    doc.PrinterSettings.PrinterName = printerName
                End If
                If Not doc.PrinterSettings.IsValid Then Throw New System.Drawing.Printing.InvalidPrinterException(doc.PrinterSettings)
                doc.DocumentName = title
                doc.PrinterSettings.Copies = CShort(Math.Max(copies, 1))
                doc.PrinterSettings.Collate = collated
                doc.DefaultPageSettings.Margins = margins
                lines = Global.System.Linq.Enumerable.ToList(Global.System.Linq.Enumerable.SelectMany(lines, AddressOf Wrap))
                Dim nextLine As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                        ' Mono draws a unit of the page (1/100 inch) as a point (1/72 inch): scaled back, the whole page reaches the paper.
                        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.ScaleTransform(0.72F, 0.72F)
                        Dim y As Single = e.MarginBounds.Top
                        Dim h As Single = font.GetHeight(e.Graphics)
                        While nextLine < lines.Count AndAlso (y + h <= e.MarginBounds.Bottom OrElse y = e.MarginBounds.Top)
                            e.Graphics.DrawString(lines(nextLine), font, System.Drawing.Brushes.Black, e.MarginBounds.Left, y)
                            y += h
                            nextLine += 1
                        End While
                        e.HasMorePages = nextLine < lines.Count
                    End Sub
                doc.Print()
            End Using
        End Sub
    End Module

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ' Shows the report's data rows in a grid, its parameter values below, and prints it from its toolbar.
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl
        Private ReadOnly _grid As New System.Windows.Forms.DataGridView
        Private ReadOnly _footer As New System.Windows.Forms.Label
        Private ReadOnly _bar As New System.Windows.Forms.ToolStrip
        Private _source As Object

        Public Sub New()
            _grid.Dock = System.Windows.Forms.DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _footer.Dock = System.Windows.Forms.DockStyle.Bottom
            _footer.AutoSize = False
            _footer.Height = 24
            _bar.Items.Add("Print", Nothing, AddressOf Print_Click)
            Controls.Add(_grid)
            Controls.Add(_footer)
            Controls.Add(_bar)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                Dim rpt As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If rpt Is Nothing Then
                    _grid.DataSource = Nothing
                    _footer.Text = ""
                Else
                    _grid.DataSource = rpt.Table
                    _footer.Text = String.Join("  ", Global.System.Linq.Enumerable.Select(rpt.Parameters.Values, Function(v) Convert.ToString(v)))
                End If
            End Set
        End Property

        Private Sub Print_Click(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim rpt As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(_source, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If rpt Is Nothing Then Exit Sub
            Using dlg As New System.Windows.Forms.PrintDialog
                If rpt.PrintOptions.PrinterName <> "" Then dlg.PrinterSettings.PrinterName = rpt.PrintOptions.PrinterName
                If dlg.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                Try
                    rpt.PrintTo(dlg.PrinterSettings.PrinterName, dlg.PrinterSettings.Copies, dlg.PrinterSettings.Collate)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End Using
        End Sub
    End Class

End Namespace
