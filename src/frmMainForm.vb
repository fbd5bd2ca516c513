Public Class frmMainForm

End Class
