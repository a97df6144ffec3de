''' <summary>
''' A password-guarded settings screen for the purchase master maintenance. When it is first shown,
''' it sets the header title and enables F1, F3 and F12 on the function-key panel, then asks for the
''' password and closes if the password does not match. A function key pressed on the form is turned
''' into a number from 1 to 12 and passed to the panel, which raises its key event back to this
''' form. Only F1 (close) has an action.
''' </summary>
Public Class FrmMT1208_設定

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Holds a snapshot of each function key's enabled flag taken from CntFP, for keys 1 to 24.
    ''' Index 0 is not filled here.
    ''' </summary>
    Dim Fkey(24) As Boolean
    ''' <summary>
    ''' These key numbers are also indexes into CntFP's per-key arrays, so F1 uses slot 1 and F12
    ''' uses slot 12.
    ''' </summary>
    Const F終了 As Integer = 1
    Const F中止 As Integer = 3
    Const F実行 As Integer = 12

    Private Sub Frm_設定_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "仕入マスター メンテナンス　設定"
        CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True

        'F1 終了 処理
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F" & F終了
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        ' F3 中止 処理
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F" & F中止
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        ' F12 実行 処理
        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F" & F実行
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        '現在のF使用ステイタス保管
        For i As Integer = 1 To 24
            ' The copy runs after F1, F3 and F12 are enabled, so the snapshot includes them.
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next

        '使用中のF Keyのみ表示
        Call CntFP.cntsubFP_Disp(1)

        ' The password check comes after the panel is drawn, so the screen is already visible
        ' behind the password dialog.
        Call sub処理開始()

    End Sub

    Private Sub Frm_設定_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'ファンクション(F1-F12)キーのチェック
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            ' Converts the key code to a key number, e.g. Keys.F5 - Keys.F1 + 1 = 5.
            CntFP.cntFkey_Down_Chk(e.KeyCode - System.Windows.Forms.Keys.F1 + 1)
        End If

    End Sub

    Private Sub Frm_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    End Sub

    ''' <summary>
    ''' e is the key number raised by CntFP. F3, F12 and any other key do nothing.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Me.Close()

            Case F中止

            Case F実行

            Case Else

        End Select
    End Sub
    Private Sub sub処理開始()

        'パスワード入力
        gobjPassWord.ShowDialog()

        'パスワードチェック
        If gobjPassWord.mintPassWord = gintIniSuperPassWord Then

            '処理続行

        Else
            'パスワードエラー
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()

        End If

    End Sub

End Class
