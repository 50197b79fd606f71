Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Enter in any force box converts its value into every box of the group. The factor for the
	''' entered box turns its value into the reference unit, and dividing by each box's factor turns
	''' it back out.
	''' </summary>
	Private Sub txtForce_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtForce.KeyPress
		Dim Keyascii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = txtForce.GetIndex(eventSender)
		' Holds one factor per box, indexed 0 to 2. The index order must match the order of the
		' boxes in txtForce.
		Dim conv(2) As Single
		Dim x As Double
		
		' Enter the conversion constants into the array to process
		' the input values
		If Keyascii = 13 Then
            ' Clears all three boxes and their bold only when the box is exactly empty. Spaces
            ' fall through to IsNumeric and change nothing.
            If (txtForce(index).Text = "") Then
                For cntr = 0 To 2
                    txtForce(cntr).Text = ""
                    txtForce(cntr).Font = VB6.FontChangeBold(txtForce(cntr).Font, False)
                Next 
            Else
                ' Index 0 is the reference unit, so its factor is 1.
                conv(0) = 1
                conv(1) = 4.448222!
                conv(2) = 0.00001
                ' Text that is not a number leaves every box unchanged.
                If Not IsNumeric(txtForce(index).Text) Then Exit Sub
                'convert the value given
                x = CSng(CDbl(txtForce(index).Text) * conv(index))
                ' Example: entering 1 in box 1 gives x = 4.448222. Box 0 shows "4.44822", and box
                ' 2 shows 4.448222 / 0.00001 = 444822.2, which is 100,000 or more and so shows as
                ' "444822".
                For cntr = 0 To 2
                    txtForce(cntr).Font = VB6.FontChangeBold(txtForce(cntr).Font, False)
                    Dim n As Single = x / conv(cntr)
                    ' Zero, negative and out-of-range results show dashes instead of digits.
                    If n >= 10000000.0# Or n < 0.000001 Then
                        txtForce(cntr).Text = "------"
                    Else
                        ' Each later If overwrites the text when n is smaller, so the thresholds
                        ' must stay in descending order.
                        txtForce(cntr).Text = VB6.Format(n, "0")
                        If n < 100000.0# Then txtForce(cntr).Text = VB6.Format(n, "0.0")
                        If n < 10000.0# Then txtForce(cntr).Text = VB6.Format(n, "0.00")
                        If n < 1000.0# Then txtForce(cntr).Text = VB6.Format(n, "0.000")
                        If n < 100.0# Then txtForce(cntr).Text = VB6.Format(n, "0.0000")
                        If n < 10.0# Then txtForce(cntr).Text = VB6.Format(n, "0.00000")
                        If n < 1.0# Then txtForce(cntr).Text = VB6.Format(n, "0.000000")
                    End If
                Next 
                ' Bolding must come after the loop, because the loop un-bolds every box, the
                ' entered one included.
                txtForce(index).Font = VB6.FontChangeBold(txtForce(index).Font, True)
                txtForce(index).SelectionLength = 99 'Highlight contents
            End If
		End If
        If Keyascii = 0 Then
            eventArgs.Handled = True
        End If
	End Sub
	
    ''' <summary>
    ''' Works the same way as the force handler, with three concentration boxes and index 0 as the
    ''' reference unit.
    ''' </summary>
    Private Sub txtConc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtConc.KeyPress
		Dim Keyascii As Short = Asc(eventArgs.KeyChar)
        Dim index As Short = txtConc.GetIndex(eventSender)
		Dim conv(2) As Single
		Dim x As Double
		
		' Enter constant values into the array to convert the field's value
		If Keyascii = 13 Then
            If (txtConc(index).Text = "") Then
                For cntr = 0 To 2
                    txtConc(cntr).Text = ""
                    txtConc(cntr).Font = VB6.FontChangeBold(txtConc(cntr).Font, False)
                Next 
            Else
                conv(0) = 1
                conv(1) = 16.01846!
                conv(2) = 119.8264!
                If Not IsNumeric(txtConc(index).Text) Then Exit Sub
                ' Example: entering 1 in box 2 gives x = 119.8264. Box 0 then shows "119.826", and
                ' box 1 shows 119.8264 / 16.01846 = "7.48052".
                x = CSng(CDbl(txtConc(index).Text) * conv(index)) 'convert the value given
                For cntr = 0 To 2
                    txtConc(cntr).Font = VB6.FontChangeBold(txtConc(cntr).Font, False)
                    Dim n As Single = x / conv(cntr)
                    If n >= 10000000.0# Or n < 0.000001 Then
                        txtConc(cntr).Text = "------"
                    Else
                        txtConc(cntr).Text = VB6.Format(n, "0")
                        If n < 100000.0# Then txtConc(cntr).Text = VB6.Format(n, "0.0")
                        If n < 10000.0# Then txtConc(cntr).Text = VB6.Format(n, "0.00")
                        If n < 1000.0# Then txtConc(cntr).Text = VB6.Format(n, "0.000")
                        If n < 100.0# Then txtConc(cntr).Text = VB6.Format(n, "0.0000")
                        If n < 10.0# Then txtConc(cntr).Text = VB6.Format(n, "0.00000")
                        If n < 1.0# Then txtConc(cntr).Text = VB6.Format(n, "0.000000")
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
