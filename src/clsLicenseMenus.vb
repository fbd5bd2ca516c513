''' <summary>
''' Turns main-form menu items on, off, shown or hidden through the form reference given to the
''' constructor. Apply, also run by StatusChangeEvent, enables four top menus, then hides schedules,
''' copy, paste and editing, disables adding a physical room, and hides the ventilation-fire items.
''' Later steps override earlier ones, so MenuEditing ends enabled but hidden.
''' </summary>
Public Class clsLicenseMenus
	''' <summary>
	''' Set by the constructor, and every menu method reads the form through it.
	''' </summary>
	Dim menus As frmMainForm


	''' <summary>
	''' Constructor to the class. It is called upon initiatialisation
	''' </summary>
	Public Sub New(ByVal theMainForm As frmMainForm)
		menus = theMainForm
	End Sub

	Public Sub EnableAll()
		menus.MenuModelCalCulating.Enabled = True
		menus.MenuMoreOptions.Enabled = True
		menus.MenuEditing.Enabled = True
		menus.MenuViewInformation.Enabled = True
	End Sub
	Public Sub ChangeConnect(connection As Integer)
		'1 = disconnect 2=connect 3=disabled
		menus.MenuConnectTocurrent.Enabled = (connection = 1)
		menus.MenuConnectTocurrent.Visible = (connection <> 3)
	End Sub
	Public Sub HideAllMenus()
		MenuVentFireDisable()
		menus.MenuStrVentFireWhatIf.Visible = False
	End Sub
	Public Sub MenuDisableCopyPaste()
		menus.MenuEditingCopy.Visible = False
		menus.MenuEditingPaste.Visible = False
		menus.MenuEditing.Visible = False
		'*** Disable evaluation versions
		menus.MenuAddPhysicalRoom.Enabled = False
	End Sub

	Public Sub MenuEvaluationDisable()
		menus.MenuSchedules.Visible = False
	End Sub

	Sub StatusChangeEvent(sender As System.Object, e As EventArgs)
		Apply()
	End Sub

	Public Sub Apply(Optional LicenseChanged As Boolean = False)
		EnableAll()
		MenuEvaluationDisable()
		MenuDisableCopyPaste()
		HideAllMenus()
	End Sub

	'*** *** Not sure about these but copied from ct.usl.m_menus
	Public Sub ProductChangeCheck()

	End Sub


	Public Sub MenuEnableHVAC(HVAC As Boolean)

	End Sub

	Sub SetupControlRoomOptions()

	End Sub


	Public Sub MenuVentFireDisable()
		menus.MenuGeneralSimulationOption.Visible = False
		menus.MenuStrShowPlugFlow.Visible = False
	End Sub

	Public Sub EnableCloudMine()
	End Sub

	Sub MenuAdvancedDisable()
	End Sub

End Class
