Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	
	Private Sub txtForce_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtForce.KeyPress
		Dim Keyascii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = txtForce.GetIndex(eventSender)
		Dim F(2) As Single
		Dim F_Value As Double
		
		' Enter the conversion constants into the array to process
		' the input values
		If Keyascii = 13 Then
            If (txtForce(index).Text = "") Then
                For cntr = 0 To 2
                    txtForce(cntr).Text = ""
                    txtForce(cntr).Font = VB6.FontChangeBold(txtForce(cntr).Font, False)
                Next 
            Else
                F(0) = 1
                F(1) = 4.448222!
                F(2) = 0.00001
                If Not IsNumeric(txtForce(index).Text) Then Exit Sub
                'convert the value given
                F_Value = CSng(CDbl(txtForce(index).Text) * F(index))
                For cntr = 0 To 2
                    txtForce(cntr).Font = VB6.FontChangeBold(txtForce(cntr).Font, False)
                    Dim res As Single = F_Value / F(cntr)
                    If res >= 10000000.0# Or res < 0.000001 Then
                        txtForce(cntr).Text = "------"
                    Else
                        txtForce(cntr).Text = VB6.Format(res, "0")
                        If res < 100000.0# Then txtForce(cntr).Text = VB6.Format(res, "0.0")
                        If res < 10000.0# Then txtForce(cntr).Text = VB6.Format(res, "0.00")
                        If res < 1000.0# Then txtForce(cntr).Text = VB6.Format(res, "0.000")
                        If res < 100.0# Then txtForce(cntr).Text = VB6.Format(res, "0.0000")
                        If res < 10.0# Then txtForce(cntr).Text = VB6.Format(res, "0.00000")
                        If res < 1.0# Then txtForce(cntr).Text = VB6.Format(res, "0.000000")
                    End If
                Next 
                txtForce(index).Font = VB6.FontChangeBold(txtForce(index).Font, True)
                txtForce(index).SelectionLength = 99 'Highlight contents
            End If
		End If
        If Keyascii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub
	
    Private Sub txtConc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtConc.KeyPress
		Dim Keyascii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = txtConc.GetIndex(eventSender)
		Dim C(2) As Single
		Dim C_Value As Double
		
		' Enter constant values into the array to convert the field's value
		If Keyascii = 13 Then
            If (txtConc(index).Text = "") Then
                For cntr = 0 To 2
                    txtConc(cntr).Text = ""
                    txtConc(cntr).Font = VB6.FontChangeBold(txtConc(cntr).Font, False)
                Next 
            Else
                C(0) = 1
                C(1) = 16.01846!
                C(2) = 119.8264!
                If Not IsNumeric(txtConc(index).Text) Then Exit Sub
                C_Value = CSng(CDbl(txtConc(index).Text) * C(index)) 'convert the value given
                For cntr = 0 To 2
                    txtConc(cntr).Font = VB6.FontChangeBold(txtConc(cntr).Font, False)
                    Dim res As Single = C_Value / C(cntr)
                    If res >= 10000000.0# Or res < 0.000001 Then
                        txtConc(cntr).Text = "------"
                    Else
                        txtConc(cntr).Text = VB6.Format(res, "0")
                        If res < 100000.0# Then txtConc(cntr).Text = VB6.Format(res, "0.0")
                        If res < 10000.0# Then txtConc(cntr).Text = VB6.Format(res, "0.00")
                        If res < 1000.0# Then txtConc(cntr).Text = VB6.Format(res, "0.000")
                        If res < 100.0# Then txtConc(cntr).Text = VB6.Format(res, "0.0000")
                        If res < 10.0# Then txtConc(cntr).Text = VB6.Format(res, "0.00000")
                        If res < 1.0# Then txtConc(cntr).Text = VB6.Format(res, "0.000000")
                    End If
                Next 
                txtConc(index).Font = VB6.FontChangeBold(txtConc(index).Font, True)
                txtConc(index).SelectionLength = 99
            End If
		End If
		If Keyascii = 0 Then
			eventArgs.Handled = True
		End If
    End Sub
End Class
