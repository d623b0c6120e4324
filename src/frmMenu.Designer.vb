Partial Public Class frmMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents mniList As System.Windows.Forms.MenuItem
    Friend WithEvents mniDelete As System.Windows.Forms.MenuItem
    Friend WithEvents mniPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mniEdit As System.Windows.Forms.MenuItem
    Friend WithEvents mniAddNew As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWork As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnHint As System.Windows.Forms.Button
    Friend WithEvents btnLogIn As System.Windows.Forms.Button
    Friend WithEvents mniQuit As System.Windows.Forms.MenuItem
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents mniHint As System.Windows.Forms.MenuItem
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents mniLogin As System.Windows.Forms.MenuItem
    Friend WithEvents llbltitle As System.Windows.Forms.Label

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents mnuLogin As System.Windows.Forms.MenuItem

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuLogin = New System.Windows.Forms.MenuItem
        Me.mniLogin = New System.Windows.Forms.MenuItem
        Me.mniHint = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mniQuit = New System.Windows.Forms.MenuItem
        Me.mnuWork = New System.Windows.Forms.MenuItem
        Me.mniAddNew = New System.Windows.Forms.MenuItem
        Me.mniEdit = New System.Windows.Forms.MenuItem
        Me.mniDelete = New System.Windows.Forms.MenuItem
        Me.mniList = New System.Windows.Forms.MenuItem
        Me.mniPrint = New System.Windows.Forms.MenuItem
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.btnQuit = New System.Windows.Forms.Button
        Me.btnHint = New System.Windows.Forms.Button
        Me.btnLogIn = New System.Windows.Forms.Button
        Me.btnAddNew = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnList = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.llbltitle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLogin, Me.mnuWork})
        '
        'mnuLogin
        '
        Me.mnuLogin.Index = 0
        Me.mnuLogin.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniLogin, Me.mniHint, Me.MenuItem5, Me.mniQuit})
        Me.mnuLogin.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        Me.mnuLogin.Text = "ログイン(&L)"
        '
        'mniLogin
        '
        Me.mniLogin.Index = 0
        Me.mniLogin.Text = "開始(&B)"
        '
        'mniHint
        '
        Me.mniHint.Index = 1
        Me.mniHint.Text = "ヒント(&H)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.Text = "-"
        '
        'mniQuit
        '
        Me.mniQuit.Index = 3
        Me.mniQuit.Shortcut = System.Windows.Forms.Shortcut.CtrlQ
        Me.mniQuit.Text = "終了(&Q)"
        '
        'mnuWork
        '
        Me.mnuWork.Index = 1
        Me.mnuWork.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniAddNew, Me.mniEdit, Me.mniDelete, Me.mniList, Me.mniPrint})
        Me.mnuWork.Text = "作業(&W)"
        '
        'mniAddNew
        '
        Me.mniAddNew.Index = 0
        Me.mniAddNew.Text = "新規作成(&N)"
        '
        'mniEdit
        '
        Me.mniEdit.Index = 1
        Me.mniEdit.Text = "訂正(&E)"
        '
        'mniDelete
        '
        Me.mniDelete.Index = 2
        Me.mniDelete.Text = "消去(&D)"
        '
        'mniList
        '
        Me.mniList.Index = 3
        Me.mniList.Text = "一覧(&T)"
        '
        'mniPrint
        '
        Me.mniPrint.Index = 4
        Me.mniPrint.Text = "印刷(&P)"
        '
        'btnQuit
        '
        Me.btnQuit.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnQuit.Location = New System.Drawing.Point(272, 208)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(96, 40)
        Me.btnQuit.TabIndex = 4
        Me.btnQuit.Text = "終了(&Q)"
        '
        'btnHint
        '
        Me.btnHint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHint.Location = New System.Drawing.Point(272, 144)
        Me.btnHint.Name = "btnHint"
        Me.btnHint.Size = New System.Drawing.Size(96, 40)
        Me.btnHint.TabIndex = 7
        Me.btnHint.Text = "ヒント(&H)"
        '
        'btnLogIn
        '
        Me.btnLogIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLogIn.Location = New System.Drawing.Point(272, 80)
        Me.btnLogIn.Name = "btnLogIn"
        Me.btnLogIn.Size = New System.Drawing.Size(96, 40)
        Me.btnLogIn.TabIndex = 0
        Me.btnLogIn.Text = "ログイン(&S)"
        '
        'btnAddNew
        '
        Me.btnAddNew.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddNew.Location = New System.Drawing.Point(16, 80)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(96, 40)
        Me.btnAddNew.TabIndex = 1
        Me.btnAddNew.Text = "新規(&N)"
        '
        'btnEdit
        '
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(16, 144)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(96, 40)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "訂正(&E)"
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(16, 208)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 40)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "消去(&D)"
        '
        'btnList
        '
        Me.btnList.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnList.Location = New System.Drawing.Point(144, 144)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(96, 40)
        Me.btnList.TabIndex = 5
        Me.btnList.Text = "一覧(&L)"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(144, 208)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 40)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "印刷(&P)"
        '
        'llbltitle
        '
        Me.llbltitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.llbltitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.llbltitle.Font = New System.Drawing.Font("ＭＳ 明朝", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llbltitle.ForeColor = System.Drawing.Color.Navy
        Me.llbltitle.Location = New System.Drawing.Point(40, 24)
        Me.llbltitle.Name = "llbltitle"
        Me.llbltitle.Size = New System.Drawing.Size(296, 32)
        Me.llbltitle.TabIndex = 8
        Me.llbltitle.Text = "データベース処理"
        Me.llbltitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMenu
        '
        Me.AcceptButton = Me.btnQuit
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(392, 253)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.llbltitle, Me.btnPrint, Me.btnList, Me.btnDelete, Me.btnEdit, Me.btnAddNew, Me.btnLogIn, Me.btnHint, Me.btnQuit})
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "form1"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
