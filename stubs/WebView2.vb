' Stand-in for the Edge WebView2 renderer (Microsoft.Web.WebView2.WinForms.WebView2), which does not
' run under Mono. It loads no page: it keeps the addresses it is given, steps back and forward
' through them, and paints the current Source as text.
Namespace Microsoft.Web.WebView2.WinForms
    Public Class WebView2
        Inherits Control

        Private ReadOnly history As New List(Of Uri)
        Private position As Integer = -1

        Public Property Source As Uri
            Get
                If position < 0 Then Return Nothing
                Return history(position)
            End Get
            Set(value As Uri)
                history.RemoveRange(position + 1, history.Count - position - 1)
                history.Add(value)
                position = history.Count - 1
                Invalidate()
            End Set
        End Property

        Public Sub GoBack()
            If position > 0 Then
                position -= 1
                Invalidate()
            End If
        End Sub

        Public Sub GoForward()
            If position < history.Count - 1 Then
                position += 1
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Source IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, Source.AbsoluteUri, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
            End If
        End Sub
    End Class
End Namespace
