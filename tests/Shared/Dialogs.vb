''' <summary>
''' Answers the modal windows that the program's own code raises while a test drives it: each
''' message box is closed with the given answer and its text kept; any other modal form is handed
''' to the optional callback.
''' </summary>
Public Class Dialogs
    Public Shared Function Answer(ByVal reply As DialogResult, ByVal action As Action, Optional ByVal other As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not f.Modal Then Continue For
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       If seen.Add(f) Then texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       ' Answered again on each tick while it stays open: an answer given before its
                                       ' modal loop has started does not close it.
                                       f.DialogResult = reply
                                   ElseIf other IsNot Nothing AndAlso seen.Add(f) Then
                                       other(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return texts
    End Function
End Class
