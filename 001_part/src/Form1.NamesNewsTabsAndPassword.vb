' Handles events on the main form and loads a per-installation pair of numbers. Enter in any of
' the forty name boxes moves focus onward. The news button shows a page in the embedded browser
' and fills the news box from a downloaded Shift-JIS text file. The two wheel handlers scroll the
' results panels one small step per event. PasswordYomikomi reads PassWord and PassWord2 from
' Setting\LocSet.seia, or creates and stores them with SecureRandomNext, and in every successful
' branch then derives PassCode2 from PassWord2.
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SettingClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingClear.Click
        SettingSyokika()
    End Sub

    Private Sub Txt_Name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Name1.KeyPress, Txt_Name2.KeyPress, Txt_Name3.KeyPress, Txt_Name4.KeyPress, Txt_Name5.KeyPress, Txt_Name6.KeyPress, Txt_Name7.KeyPress, Txt_Name8.KeyPress, Txt_Name9.KeyPress, Txt_Name10.KeyPress, Txt_Name11.KeyPress, Txt_Name12.KeyPress, Txt_Name13.KeyPress, Txt_Name14.KeyPress, Txt_Name15.KeyPress, Txt_Name16.KeyPress, Txt_Name17.KeyPress, Txt_Name18.KeyPress, Txt_Name19.KeyPress, Txt_Name20.KeyPress, Txt_Name21.KeyPress, Txt_Name22.KeyPress, Txt_Name23.KeyPress, Txt_Name24.KeyPress, Txt_Name25.KeyPress, Txt_Name26.KeyPress, Txt_Name27.KeyPress, Txt_Name28.KeyPress, Txt_Name29.KeyPress, Txt_Name30.KeyPress, Txt_Name31.KeyPress, Txt_Name32.KeyPress, Txt_Name33.KeyPress, Txt_Name34.KeyPress, Txt_Name35.KeyPress, Txt_Name36.KeyPress, Txt_Name37.KeyPress, Txt_Name38.KeyPress, Txt_Name39.KeyPress, Txt_Name40.KeyPress
        ' Only Enter is intercepted, and every other key reaches the box unchanged. The arguments
        ' move forward, only to tab stops, into nested controls, and wrap past the last control.
        ' Marking the key handled keeps Enter out of the box.
        If e.KeyChar = CChar(ControlChars.Cr) Then
            ' 次のコントロールへ
            Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            ' イベントをキャンセルする
            e.Handled = True
        End If
    End Sub

    Private Sub WebGoBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebGoBtn.Click
        Try
            ' The browser navigation and the text download are independent, but a failure in
            ' either one lands in the outer Catch.
            WebBrowser1.Navigate("http://news-portal.example/")

            'インターネットから文字列をとるプログラム
            Using w As New System.Net.WebClient
                'ダウンロード先のファイルの保存するパス名を指定する
                Dim fileName As String = System.IO.Path.GetTempFileName()
                ' The inner Finally deletes the temporary file whether the download or the read
                ' succeeds or throws, and the exception still reaches the outer Catch.
                Try
                    'ダウンロードする
                    w.DownloadFile("http://news-portal.example/news.txt", fileName)

                    'ファイルを開く
                    Using sr As New System.IO.StreamReader(fileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
                        ' The first line is read on its own so that CrLf goes only between lines,
                        ' never before the first.
                        News.Text = sr.ReadLine()
                        '内容を順番に読み込む。EndOfStream は最後まで読み込んだかのチェック
                        While Not sr.EndOfStream
                            News.Text = News.Text & vbCrLf & sr.ReadLine()
                        End While
                        'ファイルを閉じる
                        sr.Close()
                    End Using
                Finally
                    '一時ファイルとして作成されたファイルは削除する
                    System.IO.File.Delete(fileName)
                End Try
            End Using

        Catch ex As Exception

            ' The user gets a short notice while the exception text goes to Log.txt.
            MsgBox("インターネットへの接続を確認してください。", MsgBoxStyle.Information, App_Ver)
            WriteLog("Log.txt", "Web Error:" & ex.Message)
        End Try
    End Sub

    Private Sub TxtBox_URL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles TxtBox_URL.LinkClicked
        Me.TxtBox_URL.LinkVisited = True
        ' LinkVisited only changes the link's colour; the page itself opens in the system's
        ' default browser.
        System.Diagnostics.Process.Start("http://news-portal.example/")
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Only tabs 1 and 2 act, giving their scrolling panel focus when shown; the other indexes
        ' do nothing.
        Select Case TabControl1.SelectedIndex
            Case 0
            Case 1
                Split_Seiseki1.Panel2.Focus()
            Case 2
                Split_Seiseki2.Panel2.Focus()
            Case 3
            Case 4
        End Select
    End Sub

    Private Sub Split_Seiseki1_Panel2_mousewheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Split_Seiseki1.MouseWheel
        'マウスのホイールが動いたらスクロールを実行する
        Dim v, vMax As Integer
        'スクロールする量(矢印ボタンでスクロールする量)
        v = Split_Seiseki1.Panel2.VerticalScroll.SmallChange * Math.Sign(e.Delta)
        'ScrollBarの値を取得する
        vMax = Split_Seiseki1.Panel2.VerticalScroll.Value
        ' Only the sign of Delta counts. For example, with Value 50, SmallChange 10 and Delta 120,
        ' v is 10 and the new value is 40, so wheeling up scrolls up.
        vMax = vMax - v
        ' Clamping keeps the assignment below inside the range the scroll bar accepts.
        If vMax > Split_Seiseki1.Panel2.VerticalScroll.Maximum Then
            'ScrollBarの最大値より大きい場合 
            vMax = Split_Seiseki1.Panel2.VerticalScroll.Maximum
        ElseIf vMax < Split_Seiseki1.Panel2.VerticalScroll.Minimum Then
            'ScrollBarの最小値より小さい場合 
            vMax = Split_Seiseki1.Panel2.VerticalScroll.Minimum
        End If
        Split_Seiseki1.Panel2.VerticalScroll.Value = vMax
    End Sub

    Private Sub Split_Seiseki2_Panel2_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Split_Seiseki2.MouseWheel
        'マウスのホイールが動いたらスクロールを実行する
        Dim v, vMax As Integer
        'スクロールする量(矢印ボタンでスクロールする量)
        v = Split_Seiseki2.Panel2.VerticalScroll.SmallChange * Math.Sign(e.Delta)
        'ScrollBarの値を取得する
        vMax = Split_Seiseki2.Panel2.VerticalScroll.Value
        ' This uses the same step and clamping as the first panel's handler, applied to
        ' Split_Seiseki2.
        vMax = vMax - v
        If vMax > Split_Seiseki2.Panel2.VerticalScroll.Maximum Then
            'ScrollBarの最大値より大きい場合 
            vMax = Split_Seiseki2.Panel2.VerticalScroll.Maximum
        ElseIf vMax < Split_Seiseki2.Panel2.VerticalScroll.Minimum Then
            'ScrollBarの最小値より小さい場合 
            vMax = Split_Seiseki2.Panel2.VerticalScroll.Minimum
        End If
        Split_Seiseki2.Panel2.VerticalScroll.Value = vMax
    End Sub

    ''' <summary>
    ''' Turns four random bytes into an unsigned integer, reduces it modulo the span and adds
    ''' minValue, so the result lies from minValue up to maxValue minus one. maxValue must be
    ''' greater than minValue, or the Mod or the CUInt conversion throws.
    ''' </summary>
    Private Shared Function SecureRandomNext(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim buf(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(buf)
        End Using
        ' For 10001 and 99999 the span is 89998, so the result runs from 10001 to 99998.
        Return minValue + CInt(BitConverter.ToUInt32(buf, 0) Mod CUInt(maxValue - minValue))
    End Function

    Private Sub PasswordYomikomi()
        '変数宣言
        Dim sr As StreamReader
        Dim sw As StreamWriter

        Try
            ' Folde_Exists and File_Exists are compared with 1, and that result is treated as
            ' present.
            If Folde_Exists("Setting") = 1 Then
                If File_Exists(Application.StartupPath & "\Setting", "LocSet.seia") = 1 Then
                    '設定ファイルあり　読み込み
                    sr = New StreamReader(Application.StartupPath & "\Setting\LocSet.seia")
                    ' The file holds two lines in this order, PassWord then PassWord2. A
                    ' non-numeric line makes CInt throw, and the empty Catch then ends the method
                    ' silently, leaving the fields as they were.
                    PassWord = CInt(sr.ReadLine)
                    PassWord2 = CInt(sr.ReadLine)
                    sr.Close()

                    ' A PassWord2 outside 1 to 4 matches no case and leaves PassCode2 unchanged.
                    Select Case PassWord2
                        Case 1
                            PassCode2 = "CO"
                        Case 2
                            PassCode2 = "MR"
                        Case 3
                            PassCode2 = "NT"
                        Case 4
                            PassCode2 = "RH"
                    End Select
                Else
                    '設定ファイルなし　作成

                    sw = New StreamWriter(Application.StartupPath & "\Setting\LocSet.seia")
                    ' The values are written in the order that the reading branch expects on the
                    ' next start.
                    PassWord = SecureRandomNext(10001, 99999)
                    PassWord2 = SecureRandomNext(1, 4)
                    sw.WriteLine(PassWord)
                    sw.WriteLine(PassWord2)
                    sw.Close()

                    Select Case PassWord2
                        Case 1
                            PassCode2 = "CO"
                        Case 2
                            PassCode2 = "MR"
                        Case 3
                            PassCode2 = "NT"
                        Case 4
                            PassCode2 = "RH"
                    End Select
                End If

            Else
                'Settingフォルダがない
                Directory.CreateDirectory(Application.StartupPath & "\Setting")

                ' Once the folder exists, this branch creates the file exactly as the missing-file
                ' branch does.
                sw = New StreamWriter(Application.StartupPath & "\Setting\LocSet.seia")
                PassWord = SecureRandomNext(10001, 99999)
                PassWord2 = SecureRandomNext(1, 4)
                sw.WriteLine(PassWord)
                sw.WriteLine(PassWord2)
                sw.Close()

                Select Case PassWord2
                    Case 1
                        PassCode2 = "CO"
                    Case 2
                        PassCode2 = "MR"
                    Case 3
                        PassCode2 = "NT"
                    Case 4
                        PassCode2 = "RH"
                End Select
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
