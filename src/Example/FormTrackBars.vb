''' <summary>
''' Class whose constructor only calls InitializeComponent and adds no further setup.
''' </summary>
Public Class FormTrackBars

	Public Sub New()
		InitializeComponent()
	End Sub

End Class
