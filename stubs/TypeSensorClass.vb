' Stand-in for TypeSensorClass of the maker's shared library ChasmCommon, which can't be had here:
' the type of the LoggerSettings setting, with no members, as nothing calls any.
Namespace Global.ChasmCommon

	Public Class TypeSensorClass
	End Class

End Namespace
