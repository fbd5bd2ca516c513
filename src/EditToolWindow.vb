Public Class EditToolWindow

    ''' <summary>
    ''' Hides instead of closing, so this instance can be shown again.
    ''' </summary>
    Private Sub EditToolWindow_LostFocus(sender As Object, e As System.EventArgs) Handles MyBase.LostFocus
        Me.Hide()
    End Sub

    Public Function IsDisposed() As Boolean
		Return MyBase.IsDisposed
	End Function
End Class
