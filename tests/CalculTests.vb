''' <summary>
''' Drives a shown Calcul form through xUnit facts, finding its controls by name with Ctl and
''' calling its click handlers directly. Helpers read the seven result labels, the five numeric
''' inputs, the chart's corner pixel and the two limit labels. Tests mostly set controls and then
''' call OpcalcClick or Op2Click, so results or help exist before the change that should clear them.
''' Culture is set before a calculation so the expected decimal separators match.
''' </summary>
Public Class CalculTests
	Inherits FormTest
	
	ReadOnly c As New Calcul()
	
	Public Sub New()
		c.Show()
	End Sub
	
	Function Chart() As Color
		' The top-left pixel of the tableau image identifies which chart is drawn, compared
		' against the three shared colours below.
		Return CType(Ctl(c, "tableau").Image, Bitmap).GetPixel(0, 0)
	End Function
	
	Function Results() As String()
		' These are the texts of val1 to val7, in order. CStr is needed because Ctl returns
		' Object.
		Return {1, 2, 3, 4, 5, 6, 7}.Select(Function(i) CStr(Ctl(c, "val" & i).Text)).ToArray()
	End Function
	
	Sub AssertResultsCleared()
		Assert.Equal(Enumerable.Repeat("", 7), Results())
		Assert.False(Ctl(c, "rtb1").Visible)
	End Sub
	
	' Minimum, maximum and value of age, height, weight, waist and hip.
	Function Ranges() As Integer()
		' Gives fifteen integers, three per input: for the adult defaults {18, 70, 40, 140, 210,
		' 177, …}.
		Return {1, 2, 3, 4, 5}.Select(Function(i) CType(Ctl(c, "num" & i), NumericUpDown)).
			SelectMany(Function(n) {n.Minimum, n.Maximum, n.Value}).Select(Function(d) CInt(d)).ToArray()
	End Function
	
	Sub AssertIma(min As String, max As String)
		' val10 holds the lower limit and val9 the upper, so the order here is swapped relative to
		' the control numbers.
		Assert.Equal({min, max}, {CStr(Ctl(c, "val10").Text), CStr(Ctl(c, "val9").Text)})
	End Sub
	
	Shared ReadOnly Adulte As Color = Color.FromArgb(200, 230, 200)
	Shared ReadOnly Garcon As Color = Color.FromArgb(180, 210, 250)
	Shared ReadOnly Fille As Color = Color.FromArgb(250, 200, 220)
	
	<Fact>
	Public Sub LoadShowsAdultChartAndDefaults()
		Assert.Equal(Adulte, Chart())
		Assert.True(Ctl(c, "rb1").Checked)
		Assert.True(Ctl(c, "rb3").Checked)
		' These are the default age, height, weight, waist and hip.
		Assert.Equal({40, 177, 63, 76, 89}, {1, 2, 3, 4, 5}.Select(Function(i) CInt(Ctl(c, "num" & i).Value)))
		Assert.Equal("1,00", Ctl(c, "val8").Text)
		AssertIma("8", "19")
	End Sub
	
	Function Calculate() As String()
		c.OpcalcClick(Ctl(c, "opcalc"), EventArgs.Empty)
		Return Results()
	End Function
	
	Function ScreenPixel(x As Integer, y As Integer) As Color
		' CopyFromScreen samples what is actually painted, so the point must be in screen
		' coordinates and the form visible and unobscured.
		Dim p As Point = Ctl(c, "tableau").PointToScreen(New Point(x, y))
		Using b As New Bitmap(1, 1)
			Using g As Graphics = Graphics.FromImage(b)
				g.CopyFromScreen(p, Point.Empty, b.Size)
			End Using
			Return b.GetPixel(0, 0)
		End Using
	End Function
	
	<Fact>
	Public Sub CalculateGivesResultsAndDot()
		CultureInfo.CurrentCulture = New CultureInfo("fr-FR")
		' fr-FR makes results use a comma, e.g. "20,1".
		Assert.Equal({"20,1", "17,1", "70,3", "78,3", "56,4", "0,85", "19,8"}, Calculate())
		' Adult dot at 177 cm, 63 kg: x = 206, y = 344.
		Assert.Equal(Color.Red.ToArgb(), ScreenPixel(208, 346).ToArgb())
		
		' Switching rb4 clears results, so inputs are changed first and Calculate runs afterwards.
		Ctl(c, "rb4").Checked = True
		Ctl(c, "num1").Value = 30
		Ctl(c, "num2").Value = 165
		Ctl(c, "num3").Value = 60
		Ctl(c, "num4").Value = 70
		Ctl(c, "num5").Value = 95
		Assert.Equal({"22,0", "27,9", "59,0", "68,1", "49,0", "0,74", "26,8"}, Calculate())
		
		' en-US switches the separator to a point, giving "20.7".
		CultureInfo.CurrentCulture = New CultureInfo("en-US")
		Ctl(c, "rb2").Checked = True
		' Child dot at 12 years and an index of 20.7: x = 240, y = 226.
		Assert.Equal("20.7", Calculate()(0))
		' Samples two pixels right of and below the dot position, the same offset as the adult
		' check.
		Assert.Equal(Color.Red.ToArgb(), ScreenPixel(242, 228).ToArgb())
	End Sub
	
	<Fact>
	Public Sub CategorySetsRangesChartAndClears()
		For Each category In {
				("rb2", {1, 18, 12, 60, 190, 110, 10, 140, 25, 20, 180, 60, 20, 180, 82}, Garcon, "garçon"),
				("rb1", {18, 70, 40, 140, 210, 177, 30, 200, 63, 20, 180, 76, 20, 180, 89}, Adulte, "homme")}
			' Results and help are produced first so the category switch has something to clear.
			c.OpcalcClick(Nothing, EventArgs.Empty)
			c.Op2Click(Nothing, EventArgs.Empty)
			Ctl(c, category.Item1).Checked = True
			Assert.Equal(category.Item2, Ranges())
			Assert.Equal(category.Item3, Chart())
			' rb3's label follows the category, e.g. "garçon" for children.
			Assert.Equal(category.Item4, Ctl(c, "rb3").Text)
			AssertResultsCleared()
		Next
	End Sub
	
	<Fact>
	Public Sub SexSetsLimitsChartAndClears()
		c.OpcalcClick(Nothing, EventArgs.Empty)
		Ctl(c, "rb4").Checked = True
		' Selecting rb4 moves val8 to "0,80" and the limits to 21 and 33.
		Assert.Equal("0,80", Ctl(c, "val8").Text)
		AssertIma("21", "33")
		Assert.Equal(Adulte, Chart())
		AssertResultsCleared()
		
		Ctl(c, "rb2").Checked = True
		Assert.Equal(Fille, Chart())
		c.OpcalcClick(Nothing, EventArgs.Empty)
		Ctl(c, "rb3").Checked = True
		Assert.Equal(Garcon, Chart())
		Assert.Equal("1,00", Ctl(c, "val8").Text)
		AssertIma("8", "19")
		AssertResultsCleared()
	End Sub
	
	<Fact>
	Public Sub AgeBandsSetImaLimits()
		' Ages 40/41 and 60/61 sit on both sides of each band edge.
		For Each band In {
				("rb3", 40, "8", "19"), ("rb3", 41, "11", "22"), ("rb3", 60, "11", "22"), ("rb3", 61, "13", "25"),
				("rb4", 40, "21", "33"), ("rb4", 41, "23", "35"), ("rb4", 60, "23", "35"), ("rb4", 61, "24", "36")}
			Ctl(c, band.Item1).Checked = True
			Ctl(c, "num1").Value = band.Item2
			AssertIma(band.Item3, band.Item4)
		Next
	End Sub
	
	<Fact>
	Public Sub HelpShowsOverChart()
		c.Op2Click(Ctl(c, "op2"), EventArgs.Empty)
		Assert.True(Ctl(c, "rtb1").Visible)
		Assert.Contains("IMC", Ctl(c, "rtb1").Text)
	End Sub
	
	<Fact>
	Public Sub BackShowsSplashWithTimer()
		c.Op3Click(Ctl(c, "op3"), EventArgs.Empty)
		Assert.False(c.Visible)
		' Going back hides the calculator and restarts the splash timer.
		Assert.True(Shown(Of MainForm)().tps.Enabled)
	End Sub
	
	<Fact>
	Public Sub CompactAndWideWidths()
		c.Op2Click(Nothing, EventArgs.Empty)
		c.Op4Click(Ctl(c, "op4"), EventArgs.Empty)
		Assert.Equal(421, c.Width)
		' On a 1920-wide screen this is (1920 − 421) / 2 = 749.5, and CInt rounds half to even,
		' giving 750.
		Assert.Equal(CInt((Screen.PrimaryScreen.Bounds.Width - 421) / 2), c.Left)
		Assert.True(Ctl(c, "op5").Visible)
		Assert.False(Ctl(c, "op4").Visible)
		Assert.False(Ctl(c, "rtb1").Visible)
		c.Op5Click(Ctl(c, "op5"), EventArgs.Empty)
		Assert.Equal(840, c.Width)
		Assert.True(Ctl(c, "op4").Visible)
		Assert.False(Ctl(c, "op5").Visible)
	End Sub
End Class
