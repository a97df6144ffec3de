' Partial Windows Forms class that declares the screen's labels and panels plus its state: a mode
' number with named mode values, per-item arrays with indices 0 to 65, function-key numbers and an
' XML serializer for a screen-definition object. Field initializers run in declaration order when
' the form is constructed, before the constructor calls InitializeComponent. Dispose releases the
' designer component container and then the base form.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lblCD As System.Windows.Forms.Label
    Friend WithEvents lblNM As System.Windows.Forms.Label
    Friend WithEvents lblSI5 As System.Windows.Forms.Label
    Friend WithEvents lblSI6 As System.Windows.Forms.Label
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents lbl2CD As System.Windows.Forms.Label
    Friend WithEvents lblKANA As System.Windows.Forms.Label
    Friend WithEvents lbl2LEVELNO As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSI7 As System.Windows.Forms.Label
    Friend WithEvents lblSI8 As System.Windows.Forms.Label
    Friend WithEvents lblSI9 As System.Windows.Forms.Label
    Friend WithEvents lblSI10 As System.Windows.Forms.Label
    Friend WithEvents lblSI11 As System.Windows.Forms.Label
    Friend WithEvents lblSI33 As System.Windows.Forms.Label
    Friend WithEvents lblPRMFLG As System.Windows.Forms.Label
    Friend WithEvents lblSI32 As System.Windows.Forms.Label
    Friend WithEvents lbl2SI15 As System.Windows.Forms.Label
    Friend WithEvents lblSI31 As System.Windows.Forms.Label
    Friend WithEvents lblSI30 As System.Windows.Forms.Label
    Friend WithEvents lblSI29 As System.Windows.Forms.Label
    Friend WithEvents lblSI26 As System.Windows.Forms.Label
    Friend WithEvents lblSI34 As System.Windows.Forms.Label
    Friend WithEvents lblSI14 As System.Windows.Forms.Label

#Region " プロパティー定義 "

    Private mint処理区分 As Integer

    ' 処理区分定数
    Private Const フリー As Integer = 0
    Private Const 新規 As Integer = 1
    Private Const 変更 As Integer = 2
    Private Const 削除 As Integer = 3
    Private Const 出力 As Integer = 4
    Private Const 印字 As Integer = 5
    Private Const 設定 As Integer = 6

    ''' <summary>
    ''' The literal bound 65 gives 66 elements, indices 0 through 65; it equals mintMax_項目 but is
    ''' not tied to it, so changing the item count means changing this bound and the one on mbln有効
    ''' too.
    ''' </summary>
    Private mudt項目Data(65) As 項目
    ''' <summary>
    ''' Public, so code outside the form can set or read these per-item flags; the array has the
    ''' same 66 slots as mudt項目Data.
    ''' </summary>
    Public mbln有効(65) As Boolean

    ' 項目数
    Private mintMax_項目 As Integer = 65

    ' 処理中止定義
    Public mbln中止 As Boolean = False

#End Region

#Region " XML用プロパティー定義 "
    ' 画面定義ファイル
    Private mstr画面定義_File As String = "\INI\MT1208_仕入先ﾏｽﾀﾒﾝﾃ.xml"

    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' GetEncoding resolves Shift_JIS by name once for each form instance, when the field
    ''' initializers run.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    Public mXml画面定義 As XmlData = New XmlData
    ''' <summary>
    ''' Building an XmlSerializer is costly, so one is made per form and can be reused for every
    ''' read or write of XmlData.
    ''' </summary>
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
#End Region

#Region " 画面制御用プロパティー定義 "
    '  テキストボックス
    Private cntTextBox(mintMax_項目) As NnsTextBox.NnsTextBox
    '  ラベル
    Private cntlbl(mintMax_項目) As System.Windows.Forms.Label
    ''' <summary>
    ''' The bound is read from mintMax_項目 when the form is constructed; that field is declared and
    ''' set earlier, so it is 65 here, giving 66 slots like cntTextBox and cntlbl.
    ''' </summary>
    Private cntlbl2(mintMax_項目) As System.Windows.Forms.Label
    '  ファンクションキー状態格納
    Private Fkey(24) As Boolean
    ' チェックNG時STOP用
    Private mblnChk_Cancel As Boolean
    'エラーにて抜ける時のフラグ（初期化にて使用）
    Private mblnERR_On As Boolean
    ' ファンクションキーのフラッシュON 
    Private mblnFButton_On As Boolean
    ''' <summary>
    ''' Both objects are created with the form, but nothing shown adds them to its Controls
    ''' collection.
    ''' </summary>
    Private mconCONTROL As New Control
    Private mlbl処理区分 As New Label
    ' 仕入先マスターメインテナンス入力情報取得用
    Private mintSIIRE As Integer

    ' メッセージエラー表示用フラグ
    Private mblnMsgErrFlag As Boolean

    ' 最後に操作されたコントロールのインデックスを格納
    Private mintLastControl As Integer
#End Region

#Region " ファンクションキー定義 "
    ''' <summary>
    ''' Key numbers run from 1 to 20, and all of them fit in Fkey(24), which has indices 0 to 24.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const Fフリー As Integer = 5
    Private Const F新規 As Integer = 6
    Private Const F変更 As Integer = 7
    Private Const F削除 As Integer = 8
    Private Const F出力 As Integer = 9
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17
    Public Const F郵便 As Integer = 20
#End Region

#Region "  フォームコントロール "

    ''' <summary>
    ''' The size comes from mintMax_項目, so this gives one name slot for each of the 66 item indices.
    ''' </summary>
    Public mudtItemNM(mintMax_項目) As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing check limits this step to explicit disposal; components can be Nothing
        ' when no designer component was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class disposes the window handle and the child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
