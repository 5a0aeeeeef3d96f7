Partial Public Class MainForm
	
	Public Sub New()
		Me.InitializeComponent()
	End Sub
	
	Public Sub MainFormLoad(sender As Object, e As EventArgs)
		' The form stays up only until this timer's first tick, which switches to Calcul.
		tps.start
	End Sub
	
	Sub TpsTick(sender As Object, e As EventArgs)
		tps.stop
		Me.hide
		Calcul.show
	End Sub
	
	Sub PictureBox1Click(sender As Object, e As EventArgs)
		' A click skips the wait; stopping tps keeps a later tick from switching again.
		tps.stop
		Me.hide
		Calcul.show
	End Sub
	
End Class
