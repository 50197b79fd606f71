' Starts the application with this form as its main window, and holds the form's construction,
' disposal and control fields. The constructor first decides whether this instance becomes the
' shared default kept in m_vb6FormDefInstance, then builds the controls. InitializeComponent runs
' last so the controls exist once construction ends. The text boxes come in groups: each group has
' a TextBoxArray field and a set of individually declared boxes whose names end in an index.
Option Strict Off
Option Explicit On
Partial Friend Class frmConvMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
    ''' as the clipboard and common dialogs.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Run shows the form and pumps messages; it returns only after this form closes, which
        ' ends the program.
        System.Windows.Forms.Application.Run(New frmConvMain())
    End Sub
#Region "Upgrade Support "
    Public Sub New()
        MyBase.New()
        ' Only the first instance that qualifies becomes the default. Once the field is set, later
        ' instances leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            ' When m_InitializingDefInstance is True, the instance being built is taken as the
            ' default at once, without the entry-point check below.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the reflection check is swallowed. For example, EntryPoint is
                ' Nothing when the executing assembly has no entry point. In that case no default
                ' is recorded, and construction still goes on to InitializeComponent.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' Main is declared in this class, so the form that Main creates passes
                        ' this test and becomes the default instance.
                        m_vb6FormDefInstance = Me
                    End If

                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' Disposing is True only on an explicit Dispose call. Only then is the components container
    ''' released; on the finalizer path, managed objects are left alone.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call must still run in both cases, so the form's window handle and child
        ' controls are released.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets handlers attach to this button with a Handles clause.
    ''' </summary>
    Public WithEvents cmdUpgrd As System.Windows.Forms.Button
    ''' <summary>
    ''' The TextBoxArray wraps a group of boxes, so one handler can serve every box in the group and
    ''' look up which index raised the event.
    ''' </summary>
    Public WithEvents txtMass As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtMass_0 As System.Windows.Forms.TextBox
    Public WithEvents _txtMass_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtMass_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtMass_3 As System.Windows.Forms.TextBox
    Public WithEvents txtDensity As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' These boxes are declared in descending index order, which does not affect how they are
    ''' reached through the array.
    ''' </summary>
    Public WithEvents _txtDensity_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtDensity_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtDensity_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtDensity_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtDensity_0 As System.Windows.Forms.TextBox
    Public WithEvents txtVelocity As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtVelocity_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocity_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocity_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocity_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtVelocity_0 As System.Windows.Forms.TextBox
    Public WithEvents txtVol As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtVol_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtVol_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtVol_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtVol_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtVol_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtVol_0 As System.Windows.Forms.TextBox
    Public WithEvents txtLength As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtLength_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtLength_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtLength_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtLength_0 As System.Windows.Forms.TextBox
    Public WithEvents txtPress As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtPress_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtPress_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtPress_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtPress_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPress_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPress_0 As System.Windows.Forms.TextBox
    Public WithEvents txtEnergy As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtEnergy_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtEnergy_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtEnergy_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtEnergy_0 As System.Windows.Forms.TextBox
    Public WithEvents txtPower As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtPower_5 As System.Windows.Forms.TextBox
    Public WithEvents _txtPower_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtPower_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtPower_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtPower_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtPower_0 As System.Windows.Forms.TextBox
    Public WithEvents txtViscosity As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtViscosity_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtViscosity_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtViscosity_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtViscosity_0 As System.Windows.Forms.TextBox
    Public WithEvents txtFlowR As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtFlowR_4 As System.Windows.Forms.TextBox
    Public WithEvents _txtFlowR_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtFlowR_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtFlowR_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtFlowR_0 As System.Windows.Forms.TextBox
    Public WithEvents txtStress As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtStress_3 As System.Windows.Forms.TextBox
    Public WithEvents _txtStress_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtStress_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtStress_0 As System.Windows.Forms.TextBox
    Public WithEvents txtForce As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents _txtForce_2 As System.Windows.Forms.TextBox
    Public WithEvents _txtForce_1 As System.Windows.Forms.TextBox
    Public WithEvents _txtForce_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the other arrays, it is declared WithEvents, so its events can be handled through
    ''' Handles clauses on the array itself.
    ''' </summary>
    Public WithEvents txtTemp As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
