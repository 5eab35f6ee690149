' Report of the program on the Crystal Reports stand-in (stubs/CrystalReports): barcode labels three to a row,
' from dtBarcode2. frmBarcode2 moves each column's objects (A, AA, B, P, C, U and the column number)
' and hides the price objects P, C and U; DetailSection1's height is the row pitch.
Public Class rptBarcode2
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public ReadOnly DetailSection1 As New CrystalDecisions.CrystalReports.Engine.Section

    Public Sub New()
        MyBase.New("dtBarcode2", _
                   "A11", "AA11", "B11", "P11", "C11", "U11", _
                   "A21", "AA21", "B21", "P21", "C21", "U21", _
                   "A31", "AA31", "B31", "P31", "C31", "U31")
    End Sub
End Class
