Imports System.IO

''' <summary>
''' アプリケーション全体の情報と認証用の値。App_Ver, App_Ver_sub, MADE_BY は InfoSet がアセンブリの
''' 製品名・バージョン・会社名から設定する。
''' </summary>
Module Setting
    Public App_Ver As String = ""
    Public App_Ver_sub As String = ""
    Public MADE_BY As String = ""

    '認証用(PasswordYomikomi が Setting\LocSet.seia から読み書きする)
    Public PassWord As Integer
    Public PassWord2 As Integer
    Public PassCode2 As String = ""
    Public Const PassCode As Integer = 7

    ''' <summary>StartupPath\FolderName がフォルダなら 1、なければ 0。</summary>
    Public Function Folde_Exists(ByVal FolderName As String) As Integer
        If Directory.Exists(Application.StartupPath & "\" & FolderName) Then Return 1
        Return 0
    End Function

    ''' <summary>FolderPath\FileName があれば 1、なければ 0。</summary>
    Public Function File_Exists(ByVal FolderPath As String, ByVal FileName As String) As Integer
        If File.Exists(FolderPath & "\" & FileName) Then Return 1
        Return 0
    End Function
End Module
