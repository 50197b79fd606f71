Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Xunit

' Windows Forms objects stay on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the form as a user does: shown, typed into, answered.</summary>
Friend Module FormDriver
    Public Const ExecName As String = "Conversions"

    ''' <summary>The form built as Main builds it and shown as Application.Run shows it.</summary>
    Function ShownForm() As frmConvMain
        Dim Form As New frmConvMain()
        Form.Show()
        Return Form
    End Function

    ''' <summary>Types Text into box Index of a group and presses Enter through the box's KeyPress.</summary>
    Sub TypeEnter(ByVal Group As TextBoxArray, ByVal Index As Short, ByVal Text As String)
        Group(Index).Text = Text
        Dim OnKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        OnKeyPress.Invoke(Group(Index), New Object() {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>Every box of the group shows its expected value, within 0.5%.</summary>
    Sub AssertShows(ByVal Group As TextBoxArray, ByVal ParamArray Expected() As Double)
        For Index As Short = 0 To Expected.Length - 1
            Dim Shown As Double = CDbl(Group(Index).Text)
            Assert.True(Math.Abs(Shown / Expected(Index) - 1) < 0.005,
                        "box " & Index & " shows " & Group(Index).Text & ", expected " & Expected(Index))
        Next
    End Sub

    Sub ForgetRegistration()
        If GetAllSettings(ExecName, "Startup") IsNot Nothing Then DeleteSetting(ExecName, "Startup")
    End Sub

    ''' <summary>The boxes of the eight licensed groups.</summary>
    Function LicensedBoxes(ByVal Form As frmConvMain) As TextBox()
        Dim Groups() As String = {"Press", "HTC", "Viscosity", "Energy", "Stress", "TCC", "Power", "Conc"}
        Return Form.Controls.OfType(Of TextBox)().Where(
            Function(Box) Groups.Any(Function(Group) Box.Name.StartsWith("_txt" & Group & "_"))).ToArray()
    End Function

    ''' <summary>Unregistered: Upgrade is offered and no licensed box takes input.</summary>
    Sub AssertLocked(ByVal Form As frmConvMain)
        Assert.True(Form.cmdUpgrd.Visible)
        Assert.All(LicensedBoxes(Form), Sub(Box) Assert.False(Box.Enabled))
    End Sub

    ''' <summary>
    ''' Runs Action and answers the dialogs it opens: each prompt takes the next answer (Nothing
    ''' presses Cancel), a message box is closed. Returns what opened, in order.
    ''' </summary>
    Function AnswerDialogs(ByVal Action As Action, ByVal ParamArray Answers() As String) As List(Of String)
        Dim Opened As New List(Of String)
        Dim Pending As New Queue(Of String)(Answers)
        Using Clock As New Timer() With {.Interval = 100}
            AddHandler Clock.Tick,
                Sub()
                    For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().Where(
                            Function(Open) Open.Modal AndAlso Open.DialogResult = DialogResult.None).ToArray()
                        Dim Prompt As TextBox = Dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                        Dim Buttons = Dialog.Controls.OfType(Of Button)()
                        If Prompt Is Nothing Then
                            Opened.Add("message")
                            Buttons.First().PerformClick()
                        Else
                            Opened.Add("prompt")
                            Dim Answer As String = Pending.Dequeue()
                            Prompt.Text = Answer
                            Buttons.First(Function(B) B.Text = If(Answer Is Nothing, "Cancel", "OK")).PerformClick()
                        End If
                    Next
                End Sub
            Clock.Start()
            Action()
        End Using
        Return Opened
    End Function
End Module
