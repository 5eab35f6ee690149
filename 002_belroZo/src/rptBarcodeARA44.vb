' Report of the program on the ActiveReports stand-in (stubs/ActiveReports):
' barcode labels four to a row (frmBarcode2's preview of layout 2).
' Its fields are not in the source, so its document holds no lines.
Public Class rptBarcodeARA44
    Inherits Global.GrapeCity.ActiveReports.SectionReport
End Class
