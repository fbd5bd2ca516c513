''' <summary>
''' Main window whose Load event is handled by its clsLicenseMenus; the edit menu floats one
''' EditToolWindow on DockPanel1 and makes a new one only when none exists or it was disposed.
''' </summary>
Public Class frmMainForm

	Private ReadOnly licenseMenus As clsLicenseMenus
	Private editWindow As EditToolWindow

	Public Sub New()
		InitializeComponent()
		licenseMenus = New clsLicenseMenus(Me)
		AddHandler Load, AddressOf licenseMenus.StatusChangeEvent
	End Sub

	Private Sub MenuEditWindow_Click(sender As Object, e As EventArgs) Handles MenuEditWindow.Click
		If editWindow Is Nothing OrElse editWindow.IsDisposed() Then editWindow = New EditToolWindow()
		editWindow.Show(DockPanel1, DockState.Float)
	End Sub

End Class
