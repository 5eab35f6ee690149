' The print preview window of the ActiveReports reports: callers hand the report's document to Viewer1.Document.
Public Class rptfrmPreviewAR

End Class
