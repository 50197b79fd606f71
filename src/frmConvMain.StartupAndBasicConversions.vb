' Converts values between units: each group of text boxes (a control array) shows one quantity in
' several units, and pressing Enter in any box converts its value and rewrites every box in the
' group. Most groups scale the entry through a factor table to the unit of box 0 and back.
' Temperature instead passes through box 1's scale with offsets, and density adds a derived API
' box. Load asks ValidPWD and the upgrade button asks Upgrade whether to set the shared Upgrd
' flag; FormInit reads that flag afterwards to unlock further groups. DefInstance hands out one
' shared form, building a new one once the old one is disposed.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form

''' <summary>
''' Lazily creates the shared form on first read and again after it has been disposed, so the getter
''' never returns a disposed form; m_InitializingDefInstance is True only while the constructor
''' runs.
''' </summary>
Public Shared Property DefInstance() As frmConvMain
    Get
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New frmConvMain()
            m_InitializingDefInstance = False
        End If
        DefInstance = m_vb6FormDefInstance
    End Get
    Set(ByVal Value As frmConvMain)
        ' A value stored here, even Nothing or a disposed form, is replaced by a new form on the
        ' next read.
        m_vb6FormDefInstance = Value
    End Set
End Property

Private Sub cmdUpgrd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUpgrd.Click
    ' Upgrd is set and the boxes unlocked only when Upgrade returns True; a False result leaves
    ' the form unchanged.
    If Upgrade(ExecName, ExecID) Then
        Upgrd = True
        FormInit()
    End If
End Sub

Private Sub frmConvMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    ' Upgrd must be decided before FormInit runs, because FormInit only reads it.
    If ValidPWD(ExecName, ExecID) Then Upgrd = True Else Upgrd = False
    FormInit()
End Sub

''' <summary>
''' There is no Else branch, so a call with Upgrd False changes nothing and never relocks boxes;
''' each loop bound must stay within the index range of its control array or the indexing fails.
''' </summary>
Private Sub FormInit()
    If Upgrd Then
        cmdUpgrd.Visible = False

        For cntr = 0 To 2
            txtConc(cntr).Enabled = True
            ' System colours, so unlocked boxes follow the desktop's colour scheme (Mono's FromOle
            ' reads an OLE system colour as a plain RGB value).
            txtConc(cntr).BackColor = System.Drawing.SystemColors.Window
        Next

        For cntr = 0 To 3
            txtViscosity(cntr).Enabled = True
            txtViscosity(cntr).BackColor = System.Drawing.SystemColors.Window
            txtEnergy(cntr).Enabled = True
            txtEnergy(cntr).BackColor = System.Drawing.SystemColors.Window
            txtStress(cntr).Enabled = True
            txtStress(cntr).BackColor = System.Drawing.SystemColors.Window
            txtTCC(cntr).Enabled = True
            txtTCC(cntr).BackColor = System.Drawing.SystemColors.Window
        Next

        For cntr = 0 To 4
            txtHTC(cntr).Enabled = True
            txtHTC(cntr).BackColor = System.Drawing.SystemColors.Window
        Next

        For cntr = 0 To 5
            txtPress(cntr).Enabled = True
            txtPress(cntr).BackColor = System.Drawing.SystemColors.Window
            txtPower(cntr).Enabled = True
            txtPower(cntr).BackColor = System.Drawing.SystemColors.Window
        Next

        For cntr = 0 To 7
            lblUName(cntr).ForeColor = System.Drawing.SystemColors.ControlText
        Next

        ' Only entries 36 to 71 of lblUnit are recoloured; labels below 36 keep their designer
        ' colour.
        For cntr = 36 To 71
            lblUnit(cntr).ForeColor = System.Drawing.SystemColors.ControlText
        Next
    End If
End Sub

Private Sub txtMass_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMass.KeyPress
    ' Only Enter (13) starts a conversion; every other key reaches the box as typed.
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtMass.GetIndex(eventSender)
    Dim conv(3) As Single
    Dim x As Single
    Dim n As Single

    If KeyAscii = 13 Then
        ' An empty box on Enter clears the whole group instead of converting. Text that is not a
        ' number changes nothing.
        If txtMass(Index).Text = vbNullString Then
            For cntr = 0 To 3
                txtMass(cntr).Text = vbNullString
                txtMass(cntr).Font = VB6.FontChangeBold(txtMass(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtMass(Index).Text) Then Exit Sub

        ' conv(k) is the size of unit k in the unit of box 0. The entry times conv(Index) gives the
        ' base value x, and dividing that by conv(k) gives box k. For example, 500 in box 1 gives 0.5
        ' in box 0.
        conv(0) = 1
        conv(1) = 0.001
        conv(2) = 0.4535924
        conv(3) = 0.02834952

        'Do conversion to base unit
        x = CDbl(txtMass(Index).Text) * conv(Index)

        'Convert from base to new unit
        For cntr = 0 To 3
            ' The loop unbolds every box before the typed box is bolded below, so only the source
            ' of the latest conversion stays bold.
            txtMass(cntr).Font = VB6.FontChangeBold(txtMass(cntr).Font, False)
            n = x / conv(cntr)
            ' Zero and negative results fall under n < 0.000001, so entering 0 or a negative
            ' number fills every box with dashes, the typed one included.
            If (n >= 10000000) Or (n < 0.000001) Then
                txtMass(cntr).Text = "------"
            Else
                ' Each later test overrides the earlier one, so decimals grow as n shrinks and
                ' about seven significant digits are kept. For example, 1234.5 shows as 1234.50
                ' and 0.25 as 0.250000.
                txtMass(cntr).Text = Format(n, "0")
                If n < 100000 Then txtMass(cntr).Text = Format(n, "0.0")
                If n < 10000 Then txtMass(cntr).Text = Format(n, "0.00")
                If n < 1000 Then txtMass(cntr).Text = Format(n, "0.000")
                If n < 100 Then txtMass(cntr).Text = Format(n, "0.0000")
                If n < 10 Then txtMass(cntr).Text = Format(n, "0.00000")
                If n < 1 Then txtMass(cntr).Text = Format(n, "0.000000")
            End If
        Next cntr

        txtMass(Index).Font = VB6.FontChangeBold(txtMass(Index).Font, True)
        ' Selects up to 99 characters from the current selection start in the typed box.
        txtMass(Index).SelectionLength = 99
    End If

    ' KeyAscii is never changed above, so the event is marked handled only when the typed
    ' character itself is NUL.
    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

Private Sub txtLength_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLength.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtLength.GetIndex(eventSender)
    Dim conv(3) As Single
    Dim x As Single
    Dim n As Single

    If KeyAscii = 13 Then
        If txtLength(Index).Text = vbNullString Then
            For cntr = 0 To 3
                txtLength(cntr).Text = vbNullString
                txtLength(cntr).Font = VB6.FontChangeBold(txtLength(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtLength(Index).Text) Then Exit Sub

        conv(0) = 1
        conv(1) = 0.01
        conv(2) = 0.304801
        ' Worked example: 12 in box 3 gives x = 12 * 0.0254001 = 0.3048012, which shows as
        ' 0.304801 in box 0, 30.4801 in box 1 and 1.00000 in box 2.
        conv(3) = 0.0254001

        'Do conversion to base unit
        x = CDbl(txtLength(Index).Text) * conv(Index)

        'Convert from base to new unit
        For cntr = 0 To 3
            txtLength(cntr).Font = VB6.FontChangeBold(txtLength(cntr).Font, False)
            n = x / conv(cntr)
            If (n >= 10000000) Or (n < 0.000001) Then
                txtLength(cntr).Text = "------"
            Else
                txtLength(cntr).Text = Format(n, "0")
                If n < 100000 Then txtLength(cntr).Text = Format(n, "0.0")
                If n < 10000 Then txtLength(cntr).Text = Format(n, "0.00")
                If n < 1000 Then txtLength(cntr).Text = Format(n, "0.000")
                If n < 100 Then txtLength(cntr).Text = Format(n, "0.0000")
                If n < 10 Then txtLength(cntr).Text = Format(n, "0.00000")
                If n < 1 Then txtLength(cntr).Text = Format(n, "0.000000")
            End If
        Next cntr

        txtLength(Index).Font = VB6.FontChangeBold(txtLength(Index).Font, True)
        txtLength(Index).SelectionLength = 99
    End If

    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

Private Sub txtDensity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDensity.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtDensity.GetIndex(eventSender)
    ' conv(4) is never assigned, so it stays zero for the API box.
    Dim conv(4) As Single
    Dim x As Double
    Dim n As Single

    If KeyAscii = 13 Then
        If txtDensity(Index).Text = vbNullString Then
            For cntr = 0 To 4
                txtDensity(cntr).Text = vbNullString
                txtDensity(cntr).Font = VB6.FontChangeBold(txtDensity(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtDensity(Index).Text) Then Exit Sub

        conv(0) = 1
        conv(1) = 0.001
        conv(2) = 0.01601846
        conv(3) = 0.1198264

        'Do conversion to base unit
        x = CSng(CDbl(txtDensity(Index).Text) * conv(Index))
        ' The API box has no factor: conv(4) stays zero, so the product above is 0 and this line
        ' replaces it with specific gravity from 141.5 / (API + 131.5), e.g. API 10 gives 1.0.
        If Index = 4 Then x = 141.5 / (CSng(txtDensity(4).Text) + 131.5)

        'Convert from base to new unit
        For cntr = 0 To 3
            txtDensity(cntr).Font = VB6.FontChangeBold(txtDensity(cntr).Font, False)
            n = x / conv(cntr)
            If (n >= 10000000) Or (n < 0.000001) Then
                txtDensity(cntr).Text = "------"
            Else
                txtDensity(cntr).Text = Format(n, "0")
                If n < 100000 Then txtDensity(cntr).Text = Format(n, "0.0")
                If n < 10000 Then txtDensity(cntr).Text = Format(n, "0.00")
                If n < 1000 Then txtDensity(cntr).Text = Format(n, "0.000")
                If n < 100 Then txtDensity(cntr).Text = Format(n, "0.0000")
                If n < 10 Then txtDensity(cntr).Text = Format(n, "0.00000")
                If n < 1 Then txtDensity(cntr).Text = Format(n, "0.000000")
            End If
        Next cntr

        ' The API box is unbolded separately because the loop above does not reach it.
        txtDensity(4).Font = VB6.FontChangeBold(txtDensity(4).Font, False)

        ' The base value is treated as specific gravity here. The API box is filled only for
        ' 0.61123 < x <= 1, roughly API 100 down to API 10. An API entry below 10 gives x above 1,
        ' so even the typed box is replaced by dashes.
        If (x > 0.61123) And (x <= 1) Then
            ' For example, 1 in box 0 gives x = 1 and 141.5 / 1 - 131.5 = 10.0 in the API box.
            txtDensity(4).Text = Format(141.5 / x - 131.5, "0.0")
        Else
            txtDensity(4).Text = "-----"
        End If

        ' Bolding comes after the API box is written, so a typed API box ends up bold.
        txtDensity(Index).Font = VB6.FontChangeBold(txtDensity(Index).Font, True)
        txtDensity(Index).SelectionLength = 99
    End If

    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

Private Sub txtTemp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTemp.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtTemp.GetIndex(eventSender)
    Dim TempK As Double

    If KeyAscii = 13 Then
        If txtTemp(Index).Text = vbNullString Then
            For cntr = 0 To 3
                txtTemp(cntr).Text = vbNullString
                txtTemp(cntr).Font = VB6.FontChangeBold(txtTemp(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtTemp(Index).Text) Then Exit Sub

        ' Every entry is first brought to box 1's scale as TempK: box 0 differs from it by 273.15,
        ' box 3 by the factor 5/9, and box 2 by both. For example, 212 in box 2 gives (212 - 32) *
        ' 5 / 9 + 273.15 = 373.15, then 100.000 in box 0 and 671.67 in box 3.
        If Index = 0 Then TempK = CSng(CDbl(txtTemp(0).Text) + 273.15)
        If Index = 1 Then TempK = CSng(txtTemp(1).Text)
        If Index = 2 Then TempK = CSng((CDbl(txtTemp(2).Text) - 32) * 5 / 9 + 273.15)
        If Index = 3 Then TempK = CSng(CDbl(txtTemp(3).Text) * 5 / 9)

        ' Unlike the other groups there is no range test, so negative and very large temperatures
        ' are written as numbers, not dashes; TempK is Double, but CSng has already rounded it to
        ' single precision.
        txtTemp(0).Text = Format(TempK - 273.15, "0.000")
        txtTemp(1).Text = Format(TempK, "0.00")
        txtTemp(2).Text = Format(TempK * 9 / 5 - 459.67, "0.000")
        txtTemp(3).Text = Format(TempK * 9 / 5, "0.00")

        ' Texts are rewritten before fonts here, the reverse of the other handlers; the result is
        ' the same, with only the typed box bold.
        For cntr = 0 To 3
            txtTemp(cntr).Font = VB6.FontChangeBold(txtTemp(cntr).Font, False)
        Next cntr

        txtTemp(Index).Font = VB6.FontChangeBold(txtTemp(Index).Font, True)
        txtTemp(Index).SelectionLength = 99
    End If

    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

Private Sub txtVelocity_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocity.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtVelocity.GetIndex(eventSender)
    Dim conv(4) As Single
    Dim x As Single
    Dim n As Single

    If KeyAscii = 13 Then
        If txtVelocity(Index).Text = vbNullString Then
            For cntr = 0 To 4
                txtVelocity(cntr).Text = vbNullString
                txtVelocity(cntr).Font = VB6.FontChangeBold(txtVelocity(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtVelocity(Index).Text) Then Exit Sub

        ' All five boxes have a factor, so unlike density every box is converted. Worked example:
        ' 36 in box 1 gives x = 36 * 0.2777778 ≈ 10.0000008, which shows as 10.0000 in box 0 and
        ' 32.8084 in box 2.
        conv(0) = 1
        conv(1) = 0.2777778
        conv(2) = 0.3048
        conv(3) = 0.00508
        conv(4) = 0.44704

        'Do conversion to base unit
        x = CDbl(txtVelocity(Index).Text) * conv(Index)

        'Convert from base to new unit
        For cntr = 0 To 4
            txtVelocity(cntr).Font = VB6.FontChangeBold(txtVelocity(cntr).Font, False)
            n = x / conv(cntr)
            ' As in the other groups, zero or negative speeds and results of 10000000 or more show
            ' as dashes.
            If (n >= 10000000) Or (n < 0.000001) Then
                txtVelocity(cntr).Text = "------"
            Else
                txtVelocity(cntr).Text = Format(n, "0")
                If n < 100000 Then txtVelocity(cntr).Text = Format(n, "0.0")
                If n < 10000 Then txtVelocity(cntr).Text = Format(n, "0.00")
                If n < 1000 Then txtVelocity(cntr).Text = Format(n, "0.000")
                If n < 100 Then txtVelocity(cntr).Text = Format(n, "0.0000")
                If n < 10 Then txtVelocity(cntr).Text = Format(n, "0.00000")
                If n < 1 Then txtVelocity(cntr).Text = Format(n, "0.000000")
            End If
        Next cntr

        txtVelocity(Index).Font = VB6.FontChangeBold(txtVelocity(Index).Font, True)
        txtVelocity(Index).SelectionLength = 99
    End If

    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

Private Sub txtFlowR_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFlowR.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    Dim Index As Short = txtFlowR.GetIndex(eventSender)
    Dim conv(4) As Single
    ' x is Double, but the CSng on the base value limits it to single precision.
    Dim x As Double
    Dim n As Single

    If KeyAscii = 13 Then
        If txtFlowR(Index).Text = vbNullString Then
            For cntr = 0 To 4
                txtFlowR(cntr).Text = vbNullString
                txtFlowR(cntr).Font = VB6.FontChangeBold(txtFlowR(cntr).Font, False)
            Next cntr
            Exit Sub
        End If
        If Not IsNumeric(txtFlowR(Index).Text) Then Exit Sub

        ' Worked example: 3600 in box 1 gives x ≈ 3600 * 0.00027777778 ≈ 1, which shows as 1.00000
        ' in box 0 and 1 / 0.2519958 ≈ 3.96832 in box 3.
        conv(0) = 1
        conv(1) = 0.00027777778
        conv(2) = 0.007559873
        conv(3) = 0.2519958
        conv(4) = 0.01049982

        'Do conversion to base unit
        x = CSng(CDbl(txtFlowR(Index).Text) * conv(Index))

        'Convert from base to new unit
        For cntr = 0 To 4
            txtFlowR(cntr).Font = VB6.FontChangeBold(txtFlowR(cntr).Font, False)
            n = x / conv(cntr)
            ' Entries that scale above 10000000 or below 0.000001 in a unit show dashes only in
            ' that box; the other boxes still get numbers.
            If (n >= 10000000) Or (n < 0.000001) Then
                txtFlowR(cntr).Text = "------"
            Else
                txtFlowR(cntr).Text = Format(n, "0")
                If n < 100000 Then txtFlowR(cntr).Text = Format(n, "0.0")
                If n < 10000 Then txtFlowR(cntr).Text = Format(n, "0.00")
                If n < 1000 Then txtFlowR(cntr).Text = Format(n, "0.000")
                If n < 100 Then txtFlowR(cntr).Text = Format(n, "0.0000")
                If n < 10 Then txtFlowR(cntr).Text = Format(n, "0.00000")
                If n < 1 Then txtFlowR(cntr).Text = Format(n, "0.000000")
            End If
        Next cntr

        ' Bolding after the loop marks the typed box as the source, as in the other groups.
        txtFlowR(Index).Font = VB6.FontChangeBold(txtFlowR(Index).Font, True)
        txtFlowR(Index).SelectionLength = 99
    End If

    If KeyAscii = 0 Then eventArgs.Handled = True

End Sub

End Class
