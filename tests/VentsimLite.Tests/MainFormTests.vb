''' <summary>
''' Shows the main window and checks that it is visible, uses MenuStrip1 as its main menu and has
''' exactly these four top items in order.
''' </summary>
Public Class MainFormTests

	<Fact>
	Public Sub MainWindowOpensWithItsMenus()
		Using form As New frmMainForm()
			form.Show()
			Application.DoEvents()
			Assert.True(form.Visible)
			Assert.Same(form.MenuStrip1, form.MainMenuStrip)
			Assert.Equal({"Model Calculating", "More Options", "Editing", "View Information"},
						 form.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
		End Using
	End Sub

End Class
