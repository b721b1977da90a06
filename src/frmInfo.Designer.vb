Partial Public Class frmInfo
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents lblName As System.Windows.Forms.Label
	Friend WithEvents lblContact As System.Windows.Forms.Label

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.lblName = New System.Windows.Forms.Label
		Me.lblContact = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'lblName
		'
		Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblName.Location = New System.Drawing.Point(8, 8)
		Me.lblName.Name = "lblName"
		Me.lblName.TabIndex = 0
		Me.lblName.Text = "SafeCrypt 1"
		'
		'lblContact
		'
		Me.lblContact.Location = New System.Drawing.Point(8, 32)
		Me.lblContact.Name = "lblContact"
		Me.lblContact.Size = New System.Drawing.Size(288, 24)
		Me.lblContact.TabIndex = 1
		Me.lblContact.Text = "contact@safecrypt.example"
		'
		'frmInfo
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(302, 60)
		Me.Controls.Add(Me.lblContact)
		Me.Controls.Add(Me.lblName)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Name = "frmInfo"
		Me.Text = "SafeCrypt Info"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
