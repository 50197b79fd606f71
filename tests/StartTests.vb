Imports System.Drawing
Imports System.Reflection
Imports Xunit

''' <summary>Start, default instance, registration check and Upgrade.</summary>
Public Class StartTests

    <Fact>
    Public Sub WindowOpensLockedWithoutRegistration()
        ' Stored registration is cleared first so the form starts unregistered: 36 licensed boxes
        ' are all disabled, while the mass box outside the licensed groups stays enabled.
        ForgetRegistration()
        Using Form As frmConvMain = ShownForm()
            Assert.Equal("Unit Conversions", Form.Text)
            Assert.NotNull(Form.BackgroundImage)
            Assert.Equal(36, LicensedBoxes(Form).Length)
            AssertLocked(Form)
            Assert.True(Form._txtMass_0.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultInstanceIsReplacedOnceDisposed()
        ' While an instance lives, DefInstance keeps returning it; once it is disposed, the next
        ' read gives a new instance that is not disposed.
        Dim First As frmConvMain = frmConvMain.DefInstance
        Assert.Same(First, frmConvMain.DefInstance)
        First.Dispose()
        Dim Second As frmConvMain = frmConvMain.DefInstance
        Assert.NotSame(First, Second)
        Assert.False(Second.IsDisposed)
        Second.Dispose()
    End Sub

    <Fact>
    Public Sub SavedWrongPasswordLeavesFormLocked()
        ' This first confirms that the stored pair fails GoodPWD, so the locked form below comes
        ' from a rejected password.
        Assert.False(modExeStart.GoodPWD("someone@example.com", "G0A0", "ABCDEF"))
        SaveSetting(ExecName, "Startup", "User", "someone@example.com")
        SaveSetting(ExecName, "Startup", "Password", "ABCDEF")
        ' Finally removes the saved settings even when an assertion fails, so later tests still
        ' start unregistered.
        Try
            Using Form As frmConvMain = ShownForm()
                AssertLocked(Form)
            End Using
        Finally
            ForgetRegistration()
        End Try
    End Sub

    <Fact>
    Public Sub UpgradeRefusesWrongPasswordAndCancel()
        ForgetRegistration()
        Using Form As frmConvMain = ShownForm()
            ' The two prompts take the user and the wrong password, then a message box is closed;
            ' nothing gets saved and the form stays locked.
            Dim Opened = AnswerDialogs(AddressOf Form.cmdUpgrd.PerformClick, "someone@example.com", "ABCDEF")
            Assert.Equal({"prompt", "prompt", "message"}, Opened)
            Assert.Null(GetAllSettings(ExecName, "Startup"))
            AssertLocked(Form)

            ' The single Nothing answer presses Cancel on the first prompt, after which no other
            ' dialog opens and still nothing is saved.
            Opened = AnswerDialogs(AddressOf Form.cmdUpgrd.PerformClick, New String() {Nothing})
            Assert.Equal({"prompt"}, Opened)
            Assert.Null(GetAllSettings(ExecName, "Startup"))
        End Using
    End Sub

    <Fact>
    Public Sub FormInitUnlocksWhenUpgraded()
        Using Form As frmConvMain = ShownForm()
            ' Behind the licence check: the test's own call sets the state.
            GetType(frmConvMain).GetField("Upgrd", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Form, True)
            ' FormInit runs again after Upgrd is set; it must hide Upgrade and give every licensed
            ' box window colours.
            GetType(frmConvMain).GetMethod("FormInit", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form, Nothing)
            Assert.False(Form.cmdUpgrd.Visible)
            Assert.All(LicensedBoxes(Form), Sub(Box)
                                                Assert.True(Box.Enabled)
                                                Assert.Equal(SystemColors.Window.ToArgb(), Box.BackColor.ToArgb())
                                            End Sub)
            For Index As Short = 0 To 7
                Assert.Equal(SystemColors.ControlText.ToArgb(), Form.lblUName(Index).ForeColor.ToArgb())
            Next
            ' Unit labels 36 to 71 make 36 labels, the same count as the licensed boxes.
            For Index As Short = 36 To 71
                Assert.Equal(SystemColors.ControlText.ToArgb(), Form.lblUnit(Index).ForeColor.ToArgb())
            Next
        End Using
    End Sub
End Class
