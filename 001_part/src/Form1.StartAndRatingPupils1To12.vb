' Startup checks that the 前期 and 後期 folders each hold the four band workbooks, restores the
' personal settings file if present, and then loads the app, password and cell settings, each
' stage in its own Try so only a missing workbook stops the form. Two pieces of shared state drive
' the rest. The band text in the Gak_Nin label is mapped by three parallel helpers to a workbook
' file, a folder and a zone number. The module-level ZenkiKouki (1, 2 or 3) picks between the
' semester load and save calls and the Kimatsu calls, and also changes what a double-click on a
' grade label does. The double-click handlers for rows 1 to 12 all funnel into Sei_ABC or
' Sei_maru.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Rad_Kimatsu As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Load_AppSetting disables this menu item and enables the cell-number menu item below when the
    ''' PassN setting is True.
    ''' </summary>
    Friend WithEvents 認証ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 書出セル番号変更ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_AppVer_Sub As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Builds the path from the startup folder, so Folder may hold a subpath. For example, Folder
    ''' "前期\3年生" with File "3年生.xls" checks StartupPath\前期\3年生\3年生.xls. It returns nothing; a
    ''' missing folder or a missing file ends it with an ApplicationException, and both messages
    ''' quote the folder name.
    ''' </summary>
    Sub FileExsist(ByVal Folder As String, ByVal File As String)
        If Directory.Exists(Application.StartupPath & "\" & Folder) = False Then
            ' A missing folder throws here, before the file inside it is looked at.
            Throw New ApplicationException("起動に必要なフォルダ[" & Folder & "]が見つかりません。")
        Else
            If Directory.Exists(Application.StartupPath & "\" & Folder) = True Then
                ' The folder exists at this point, so this throw means only the workbook inside it
                ' is absent.
                If System.IO.File.Exists(Application.StartupPath & "\" & Folder & "\" & File) = False Then
                    Throw New ApplicationException("起動に必要なフォルダ[" & Folder & "]が見つかりません。")
                End If
            End If
        End If
    End Sub
    '必要なファイル存在チェック
    Private Sub Load_FileAndFolder(ByVal Folder_ZenkiOrKouki As String)
        ' The semester folder is checked first, then the four band subfolders in a fixed order.
        ' The first missing item throws, and the items after it are not checked.
        If Directory.Exists(Application.StartupPath & "\" & Folder_ZenkiOrKouki) = True Then
            FileExsist(Folder_ZenkiOrKouki & "\低学年", "低学年.xls")
            FileExsist(Folder_ZenkiOrKouki & "\3年生", "3年生.xls")
            FileExsist(Folder_ZenkiOrKouki & "\4年生", "4年生.xls")
            FileExsist(Folder_ZenkiOrKouki & "\高学年", "高学年.xls")
        Else
            Throw New ApplicationException("起動時エラー 「" & Folder_ZenkiOrKouki & "」フォルダが見つかりません。")
        End If
    End Sub


    ''' <summary>
    ''' Runs three Try blocks in order. A failure in the first closes the form. A failure in the
    ''' second falls back to default settings. A failure in the third is only logged.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '必要なファイル・フォルダが存在するか否かのチェック
        Try
            ' Both semesters must be complete. A missing 後期 workbook aborts startup even when only
            ' 前期 data would be used.
            Load_FileAndFolder("前期")
            Load_FileAndFolder("後期")
        Catch ex As Exception
            ' The log entry is written before the message box, so it exists even if the user never
            ' dismisses the box.
            WriteLog("Log.txt", ex.Message)
            MsgBox("ファイル確認中にエラーが発生しました。" & vbCrLf & _
                   "アプリケーションを終了します。" & vbCrLf & _
                   "エラー詳細：" & ex.Message, MsgBoxStyle.Critical, App_Ver)
            ' Close is requested inside Load, and Exit Sub keeps the settings code below from
            ' running on a form that is being closed.
            Close()
            Exit Sub
        End Try

        Try
            '個人設定情報が存在するならロードする
            If File.Exists(Application.StartupPath & "\個人設定.seia") = True Then
                ' Must run before Load_ExcelLoad, which reads the band and semester that this
                ' reader restores from the file.
                KojinSettingYomikomi()
                Load_ExcelLoad()
            Else
                '情報がないなら初期設定
                GAKUNENSET("低学年用")
                NotifyIcon1.BalloonTipText = "起動完了！"

                ' The argument is the balloon timeout in milliseconds.
                NotifyIcon1.ShowBalloonTip(50)
            End If
        Catch ex As Exception
            '情報がないなら初期設定
            SettingSyokika()
            GAKUNENSET("低学年用")
            WriteLog("Log.txt", ex.Message)
            MsgBox("ファイル読込中にエラーが発生しました。" & vbCrLf & _
                   "エラー詳細：" & ex.Message, MsgBoxStyle.Critical, App_Ver)
        End Try

        ' Errors here are logged but not shown, so startup always finishes once the files have
        ' been found.
        Try
            ' InfoSet fills App_Ver, which the later message boxes use as their caption.
            InfoSet()
            PasswordYomikomi()
            Load_AppSetting()
            ' The cell layout is loaded only when Setting\CellSetting.seia exists. Otherwise the
            ' module keeps whatever cell positions it already holds.
            If File.Exists(Application.StartupPath & "\Setting\CellSetting.seia") = True Then
                ExcelCellsPathModule.CellSetting_Loads()
            End If

        Catch ex As Exception
            WriteLog("Log.txt", ex.Message)

        End Try
    End Sub

    Private Sub InfoSet()
        ' These three values come from the assembly attributes: product name, product version and
        ' company name.
        App_Ver = Application.ProductName
        App_Ver_sub = Application.ProductVersion
        MADE_BY = Application.CompanyName

        'バージョン情報を取得
        Me.Text = App_Ver              'タイトルバーにバージョン情報を追記
        Lbl_App1.Text = App_Ver        'ViewInfoにバージョン情報を追記
        Lbl_AppVer_Sub.Text = "バージョン: " & App_Ver_sub
        Lbl_LastUpdate.Text = "LastUpdate : 2011/02/20"
        Lbl_Info1.Text = "デザイン一新。" & vbCrLf & "バグ修正。微調整。"
        Lbl_Info2.Text = "バグ報告・改善希望・機能の実装希望など、" & vbCrLf & "なんでもメールください。"
        Lbl_Creator.Text = MADE_BY & "　　2011"
        TxtBox_URL.Text = "http://sample-office.example/"
        TxtBox_Mail.Text = "Mail: info@sample-office.example"

        ' Fixed help text shown on the form. It is assigned once at startup and never read back.
        TextBox1.Text = "読み込み作業（起動時も含む）や「設定」ボタン・「書き出し」ボタンを押す際にExcelを起動していると不具合が生じることがあります。" & vbCrLf & _
        "必ず、作業をするときはExcelを閉じてから行って下さい。" & vbCrLf & _
        "書きだすエクセルファイルを変更したり、オリジナルのテンプレートにしたい場合は「認証」をする必要があります。認証用パスワードの発行など、詳細は添付の説明書、あるいはホームページを参照して下さい。" & vbCrLf & _
        "使いにくい・こういう機能が欲しいなど、何かありましたら、山田　太郎（info@sample-office.example）までご連絡下さい。" & vbCrLf & vbCrLf & _
        "サンプル工房では、学校向けアプリケーションの制作等を行っています。" & vbCrLf & _
        "アプリケーションの開発・改造などの依頼はメール・ホームページからお願いします。" & vbCrLf & vbCrLf & _
        "サンプル工房は山田太郎の個人運営オフィスです。（今のところ...）"
    End Sub


    ''' <summary>
    ''' Only reads My.Settings and copies the values onto the form and module flags. Nothing is
    ''' saved here.
    ''' </summary>
    Private Sub Load_AppSetting()
        'Exlアプリケーションの表示する・しないを決定
        If My.Settings.ExlAppVisible = True Then
            ExcelVisibleToolStripMenuItem.Checked = True
            ' Exl_Visible is the module flag the Excel routines read. The menu check mark is kept
            ' equal to it so the two cannot disagree at startup.
            Exl_Visible = True
        Else
            ExcelVisibleToolStripMenuItem.Checked = False
            Exl_Visible = False
        End If

        ' When PassN is False neither menu item is touched, so both keep their designer state.
        If My.Settings.PassN = True Then
            認証ToolStripMenuItem.Enabled = False

            書出セル番号変更ToolStripMenuItem.Enabled = True
        End If

    End Sub

#Region "おまけ"
    ''' <summary>
    ''' Called only at startup after the personal file was read. Every error is caught here and
    ''' shown, so it never reaches Form1_Load's fallback block.
    ''' </summary>
    Private Sub Load_ExcelLoad()
        'Excelから読み込むか否かを聞く
        Try
            ' With DefaultDesktopOnly the box is shown on the active desktop rather than owned by
            ' this form. Yes is the default button.
            Dim Yes_No As DialogResult = MessageBox.Show(Gak_Nin.Text & "のデータを読み込みますか？", _
                                                    App_Ver, _
                                                    MessageBoxButtons.YesNo, _
                                                    MessageBoxIcon.Question, _
                                                    MessageBoxDefaultButton.Button1, _
                                                    MessageBoxOptions.DefaultDesktopOnly, _
                                                    False)
            If Yes_No = DialogResult.Yes Then
                'はいが押されたときの処理　学年が判断されるのはデータロード時
                'ゆえLoad_ExcelLoad内でExcelバージョンのファイル名などを決定
                Dim Exl_Folder As String
                Dim Exl_File As String
                ' The semester is resolved before the band names. Any ZenkiKouki other than 1 or
                ' 2, including 3, throws here, so this startup load only ever reads a semester
                ' workbook.
                Dim ZenkiKouki_GakkiNameOffLoad As String = GakkiFolderHantei()
                Exl_File = Exl_FileNameHantei()
                Exl_Folder = Exl_FolderNameHantei()
                ' The folder and file follow the same band pairing that Load_FileAndFolder checked
                ' at startup, for example 後期 with 4年生 and 4年生.xls.
                Excel_DataLoad(ZenkiKouki_GakkiNameOffLoad, Exl_Folder, Exl_File)
                NotifyIcon1.BalloonTipText = "読み込み完了！"
                NotifyIcon1.ShowBalloonTip(50)
            Else
                NotifyIcon1.BalloonTipText = "起動完了！"
                NotifyIcon1.ShowBalloonTip(50)
            End If
        Catch ex As Exception
            WriteLog("Log.txt", "起動時読込エラー" & ex.Message)
            MsgBox("Error!" & vbCrLf & ex.Message, MsgBoxStyle.Critical, App_Ver)
        End Try
    End Sub

    Private Sub KojinSettingYomikomi()
        ' The reader is opened outside the Try, so if the file cannot be opened there is nothing
        ' to close and the exception goes straight to the caller.
        Dim StreamReader As StreamReader = New StreamReader(Application.StartupPath & "\個人設定.seia")
        ' Defaults to 1, so a missing or empty grade line still ends in the low-grade band through
        ' GakunenHantei.
        Dim GakuNen_KojinSetting As Integer = 1
        ' The file is read as up to five lines in fixed order: year, teacher name, grade, class
        ' number, semester. At end of file ReadLine returns Nothing, and Len(Nothing) is 0, so the
        ' missing trailing lines are skipped.
        Try
        Dim Heisei_Kojin As String = StreamReader.ReadLine
        ' The year and teacher lines are copied without any checks.
        Txt_Heisei.Text = Heisei_Kojin
        Dim Tannin_Kojin As String = StreamReader.ReadLine
        TxtTannin.Text = Tannin_Kojin
        Dim Gakunen_Kojin As String = StreamReader.ReadLine
        ' Len is used as a Boolean here: any non-empty line is True.
        If Len(Gakunen_Kojin) Then
            GakunenRadSet(Gakunen_Kojin)
            ' This is an implicit String to Integer conversion. A non-numeric grade line throws
            ' InvalidCastException, and Finally still closes the reader.
            GakuNen_KojinSetting = Gakunen_Kojin
        End If
        Dim Kumi_Kojin As String = StreamReader.ReadLine
        If Len(Kumi_Kojin) Then
            ' The line is converted with CDec for the NumericUpDown. A value outside the control's
            ' Minimum to Maximum range throws ArgumentOutOfRangeException.
            Num_Kumi.Value = CDec(Kumi_Kojin)
        End If
        Dim ZenkiKouki_Kojin As String = StreamReader.ReadLine
        If Len(ZenkiKouki_Kojin) Then
            ' Only the exact strings 前期 and 後期 are recognised. Any other text leaves the radio
            ' buttons and ZenkiKouki unchanged, and this reader never sets ZenkiKouki to 3.
            Select Case ZenkiKouki_Kojin
                Case "前期"
                    Rad_Zenki.Checked = True
                    Rad_Kouki.Checked = False
                    ZenkiKouki = 1
                Case "後期"
                    Rad_Kouki.Checked = True
                    Rad_Zenki.Checked = False
                    ZenkiKouki = 2
                Case Else
            End Select
        End If

        Finally
            ' The reader is closed before GakunenHantei runs, so a bad grade value throws with the
            ' file already released.
            StreamReader.Close()
        End Try
        ' Example: lines "23", a teacher name, "3", "2" and "後期" fill the year and teacher boxes,
        ' set the class number to 2, check Rad_Kouki with ZenkiKouki 2, and end with
        ' GAKUNENSET("3年生用").
        GakunenHantei(GakuNen_KojinSetting)
    End Sub
#End Region

    '学年判断（判断して、個人設定をした時やアプリケーションの設定変更を行った時の呼び出し）
    Private Sub GakunenHantei(ByVal Gakunen As Integer)
        ' Six grades fold into four bands. Grades 1 and 2 share the low band, 5 and 6 share the
        ' high band, and 3 and 4 each have their own.
        Select Case Gakunen
            Case 1, 2
                GAKUNENSET("低学年用")
            Case 3
                GAKUNENSET("3年生用")
            Case 4
                GAKUNENSET("4年生用")
            Case 5, 6
                GAKUNENSET("高学年用")
            ' Any other value, including 0 from an unparsed setting, is logged and rethrown, so
            ' callers must handle it.
            Case Else
                WriteLog("Log.txt", "起動時学年値異常[LoadError:0013]")
                Throw New ApplicationException("学年値異常[LoadError:0013]")
        End Select

    End Sub

    '学期判断 前後期からフォルダ名に変換
    Private Function GakkiFolderHantei() As String
        Dim GakkiName As String
        ' Maps 1 to the 前期 folder and 2 to the 後期 folder. These names match the folders Form1_Load
        ' checks.
        Select Case ZenkiKouki
            Case 1
                GakkiName = "前期"
            Case 2
                GakkiName = "後期"
            Case Else
                ' ZenkiKouki is reset to 1 before the throw, so the next call maps to 前期 instead
                ' of failing again.
                ZenkiKouki = 1
                Throw New ApplicationException("学期の設定が異常です。")
        End Select
        Return GakkiName
    End Function
    '学年判断エクセル用にエクセルファイル名を吐き出す
    Private Function Exl_FileNameHantei() As String
        ' The four band strings must match the ones passed to GAKUNENSET exactly. Any change to a
        ' label string has to be made in all three helpers.
        Dim Hantei As String
        If Gak_Nin.Text = "低学年用" Then
            Hantei = "低学年.xls"
        ElseIf Gak_Nin.Text = "3年生用" Then
            Hantei = "3年生.xls"
        ElseIf Gak_Nin.Text = "4年生用" Then
            Hantei = "4年生.xls"
        ElseIf Gak_Nin.Text = "高学年用" Then
            Hantei = "高学年.xls"
        Else
            'エラー処理
            Gak_Nin.Text = "低学年用"
            Throw New ApplicationException("[Excelファイル設定エラー:" & "0008" & "]")
        End If
        Return Hantei
    End Function
    '学年判断エクセル用にフォルダ名を吐き出す
    Private Function Exl_FolderNameHantei() As String
        ' Returns the same band name without the .xls suffix, because each band folder holds a
        ' workbook of the same name.
        Dim Hantei As String
        If Gak_Nin.Text = "低学年用" Then
            Hantei = "低学年"
        ElseIf Gak_Nin.Text = "3年生用" Then
            Hantei = "3年生"
        ElseIf Gak_Nin.Text = "4年生用" Then
            Hantei = "4年生"
        ElseIf Gak_Nin.Text = "高学年用" Then
            Hantei = "高学年"
        Else
            'エラー処理
            Gak_Nin.Text = "低学年用"
            Throw New ApplicationException("[Excelフォルダ設定エラー:" & "0007" & "]")
        End If
        Return Hantei
    End Function

    '学年判断エクセル表示用にセル指定数を吐き出す
    Private Function TeiChuKouHantei() As Integer
        ' Returns 1 for the low band, 2 for both the 3年生 and 4年生 bands, and 3 for the high band.
        ' The save handler passes this to Excel_DataSave or Kimatsu_DataSave as Zone.
        Dim Hantei As Integer
        If Gak_Nin.Text = "低学年用" Then
            Hantei = 1
        ElseIf Gak_Nin.Text = "3年生用" Then
            Hantei = 2
        ElseIf Gak_Nin.Text = "4年生用" Then
            Hantei = 2
        ElseIf Gak_Nin.Text = "高学年用" Then
            Hantei = 3
        Else
            '例外をスロー
            Gak_Nin.Text = "低学年用"
            Throw New ApplicationException("[学年判定エラー:" & "0012" & "]")
        End If
        Return Hantei
    End Function

    '起動時にラベル"Gak_Nin"をダブルクリックしたときに指定された順に学年を変更
    '通常使用時には下記で変更しないこと。
    Private Sub Gak_Nin_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gak_Nin.DoubleClick
        ' Each double-click moves one step through the cycle low, 3年生, 4年生, high and back to low.
        ' Any unrecognised text restarts the cycle at the low band.
        If Gak_Nin.Text = "低学年用" Then
            GAKUNENSET("3年生用")
        ElseIf Gak_Nin.Text = "3年生用" Then
            GAKUNENSET("4年生用")
        ElseIf Gak_Nin.Text = "4年生用" Then
            GAKUNENSET("高学年用")
        ElseIf Gak_Nin.Text = "高学年用" Then
            GAKUNENSET("低学年用")
        Else
            GAKUNENSET("低学年用")
        End If
    End Sub

    ''' <summary>
    ''' File and folder are resolved from the band first. An unknown band throws and resets the
    ''' label before ZenkiKouki is examined.
    ''' </summary>
    Private Sub Data_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_Load.Click
        Try
            Dim Exl_File As String = Exl_FileNameHantei()
            Dim Exl_Folder As String = Exl_FolderNameHantei()
            Dim ZenkiKouki_GakkiNameOffLoad As String
            Dim Zone As Integer = TeiChuKouHantei()

            ' ZenkiKouki 3 loads the 前期 workbook of the current band with Excel_DataLoad_Kimatsu,
            ' as Btn_Setting does, so ZenkiKouki stays 3, and then calls Kimatsu with the same
            ' folder and file. It exits before the balloon tip, so this path shows no
            ' notification. For 1 or 2, GakkiFolderHantei gives the semester folder, and any other
            ' value throws inside it and reaches the Catch below.
            If ZenkiKouki <> 3 Then
                ZenkiKouki_GakkiNameOffLoad = GakkiFolderHantei()
            ElseIf ZenkiKouki = 3 Then
                Excel_DataLoad_Kimatsu("前期", Exl_Folder, Exl_File)
                WriteLog("Log.txt", "前期" & Gak_Nin.Text & "期末データ読込")
                Kimatsu(Exl_Folder, Exl_File)
                WriteLog("Log.txt", "後期" & Gak_Nin.Text & "期末データ読込")
                Exit Sub
            Else
                Throw New ApplicationException("読込エラー 学期設定が異常です。")
            End If
            ' For ZenkiKouki 1 or 2 the semester workbook is loaded, a balloon tip is shown, and a
            ' line such as 後期3年生用データ読込 is logged.
            Excel_DataLoad(ZenkiKouki_GakkiNameOffLoad, Exl_Folder, Exl_File)
            NotifyIcon1.BalloonTipText = "データ読み込み完了！"

            NotifyIcon1.ShowBalloonTip(50)
            WriteLog("Log.txt", ZenkiKouki_GakkiNameOffLoad & Gak_Nin.Text & "データ読込")
        Catch ex As Exception
            ' Any failure, whether in a helper or in the load itself, is both shown and logged,
            ' and the data already on the form is left as it is.
            MsgBox("データ読込エラー" & ex.Message, MsgBoxStyle.Critical, App_Ver)
            WriteLog("Log.txt", "データ読込エラー" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has the same structure as the load handler, but on the ZenkiKouki 3 path only Zone is passed
    ''' on, and the file and folder names go unused.
    ''' </summary>
    Private Sub Data_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data_Save.Click
        Try
            Dim Exl_File As String = Exl_FileNameHantei()
            Dim Exl_Folder As String = Exl_FolderNameHantei()
            Dim ZenkiKouki_GakkiNameOffSave As String
            Dim Zone As Integer = TeiChuKouHantei()

            If ZenkiKouki <> 3 Then
                ZenkiKouki_GakkiNameOffSave = GakkiFolderHantei()
            ElseIf ZenkiKouki = 3 Then
                ' Kimatsu_DataSave receives only the zone number. This path ends after logging,
                ' with no balloon tip.
                Kimatsu_DataSave(Zone)
                WriteLog("Log.txt", "期末データ書出")
                Exit Sub
            Else
                Throw New ApplicationException("書出エラー 学期設定が異常です。")
            End If

            ' Example: band 4年生用 with ZenkiKouki 1 calls Excel_DataSave("前期", "4年生", "4年生.xls",
            ' 2).
            Excel_DataSave(ZenkiKouki_GakkiNameOffSave, Exl_Folder, Exl_File, Zone)
            NotifyIcon1.BalloonTipText = "データ書き込み完了！"


            NotifyIcon1.ShowBalloonTip(50)
            WriteLog("Log.txt", ZenkiKouki_GakkiNameOffSave & Gak_Nin.Text & "データ書出")
        Catch ex As Exception
            MsgBox("データ書出エラー" & ex.Message, MsgBoxStyle.Critical, App_Ver)
            WriteLog("Log.txt", "データ書出エラー" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by all 36 ABC labels of each row. The type test uses Is on GetType, so only an exact
    ''' Label passes and a Label subclass is rejected.
    ''' </summary>
    Public Sub Sei_ABC(ByVal Sender As Object)
        If Sender.GetType Is GetType(Label) Then
            ' Sender is still declared As Object, so the Text and Tag accesses below are
            ' late-bound calls on the Label.
            Sender = DirectCast(Sender, Label)
        Else
            MsgBox("不正な処理です。", MsgBoxStyle.OkOnly, "警告")
            Exit Sub
        End If


        Try
            ' Any value other than 3, including 1, 2 and 0, uses the ABC cycle.
            If ZenkiKouki <> 3 Then
                ' Cycles B to A, A to C and C back to B. For example, a label showing B shows A
                ' after one double-click and C after two.
                If Sender.Text = "B" Then
                    Sender.Text = "A"
                ElseIf Sender.Text = "A" Then
                    Sender.Text = "C"
                ElseIf Sender.Text = "C" Then
                    Sender.Text = "B"
                Else
                    ' Unrecognised text is reset to B, the starting value of the cycle, and the
                    ' user is warned.
                    Sender.text = "B"
                    MsgBox("ABC以外の文字は処理できません。" & vbCrLf & "ラベルを初期値に戻します。", MsgBoxStyle.Exclamation, "エラー")
                End If
            ElseIf ZenkiKouki = 3 Then
                ' With ZenkiKouki 3, Text and Tag are swapped, so Tag holds the alternate mark.
                ' Example: Text A with Tag B becomes Text B with Tag A, and the next double-click
                ' swaps them back.
                Dim uA As String = Sender.Text
                Sender.Text = Sender.Tag
                Sender.tag = uA
            End If
        Catch ex As Exception
            MsgBox("Error!" & vbCrLf & "ABCの変換ができません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "エラー")
        End Try
    End Sub
    ''' <summary>
    ''' Shared by the 14 circle labels of each row. It uses the same exact-Label test and late
    ''' binding as Sei_ABC.
    ''' </summary>
    Public Sub Sei_maru(ByVal Sender As Object)
        If Sender.GetType Is GetType(Label) Then
            Sender = DirectCast(Sender, Label)
        Else
            MsgBox("不正な処理です。", MsgBoxStyle.OkOnly, "警告")
            Exit Sub
        End If

        Try
            If ZenkiKouki <> 3 Then
                ' Toggles between "-" and "○". Any other text is reset to "-" with a warning.
                If Sender.Text = "-" Then
                    Sender.text = "○"
                ElseIf Sender.Text = "○" Then
                    Sender.Text = "-"
                Else
                    Sender.text = "-"
                    MsgBox("文字が処理できません。" & vbCrLf & "ラベルを初期値に戻します。", MsgBoxStyle.Exclamation, "エラー")
                End If
            ElseIf ZenkiKouki = 3 Then
                ' With ZenkiKouki 3 this is the same Text and Tag swap as in Sei_ABC, so two
                ' double-clicks restore the original pair.
                Dim uA As String = Sender.Text
                Sender.Text = Sender.Tag
                Sender.tag = uA
            End If
        Catch ex As Exception
            MsgBox("Error!" & vbCrLf & "ラベル変換ができません。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "エラー")
        End Try
    End Sub
#Region "200x/xx/xx旧ABC処理"
    ''' <summary>
    ''' Row 1's 36 ABC labels are Koku 1 to 5, Sei 1 to 3, and On, Rika, San, Sya, Tai, Zu and Kate
    ''' 1 to 4 each. Rows 2 to 12 use the same names with their own row number.
    ''' </summary>
    Private Sub Lbl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl1Koku_5.DoubleClick, Lbl1Koku_4.DoubleClick, Lbl1Koku_3.DoubleClick, Lbl1Koku_2.DoubleClick, Lbl1Koku_1.DoubleClick, Lbl1Sei_3.DoubleClick, Lbl1Sei_2.DoubleClick, Lbl1Sei_1.DoubleClick, Lbl1On_4.DoubleClick, Lbl1On_3.DoubleClick, Lbl1On_2.DoubleClick, Lbl1On_1.DoubleClick, Lbl1Rika_4.DoubleClick, Lbl1Rika_3.DoubleClick, Lbl1Rika_2.DoubleClick, Lbl1Rika_1.DoubleClick, Lbl1San_4.DoubleClick, Lbl1San_3.DoubleClick, Lbl1San_2.DoubleClick, Lbl1San_1.DoubleClick, Lbl1Sya_4.DoubleClick, Lbl1Sya_3.DoubleClick, Lbl1Sya_2.DoubleClick, Lbl1Sya_1.DoubleClick, Lbl1Tai_4.DoubleClick, Lbl1Tai_3.DoubleClick, Lbl1Tai_2.DoubleClick, Lbl1Tai_1.DoubleClick, Lbl1Zu_4.DoubleClick, Lbl1Zu_3.DoubleClick, Lbl1Zu_2.DoubleClick, Lbl1Zu_1.DoubleClick, Lbl1Kate_4.DoubleClick, Lbl1Kate_3.DoubleClick, Lbl1Kate_2.DoubleClick, Lbl1Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 1's 14 circle labels are Kou 1 to 10 and Toku 1 to 4. They all toggle through Sei_maru.
    ''' </summary>
    Private Sub Lbl1maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl1Kou_9.DoubleClick, Lbl1Kou_7.DoubleClick, Lbl1Kou_4.DoubleClick, Lbl1Kou_6.DoubleClick, Lbl1Kou_10.DoubleClick, Lbl1Kou_1.DoubleClick, Lbl1Kou_8.DoubleClick, Lbl1Kou_5.DoubleClick, Lbl1Kou_3.DoubleClick, Lbl1Kou_2.DoubleClick, Lbl1Toku_4.DoubleClick, Lbl1Toku_3.DoubleClick, Lbl1Toku_2.DoubleClick, Lbl1Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 2 ABC labels. Any change to the cycle belongs in Sei_ABC, not in the handlers.
    ''' </summary>
    Private Sub lbl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl2Koku_5.DoubleClick, Lbl2Koku_4.DoubleClick, Lbl2Koku_3.DoubleClick, Lbl2Koku_2.DoubleClick, Lbl2Koku_1.DoubleClick, Lbl2Sei_3.DoubleClick, Lbl2Sei_2.DoubleClick, Lbl2Sei_1.DoubleClick, Lbl2On_4.DoubleClick, Lbl2On_3.DoubleClick, Lbl2On_2.DoubleClick, Lbl2On_1.DoubleClick, Lbl2Rika_4.DoubleClick, Lbl2Rika_3.DoubleClick, Lbl2Rika_2.DoubleClick, Lbl2Rika_1.DoubleClick, Lbl2San_4.DoubleClick, Lbl2San_3.DoubleClick, Lbl2San_2.DoubleClick, Lbl2San_1.DoubleClick, Lbl2Sya_4.DoubleClick, Lbl2Sya_3.DoubleClick, Lbl2Sya_2.DoubleClick, Lbl2Sya_1.DoubleClick, Lbl2Tai_4.DoubleClick, Lbl2Tai_3.DoubleClick, Lbl2Tai_2.DoubleClick, Lbl2Tai_1.DoubleClick, Lbl2Zu_4.DoubleClick, Lbl2Zu_3.DoubleClick, Lbl2Zu_2.DoubleClick, Lbl2Zu_1.DoubleClick, Lbl2Kate_4.DoubleClick, Lbl2Kate_3.DoubleClick, Lbl2Kate_2.DoubleClick, Lbl2Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 2 circle labels. They follow ZenkiKouki through Sei_maru in the same way as row 1.
    ''' </summary>
    Private Sub lbl2maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl2Kou_9.DoubleClick, Lbl2Kou_7.DoubleClick, Lbl2Kou_4.DoubleClick, Lbl2Kou_6.DoubleClick, Lbl2Kou_10.DoubleClick, Lbl2Kou_1.DoubleClick, Lbl2Kou_8.DoubleClick, Lbl2Kou_5.DoubleClick, Lbl2Kou_3.DoubleClick, Lbl2Kou_2.DoubleClick, Lbl2Toku_4.DoubleClick, Lbl2Toku_3.DoubleClick, Lbl2Toku_2.DoubleClick, Lbl2Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 3 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl3Koku_5.DoubleClick, Lbl3Koku_4.DoubleClick, Lbl3Koku_3.DoubleClick, Lbl3Koku_2.DoubleClick, Lbl3Koku_1.DoubleClick, Lbl3Sei_3.DoubleClick, Lbl3Sei_2.DoubleClick, Lbl3Sei_1.DoubleClick, Lbl3On_4.DoubleClick, Lbl3On_3.DoubleClick, Lbl3On_2.DoubleClick, Lbl3On_1.DoubleClick, Lbl3Rika_4.DoubleClick, Lbl3Rika_3.DoubleClick, Lbl3Rika_2.DoubleClick, Lbl3Rika_1.DoubleClick, Lbl3San_4.DoubleClick, Lbl3San_3.DoubleClick, Lbl3San_2.DoubleClick, Lbl3San_1.DoubleClick, Lbl3Sya_4.DoubleClick, Lbl3Sya_3.DoubleClick, Lbl3Sya_2.DoubleClick, Lbl3Sya_1.DoubleClick, Lbl3Tai_4.DoubleClick, Lbl3Tai_3.DoubleClick, Lbl3Tai_2.DoubleClick, Lbl3Tai_1.DoubleClick, Lbl3Zu_4.DoubleClick, Lbl3Zu_3.DoubleClick, Lbl3Zu_2.DoubleClick, Lbl3Zu_1.DoubleClick, Lbl3Kate_4.DoubleClick, Lbl3Kate_3.DoubleClick, Lbl3Kate_2.DoubleClick, Lbl3Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 3 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl3maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl3Kou_9.DoubleClick, Lbl3Kou_7.DoubleClick, Lbl3Kou_4.DoubleClick, Lbl3Kou_6.DoubleClick, Lbl3Kou_10.DoubleClick, Lbl3Kou_1.DoubleClick, Lbl3Kou_8.DoubleClick, Lbl3Kou_5.DoubleClick, Lbl3Kou_3.DoubleClick, Lbl3Kou_2.DoubleClick, Lbl3Toku_4.DoubleClick, Lbl3Toku_3.DoubleClick, Lbl3Toku_2.DoubleClick, Lbl3Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 4 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl4Koku_5.DoubleClick, Lbl4Koku_4.DoubleClick, Lbl4Koku_3.DoubleClick, Lbl4Koku_2.DoubleClick, Lbl4Koku_1.DoubleClick, Lbl4Sei_3.DoubleClick, Lbl4Sei_2.DoubleClick, Lbl4Sei_1.DoubleClick, Lbl4On_4.DoubleClick, Lbl4On_3.DoubleClick, Lbl4On_2.DoubleClick, Lbl4On_1.DoubleClick, Lbl4Rika_4.DoubleClick, Lbl4Rika_3.DoubleClick, Lbl4Rika_2.DoubleClick, Lbl4Rika_1.DoubleClick, Lbl4San_4.DoubleClick, Lbl4San_3.DoubleClick, Lbl4San_2.DoubleClick, Lbl4San_1.DoubleClick, Lbl4Sya_4.DoubleClick, Lbl4Sya_3.DoubleClick, Lbl4Sya_2.DoubleClick, Lbl4Sya_1.DoubleClick, Lbl4Tai_4.DoubleClick, Lbl4Tai_3.DoubleClick, Lbl4Tai_2.DoubleClick, Lbl4Tai_1.DoubleClick, Lbl4Zu_4.DoubleClick, Lbl4Zu_3.DoubleClick, Lbl4Zu_2.DoubleClick, Lbl4Zu_1.DoubleClick, Lbl4Kate_4.DoubleClick, Lbl4Kate_3.DoubleClick, Lbl4Kate_2.DoubleClick, Lbl4Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 4 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl4maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl4Kou_9.DoubleClick, Lbl4Kou_7.DoubleClick, Lbl4Kou_4.DoubleClick, Lbl4Kou_6.DoubleClick, Lbl4Kou_10.DoubleClick, Lbl4Kou_1.DoubleClick, Lbl4Kou_8.DoubleClick, Lbl4Kou_5.DoubleClick, Lbl4Kou_3.DoubleClick, Lbl4Kou_2.DoubleClick, Lbl4Toku_4.DoubleClick, Lbl4Toku_3.DoubleClick, Lbl4Toku_2.DoubleClick, Lbl4Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 5 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl5Koku_5.DoubleClick, Lbl5Koku_4.DoubleClick, Lbl5Koku_3.DoubleClick, Lbl5Koku_2.DoubleClick, Lbl5Koku_1.DoubleClick, Lbl5Sei_3.DoubleClick, Lbl5Sei_2.DoubleClick, Lbl5Sei_1.DoubleClick, Lbl5On_4.DoubleClick, Lbl5On_3.DoubleClick, Lbl5On_2.DoubleClick, Lbl5On_1.DoubleClick, Lbl5Rika_4.DoubleClick, Lbl5Rika_3.DoubleClick, Lbl5Rika_2.DoubleClick, Lbl5Rika_1.DoubleClick, Lbl5San_4.DoubleClick, Lbl5San_3.DoubleClick, Lbl5San_2.DoubleClick, Lbl5San_1.DoubleClick, Lbl5Sya_4.DoubleClick, Lbl5Sya_3.DoubleClick, Lbl5Sya_2.DoubleClick, Lbl5Sya_1.DoubleClick, Lbl5Tai_4.DoubleClick, Lbl5Tai_3.DoubleClick, Lbl5Tai_2.DoubleClick, Lbl5Tai_1.DoubleClick, Lbl5Zu_4.DoubleClick, Lbl5Zu_3.DoubleClick, Lbl5Zu_2.DoubleClick, Lbl5Zu_1.DoubleClick, Lbl5Kate_4.DoubleClick, Lbl5Kate_3.DoubleClick, Lbl5Kate_2.DoubleClick, Lbl5Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 5 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl5maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl5Kou_9.DoubleClick, Lbl5Kou_7.DoubleClick, Lbl5Kou_4.DoubleClick, Lbl5Kou_6.DoubleClick, Lbl5Kou_10.DoubleClick, Lbl5Kou_1.DoubleClick, Lbl5Kou_8.DoubleClick, Lbl5Kou_5.DoubleClick, Lbl5Kou_3.DoubleClick, Lbl5Kou_2.DoubleClick, Lbl5Toku_4.DoubleClick, Lbl5Toku_3.DoubleClick, Lbl5Toku_2.DoubleClick, Lbl5Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 6 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl6Koku_5.DoubleClick, Lbl6Koku_4.DoubleClick, Lbl6Koku_3.DoubleClick, Lbl6Koku_2.DoubleClick, Lbl6Koku_1.DoubleClick, Lbl6Sei_3.DoubleClick, Lbl6Sei_2.DoubleClick, Lbl6Sei_1.DoubleClick, Lbl6On_4.DoubleClick, Lbl6On_3.DoubleClick, Lbl6On_2.DoubleClick, Lbl6On_1.DoubleClick, Lbl6Rika_4.DoubleClick, Lbl6Rika_3.DoubleClick, Lbl6Rika_2.DoubleClick, Lbl6Rika_1.DoubleClick, Lbl6San_4.DoubleClick, Lbl6San_3.DoubleClick, Lbl6San_2.DoubleClick, Lbl6San_1.DoubleClick, Lbl6Sya_4.DoubleClick, Lbl6Sya_3.DoubleClick, Lbl6Sya_2.DoubleClick, Lbl6Sya_1.DoubleClick, Lbl6Tai_4.DoubleClick, Lbl6Tai_3.DoubleClick, Lbl6Tai_2.DoubleClick, Lbl6Tai_1.DoubleClick, Lbl6Zu_4.DoubleClick, Lbl6Zu_3.DoubleClick, Lbl6Zu_2.DoubleClick, Lbl6Zu_1.DoubleClick, Lbl6Kate_4.DoubleClick, Lbl6Kate_3.DoubleClick, Lbl6Kate_2.DoubleClick, Lbl6Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 6 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl6maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl6Kou_9.DoubleClick, Lbl6Kou_7.DoubleClick, Lbl6Kou_4.DoubleClick, Lbl6Kou_6.DoubleClick, Lbl6Kou_10.DoubleClick, Lbl6Kou_1.DoubleClick, Lbl6Kou_8.DoubleClick, Lbl6Kou_5.DoubleClick, Lbl6Kou_3.DoubleClick, Lbl6Kou_2.DoubleClick, Lbl6Toku_4.DoubleClick, Lbl6Toku_3.DoubleClick, Lbl6Toku_2.DoubleClick, Lbl6Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 7 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl7Koku_5.DoubleClick, Lbl7Koku_4.DoubleClick, Lbl7Koku_3.DoubleClick, Lbl7Koku_2.DoubleClick, Lbl7Koku_1.DoubleClick, Lbl7Sei_3.DoubleClick, Lbl7Sei_2.DoubleClick, Lbl7Sei_1.DoubleClick, Lbl7On_4.DoubleClick, Lbl7On_3.DoubleClick, Lbl7On_2.DoubleClick, Lbl7On_1.DoubleClick, Lbl7Rika_4.DoubleClick, Lbl7Rika_3.DoubleClick, Lbl7Rika_2.DoubleClick, Lbl7Rika_1.DoubleClick, Lbl7San_4.DoubleClick, Lbl7San_3.DoubleClick, Lbl7San_2.DoubleClick, Lbl7San_1.DoubleClick, Lbl7Sya_4.DoubleClick, Lbl7Sya_3.DoubleClick, Lbl7Sya_2.DoubleClick, Lbl7Sya_1.DoubleClick, Lbl7Tai_4.DoubleClick, Lbl7Tai_3.DoubleClick, Lbl7Tai_2.DoubleClick, Lbl7Tai_1.DoubleClick, Lbl7Zu_4.DoubleClick, Lbl7Zu_3.DoubleClick, Lbl7Zu_2.DoubleClick, Lbl7Zu_1.DoubleClick, Lbl7Kate_4.DoubleClick, Lbl7Kate_3.DoubleClick, Lbl7Kate_2.DoubleClick, Lbl7Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 7 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl7maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl7Kou_9.DoubleClick, Lbl7Kou_7.DoubleClick, Lbl7Kou_4.DoubleClick, Lbl7Kou_6.DoubleClick, Lbl7Kou_10.DoubleClick, Lbl7Kou_1.DoubleClick, Lbl7Kou_8.DoubleClick, Lbl7Kou_5.DoubleClick, Lbl7Kou_3.DoubleClick, Lbl7Kou_2.DoubleClick, Lbl7Toku_4.DoubleClick, Lbl7Toku_3.DoubleClick, Lbl7Toku_2.DoubleClick, Lbl7Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 8 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl8Koku_5.DoubleClick, Lbl8Koku_4.DoubleClick, Lbl8Koku_3.DoubleClick, Lbl8Koku_2.DoubleClick, Lbl8Koku_1.DoubleClick, Lbl8Sei_3.DoubleClick, Lbl8Sei_2.DoubleClick, Lbl8Sei_1.DoubleClick, Lbl8On_4.DoubleClick, Lbl8On_3.DoubleClick, Lbl8On_2.DoubleClick, Lbl8On_1.DoubleClick, Lbl8Rika_4.DoubleClick, Lbl8Rika_3.DoubleClick, Lbl8Rika_2.DoubleClick, Lbl8Rika_1.DoubleClick, Lbl8San_4.DoubleClick, Lbl8San_3.DoubleClick, Lbl8San_2.DoubleClick, Lbl8San_1.DoubleClick, Lbl8Sya_4.DoubleClick, Lbl8Sya_3.DoubleClick, Lbl8Sya_2.DoubleClick, Lbl8Sya_1.DoubleClick, Lbl8Tai_4.DoubleClick, Lbl8Tai_3.DoubleClick, Lbl8Tai_2.DoubleClick, Lbl8Tai_1.DoubleClick, Lbl8Zu_4.DoubleClick, Lbl8Zu_3.DoubleClick, Lbl8Zu_2.DoubleClick, Lbl8Zu_1.DoubleClick, Lbl8Kate_4.DoubleClick, Lbl8Kate_3.DoubleClick, Lbl8Kate_2.DoubleClick, Lbl8Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 8 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl8maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl8Kou_9.DoubleClick, Lbl8Kou_7.DoubleClick, Lbl8Kou_4.DoubleClick, Lbl8Kou_6.DoubleClick, Lbl8Kou_10.DoubleClick, Lbl8Kou_1.DoubleClick, Lbl8Kou_8.DoubleClick, Lbl8Kou_5.DoubleClick, Lbl8Kou_3.DoubleClick, Lbl8Kou_2.DoubleClick, Lbl8Toku_4.DoubleClick, Lbl8Toku_3.DoubleClick, Lbl8Toku_2.DoubleClick, Lbl8Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 9 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl9_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl9Koku_5.DoubleClick, Lbl9Koku_4.DoubleClick, Lbl9Koku_3.DoubleClick, Lbl9Koku_2.DoubleClick, Lbl9Koku_1.DoubleClick, Lbl9Sei_3.DoubleClick, Lbl9Sei_2.DoubleClick, Lbl9Sei_1.DoubleClick, Lbl9On_4.DoubleClick, Lbl9On_3.DoubleClick, Lbl9On_2.DoubleClick, Lbl9On_1.DoubleClick, Lbl9Rika_4.DoubleClick, Lbl9Rika_3.DoubleClick, Lbl9Rika_2.DoubleClick, Lbl9Rika_1.DoubleClick, Lbl9San_4.DoubleClick, Lbl9San_3.DoubleClick, Lbl9San_2.DoubleClick, Lbl9San_1.DoubleClick, Lbl9Sya_4.DoubleClick, Lbl9Sya_3.DoubleClick, Lbl9Sya_2.DoubleClick, Lbl9Sya_1.DoubleClick, Lbl9Tai_4.DoubleClick, Lbl9Tai_3.DoubleClick, Lbl9Tai_2.DoubleClick, Lbl9Tai_1.DoubleClick, Lbl9Zu_4.DoubleClick, Lbl9Zu_3.DoubleClick, Lbl9Zu_2.DoubleClick, Lbl9Zu_1.DoubleClick, Lbl9Kate_4.DoubleClick, Lbl9Kate_3.DoubleClick, Lbl9Kate_2.DoubleClick, Lbl9Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 9 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl9maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl9Kou_9.DoubleClick, Lbl9Kou_7.DoubleClick, Lbl9Kou_4.DoubleClick, Lbl9Kou_6.DoubleClick, Lbl9Kou_10.DoubleClick, Lbl9Kou_1.DoubleClick, Lbl9Kou_8.DoubleClick, Lbl9Kou_5.DoubleClick, Lbl9Kou_3.DoubleClick, Lbl9Kou_2.DoubleClick, Lbl9Toku_4.DoubleClick, Lbl9Toku_3.DoubleClick, Lbl9Toku_2.DoubleClick, Lbl9Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 10 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl10Koku_5.DoubleClick, Lbl10Koku_4.DoubleClick, Lbl10Koku_3.DoubleClick, Lbl10Koku_2.DoubleClick, Lbl10Koku_1.DoubleClick, Lbl10Sei_3.DoubleClick, Lbl10Sei_2.DoubleClick, Lbl10Sei_1.DoubleClick, Lbl10On_4.DoubleClick, Lbl10On_3.DoubleClick, Lbl10On_2.DoubleClick, Lbl10On_1.DoubleClick, Lbl10Rika_4.DoubleClick, Lbl10Rika_3.DoubleClick, Lbl10Rika_2.DoubleClick, Lbl10Rika_1.DoubleClick, Lbl10San_4.DoubleClick, Lbl10San_3.DoubleClick, Lbl10San_2.DoubleClick, Lbl10San_1.DoubleClick, Lbl10Sya_4.DoubleClick, Lbl10Sya_3.DoubleClick, Lbl10Sya_2.DoubleClick, Lbl10Sya_1.DoubleClick, Lbl10Tai_4.DoubleClick, Lbl10Tai_3.DoubleClick, Lbl10Tai_2.DoubleClick, Lbl10Tai_1.DoubleClick, Lbl10Zu_4.DoubleClick, Lbl10Zu_3.DoubleClick, Lbl10Zu_2.DoubleClick, Lbl10Zu_1.DoubleClick, Lbl10Kate_4.DoubleClick, Lbl10Kate_3.DoubleClick, Lbl10Kate_2.DoubleClick, Lbl10Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 10 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl10maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl10Kou_9.DoubleClick, Lbl10Kou_7.DoubleClick, Lbl10Kou_4.DoubleClick, Lbl10Kou_6.DoubleClick, Lbl10Kou_10.DoubleClick, Lbl10Kou_1.DoubleClick, Lbl10Kou_8.DoubleClick, Lbl10Kou_5.DoubleClick, Lbl10Kou_3.DoubleClick, Lbl10Kou_2.DoubleClick, Lbl10Toku_4.DoubleClick, Lbl10Toku_3.DoubleClick, Lbl10Toku_2.DoubleClick, Lbl10Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 11 ABC labels, routed to Sei_ABC.
    ''' </summary>
    Private Sub lbl11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl11Koku_5.DoubleClick, Lbl11Koku_4.DoubleClick, Lbl11Koku_3.DoubleClick, Lbl11Koku_2.DoubleClick, Lbl11Koku_1.DoubleClick, Lbl11Sei_3.DoubleClick, Lbl11Sei_2.DoubleClick, Lbl11Sei_1.DoubleClick, Lbl11On_4.DoubleClick, Lbl11On_3.DoubleClick, Lbl11On_2.DoubleClick, Lbl11On_1.DoubleClick, Lbl11Rika_4.DoubleClick, Lbl11Rika_3.DoubleClick, Lbl11Rika_2.DoubleClick, Lbl11Rika_1.DoubleClick, Lbl11San_4.DoubleClick, Lbl11San_3.DoubleClick, Lbl11San_2.DoubleClick, Lbl11San_1.DoubleClick, Lbl11Sya_4.DoubleClick, Lbl11Sya_3.DoubleClick, Lbl11Sya_2.DoubleClick, Lbl11Sya_1.DoubleClick, Lbl11Tai_4.DoubleClick, Lbl11Tai_3.DoubleClick, Lbl11Tai_2.DoubleClick, Lbl11Tai_1.DoubleClick, Lbl11Zu_4.DoubleClick, Lbl11Zu_3.DoubleClick, Lbl11Zu_2.DoubleClick, Lbl11Zu_1.DoubleClick, Lbl11Kate_4.DoubleClick, Lbl11Kate_3.DoubleClick, Lbl11Kate_2.DoubleClick, Lbl11Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 11 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl11maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl11Kou_9.DoubleClick, Lbl11Kou_7.DoubleClick, Lbl11Kou_4.DoubleClick, Lbl11Kou_6.DoubleClick, Lbl11Kou_10.DoubleClick, Lbl11Kou_1.DoubleClick, Lbl11Kou_8.DoubleClick, Lbl11Kou_5.DoubleClick, Lbl11Kou_3.DoubleClick, Lbl11Kou_2.DoubleClick, Lbl11Toku_4.DoubleClick, Lbl11Toku_3.DoubleClick, Lbl11Toku_2.DoubleClick, Lbl11Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

    ''' <summary>
    ''' Row 12 ABC labels, the last row. Adding a row means adding a new pair of handlers with that
    ''' row's label names.
    ''' </summary>
    Private Sub lbl12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl12Koku_5.DoubleClick, Lbl12Koku_4.DoubleClick, Lbl12Koku_3.DoubleClick, Lbl12Koku_2.DoubleClick, Lbl12Koku_1.DoubleClick, Lbl12Sei_3.DoubleClick, Lbl12Sei_2.DoubleClick, Lbl12Sei_1.DoubleClick, Lbl12On_4.DoubleClick, Lbl12On_3.DoubleClick, Lbl12On_2.DoubleClick, Lbl12On_1.DoubleClick, Lbl12Rika_4.DoubleClick, Lbl12Rika_3.DoubleClick, Lbl12Rika_2.DoubleClick, Lbl12Rika_1.DoubleClick, Lbl12San_4.DoubleClick, Lbl12San_3.DoubleClick, Lbl12San_2.DoubleClick, Lbl12San_1.DoubleClick, Lbl12Sya_4.DoubleClick, Lbl12Sya_3.DoubleClick, Lbl12Sya_2.DoubleClick, Lbl12Sya_1.DoubleClick, Lbl12Tai_4.DoubleClick, Lbl12Tai_3.DoubleClick, Lbl12Tai_2.DoubleClick, Lbl12Tai_1.DoubleClick, Lbl12Zu_4.DoubleClick, Lbl12Zu_3.DoubleClick, Lbl12Zu_2.DoubleClick, Lbl12Zu_1.DoubleClick, Lbl12Kate_4.DoubleClick, Lbl12Kate_3.DoubleClick, Lbl12Kate_2.DoubleClick, Lbl12Kate_1.DoubleClick
        Sei_ABC(sender)
    End Sub
    ''' <summary>
    ''' Row 12 circle labels, routed to Sei_maru.
    ''' </summary>
    Private Sub lbl12maru_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl12Kou_9.DoubleClick, Lbl12Kou_7.DoubleClick, Lbl12Kou_4.DoubleClick, Lbl12Kou_6.DoubleClick, Lbl12Kou_10.DoubleClick, Lbl12Kou_1.DoubleClick, Lbl12Kou_8.DoubleClick, Lbl12Kou_5.DoubleClick, Lbl12Kou_3.DoubleClick, Lbl12Kou_2.DoubleClick, Lbl12Toku_4.DoubleClick, Lbl12Toku_3.DoubleClick, Lbl12Toku_2.DoubleClick, Lbl12Toku_1.DoubleClick
        Sei_maru(sender)
    End Sub

#End Region

End Class
