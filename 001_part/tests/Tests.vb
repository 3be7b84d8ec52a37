' Tests of 一覧表作成, each through the program's own Form1 (or its start) and its buttons and menus.
Imports System.IO
Imports 一覧表作成アプリケーション

Public Module Tests
    <STAThread()>
    Public Function Main() As Integer
        ' The term workbooks as shipped (copied to pristine\ by the build), put back before each
        ' test. Start runs the program's own start, whose end shuts WinForms down: it stays last.
        Pristine = Path.Combine(Application.StartupPath, "pristine")
        Return TestKit.Run(AddressOf MissingWorkbook,
                           AddressOf LicenceTests.WrongOrEmptyPasswordLeavesMenus, AddressOf LicenceTests.ChangedCellReachesWorkbookAndSurvivesRestart, AddressOf LicenceTests.RefusedSaveChangesNothing,
                           AddressOf NewsTests.NewsFromStandIn, AddressOf NewsTests.NewsServerDown,
                           AddressOf YearEndTests.YearEndCompare, AddressOf YearEndTests.YearEndSaveAfterLoad,
                           AddressOf TermJobsTests.SetupWritesWorkbook, AddressOf TermJobsTests.SetupCopiesAttendance, AddressOf TermJobsTests.RatingCycles,
                           AddressOf TermJobsTests.SaveClearLoadRoundTrip, AddressOf TermJobsTests.SetupThenLoadRates, AddressOf TermJobsTests.SaveMenuLowBandPageSet, AddressOf TermJobsTests.SaveMenuNeedsTerm,
                           AddressOf TermJobsTests.StartQuestionLoads, AddressOf TermJobsTests.BandMenuLoadsAndEnables, AddressOf TermJobsTests.PartialClear,
                           AddressOf TermJobsTests.SettingClearResets, AddressOf TermJobsTests.BandControls, AddressOf TermJobsTests.ExcelVisibleMenu,
                           AddressOf TermJobsTests.VersionAndExit, AddressOf TermJobsTests.NameEnterTabAndWheel, AddressOf TermJobsTests.CsvMessage,
                           AddressOf Start)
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

    Sub Start()
        Fresh()
        Dim Title As String = Nothing
        Dim Watch As New Timer With {.Interval = 200}
        AddHandler Watch.Tick, Sub()
                                   For Each F As Form In Application.OpenForms
                                       If TypeOf F Is Form1 AndAlso F.Visible Then
                                           Watch.Stop()
                                           UnderTest = F
                                           Title = F.Text
                                           ' Mono ends its X connection before it disposes the main
                                           ' form, and a visible tray icon then fails in its finalizer.
                                           CType(F, Form1).NotifyIcon1.Visible = False
                                           F.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Watch.Start()
        一覧表作成アプリケーション.My.MyProject.Application.Run(New String() {})
        Same(Application.ProductName, Title, "title set by InfoSet in Load")
        Same(2, File.ReadAllLines(Path.Combine(Application.StartupPath, "Setting\LocSet.seia")).Length, "LocSet.seia lines")
    End Sub

    Sub MissingWorkbook()
        Fresh()
        File.Delete(Path.Combine(Application.StartupPath, "後期\高学年\高学年.xls"))
        Answer(DialogResult.OK)
        Dim F As Form1 = NewForm()
        Check(Saw("アプリケーションを終了します") AndAlso Saw("後期\高学年"), "start-up error box")
        Check(F.IsDisposed OrElse Not F.Visible, "Form1 closed")
        Check(File.ReadAllText(Path.Combine(Application.StartupPath, "Log.txt")).Contains("後期\高学年"), "Log.txt line")
    End Sub
End Module
