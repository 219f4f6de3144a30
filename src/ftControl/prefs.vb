Namespace ftControl
Partial Public Class prefs

	Public Sub New()
		' Base Form is built first, before InitializeComponent adds the port controls.
		MyBase.New()
		
		'This call is required by the Win Form Designer.
		InitializeComponent()

	End Sub
	
End Class
End Namespace
