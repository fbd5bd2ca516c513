''' <summary>
''' Checks which menu items clsLicenseMenus enables and shows. Opening the main window runs the Load
''' handler. That hides the schedules, editing, copy, paste, fire what-if, simulation option and
''' plug flow items and disables add physical room, while model calculating, more options and view
''' information stay enabled and shown. ChangeConnect(1) enables and shows the connect item, 2
''' disables it but keeps it shown, and 3 hides it. After Apply, EnableAll re-enables the four top
''' menus, yet Editing stays hidden, since enabling and showing are set apart.
''' </summary>
Public Class LicenseMenusTests

	<Fact>
	Public Sub MainWindowOpensWithTheEvaluationMenus()
		Using form As New frmMainForm()
			form.Show()
			Application.DoEvents()
			For Each hidden In {form.MenuSchedules, form.MenuEditing, form.MenuEditingCopy, form.MenuEditingPaste,
								form.MenuStrVentFireWhatIf, form.MenuGeneralSimulationOption, form.MenuStrShowPlugFlow}
				Assert.False(hidden.Available, hidden.Name)
			Next
			Assert.False(form.MenuAddPhysicalRoom.Enabled)
			For Each enabled In {form.MenuModelCalCulating, form.MenuMoreOptions, form.MenuViewInformation}
				Assert.True(enabled.Enabled AndAlso enabled.Available, enabled.Name)
			Next
		End Using
	End Sub

	<Fact>
	Public Sub ChangeConnectEnablesShowsOrHidesTheConnectItem()
		Using form As New frmMainForm()
			Dim menus As New clsLicenseMenus(form)
			menus.ChangeConnect(1)
			Assert.True(form.MenuConnectTocurrent.Enabled AndAlso form.MenuConnectTocurrent.Available)
			menus.ChangeConnect(2)
			Assert.False(form.MenuConnectTocurrent.Enabled)
			Assert.True(form.MenuConnectTocurrent.Available)
			menus.ChangeConnect(3)
			Assert.False(form.MenuConnectTocurrent.Available)
		End Using
	End Sub

	<Fact>
	Public Sub EnableAllKeepsWhatTheEvaluationStateHides()
		Using form As New frmMainForm()
			Dim menus As New clsLicenseMenus(form)
			Dim enabledByEnableAll = {form.MenuModelCalCulating, form.MenuMoreOptions, form.MenuEditing, form.MenuViewInformation}
			menus.Apply()
			For Each item In enabledByEnableAll
				item.Enabled = False
			Next
			menus.EnableAll()
			For Each item In enabledByEnableAll
				Assert.True(item.Enabled, item.Name)
			Next
			Assert.False(form.MenuEditing.Available)
		End Using
	End Sub

End Class
