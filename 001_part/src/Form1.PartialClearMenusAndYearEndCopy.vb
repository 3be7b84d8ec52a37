' Handles several actions of the main form: clearing a chosen group of entry fields, switching the
' grade layout, toggling Excel visibility, opening the export cell dialog, unlocking that dialog
' with a pass code, and writing a year-end workbook template next to the executable. The clearing
' code finds controls through names built from a student index 1–40 and an item number, so the
' form must hold every such name. The template writer reads the grade from the third line of a
' settings file and picks one embedded workbook, cleaning up its temp files through DeleteTemp.
' The Excel toggle and the unlock handler both save their result in My.Settings.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the group picked in ComboBox1. Each case builds a name-to-control table and resets
    ''' the controls it names. Only the settings entry and the two "==...==" group entries ask for
    ''' confirmation; single subjects clear at once. Cont.Item returns Object, so .Text is
    ''' late-bound, and a name missing from the table yields Nothing and a NullReferenceException.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' SelectedItem is compared as an Object with each string, so when nothing is selected no
        ' case matches and nothing is cleared.
        Select Case ComboBox1.SelectedItem
            Case "==初期設定=="
                If MsgBox("設定画面のみクリアします。", MsgBoxStyle.OkCancel, Setting.App_Ver) = MsgBoxResult.Ok Then SettingSyokika()
            Case "年度" : Txt_Heisei.Text = ""
            Case "担任氏名" : TxtTannin.Text = ""
            Case "生徒氏名"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                ' Name boxes are emptied and each student's gender combo is set back to "男".
                For i As Integer = 1 To 40
                    Dim StrName As String = "Txt_Name" & i
                    Cont.Item(StrName).Text = ""
                    Dim StrJyo As String = "Com_DanJyo_N" & i
                    Cont.Item(StrJyo).SelectedItem = "男"
                Next
            ' The whole-subject clear is handed to KyoukaClear rather than looping here.
            Case "==各教科==" : If MsgBox("教科の評価をクリアします。", MsgBoxStyle.OkCancel, Setting.App_Ver) = MsgBoxResult.Ok Then KyoukaClear()

            Case "国語"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    ' Items per subject differ: 5 here, 4 for most subjects and 3 for 生活. For
                    ' example, i = 12 and o = 3 build "Lbl12Koku_3", which is reset to the default
                    ' "B".
                    For o As Integer = 1 To 5
                        Dim lbl As String = "Lbl" & i & "Koku_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "社会"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "Sya_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "算数"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "San_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "理科"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "Rika_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "生活"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    ' 生活 has only three items per student, so o stops at 3.
                    For o As Integer = 1 To 3
                        Dim lbl As String = "Lbl" & i & "Sei_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "音楽"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "On_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "図工"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "Zu_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "体育"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "Tai_" & o
                        Cont.Item(lbl).text = "B"
                    Next
                Next
            Case "==特活・行動=="
                ' In one pass per student, this resets the 4 activity labels and the 10 behaviour
                ' labels to "-", a different default from the subjects' "B".
                If MsgBox("特別活動と行動のようすの評価をクリアします。", MsgBoxStyle.OkCancel, Setting.App_Ver) = MsgBoxResult.Ok Then
                    Dim Cont As Hashtable = CreateControlCollection(Me)
                    For i As Integer = 1 To 40
                        For o As Integer = 1 To 4
                            Dim stoku As String = "Lbl" & i & "Toku_" & o
                            Cont.Item(stoku).text = "-"
                        Next
                        For p As Integer = 1 To 10
                            Dim skou As String = "Lbl" & i & "Kou_" & p
                            Cont.Item(skou).text = "-"
                        Next
                    Next
                End If

            Case "特別活動"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For o As Integer = 1 To 4
                        Dim lbl As String = "Lbl" & i & "Toku_" & o
                        Cont.Item(lbl).text = "-"
                    Next
                Next
            Case "行動のようす"
                Dim Cont As Hashtable = CreateControlCollection(Me)
                For i As Integer = 1 To 40
                    For p As Integer = 1 To 10
                        Dim lbl As String = "Lbl" & i & "Kou_" & p
                        Cont.Item(lbl).text = "-"
                    Next
                Next
        End Select
    End Sub

    Private Sub ExcelVisibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelVisibleToolStripMenuItem.Click
        ' The field and the saved setting both follow the menu item's check state.
        If ExcelVisibleToolStripMenuItem.Checked = True Then
            Exl_Visible = True
        Else
            Exl_Visible = False
        End If
        My.Settings.ExlAppVisible = Exl_Visible
    End Sub

    ''' <summary>
    ''' Grades 1 and 2 share one layout, and grades 5 and 6 share another, so each pair is wired to
    ''' a single handler.
    ''' </summary>
    Private Sub ToolStripMenu_KirikaeTeigaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KirikaeTeigaku1.Click, ToolStripMenu_KirikaeTeigaku2.Click
        GAKUNENSET("低学年用")
    End Sub

    Private Sub ToolStripMenu_KirikaeChugaku3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KirikaeChugaku3.Click
        GAKUNENSET("3年生用")
    End Sub
    Private Sub ToolStripMenu_KirikaeChugaku4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KirikaeChugaku4.Click
        GAKUNENSET("4年生用")
    End Sub

    Private Sub ToolStripMenu_KirikaeKougaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KirikaeKougaku5.Click, ToolStripMenu_KirikaeKougaku6.Click
        GAKUNENSET("高学年用")
    End Sub

    ''' <summary>
    ''' Rebuilds the year-end workbook from an embedded template chosen by the grade stored in the
    ''' settings file. With no settings file, it uses the _K template.
    ''' </summary>
    Private Sub KimatsuFile_Copy()
        ' The old workbook is deleted first because File.Copy without overwrite throws if the
        ' target already exists. This way each call writes a fresh copy.
        If System.IO.File.Exists(Application.StartupPath & "\学年末データ.xls") = True Then _
        System.IO.File.Delete(Application.StartupPath & "\学年末データ.xls")

        If System.IO.File.Exists(Application.StartupPath & "\個人設定.seia") = True Then
            If System.IO.File.Exists(Application.StartupPath & "\学年末データ.xls") = False Then
                ' The settings file is read line by line: teacher name, then year, then grade.
                Dim Sr As New System.IO.StreamReader(Application.StartupPath & "\個人設定.seia")
                Try
                    Dim TANNIN As String = Sr.ReadLine
                    Dim HEISEI As String = Sr.ReadLine
                    Dim GAKUNEN As String = Sr.ReadLine

                    ' ReadLine returns Nothing at end of file and Len(Nothing) is 0, so a file
                    ' with fewer than three lines leaves no workbook written.
                    If Len(GAKUNEN) = 0 Then Exit Try

                    ' The string grade is converted to a number to compare with the integer cases.
                    ' "3" matches Case 3, while non-numeric text throws InvalidCastException,
                    ' which the Catch below reports. Grades 1–2 use _T, 3 uses _3, 4 uses _4, and
                    ' 5, 6 and any other number use _K.
                    Select Case GAKUNEN
                        Case 1
                            ' GetTempFileName creates an empty file, and appending ".xls" names a
                            ' second path. The template bytes go there before being copied, and
                            ' DeleteTemp then removes both files.
                            Dim FileT As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(FileT, My.Resources.学期末データ_T)
                            IO.File.Copy(FileT, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(FileT)
                        Case 2
                            Dim FileT As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(FileT, My.Resources.学期末データ_T)
                            IO.File.Copy(FileT, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(FileT)
                        Case 3
                            Dim File3 As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(File3, My.Resources.学期末データ_3)
                            IO.File.Copy(File3, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(File3)
                        Case 4
                            Dim File4 As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(File4, My.Resources.学期末データ_4)
                            IO.File.Copy(File4, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(File4)
                        Case 5
                            Dim FileK As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(FileK, My.Resources.学期末データ_K)
                            IO.File.Copy(FileK, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(FileK)
                        Case 6
                            Dim FileK As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(FileK, My.Resources.学期末データ_K)
                            IO.File.Copy(FileK, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(FileK)
                        Case Else
                            Dim FileK As String = IO.Path.GetTempFileName & ".xls"
                            IO.File.WriteAllBytes(FileK, My.Resources.学期末データ_K)
                            IO.File.Copy(FileK, Application.StartupPath & "\学年末データ.xls")
                            DeleteTemp(FileK)
                    End Select

                Catch ex As Exception
                    ' Errors are only reported, so the workbook may be missing afterwards. The
                    ' reader is closed after the Try in either case.
                    MsgBox("Error!" & ex.Message, MsgBoxStyle.Critical, Lbl_AppVer_Sub.Text)
                End Try
                Sr.Close()
            End If
        Else
            ' With no settings file, the high-grade _K template is the fallback.
            If System.IO.File.Exists(Application.StartupPath & "\学年末データ.xls") = False Then
                Dim File As String = IO.Path.GetTempFileName & ".xls"
                IO.File.WriteAllBytes(File, My.Resources.学期末データ_K)
                IO.File.Copy(File, Application.StartupPath & "\学年末データ.xls")
                DeleteTemp(File)
            End If
        End If

    End Sub

    ' Removes the template copy and the empty file that GetTempFileName created.
    Private Sub DeleteTemp(ByVal FileX As String)
        ' For "C:\T\tmp1A.tmp.xls", ChangeExtension with Nothing strips ".xls" and gives
        ' "C:\T\tmp1A.tmp", the empty file GetTempFileName made.
        IO.File.Delete(FileX)
        IO.File.Delete(IO.Path.ChangeExtension(FileX, Nothing))
    End Sub

    Private Sub 書出セル番号変更ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 書出セル番号変更ToolStripMenuItem.Click
        ' Shown modally with this form as owner, so the main form waits until the dialog closes.
        Dim rs As New RangeSetForm
        rs.Owner = Me
        rs.ShowDialog()
    End Sub

    Private Sub 認証ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 認証ToolStripMenuItem.Click
        ' The prompt shows a registration ID made by joining PassWord and PassWord2.
        Dim pc As String = InputBox("パスワードを入力してください。" & vbCrLf & _
        "パスワードを取得していない場合はメールにて以下の登録ナンバーを送ってください。" & vbCrLf & vbCrLf & _
        "登録ID　" & "[　" & Setting.PassWord & Setting.PassWord2 & "　]")
        ' InputBox returns an empty string on Cancel as well as on empty input, and both leave
        ' everything unchanged.
        If pc = "" Then
            Exit Sub
        ElseIf pc = Setting.PassCode2 & Setting.PassWord / Setting.PassCode Then
            MsgBox("認証が完了しました。" & vbCrLf & "ツールバーの[ツール]の[書出セル番号変更]から設定ができます。", MsgBoxStyle.Information, Setting.App_Ver)
            ' On success the unlock item is disabled, the cell-number menu is enabled, and PassN
            ' is saved so the unlock persists.
            Me.認証ToolStripMenuItem.Enabled = False
            Me.書出セル番号変更ToolStripMenuItem.Enabled = True
            My.Settings.PassN = True
        Else
            MsgBox("パスワードが違います。" & vbCrLf & "大文字・小文字に気をつけてもう一度入力してください。", MsgBoxStyle.Critical, Setting.App_Ver)
        End If
    End Sub
End Class
