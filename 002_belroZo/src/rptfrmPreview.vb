' The print preview window of the Crystal reports: callers hand the report to crvPreview.ReportSource.
Public Class rptfrmPreview

End Class
