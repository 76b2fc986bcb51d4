Partial Public Class AllControlsTest
	Inherits System.Windows.Forms.Form

End Class
