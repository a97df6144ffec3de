Option Explicit On

Imports System.IO

''' <summary>
''' The program's start and the globals that the main and settings forms share.
''' </summary>
Public Module ModMT1208_Main

    ' 共有オブジェクト
    Public gobjCommDB As clsCommDB.clsCommDB
    ''' <summary>
    ''' Before each change or delete, the form sets its mlngTANTO to glngIni担当者, so the update
    ''' carries the staff number.
    ''' </summary>
    Public gobjTanto As clsTANTO.clsTANTO
    Public gobjSiire As clsSIIRE.clsSIIRE
    Public gobjZIPMF As clsZIPMF.clsZIPMF
    Public gobjPassWord As frmPassWord.mFrmPassWord
    Public gFrmMs_Get As frmMs_Get.mFrmMs_Get
    Public gobjFrm郵便 As frm郵便.mFrm郵便

    ' 項目名と最終入力項目
    Public gudtItmNM(65) As String
    ''' <summary>
    ''' subTextProp only ever raises this value, to the highest tab index among the fields it shows.
    ''' </summary>
    Public gintLastNns As Integer

    ' プログラム情報
    Public gstrAPL_PATH As String
    Public gstrPGMID As String = "MT1208"
    Public gstrVER As String
    Public gstrName As String

    ' 設定 (INI\MT1208.ini)
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gintIni端末 As Integer
    Public glngIni担当者 As Long
    Public gintIniメンテMode As Integer
    Public gintIni検索 As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer

    ' 処理区分の表示色と表示名
    Public gcolBフリー As Color = Color.Honeydew
    Public gcolFフリー As Color = Color.DarkGreen
    Public gcolB新規 As Color = Color.LightCyan
    Public gcolF新規 As Color = Color.Blue
    Public gcolB変更 As Color = Color.LemonChiffon
    Public gcolF変更 As Color = Color.DarkBlue
    Public gcolB削除 As Color = Color.MistyRose
    Public gcolF削除 As Color = Color.Red
    Public gcolB印字 As Color = Color.Lavender
    Public gcolF印字 As Color = Color.Purple
    Public gstrフリー処理 As String = "フリー"
    Public gstr新規処理 As String = "新規登録"
    Public gstr変更処理 As String = "変更"
    Public gstr削除処理 As String = "削除"
    Public gstr印字処理 As String = "印字"

    ''' <summary>
    ''' sub初期処理 must finish before the form is created, because the form reads these settings and
    ''' shared objects.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Call sub初期処理()
        Application.Run(New mFrmMT1208)
    End Sub

    ''' <summary>
    ''' Reads the settings and creates the shared objects, with gobjCommDB connected to the database.
    ''' </summary>
    Public Sub sub初期処理()
        ' The INI file is looked up in the INI folder next to the program's assembly.
        gstrAPL_PATH = Path.GetDirectoryName(GetType(ModMT1208_Main).Assembly.Location)

        Dim dicIni As New Dictionary(Of String, String)
        ' A line becomes a pair only if "=" comes after its first character and the line doesn't
        ' start with ";". Key and value are trimmed, and a repeated key keeps its last value, so
        ' "TENPO = 3" stores "3" under "TENPO".
        For Each strLine As String In File.ReadAllLines(Path.Combine(gstrAPL_PATH, "INI", "MT1208.ini"))
            Dim intPos As Integer = strLine.IndexOf("="c)
            If intPos > 0 AndAlso Not strLine.StartsWith(";") Then dicIni(strLine.Substring(0, intPos).Trim) = strLine.Substring(intPos + 1).Trim
        Next

        ' Each key read below must exist, and the numeric ones must convert. A missing key, or
        ' text such as "abc", throws and stops start-up.
        gintIni会社 = CInt(dicIni("KAISYA"))
        gstrName = dicIni("NAME")
        gintIni店舗 = CInt(dicIni("TENPO"))
        gintIni端末 = CInt(dicIni("TANMATSU"))
        glngIni担当者 = CLng(dicIni("TANTO"))
        gintIniメンテMode = CInt(dicIni("MODE"))
        gintIni検索 = CInt(dicIni("KENSAKU"))
        ' Only the exact text "1" gives True.
        gblnIni実行chk = (dicIni("JIKKO_CHK") = "1")
        gintIniSuperPassWord = CInt(dicIni("SUPER_PASSWORD"))
        gintIni端末Level = CInt(dicIni("TANMATSU_LEVEL"))

        gobjCommDB = New clsCommDB.clsCommDB(String.Format("Host={0};Port={1};Database={2};Username={3};Password={4}",
            dicIni("DB_HOST"), dicIni("DB_PORT"), dicIni("DB_NAME"), dicIni("DB_USER"), dicIni("DB_PASSWORD")))
        ' These instances are created once and reused. The postal code form, for example, has its
        ' inputs set again before each dialog.
        gobjTanto = New clsTANTO.clsTANTO
        gobjSiire = New clsSIIRE.clsSIIRE
        gobjZIPMF = New clsZIPMF.clsZIPMF
        gobjPassWord = New frmPassWord.mFrmPassWord
        gFrmMs_Get = New frmMs_Get.mFrmMs_Get
        gobjFrm郵便 = New frm郵便.mFrm郵便
    End Sub

End Module
