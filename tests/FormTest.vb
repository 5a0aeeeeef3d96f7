<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Base of the tests: each test closes the forms it opened, default instances included.
Public MustInherit Class FormTest
	Implements IDisposable
	
	Protected Shared Function Ctl(f As Form, name As String) As Object
		Return f.Controls.Find(name, True)(0)
	End Function
	
	Protected Shared Function Shown(Of T As Form)() As T
		Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
	End Function
	
	Public Sub Dispose() Implements IDisposable.Dispose
		For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
			f.Dispose()
		Next
	End Sub
End Class
