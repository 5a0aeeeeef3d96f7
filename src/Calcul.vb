' Computes body measures from age, height, weight and two further measures, then marks the person
' with a red square on an adult or child chart. The option buttons drive shared state. The adult
' or child choice resets the inputs' ranges, defaults and chart image. The sex choice sets Sexe
' and Diviseur_Poids_Ideal, which the calculation reads, and fills age-banded reference texts.
' Every option change clears the results, so the calculation must be run again.
Public Partial Class Calcul
	
	Dim Sexe As Decimal
	Dim Diviseur_Poids_Ideal As Double
	''' <summary>
	''' xi and yi hold the marker position; the calculation keeps their old values if neither chart
	''' option is checked.
	''' </summary>
	Dim xi as integer
	Dim yi as double
	Dim Position_Souris_X As Integer 
	Dim Position_Souris_Y As Integer 
	Dim Variation_Position_Souris_X As Integer 
	Dim Variation_Position_Souris_Y As Integer 
	
	
	Private Sub Calcul_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown 
		Position_Souris_X = e.X 
		Position_Souris_Y = e.Y 
	End Sub
	
	Private Sub Calcul_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove 
		' Only a left-button drag moves the window; e.X and e.Y are relative to the form, which
		' moves with the cursor, so the difference from the grab point is the step to apply.
		If Control.MouseButtons <> MouseButtons.Left Then 
			Exit Sub 
		End If 
		Variation_Position_Souris_X = e.X - Position_Souris_X 
		Variation_Position_Souris_Y = e.Y - Position_Souris_Y 
		Left = Left + Variation_Position_Souris_X 
		Top = Top + Variation_Position_Souris_Y 
	End Sub
	
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
		' A calculation run before any sex option changes these uses the male values.
		Sexe = 1
		Diviseur_Poids_Ideal = 4
	End Sub
	
	Public Sub CalculLoad(sender As System.Object, e As System.EventArgs)
		tableau.Image = image.fromfile(Application.StartupPath & "/data/imcadulte.png")
		' At height 177 and weight 63, x = 37 × 4 + 58 = 206 and y = 137 × 2.3 + 29 = 344.1.
		xi = Convert.ToInt32((num2.Value - 140) * 4 + 58)
		yi = (200 - num3.Value) * 2.3 + 29
	End Sub
	''' <summary>
	''' End stops the whole application, not just this window.
	''' </summary>
	Sub Op1Click(sender As System.Object, e As System.EventArgs)
		End
	End Sub
	
	Sub Op2Click(sender As System.Object, e As System.EventArgs)
		rtb1.Visible=true
	End Sub
	
	Sub Op3Click(sender As System.Object, e As System.EventArgs)
		mainform.tps.start
		' This form is only hidden, so its fields and control values remain for a later return.
		me.hide
		mainform.Show
	End Sub
	
	
	Sub OpcalcClick(sender As System.Object, e As System.EventArgs)
		' Weight over the square of height in metres: 63 / 1.77² = 63 / 3.1329 ≈ 20.1.
		val1.text = formatnumber(num3.value/((num2.value/100)*((num2.value/100))),1)
		' This reads the rounded index back from val1, so it must run after the line above; Sexe
		' is 1 for homme, 0 for femme. With 20.1, 40 years and a man: 24.12 + 9.2 − 10.83 − 5.4 ≈
		' 17.1.
		val2.text = formatnumber(1.2*val1.text+0.23*num1.value-10.83*Sexe-5.4,1)
		' Diviseur_Poids_Ideal is 4 for homme, 2.5 for femme: at 177 cm, 77 − 27 / 4 ≈ 70.3 for a
		' man and 77 − 27 / 2.5 = 66.2 for a woman.
		val3.text = formatnumber(num2.value-100-((num2.value-150)/Diviseur_Poids_Ideal),1)
		' Weights giving an index of 25 and 18 at this height: 3.1329 × 25 ≈ 78.3 and 3.1329 × 18
		' ≈ 56.4.
		val4.text = formatnumber(((num2.value/100)*(num2.value/100))*25,1)
		val5.text = formatnumber(((num2.value/100)*(num2.value/100))*18,1)
		' For example 76 / 89 ≈ 0.85; these are Decimal values, so a num5 of zero throws a
		' division error.
		val6.text = formatnumber(num4.Value/num5.value,2)
		' 89 / 1.77^1.5 ≈ 89 / 2.355 ≈ 37.8, minus 18 gives 19.8.
		val7.text = Formatnumber((num5.Value /((num2.Value/100) ^ 1.5) - 18),1)
        ' Repainting wipes an earlier marker; the new one is drawn directly on the control, so it
        ' lasts only until the next repaint.
        tableau.Refresh()
        If rb1.checked = true Then
			xi = Convert.ToInt32((num2.Value - 140) * 4 + 58)
			yi = (200 - num3.Value) * 2.3 + 29
		Elseif rb2.checked = true
			' Age 12 and index 20.7 give x = 240 and y = (32 − 20.7) × 20 = 226; this reads val1,
			' so it relies on the index line above.
			xi = Convert.ToInt32(num1.Value * 20)
			yi = (32-val1.text)*20
		End If 
		' yi is a Double and is converted to Integer here; the point is the square's top-left
		' corner.
		Dim rect As Rectangle = New Rectangle(xi, yi, 5, 5)
		Dim sbr = New SolidBrush(Color.Red)
		Dim gfx As Graphics = tableau.CreateGraphics()
		gfx.FillRectangle(sbr, rect)
		gfx.Dispose()
		sbr.Dispose()
	End Sub
	
	''' <summary>
	''' Runs when rb1 is checked or unchecked. Bounds are set before each value; NumericUpDown
	''' throws when a value lies outside Minimum and Maximum.
	''' </summary>
	Sub Rb1CheckedChanged(sender As System.Object, e As System.EventArgs)
		rb3.Text = "homme"
		rb4.text = "femme"
		num1.minimum = 18
		num1.maximum = 70
		num1.value = 40
		num2.Minimum = 140
		num2.maximum = 210
		num2.value = 177
		num3.minimum = 30
		num3.maximum = 200
		num3.value = 63
		num4.value = 76
		num5.value = 89
		tableau.Refresh
		tableau.image = image.fromfile(Application.StartupPath & "/data/imcadulte.png")
		val1.text = nothing
		val2.text = nothing
		val3.text = nothing
		val4.text = nothing
		val5.text = Nothing
		val6.text = nothing
		val7.text = nothing
		rtb1.visible = False
	End Sub
	Sub Rb2CheckedChanged(sender As System.Object, e As System.EventArgs)
		rb3.Text = "garçon"
		rb4.text = "fille"
		num1.minimum = 1
		num1.maximum = 18
		num1.value = 12
		num2.Minimum = 60
		num2.maximum = 190
		num2.value = 110
		num3.minimum = 10
		num3.maximum = 140
		num3.value = 25
		num4.value = 60
		num5.value = 82
		tableau.Refresh
		' If neither sex option is checked, the previous chart image stays.
		if rb3.Checked=true then
			tableau.image = image.fromfile(Application.StartupPath & "/data/imcgarcon.png")
		End If
		if rb4.Checked=true then 
			tableau.image = image.fromfile(Application.StartupPath & "/data/imcfille.png")
		End If
		val1.text = nothing
		val2.text = nothing
		val3.text = nothing
		val4.text = nothing
		val5.text = Nothing
		val6.text = nothing
		val7.text = nothing
		rtb1.visible = False
	End Sub
	Sub Rb3CheckedChanged(sender As System.Object, e As System.EventArgs)
		Sexe=1
		Diviseur_Poids_Ideal=4
		if rb2.Checked=true then
			tableau.image = image.fromfile(Application.StartupPath & "/data/imcgarcon.png")
		end if
		' Reference texts by age band: up to 40, 41 to 60, and 61 or more; child ages are at most
		' 18, so they always fall in the first band.
		val8.text = "1,00"
		If num1.value <= 60 and num1.value >= 41 then
			val10.text = "11"
			val9.text = "22"
		ElseIf num1.value <= 40 then
			val10.text = "8"
			val9.text = "19"
		ElseIf num1.value >= 61 then
			val10.text = "13"
			val9.text = "25"
		End if
		val1.text = nothing
		val2.text = nothing
		val3.text = nothing
		val4.text = nothing
		val5.text = Nothing
		val6.text = nothing
		val7.text = nothing
		rtb1.visible = False
	End Sub
	Sub Rb4CheckedChanged(sender As System.Object, e As System.EventArgs)
		Sexe=0
		Diviseur_Poids_Ideal=2.5
		if rb2.Checked=true then
			tableau.image = image.fromfile(Application.startupPath & "/data/imcfille.png")
		end if
		val8.text = "0,80"
		If num1.value <= 60 and num1.value >= 41 then
			val10.text = "23"
			val9.text = "35"
		ElseIf num1.value <= 40 then
			val10.text = "21"
			val9.text = "33"
		ElseIf num1.value >= 61 then
			val10.text = "24"
			val9.text = "36"
		End if
		val1.text = nothing
		val2.text = nothing
		val3.text = nothing
		val4.text = nothing
		val5.text = Nothing
		val6.text = nothing
		val7.text = nothing
		rtb1.visible = False
	End Sub
	
	
	Sub Op4Click(sender As System.Object, e As System.EventArgs)
		op4.visible = False
		op5.visible = True
		' Re-centring on the primary screen: / gives a Double, which is rounded when stored, so on
		' a 1920-pixel screen (1920 − 421) / 2 = 749.5 becomes 750.
		me.width = 421
		Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
		Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
		rtb1.visible = false
	End Sub
	Sub Op5Click(sender As System.Object, e As System.EventArgs)
		op5.visible = false
		op4.visible = true
		me.width = 840
		Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2
		Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
		rtb1.visible = false
	End Sub
	

	''' <summary>
	''' The blocks overlap and the last match wins. With rb3 checked, blocks one and three write
	''' male texts. With rb4 checked, blocks two and four write female texts. With neither checked,
	''' block two's female texts are overwritten by block three's male ones.
	''' </summary>
	Sub Num1ValueChanged(sender As System.Object, e As System.EventArgs)
		If num1.value <= 60 and num1.value >= 41 and rb3.Checked=true then
			val10.text = "11"
			val9.text = "22"
		ElseIf num1.value <= 40 and rb3.Checked=true then
			val10.text = "8"
			val9.text = "19"
		ElseIf num1.value >= 61 and rb3.Checked=true then
			val10.text = "13"
			val9.text = "25"
		End if
		
		If num1.value <= 60 and num1.value >= 41 and rb3.Checked<>true then
			val10.text = "23"
			val9.text = "35"
		ElseIf num1.value <= 40 and rb3.Checked<>true then
			val10.text = "21"
			val9.text = "33"
		ElseIf num1.value >= 61 and rb3.Checked<>true then
			val10.text = "24"
			val9.text = "36"
		End if
		
		If num1.value <= 60 and num1.value >= 41 and rb4.Checked<>true then
			val10.text = "11"
			val9.text = "22"
		ElseIf num1.value <= 40 and rb4.Checked<>true then
			val10.text = "8"
			val9.text = "19"
		ElseIf num1.value >= 61 and rb4.Checked<>true then
			val10.text = "13"
			val9.text = "25"
		End if
		
		If num1.value <= 60 and num1.value >= 41 and rb4.Checked=true then
			val10.text = "23"
			val9.text = "35"
		ElseIf num1.value <= 40 and rb4.Checked=true then
			val10.text = "21"
			val9.text = "33"
		ElseIf num1.value >= 61 and rb4.Checked=true then
			val10.text = "24"
			val9.text = "36"
		End if
	End Sub
	Sub Num2ValueChanged(sender As System.Object, e As System.EventArgs)
		
	End Sub
	Sub Num3ValueChanged(sender As System.Object, e As System.EventArgs)
		
	End Sub
End Class
