''' <summary>
''' frmLogin as frmMenu shows it: the ログイン button opens it modally, and the steps run inside that
''' dialog. Tab moves focus as Mono's Tab key does.
''' </summary>
Public Class LoginTests

    ''' <summary>
    ''' Clicking btnLogIn blocks inside the dialog's modal loop, so the steps run from a timer tick
    ''' that fires inside that loop. The method returns the closed form so callers can check its
    ''' DialogResult and ErrorProvider.
    ''' </summary>
    Private Shared Function RunLogin(steps As Action(Of frmLogin)) As frmLogin
        Dim login As frmLogin = Nothing
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using menu As New frmMenu, timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    login = Application.OpenForms.OfType(Of frmLogin)().FirstOrDefault()
                    ' The tick polls every 50 ms until the dialog is open.
                    If login Is Nothing Then Return
                    ' Stopped first so the steps run once, even if they pump messages.
                    timer.Stop()
                    Try
                        steps(login)
                    Catch ex As Exception
                        ' The exception is kept, with its stack trace, and rethrown only after the
                        ' modal loop has ended.
                        failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                    Finally
                        ' If the steps left the dialog open, quitting it lets the blocked
                        ' PerformClick below return instead of hanging the test.
                        If login.DialogResult = DialogResult.None Then login.btnQuit.PerformClick()
                    End Try
                End Sub
            menu.Show()
            timer.Start()
            menu.btnLogIn.PerformClick()
        End Using
        If failure IsNot Nothing Then failure.Throw()
        Assert.NotNull(login)
        Return login
    End Function

    ''' <summary>
    ''' Moving focus forward raises the leaving control's validation and focus events; DoEvents then
    ''' runs the handlers queued by them.
    ''' </summary>
    Private Shared Sub PressTab(login As frmLogin)
        login.SelectNextControl(login.ActiveControl, True, True, True, True)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub LoginOpensTheDialogModallyAndEscapeCancelsWithoutChecking()
        ' The global is shared across tests, so it is reset before each check on it.
        gstrUser = Nothing
        Dim modal As Boolean
        Dim login = RunLogin(
            Sub(l)
                modal = l.Modal
                Assert.Equal("あなたの名前を入力してください", l.lblMSG.Text)
                ' "abc" is too short, yet Cancel closes the dialog with no error set.
                l.txtUser.Text = "abc"
                l.CancelButton.PerformClick()
            End Sub)
        Assert.True(modal)
        Assert.Equal(DialogResult.Cancel, login.DialogResult)
        Assert.Equal("", login.ErrorProvider1.GetError(login.txtUser))
        Assert.Null(gstrUser)
    End Sub

    <Fact>
    Public Sub MatchedPasswordStoresTheNameAndFocusesOK()
        gstrUser = Nothing
        Dim login = RunLogin(
            Sub(l)
                ' Six characters, the fewest that pass; the test relies on gcstrPassword being
                ' "sesame".
                l.txtUser.Text = "tanaka"
                PressTab(l)
                Assert.Same(l.txtPassword, l.ActiveControl)
                Assert.Equal("パスワードを入力してください", l.lblMSG.Text)
                l.txtPassword.Text = "sesame"
                PressTab(l)
                Assert.Equal("tanaka", gstrUser)
                Assert.True(l.btnOK.Visible)
                Assert.Same(l.btnOK, l.ActiveControl)
                l.AcceptButton.PerformClick()
            End Sub)
        Assert.Equal(DialogResult.OK, login.DialogResult)
    End Sub

    <Fact>
    Public Sub FiveCharacterNameIsRefusedAndKeepsFocus()
        RunLogin(
            Sub(l)
                ' Five characters fails by one; a SelectionLength of 5 shows the whole text was
                ' selected.
                l.txtUser.Text = "abcde"
                PressTab(l)
                Assert.Equal("あなたの名前をローマ字6文字以上で入力してください", l.ErrorProvider1.GetError(l.txtUser))
                Assert.Same(l.txtUser, l.ActiveControl)
                Assert.Equal(5, l.txtUser.SelectionLength)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheNameIsNotStored()
        gstrUser = Nothing
        RunLogin(
            Sub(l)
                l.txtUser.Text = "tanaka"
                PressTab(l)
                ' Validating cancels here, so Validated never stores the name.
                l.txtPassword.Text = "xxx"
                PressTab(l)
                Assert.Equal("パスワードが違います", l.ErrorProvider1.GetError(l.txtPassword))
                Assert.Same(l.txtPassword, l.ActiveControl)
            End Sub)
        Assert.Null(gstrUser)
    End Sub

End Class
