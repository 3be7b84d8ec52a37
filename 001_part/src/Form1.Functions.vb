Imports System.IO


Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



#Region "関数まとめ"


    '学年用のコントロールの変更
    Public Sub GAKUNENSET(ByVal Gakunen As String)
        ' The wait cursor is set before any work and restored in the Finally block, so it goes
        ' back to the default even when a control lookup or property set throws partway through.
        Me.Cursor = Cursors.WaitCursor
        Try

            ' Controls are found in this Hashtable by name strings built at run time, and every
            ' access such as tmpHash(LBL).enabled is late-bound; a name with no entry yields
            ' Nothing, the member access then throws, and control jumps to the Catch below.
            Dim tmpHash As Hashtable = CreateControlCollection(Me)

            ' Four grade strings are accepted, and each one decides which subject groups are
            ' switched on; any other value only shows an error box and leaves every control,
            ' including Gak_Nin, unchanged.
            If Gakunen = "低学年用" Then
                ' Gak_Nin is set to the chosen grade string so the displayed grade matches the
                ' enablement applied below.
                Gak_Nin.Text = "低学年用"

                ' In the low-grade layout only the Seikatsu group (its header plus items 1 to 3)
                ' is enabled, while Syakai, Rika and Kateika (header plus items 1 to 4), Taiiku4
                ' and Tokubetsu3 are disabled.
                Seikatsu.Enabled = True
                For I As Integer = 1 To 3
                    Dim LBL As String = "Seikatsu" & I
                    tmpHash(LBL).enabled = True
                Next I
                Syakai.Enabled = False
                For I As Integer = 1 To 4
                    Dim LBL As String = "Syakai" & I
                    tmpHash(LBL).enabled = False
                Next I
                Rika.Enabled = False
                For I As Integer = 1 To 4
                    Dim LBL As String = "Rika" & I
                    tmpHash(LBL).enabled = False ''4月21日追加
                Next I
                Kateika.Enabled = False
                For I As Integer = 1 To 4
                    Dim LBL As String = "Kateika" & I
                    tmpHash(LBL).enabled = False
                Next I
                Taiiku4.Enabled = False
                Tokubetsu3.Enabled = False


                ''バニシングコントロール
                For I As Integer = 1 To 40

                    ' Each of the 40 rows has cell labels named "Lbl" & row & subject code & "_" &
                    ' column, so row 12, column 3 of Sei gives "Lbl12Sei_3".
                    For J As Integer = 1 To 3
                        Dim LBLSei As String = "Lbl" & I & "Sei_" & J
                        tmpHash(LBLSei).enabled = True
                    Next J

                    For J As Integer = 1 To 4
                        Dim LBLSya As String = "Lbl" & I & "Sya_" & J
                        tmpHash(LBLSya).enabled = False
                        ' A disabled cell has its text reset to "B", while an enabled cell keeps
                        ' whatever text it already had.
                        tmpHash(LBLSya).text = "B"
                    Next J

                    For J As Integer = 1 To 4
                        Dim LBLRika As String = "Lbl" & I & "Rika_" & J
                        tmpHash(LBLRika).enabled = False
                        tmpHash(LBLRika).text = "B"
                    Next J

                    Dim LBLTai4 As String = "Lbl" & I & "Tai_4"
                    tmpHash(LBLTai4).enabled = False
                    tmpHash(LBLTai4).text = "B"

                    For J As Integer = 1 To 4
                        Dim LBLKate As String = "Lbl" & I & "Kate_" & J
                        tmpHash(LBLKate).enabled = False
                        tmpHash(LBLKate).text = "B"
                    Next J
                    Dim LBLToku3 As String = "Lbl" & I & "Toku_3"
                    tmpHash(LBLToku3).enabled = False
                    ' Toku_3 cells are reset to "-" instead of the "B" used for the other disabled
                    ' cells.
                    tmpHash(LBLToku3).text = "-"
                Next I

            ElseIf Gakunen = "3年生用" Then
                ' The 3年生用 layout reverses the low-grade one for Seikatsu, which is disabled and
                ' reset to "B", and enables Syakai, Rika and Taiiku4; Kateika and Tokubetsu3 stay
                ' disabled.
                Gak_Nin.Text = "3年生用"

                Seikatsu.Enabled = False
                For I As Integer = 1 To 3
                    Dim LBL As String = "Seikatsu" & I
                    tmpHash(LBL).enabled = False
                Next I
                Syakai.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Syakai" & I
                    tmpHash(LBL).enabled = True
                Next I
                Rika.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Rika" & I
                    tmpHash(LBL).enabled = True
                Next I
                Kateika.Enabled = False
                For I As Integer = 1 To 4
                    Dim LBL As String = "Kateika" & I
                    tmpHash(LBL).enabled = False
                Next I
                Taiiku4.Enabled = True
                Tokubetsu3.Enabled = False


                ''バニシングコントロール
                For I As Integer = 1 To 40

                    For J As Integer = 1 To 3
                        Dim LBLSei As String = "Lbl" & I & "Sei_" & J
                        tmpHash(LBLSei).enabled = False
                        tmpHash(LBLSei).text = "B"

                    Next J
                    For J As Integer = 1 To 4
                        Dim LBLSya As String = "Lbl" & I & "Sya_" & J
                        ' Enabling a cell does not change its text, so values entered before a
                        ' grade switch survive it.
                        tmpHash(LBLSya).enabled = True
                    Next J

                    For J As Integer = 1 To 4
                        Dim LBLRika As String = "Lbl" & I & "Rika_" & J
                        tmpHash(LBLRika).enabled = True
                    Next J

                    Dim LBLTai4 As String = "Lbl" & I & "Tai_4"
                    tmpHash(LBLTai4).enabled = True

                    For J As Integer = 1 To 4
                        Dim LBLKate As String = "Lbl" & I & "Kate_" & J
                        tmpHash(LBLKate).enabled = False
                        tmpHash(LBLKate).text = "B"
                    Next J
                    ''特別の教科　道徳
                    Dim LBLToku3 As String = "Lbl" & I & "Toku_3"
                    ' As in the low-grade branch, the Toku_3 cell is disabled and reset to "-".
                    tmpHash(LBLToku3).enabled = False
                    tmpHash(LBLToku3).text = "-"
                Next I

            ElseIf Gakunen = "4年生用" Then
                ' The 4年生用 layout is the same as 3年生用 except that Tokubetsu3 and each row's Toku_3
                ' cell are enabled.
                Gak_Nin.Text = "4年生用"

                Seikatsu.Enabled = False
                For I As Integer = 1 To 3
                    Dim LBL As String = "Seikatsu" & I
                    tmpHash(LBL).enabled = False
                Next I
                Syakai.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Syakai" & I
                    tmpHash(LBL).enabled = True
                Next I
                Rika.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Rika" & I
                    tmpHash(LBL).enabled = True
                Next I
                Kateika.Enabled = False
                For I As Integer = 1 To 4
                    Dim LBL As String = "Kateika" & I
                    tmpHash(LBL).enabled = False
                Next I
                Taiiku4.Enabled = True
                Tokubetsu3.Enabled = True

                ''バニシングコントロール
                For I As Integer = 1 To 40

                    For J As Integer = 1 To 3
                        Dim LBLSei As String = "Lbl" & I & "Sei_" & J
                        tmpHash(LBLSei).enabled = False
                        tmpHash(LBLSei).text = "B"

                    Next J
                    For J As Integer = 1 To 4
                        Dim LBLSya As String = "Lbl" & I & "Sya_" & J
                        tmpHash(LBLSya).enabled = True
                    Next J

                    For J As Integer = 1 To 4
                        Dim LBLRika As String = "Lbl" & I & "Rika_" & J
                        tmpHash(LBLRika).enabled = True
                    Next J

                    Dim LBLTai4 As String = "Lbl" & I & "Tai_4"
                    tmpHash(LBLTai4).enabled = True

                    For J As Integer = 1 To 4
                        Dim LBLKate As String = "Lbl" & I & "Kate_" & J
                        tmpHash(LBLKate).enabled = False
                        tmpHash(LBLKate).text = "B"
                    Next J
                    ''特別の教科　道徳
                    Dim LBLToku3 As String = "Lbl" & I & "Toku_3"
                    ' The cell is only enabled, so any "-" left by an earlier grade setting stays
                    ' in its text.
                    tmpHash(LBLToku3).enabled = True
                Next I

            ElseIf Gakunen = "高学年用" Then
                ' The 高学年用 layout differs from 4年生用 only in enabling Kateika and the Kate cells,
                ' which leaves Seikatsu as the one disabled group.
                Gak_Nin.Text = "高学年用"

                Seikatsu.Enabled = False
                For I As Integer = 1 To 3
                    Dim LBL As String = "Seikatsu" & I
                    tmpHash(LBL).enabled = False
                Next I
                Syakai.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Syakai" & I
                    tmpHash(LBL).enabled = True
                Next I
                Rika.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Rika" & I
                    tmpHash(LBL).enabled = True
                Next I
                Kateika.Enabled = True
                For I As Integer = 1 To 4
                    Dim LBL As String = "Kateika" & I
                    tmpHash(LBL).enabled = True
                Next I
                Taiiku4.Enabled = True
                Tokubetsu3.Enabled = True

                ''バニシングコントロール
                For I As Integer = 1 To 40

                    For J As Integer = 1 To 3
                        Dim LBLSei As String = "Lbl" & I & "Sei_" & J
                        tmpHash(LBLSei).enabled = False
                        tmpHash(LBLSei).text = "B"
                    Next J
                    For J As Integer = 1 To 4
                        Dim LBLSya As String = "Lbl" & I & "Sya_" & J
                        tmpHash(LBLSya).enabled = True
                    Next J

                    For J As Integer = 1 To 4
                        Dim LBLRika As String = "Lbl" & I & "Rika_" & J
                        tmpHash(LBLRika).enabled = True
                    Next J

                    Dim LBLTai4 As String = "Lbl" & I & "Tai_4"
                    tmpHash(LBLTai4).enabled = True

                    For J As Integer = 1 To 4
                        Dim LBLKate As String = "Lbl" & I & "Kate_" & J
                        tmpHash(LBLKate).enabled = True
                    Next J
                    ''特別の教科　道徳
                    Dim LBLToku3 As String = "Lbl" & I & "Toku_3"
                    tmpHash(LBLToku3).enabled = True
                Next I
            Else
                ' An unrecognised grade string reaches this branch before any control has been
                ' changed.
                MsgBox("Error!", MsgBoxStyle.Exclamation, "Error!")
            End If

        Catch ex As Exception
            ' Any exception, such as a missing control name, is shown to the user and recorded in
            ' Log.txt through WriteLog; controls changed before the failure keep their new state.
            MsgBox("Error!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Error!")
            WriteLog("Log.txt", "エラー" & ex.Message)
        Finally

            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''新規作成時にコントロールを初期化する
    Public Sub SettingSyokika()

        ' The header fields and all 40 name rows are reset to new-document defaults, but the
        ' subject enablement set by GAKUNENSET is left untouched.
        Dim tmpHash As Hashtable = CreateControlCollection(Me)

        Txt_Heisei.Text = ""
        TxtTannin.Text = ""
        ' Every year radio button is set explicitly, with first year selected and the rest
        ' cleared.
        Rad_1NEN.Checked = True
        Rad_2NEN.Checked = False
        Rad_3NEN.Checked = False
        Rad_4NEN.Checked = False
        Rad_5NEN.Checked = False
        Rad_6NEN.Checked = False
        ' The class number starts at 1, and the first-term option is selected.
        Num_Kumi.Value = 1
        Rad_Zenki.Checked = True
        Rad_Kouki.Checked = False

        For I As Integer = 1 To 40

            ' Row 5, for example, resets "Txt_Name5" and "Com_DanJyo_N5".
            Dim TXTNam As String = "Txt_Name" & I
            tmpHash(TXTNam).Text = ""
            Dim ComboS As String = "Com_DanJyo_N" & I
            ' "男" is selected only if the combo's Items list contains that exact string.
            tmpHash(ComboS).SelectedItem = "男"
        Next I

    End Sub


    ''バックアップファイルの作成
    Private Sub CreateBackup(ByVal Gakki_Folde As String, ByVal FOLDE_Name As String, ByVal EXL_Name As String)

        ' The source is StartupPath\Gakki_Folde\FOLDE_Name\EXL_Name, so Gakki_Folde "A",
        ' FOLDE_Name "B" and EXL_Name "x.xls" give StartupPath\A\B\x.xls.
        Dim File_Source As String = Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\" & EXL_Name
        ' The backup subfolder is created if missing before the copy, because File.Copy does not
        ' create the destination folder.
        Dim FOLDE_Source As String = Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\backup"
        ' The destination file name is fixed whatever EXL_Name is, and File.Copy runs with
        ' overwrite True, so each backup replaces the last one; a missing source makes File.Copy
        ' throw, and this method catches nothing.
        Dim File_Destin As String = Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\backup\Backup（一覧表作成アプリ）.xls"


        ''フォルダの存在を確認
        If System.IO.Directory.Exists(FOLDE_Source) = False Then
            ''フォルダを作成する
            System.IO.Directory.CreateDirectory(FOLDE_Source)
        End If

        ''バックアップフォルダにコピーする
        System.IO.File.Copy(File_Source, File_Destin, True)

    End Sub

#End Region

End Class
