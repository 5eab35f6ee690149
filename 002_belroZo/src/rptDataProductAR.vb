' Report of the program on the ActiveReports stand-in (stubs/ActiveReports):
' the product list that frmProduct previews and prints.
' Its fields are not in the source, so its document holds no lines.
Public Class rptDataProductAR
    Inherits Global.GrapeCity.ActiveReports.SectionReport
End Class
