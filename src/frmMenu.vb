' Main menu form started as the application's message loop; its menu items and buttons share
' handlers that open the login dialog modally or end the program.
Partial Public Class frmMenu

    Public Shared Sub Main()
        Application.Run(New frmMenu())
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します

    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub mniLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniLogin.Click, btnLogIn.Click
        ' Using disposes the dialog after ShowDialog returns, because a form shown modally is not
        ' disposed when closed.
        Using loLogin As New frmLogin
            If loLogin.ShowDialog() = DialogResult.OK Then
            End If
        End Using
    End Sub

    ''' <summary>
    ''' End stops the process immediately, without running the forms' normal closing events.
    ''' </summary>
    Private Sub mniQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniQuit.Click, btnQuit.Click
        End
    End Sub
End Class
