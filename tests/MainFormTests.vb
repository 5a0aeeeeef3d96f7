''' <summary>
''' Checks that the splash form, when shown, has an image and an enabled four-second timer. Either a
''' timer tick or a picture click stops the timer, hides the splash and leaves Calcul visible.
''' </summary>
Public Class MainFormTests
	Inherits FormTest
	
	<Fact>
	Public Sub TickHidesSplashAndShowsCalculator()
		Dim m As New MainForm()
		m.Show()
		Assert.NotNull(m.BackgroundImage)
		Assert.True(m.tps.Enabled)
		Assert.Equal(4000, m.tps.Interval)
		m.TpsTick(m.tps, EventArgs.Empty)
		Assert.False(m.tps.Enabled)
		Assert.False(m.Visible)
		Assert.IsType(Of Calcul)(Shown(Of Form)())
	End Sub
	
	<Fact>
	Public Sub ClickSkipsSplashAndStopsTimer()
		Dim m As New MainForm()
		m.Show()
		m.PictureBox1Click(Ctl(m, "pictureBox1"), EventArgs.Empty)
		Assert.False(m.tps.Enabled)
		Assert.False(m.Visible)
		Assert.IsType(Of Calcul)(Shown(Of Form)())
	End Sub
End Class
