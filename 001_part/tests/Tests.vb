' Tests of 一覧表作成, each through the program's own Form1 and its buttons and menus.
Imports System.IO
Imports 一覧表作成アプリケーション

Public Module Tests
    <STAThread()>
    Public Function Main() As Integer
        ' The term workbooks as built, put back before each test.
        Pristine = Path.Combine(Application.StartupPath, "pristine")
        If Not Directory.Exists(Pristine) Then
            For Each Term As String In {"前期", "後期"}
                FileIO.FileSystem.CopyDirectory(Path.Combine(Application.StartupPath, Term), Path.Combine(Pristine, Term))
            Next
        End If
        Return TestKit.Run(AddressOf YearEndCompare, AddressOf YearEndSaveAfterLoad)
    End Function

    Private Pristine As String

    ''' <summary>The folder as a first start finds it: the shipped term workbooks and nothing else.</summary>
    Public Sub Fresh()
        For Each Name As String In {"前期", "後期", "Setting"}
            Dim P As String = Path.Combine(Application.StartupPath, Name)
            If Directory.Exists(P) Then Directory.Delete(P, True)
        Next
        For Each Name As String In {"個人設定.seia", "Log.txt", "学年末データ.xls"}
            File.Delete(Path.Combine(Application.StartupPath, Name))
        Next
        FileIO.FileSystem.CopyDirectory(Pristine, Application.StartupPath, True)
        一覧表作成アプリケーション.My.Settings.PassN = False
        一覧表作成アプリケーション.My.Settings.ExlAppVisible = False
    End Sub

    Public Function NewForm() As Form1
        Dim F As New Form1
        UnderTest = F
        F.Show()
        Return F
    End Function
End Module
