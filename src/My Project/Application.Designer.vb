Namespace My
	Partial Friend Class MyApplication
		' The splash window opens first; its default instance is the one the forms reach by name.
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.D_IMC.MainForm
		End Sub
	End Class
End Namespace
