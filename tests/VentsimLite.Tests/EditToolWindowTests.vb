''' <summary>
''' Drives the edit window by clicking its menu. The first click adds one floating, visible window
''' to DockPanel1, and activating the main form leaves it shown. Closing only hides it, so the next
''' click shows that same object again. After disposal, a click adds a new one.
''' </summary>
Public Class EditToolWindowTests

	<Fact>
	Public Sub EditWindowFloatsHidesOnCloseAndIsShownAgain()
		Using form As New frmMainForm()
			form.Show()
			form.MenuEditWindow.PerformClick()
			Application.DoEvents()
			Dim window = Assert.IsType(Of EditToolWindow)(Assert.Single(form.DockPanel1.Contents))
			Assert.Equal(DockState.Float, window.DockState)
			Assert.False(window.IsHidden)

			form.Activate()
			form.Focus()
			Application.DoEvents()
			Assert.False(window.IsHidden)

			window.Close()
			Application.DoEvents()
			Assert.True(window.IsHidden)
			Assert.False(window.IsDisposed())

			form.MenuEditWindow.PerformClick()
			Application.DoEvents()
			Assert.Same(window, Assert.Single(form.DockPanel1.Contents))
			Assert.False(window.IsHidden)

			window.Dispose()
			Application.DoEvents()
			Assert.True(window.IsDisposed())
			form.MenuEditWindow.PerformClick()
			Application.DoEvents()
			Assert.NotSame(window, Assert.Single(form.DockPanel1.Contents))
		End Using
	End Sub

End Class
