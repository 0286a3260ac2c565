' Stand-in for the Windows Script Control (COM ProgId MSScriptControl.ScriptControl), which Mono
' does not have. Eval hands the expression to System.Data.DataTable.Compute; Language is kept only
' because the caller sets it.
<Runtime.InteropServices.ProgId("MSScriptControl.ScriptControl")>
Public Class ScriptControl
    Public Property Language As String

    Public Function Eval(expression As String) As Object
        Using table As New DataTable()
            Return table.Compute(expression, Nothing)
        End Using
    End Function
End Class
