''' <summary>Drives a form the way its user does: raises a control's own events, or calls a form's handler.</summary>
Public Class Ui
    Private Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Raises an event of a control through its protected On* method (e.g. "OnKeyPress"), so the form's Handles wiring runs.</summary>
    Public Shared Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal e As EventArgs)
        target.GetType().GetMethods(Any).First(Function(m) m.Name = onMethod AndAlso m.GetParameters().Length = 1 AndAlso m.GetParameters()(0).ParameterType.IsAssignableFrom(e.GetType())).Invoke(target, {e})
    End Sub

    ''' <summary>Calls a (private) member of a form with the given arguments.</summary>
    Public Shared Function [Call](ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethods(Any).First(Function(m) m.Name = name AndAlso m.GetParameters().Length = args.Length).Invoke(target, args)
    End Function

    ''' <summary>Types a key into a control: KeyDown, KeyPress (for a character) and KeyUp.</summary>
    Public Shared Sub Key(ByVal target As Control, ByVal k As Keys, Optional ByVal ch As Char = Nothing)
        Raise(target, "OnKeyDown", New KeyEventArgs(k))
        If ch <> Nothing Then Raise(target, "OnKeyPress", New KeyPressEventArgs(ch))
        Raise(target, "OnKeyUp", New KeyEventArgs(k))
    End Sub

    ''' <summary>Types text into a grid's cell through the grid's own editing box and leaves the cell.</summary>
    Public Shared Sub TypeCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal col As String, ByVal text As String)
        grid.CurrentCell = grid.Rows(row).Cells(col)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub
End Class
