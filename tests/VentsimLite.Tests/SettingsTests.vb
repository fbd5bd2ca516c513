''' <summary>
''' Saves Transparency raised by one and a TypeSensorClass in LoggerSettings, blanks both in memory,
''' reloads and expects the saved values back, then clears LoggerSettings and saves again.
''' </summary>
Public Class SettingsTests

	<Fact>
	Public Sub ChangedSettingsAreSavedAndReadBack()
		Dim settings = VentsimLite.My.MySettings.Default
		Dim wanted = settings.Transparency + 1
		settings.Transparency = wanted
		settings.LoggerSettings = New ChasmCommon.TypeSensorClass()
		settings.Save()
		settings.Transparency = 0
		settings.LoggerSettings = Nothing
		settings.Reload()
		Assert.Equal(wanted, settings.Transparency)
		Assert.IsType(Of ChasmCommon.TypeSensorClass)(settings.LoggerSettings)
		settings.LoggerSettings = Nothing
		settings.Save()
	End Sub

End Class
