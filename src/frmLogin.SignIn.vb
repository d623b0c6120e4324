' Steps the user through a login in which each control is revealed only after the one before it
' passes its check. Validating rejects a user name shorter than six characters and keeps focus in
' that box. Once focus leaves the name box, the cleared password box is shown and focused. The
' password must equal gcstrPassword before focus can leave it. Only then is the name copied into
' gstrUser and the OK button shown and focused.
Option Strict On
Option Explicit On

Partial Public Class frmLogin

#Region "変数"

    '========================================================================================
    '　変数宣言
    '========================================================================================

    Const mcstrMSGUser As String = "あなたの名前を入力してください"
    ''' <summary>
    ''' Shown when the name fails the length check, which counts characters only, so "abcde" (5)
    ''' fails and "abcdef" (6) passes.
    ''' </summary>
    Const mcstrMsgUserNone As String = "あなたの名前をローマ字6文字以上で入力してください"
    Const mcstrMSGPassword As String = "パスワードを入力してください"
    Const mcstrMSGMIssWord As String = "パスワードが違います"
    Const mcstrMSGOK As String = "これでよければ、「OK」ボタンを選択してください"
#End Region

#Region "フォーム"

    '========================================================================================
    'Sub Name       : Loadイベント
    'Description    : ユーザーインターフェイスの生成
    '========================================================================================
    Private Sub frmLogin_Load( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' The label starts with the name prompt, and txtUser_Validated later replaces it with the
        ' password prompt.
        lblMSG.Text = mcstrMSGUser
    End Sub

#End Region


#Region "txtUser"

    '========================================================================================
    'Sub Name       : txtUserの検証を行うイベント
    'Description    : 6文字のチェック
    '========================================================================================
    Private Sub txtUser_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUser.Validating

        ' 検証結果がエラーの場合。
        If Len(txtUser.Text) < 6 Then
            ' エラーメッセージを出力
            ErrorProvider1.SetError(txtUser, mcstrMsgUserNone)
            ' Len returns 0 for an empty box, so a blank name fails too. Selecting the whole text
            ' lets the next keystroke replace the rejected name.
            With txtUser
                ' エラーの場合、コントロール内の文字列を選択 
                .Select(0, txtUser.Text.Length)
                ' IMEをモード３（直接入力モード）にする 
                .ImeMode = System.Windows.Forms.ImeMode.Disable
            End With
            ' コントロールのフォーカスが外れないようにする
            e.Cancel = True
        End If 'lenのエラー処理終了

    End Sub

    '========================================================================================
    'Sub Name       : txtUserからフォーカスが外れたとき
    'Description    : パスワードの入力に移動する
    '========================================================================================
    Private Sub txtUser_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUser.LostFocus
        ' The password is cleared every time focus leaves the name box, so a user who goes back to
        ' edit the name must type the password again.
        With txtPassword
            .Visible = True
            .Text = ""
            .Focus()
        End With
    End Sub

    '========================================================================================
    'Sub Name       : txtUserが検証し終わったゾ
    'Description    :
    '========================================================================================
    Private Sub txtUser_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUser.Validated
        ' 検証完了時に、エラーメッセージを示すアイコンを消す
        ErrorProvider1.SetError(txtUser, "")
        ' Validated runs only when Validating did not cancel, so the password prompt appears only
        ' for a name of six or more characters.
        lblMSG.Text = mcstrMSGPassword
    End Sub

#End Region

#Region "txtPassword"

    '========================================================================================
    'Sub Name       : txtPasswordの検証でパスワードが違った時
    'Description    : 
    '========================================================================================
    Private Sub txtPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPassword.Validating

        ' Only the exact password setting passes, and an empty box or a missing setting fails, so
        ' focus stays here until it matches. Quitting still works because btnQuit has
        ' CausesValidation set to False.
        If Not String.Equals(Me.txtPassword.Text, gcstrPassword) Then
            ' エラーメッセージを出力
            ErrorProvider1.SetError(txtPassword, mcstrMSGMIssWord)
            ' String.Equals with two strings compares ordinally, so "Pass" does not match "pass".
            ' Selecting all of the text lets the user overwrite a wrong entry in one go.
            With txtPassword
                ' エラーの場合、コントロール内の文字列を選択 
                .Select(0, txtPassword.Text.Length)
                ' コントロールにフォーカスが戻る
                .Focus()
            End With
            ' コントロールのフォーカスが外れないようにする
            e.Cancel = True
        End If
    End Sub

    '========================================================================================
    'Sub Name       : txtPasswordからフォーカスが外れたら?
    'Description    : OKボタンを表示してフォーカスを移す
    '========================================================================================
    Private Sub txtPassword_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.LostFocus
        ' The OK button is shown only here, so it becomes visible once focus has left the password
        ' box.
        With btnOK
            .Visible = True
            .Focus()
        End With
    End Sub

    '========================================================================================
    'Sub Name       : txtPasswordの検証が終わった時
    'Description    : gstrUserに通しで入力した名前を代入する
    '========================================================================================
    Private Sub txtPassword_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.Validated
        ' 検証完了時に、エラーメッセージを示すアイコンを消す
        ErrorProvider1.SetError(txtPassword, "")
        ' gstrUser is assigned only after both checks have passed, so it always holds a name that
        ' is at least six characters long and was entered together with the matching password.
        gstrUser = Me.txtUser.Text
        ' Focus is sent to OK here as well as in LostFocus, so it ends on the button whichever of
        ' the two events runs last.
        btnOK.Focus()
    End Sub

#End Region

End Class
