Public Class frmMainForm

	Private ReadOnly licenseMenus As clsLicenseMenus

	Public Sub New()
		InitializeComponent()
		licenseMenus = New clsLicenseMenus(Me)
		AddHandler Load, AddressOf licenseMenus.StatusChangeEvent
	End Sub

End Class
