' Implements the main form's logging, control lookup, COM release, menu, grade radio-button and
' reset handlers. Menu clicks set the shared term flag ZenkiKouki and call GAKUNENSET before
' loading a workbook, and the save handler later reads that flag and Gak_Nin.Text, so a save
' relies on an earlier load. The reset paths and other lookups use CreateControlCollection to
' reach the 40 numbered rows of name, gender and grade controls by building each name as a string.
' Actions are appended to Log.txt through WriteLog.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "オリジナルLog"
    ''' <summary>
    ''' Appends one timestamped line, tagged with App_Ver_sub, to FileName in the application's
    ''' startup folder; because the writer is opened in append mode, the file is created on first
    ''' use and never truncated.
    ''' </summary>
    Private Sub WriteLog(ByVal FileName As String, ByVal Description As String)
        Dim sw As New System.IO.StreamWriter(Application.StartupPath & "\" & FileName, True)
        ' "HH" is the 24-hour hour, so a morning and an evening entry at the same clock time stay
        ' distinct in the log.
        sw.WriteLine(Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & App_Ver_sub & "-" & Description)
        ' Closing flushes the buffered line to disk and releases the file so the next call can
        ' reopen it.
        sw.Close()
    End Sub
#End Region

#Region "クラスオブジェクト用"

    'オブジェクトの配列を生成する関数
    Public Shared Function CreateControlCollection(ByVal Container As Control) As Hashtable
        ' Maps each control's Name to the control itself, across every nesting level under
        ' Container.
        Dim Hash As Hashtable = New Hashtable
        '配列を生成する関数（Append〜）を呼び出します。
        AppendControlCollection(Container, Hash)
        Return Hash '生成した配列を返します
    End Function

    '配列を生成する関数（再起処理関数）
    Private Shared Sub AppendControlCollection(ByVal Container As Control, ByVal Hash As Hashtable)
        Dim ObjChild As Control
        For Each ObjChild In Container.Controls
            If ObjChild.Controls.Count > 0 Then
                ' Descends before storing the child, so a container's descendants are added before
                ' the container itself. Controls that share a Name overwrite one another, and the
                ' last one visited is kept.
                AppendControlCollection(ObjChild, Hash)
            End If
            Hash(ObjChild.Name) = ObjChild
        Next
    End Sub
#End Region

#Region "オブジェクト開放"
    ' ******************************************************************
    '	機能: COMオブジェクトを解放する
    '	引数: objCom : 解放するCOMオブジェクト
    '	   force : 生存している参照すべてを解放 31ビット目がセットされていても、解放する
    '	戻値: なし
    ' ******************************************************************
    Public Shared Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        ' Receives the remaining reference count from ReleaseComObject.
        Dim cnt As Integer
        If objCom Is Nothing Then Return    ' オブジェクトがすでに解放されている場合は、何もしない
        ' The Finally block clears the caller's variable even if a release call throws, so the
        ' caller never keeps a reference to an object that may already be released.
        Try
            ' COMオブジェクトの場合のみ、解放処理を実行
            If (System.Runtime.InteropServices.Marshal.IsComObject(objCom) = True) Then
                ' 強制解放指定がONの場合は、強制解放を行う
                If (force = True) Then
                    ' Drops the reference count straight to zero, whatever its current value.
                    System.Runtime.InteropServices.Marshal.FinalReleaseComObject(objCom)
                Else
                    ' Decrements the count by one, so other holders of the same object keep it
                    ' alive until their own releases.
                    cnt = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            ' objCom is ByRef, so this sets the caller's variable to Nothing; objects that are not
            ' COM objects are only cleared here.
            objCom = Nothing
        End Try
    End Sub
#End Region

#Region "ToolStripMenuItem"
    ' 惰性使用ポリシーだと、学期と学年が連動しないためのイベント管理(2011.06.13)
    Private Sub 前期低学年ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_ZenkiTeigaku.Click
        ' Every load handler first records the term (1 for 前期, 2 for 後期), which
        ' ToolStripMenuSave_Click later reads to pick the term string.
        ZenkiKouki = 1
        GAKUNENSET("低学年用")
        ' The workbook file is always the sheet name plus ".xls"; the grade label passed to
        ' GAKUNENSET is the same name plus "用", and the save handler matches that label.
        Dim File_Name As String = "低学年.xls"
        Dim Sheets_Name As String = "低学年"
        Excel_DataLoad("前期", Sheets_Name, File_Name)
        ' The log uses Gak_Nin.Text as it stands after the load, so the entry shows the grade
        ' label the form holds at that point.
        WriteLog("Log.txt", "前期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub 前期3年生ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_ZenkiTyugaku3.Click
        ZenkiKouki = 1
        GAKUNENSET("3年生用")
        Dim File_Name As String = "3年生.xls"
        Dim Sheets_Name As String = "3年生"
        Excel_DataLoad("前期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "前期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub 前期4年生ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_ZenkiTyugaku4.Click
        ZenkiKouki = 1
        GAKUNENSET("4年生用")
        Dim File_Name As String = "4年生.xls"
        Dim Sheets_Name As String = "4年生"
        Excel_DataLoad("前期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "前期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub 前期高学年ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_ZenkiKougaku.Click
        ZenkiKouki = 1
        GAKUNENSET("高学年用")
        Dim File_Name As String = "高学年.xls"
        Dim Sheets_Name As String = "高学年"
        Excel_DataLoad("前期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "前期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub ToolStripMenu_KoukiTeigaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KoukiTeigaku.Click
        ' 後期 handlers mirror the 前期 ones and differ only in the term flag and the term string.
        ZenkiKouki = 2
        GAKUNENSET("低学年用")
        Dim File_Name As String = "低学年.xls"
        Dim Sheets_Name As String = "低学年"
        Excel_DataLoad("後期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "後期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub ToolStripMenu_KoukiChugaku3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KoukiChugaku3.Click
        ZenkiKouki = 2
        GAKUNENSET("3年生用")
        Dim File_Name As String = "3年生.xls"
        Dim Sheets_Name As String = "3年生"
        Excel_DataLoad("後期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "後期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub ToolStripMenu_KoukiChugaku4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KoukiChugaku4.Click
        ZenkiKouki = 2
        GAKUNENSET("4年生用")
        Dim File_Name As String = "4年生.xls"
        Dim Sheets_Name As String = "4年生"
        Excel_DataLoad("後期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "後期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub ToolStripMenu_KoukiKougaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_KoukiKougaku.Click
        ZenkiKouki = 2
        GAKUNENSET("高学年用")
        Dim File_Name As String = "高学年.xls"
        Dim Sheets_Name As String = "高学年"
        Excel_DataLoad("後期", Sheets_Name, File_Name)
        WriteLog("Log.txt", "後期" & Gak_Nin.Text & "データ読込")
    End Sub
    Private Sub ToolStripMenuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_Save.Click
        Dim ZenKi_Sebun As String
        ' Any value other than 1 or 2, for example when no load has run yet, stops the save before
        ' any file is touched.
        Select Case ZenkiKouki
            Case 1
                ZenKi_Sebun = "前期"
            Case 2
                ZenKi_Sebun = "後期"
            Case Else
                MsgBox("Error!" & vbCrLf & _
                         "学期の設定が異常です。", _
                MsgBoxStyle.Critical, Nothing)
                WriteLog("Log.txt", "書出エラー" & " 学期設定が異常です。")
                Return
        End Select
        Dim File_Name, Sheets_Name As String
        Dim GakunenSet As Integer
        ' Picks the file, the sheet and the grade code from the label: 3年生用 and 4年生用 share code 2.
        ' Example: ZenkiKouki=2 with "4年生用" calls Excel_DataSave("後期", "4年生", "4年生.xls", 2).
        If Gak_Nin.Text = "低学年用" Then
            File_Name = "低学年.xls"
            Sheets_Name = "低学年"
            GakunenSet = 1
        ElseIf Gak_Nin.Text = "3年生用" Then
            File_Name = "3年生.xls"
            Sheets_Name = "3年生"
            GakunenSet = 2
        ElseIf Gak_Nin.Text = "4年生用" Then
            File_Name = "4年生.xls"
            Sheets_Name = "4年生"
            GakunenSet = 2
        ElseIf Gak_Nin.Text = "高学年用" Then
            File_Name = "高学年.xls"
            Sheets_Name = "高学年"
            GakunenSet = 3
        Else
            ' An unknown label is reset to 低学年用 but nothing is saved; the user must save again.
            Gak_Nin.Text = "低学年用"
            GakunenSet = 0
            MsgBox("Error!" & vbCrLf & _
                     "[学年設定エラー:0005]", _
            MsgBoxStyle.Exclamation, "Error!")
            WriteLog("Log.txt", "Data Save Click" & " [学年設定エラー:0005]")
            Return
        End If
        Excel_DataSave(ZenKi_Sebun, Sheets_Name, File_Name, GakunenSet)
        WriteLog("Log.txt", ZenKi_Sebun & Gak_Nin.Text & "データ書込")
    End Sub
    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_Exit.Click
        ' Closing the form raises its normal closing events instead of ending the process
        ' directly.
        Me.Close()
    End Sub
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        NotifyIcon1.BalloonTipText = App_Ver & vbCrLf &
            "Ver " & App_Ver_sub & vbCrLf &
            "制作：" & MADE_BY & " 2011" & vbCrLf &
            "support@mail.example"
        ' The timeout is in milliseconds, and Windows applies its own minimum display time.
        NotifyIcon1.ShowBalloonTip(100)
        MessageBox.Show(
        App_Ver & vbCrLf &
        "Ver " & App_Ver_sub & vbCrLf &
        "制作：" & MADE_BY & " 2011" & vbCrLf &
        "support@mail.example",
        App_Ver,
        MessageBoxButtons.OK,
        MessageBoxIcon.Information,
        MessageBoxDefaultButton.Button1,
        MessageBoxOptions.ServiceNotification,
        False)
    End Sub
#End Region

#Region "リッチオブジェクト"
    Private Sub Rad_1NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_1NEN.CheckedChanged
        '1年生にチェックが入ったら、値を代入。
        If Rad_1NEN.Checked = True Then
            ' CheckedChanged also fires when a button is unchecked, so only the newly checked
            ' button writes its grade number into the group's Tag.
            GrRad_Gaknen.Tag = 1
        End If
    End Sub
    Private Sub Rad_2NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_2NEN.CheckedChanged
        '2年生にチェックが入ったら、値を代入。
        If Rad_2NEN.Checked = True Then
            GrRad_Gaknen.Tag = 2
        End If
    End Sub
    Private Sub Rad_3NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_3NEN.CheckedChanged
        '3年生にチェックが入ったら、値を代入。
        If Rad_3NEN.Checked = True Then
            GrRad_Gaknen.Tag = 3
        End If
    End Sub
    Private Sub Rad_4NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_4NEN.CheckedChanged
        '4年生にチェックが入ったら、値を代入。
        If Rad_4NEN.Checked = True Then
            GrRad_Gaknen.Tag = 4
        End If
    End Sub
    Private Sub Rad_5NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_5NEN.CheckedChanged
        '5年生にチェックが入ったら、値を代入。
        If Rad_5NEN.Checked = True Then
            GrRad_Gaknen.Tag = 5
        End If
    End Sub
    Private Sub Rad_6NEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_6NEN.CheckedChanged
        '6年生にチェックが入ったら、値を代入。
        If Rad_6NEN.Checked = True Then
            GrRad_Gaknen.Tag = 6
        End If
    End Sub
    ''' <summary>
    ''' Sets the radio buttons and Tag from a grade string "1" to "6"; any other string, including
    ''' an empty one, falls back to grade 1.
    ''' </summary>
    Public Sub GakunenRadSet(ByVal G As String)
        'コード読込時、学年情報を利用し、ラジオボタンの設定、フラッグの追加
        Select Case G
            Case "1"
                Rad_1NEN.Checked = True : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
                ' Setting Checked on a button that is already checked raises no CheckedChanged
                ' event, so Tag is assigned directly to keep it in step either way.
                GrRad_Gaknen.Tag = 1
            Case "2"
                Rad_1NEN.Checked = False : Rad_2NEN.Checked = True : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
                GrRad_Gaknen.Tag = 2
            Case "3"
                Rad_1NEN.Checked = False : Rad_2NEN.Checked = False : Rad_3NEN.Checked = True : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
                GrRad_Gaknen.Tag = 3
            Case "4"
                Rad_1NEN.Checked = False : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = True : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
                GrRad_Gaknen.Tag = 4
            Case "5"
                Rad_1NEN.Checked = False : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = True : Rad_6NEN.Checked = False
                GrRad_Gaknen.Tag = 5
            Case "6"
                Rad_1NEN.Checked = False : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = True
                GrRad_Gaknen.Tag = 6
            Case Else
                Rad_1NEN.Checked = True : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
                GrRad_Gaknen.Tag = 1
        End Select
    End Sub
#End Region

#Region "全初期化Button"
    Private Sub AllClearBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllClearBtn.Click, ToolStripMenu_AllClear.Click
        ' Nothing is cleared unless the user answers Yes.
        Dim Msgbox_Clear As MsgBoxResult = MsgBox("設定タブを含め全ての入力が初期化されます。" & vbCrLf & "本当に初期化しますか？", MsgBoxStyle.YesNo, App_Ver)
        If Msgbox_Clear = MsgBoxResult.Yes Then
            ' 変数宣言
            Dim Hash As Hashtable = CreateControlCollection(Me)
            Txt_Heisei.Text = ""
            TxtTannin.Text = ""
            Rad_1NEN.Checked = True : Rad_2NEN.Checked = False : Rad_3NEN.Checked = False : Rad_4NEN.Checked = False : Rad_5NEN.Checked = False : Rad_6NEN.Checked = False
            Num_Kumi.Value = 1
            Rad_Zenki.Checked = True : Rad_Kouki.Checked = False
            Dim TxTName As String
            Dim _Jyo As String
            ' Clears the 40 student rows; the gender combo is set to "男", which only takes effect
            ' if that item is in its list.
            For y As Integer = 1 To 40
                TxTName = "Txt_Name" & y
                ' Casting to Object makes the Text access late-bound, which works only with Option
                ' Strict off.
                CType(Hash(TxTName), System.Object).Text = ""
                _Jyo = "Com_DanJyo_N" & y
                CType(Hash(_Jyo), System.Object).SelectedItem = "男"
            Next
            ' Grade labels are reset after the name rows, using a control table of their own.
            KyoukaClear()
        End If
    End Sub
    Private Sub KyoukaClear()
        ' Builds a fresh table, so it can be called on its own without a caller's table.
        Dim Hash As Hashtable = CreateControlCollection(Me)
        For Y As Integer = 1 To 40
            For X As Integer = 1 To 5
                ' Label names join the row, the subject key and the column index, for example Y=12
                ' and X=3 in the San loop give "Lbl12San_3".
                CType(Hash("Lbl" & Y & "Koku_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "Sya_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "San_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "Rika_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 3
                CType(Hash("Lbl" & Y & "Sei_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "On_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "Zu_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "Kate_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                CType(Hash("Lbl" & Y & "Tai_" & X), System.Object).text = "B"
            Next
            For X As Integer = 1 To 4
                ' The last two groups reset to "-" rather than "B"; each row resets 36 "B" labels
                ' and 14 "-" labels, 2000 labels over the 40 rows.
                CType(Hash("Lbl" & Y & "Toku_" & X), System.Object).text = "-"
            Next
            For X As Integer = 1 To 10
                CType(Hash("Lbl" & Y & "Kou_" & X), System.Object).text = "-"
            Next
        Next
    End Sub
#End Region

End Class
