Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	
	' "txtPress" series of events
	Private Sub txtPress_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPress.KeyPress
		' KeyChar code 13 is the Enter key. Every other key passes through unchanged.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtPress.GetIndex(eventSender)
		
		Dim conv(5) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			' Clears only when the box is exactly empty. A box holding spaces is not a number.
			If txtPress(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 5
					txtPress(cntr).Text = ""
					txtPress(cntr).Font = VB6.FontChangeBold(txtPress(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				' Each factor turns one unit of that box into the group's reference unit, the
				' entry whose factor is 1. The index order must match the order of the boxes in
				' txtPress.
				conv(0) = 1 ' KPa
				conv(1) = 100 ' Bar
				conv(2) = 6.8947573 ' PSI
				conv(3) = 0.1333224 ' Torr
				conv(4) = 101.325 ' Atmosphere
				conv(5) = 3.0012 ' Foot H2O
				
				
				' Text that is not a number changes no box.
				If Not IsNumeric(txtPress(Index).Text) Then Exit Sub
				' Converts the entry to the reference unit. CSng keeps about 7 significant digits, as
				' many as the display shows. Example: 1 entered in the PSI box (index 2) gives x =
				' 6.894757.
				x = CSng(CDbl(txtPress(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 5
					txtPress(cntr).Font = VB6.FontChangeBold(txtPress(cntr).Font, False) ' un-BOLDs old result
					' Converts the reference value back to this box's unit. Continuing the
					' example, box 0 gets 6.894757 / 1 and box 1 gets 6.894757 / 100 = 0.06894757.
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						' Values of 10,000,000 or more, or below 0.000001, show dashes. Zero and
						' negative entries fall in the second case, so they dash out every box.
						txtPress(cntr).Text = "------"
					Else
						' Each later If overwrites the text when n is smaller, so the thresholds
						' must stay in descending order, giving about 7 significant digits. In the
						' example, 6.894757 ends as "6.89476" and 0.06894757 as "0.068948".
						txtPress(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtPress(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtPress(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtPress(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtPress(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtPress(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtPress(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				' Must follow the loop, which un-bolds every box, this one included.
				txtPress(Index).Font = VB6.FontChangeBold(txtPress(Index).Font, True)
				' 99 exceeds any formatted result, so the selection reaches the end of the text.
				txtPress(Index).SelectionLength = 99
				
			End If ' Select value is empty
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtHTC" series of events
	Private Sub txtHTC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHTC.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtHTC.GetIndex(eventSender)
		
		Dim conv(4) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtHTC(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 4
					txtHTC(cntr).Text = ""
					txtHTC(cntr).Font = VB6.FontChangeBold(txtHTC(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 'W / m^2 - C
				conv(1) = 41.84 'BTU / hr - ft^2 - F
				conv(2) = 0.001162222 'kCal / hr - m^2 - C
				conv(3) = 20.44175 '(1.6645 BTU / hr - ft^2 - F)/(1.6645 W / 1 m^2 - C)
				conv(4) = 0.005678263 'BTU / sec - ft^2 - F
				If Not IsNumeric(txtHTC(Index).Text) Then Exit Sub
				' Same scheme as pressure, with the reference unit at index 0 and five boxes.
				x = CSng(CDbl(txtHTC(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 4
					txtHTC(cntr).Font = VB6.FontChangeBold(txtHTC(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtHTC(cntr).Text = "------"
					Else
						txtHTC(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtHTC(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtHTC(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtHTC(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtHTC(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtHTC(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtHTC(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtHTC(Index).Font = VB6.FontChangeBold(txtHTC(Index).Font, True)
				txtHTC(Index).SelectionLength = 99
				
			End If ' Select value is empty
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtViscosity" series of events
	Private Sub txtViscosity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtViscosity.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtViscosity.GetIndex(eventSender)
		
		Dim conv(3) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtViscosity(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 3
					txtViscosity(cntr).Text = ""
					txtViscosity(cntr).Font = VB6.FontChangeBold(txtViscosity(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 0.001 ' Centipoises
				conv(1) = 1 ' kilogram / Meter Second
				conv(2) = 6894.757 ' pound / feet Second
				conv(3) = 1.488164 ' kilogram / feet Second
				If Not IsNumeric(txtViscosity(Index).Text) Then Exit Sub
				' Here the reference unit is at index 1. With the factor 0.001 at index 0, an
				' entry of 1000 in box 0 shows as "1.00000" in box 1.
				x = CSng(CDbl(txtViscosity(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 3
					txtViscosity(cntr).Font = VB6.FontChangeBold(txtViscosity(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtViscosity(cntr).Text = "------"
					Else
						txtViscosity(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtViscosity(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtViscosity(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtViscosity(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtViscosity(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtViscosity(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtViscosity(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtViscosity(Index).Font = VB6.FontChangeBold(txtViscosity(Index).Font, True)
				txtViscosity(Index).SelectionLength = 99 ' Select everything after change
				
			End If ' Select value is empty
			
			
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtEnergy" series of events
	Private Sub txtEnergy_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnergy.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtEnergy.GetIndex(eventSender)
		
		Dim conv(3) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtEnergy(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 3
					txtEnergy(cntr).Text = ""
					txtEnergy(cntr).Font = VB6.FontChangeBold(txtEnergy(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 ' Joule
				conv(1) = 4.184 ' Calorie
				conv(2) = 1.055056 ' BTU
				conv(3) = 0.001355818 ' Foot Pound
				If Not IsNumeric(txtEnergy(Index).Text) Then Exit Sub
				' Example: 1 in box 2 gives x = 1.055056. Box 1 shows 1.055056 / 4.184 =
				' "0.252164" and box 3 shows 1.055056 / 0.001355818 = "778.170".
				x = CSng(CDbl(txtEnergy(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 3
					txtEnergy(cntr).Font = VB6.FontChangeBold(txtEnergy(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtEnergy(cntr).Text = "------"
					Else
						txtEnergy(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtEnergy(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtEnergy(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtEnergy(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtEnergy(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtEnergy(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtEnergy(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtEnergy(Index).Font = VB6.FontChangeBold(txtEnergy(Index).Font, True)
				txtEnergy(Index).SelectionLength = 99 ' Select everything after change
				
			End If ' Select value is empty
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtStress" series of events
	Private Sub txtStress_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtStress.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtStress.GetIndex(eventSender)
		
		Dim conv(3) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtStress(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 3
					txtStress(cntr).Text = ""
					txtStress(cntr).Font = VB6.FontChangeBold(txtStress(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 ' PSI
				conv(1) = 0.006894757 ' PA
				conv(2) = 0.00004788026 ' Dyne / CM * Sec
				conv(3) = 0.09576052 ' Joule / KG * Sec
				
				If Not IsNumeric(txtStress(Index).Text) Then Exit Sub
				' Example: 1 in box 0 shows 1 / 0.00004788026 = "20885.4" in box 2.
				x = CSng(CDbl(txtStress(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 3
					txtStress(cntr).Font = VB6.FontChangeBold(txtStress(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtStress(cntr).Text = "------"
					Else
						txtStress(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtStress(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtStress(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtStress(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtStress(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtStress(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtStress(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtStress(Index).Font = VB6.FontChangeBold(txtStress(Index).Font, True)
				txtStress(Index).SelectionLength = 99 ' Select everything after change
				
			End If ' Select value is empty
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtTCC" series of events
	Private Sub txtTCC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTCC.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTCC.GetIndex(eventSender)
		
		Dim conv(3) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtTCC(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 3
					txtTCC(cntr).Text = ""
					txtTCC(cntr).Font = VB6.FontChangeBold(txtTCC(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 ' W / (m-K)
				conv(1) = 418.4 ' BTU / feet sec F
				conv(2) = 0.1162222 ' Kcal / (m-hr-C)
				conv(3) = 1.730735 '(0.3463 BTU / hr - ft - F)/(0.3463 W / 1m - C)
				If Not IsNumeric(txtTCC(Index).Text) Then Exit Sub
				x = CSng(CDbl(txtTCC(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 3
					txtTCC(cntr).Font = VB6.FontChangeBold(txtTCC(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtTCC(cntr).Text = "------"
					Else
						txtTCC(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtTCC(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtTCC(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtTCC(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtTCC(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtTCC(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtTCC(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtTCC(Index).Font = VB6.FontChangeBold(txtTCC(Index).Font, True)
				txtTCC(Index).SelectionLength = 99 ' Select everything after change
				
			End If ' Select value is empty
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtVol" series of events
	Private Sub txtVol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtVol.GetIndex(eventSender)
		
		Dim conv(5) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtVol(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 5
					txtVol(cntr).Text = ""
					txtVol(cntr).Font = VB6.FontChangeBold(txtVol(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 ' Liter
				conv(1) = 0.001 ' Centimeter Cubed
				conv(2) = 28.31685 ' Foot Cubed
				conv(3) = 0.01638706 ' Inch Cubed
				conv(4) = 3.785412 ' U.S. Gallon
				conv(5) = 158.9873 ' Barrel
				If Not IsNumeric(txtVol(Index).Text) Then Exit Sub
				' Example: 1 in box 4 gives x = 3.785412, so box 1 shows 3.785412 / 0.001 =
				' "3785.41".
				x = CSng(CDbl(txtVol(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 5
					txtVol(cntr).Font = VB6.FontChangeBold(txtVol(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtVol(cntr).Text = "------"
					Else
						txtVol(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtVol(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtVol(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtVol(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtVol(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtVol(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtVol(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtVol(Index).Font = VB6.FontChangeBold(txtVol(Index).Font, True)
				txtVol(Index).SelectionLength = 99 ' Select everything after change
				
			End If
			
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	' "txtPower" series of events
	Private Sub txtPower_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPower.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtPower.GetIndex(eventSender)
		
		Dim conv(5) As Single ' Conversion factors array
		Dim x As Double
		Dim n As Single
		
		If KeyAscii = 13 Then ' Carriage return - do conversions
			
			If txtPower(Index).Text = "" Then ' - enter was pressed when no data in textbox
				For cntr = 0 To 5
					txtPower(cntr).Text = ""
					txtPower(cntr).Font = VB6.FontChangeBold(txtPower(cntr).Font, False)
				Next cntr
				
			Else ' - code below performs conversions
				
				conv(0) = 1 ' Horsepower
				conv(1) = 0.746043 ' Watts
				conv(2) = 0.0002930711 ' BTU / Second
				conv(3) = 0.01758427 ' BTU / Minute
				conv(4) = 0.00002259697 ' Calorie / Second
				conv(5) = 0.001162222 ' Calorie / Minute
				If Not IsNumeric(txtPower(Index).Text) Then Exit Sub
				' Example: 1 in box 0 shows 1 / 0.00002259697 = "44253.7" in box 4. Any entry
				' above about 226 in box 0 reaches 10,000,000 there and shows dashes.
				x = CSng(CDbl(txtPower(Index).Text) * conv(Index))
				' ************************
				For cntr = 0 To 5
					txtPower(cntr).Font = VB6.FontChangeBold(txtPower(cntr).Font, False) ' un-BOLDs old result
					n = x / conv(cntr)
					
					' ************************
					If n >= 10000000 Or n < 0.000001 Then
						txtPower(cntr).Text = "------"
					Else
						txtPower(cntr).Text = VB6.Format(n, "0")
						If n < 100000 Then txtPower(cntr).Text = VB6.Format(n, "0.0")
						If n < 10000 Then txtPower(cntr).Text = VB6.Format(n, "0.00")
						If n < 1000 Then txtPower(cntr).Text = VB6.Format(n, "0.000")
						If n < 100 Then txtPower(cntr).Text = VB6.Format(n, "0.0000")
						If n < 10 Then txtPower(cntr).Text = VB6.Format(n, "0.00000")
						If n < 1 Then txtPower(cntr).Text = VB6.Format(n, "0.000000")
					End If
					' ************************
				Next cntr
				txtPower(Index).Font = VB6.FontChangeBold(txtPower(Index).Font, True)
				txtPower(Index).SelectionLength = 99 ' Select everything after change
				
			End If ' Select value is empty
		End If
		
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
End Class
