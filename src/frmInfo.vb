Partial Public Class frmInfo

	Public Sub New()
		' Base Form must be constructed before InitializeComponent adds the labels.
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

End Class
