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
                                   If Not f.Modal OrElse seen.Contains(f) Then Continue For
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       seen.Add(f)
                                       texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       f.DialogResult = reply
                                   ElseIf other IsNot Nothing Then
                                       seen.Add(f)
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
