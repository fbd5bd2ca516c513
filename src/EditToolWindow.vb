''' <summary>
''' Closing only hides the window, cancelling the close so the same instance can be reshown.
''' </summary>
Public Class EditToolWindow

    Private Sub EditToolWindow_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = True
        Me.Hide()
    End Sub

    Public Shadows Function IsDisposed() As Boolean
		Return MyBase.IsDisposed
	End Function
End Class
