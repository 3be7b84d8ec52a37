' Shared test helper for both programs' test exes: runs the registered test Subs on the STA
' thread and answers the modal boxes they raise from a queue of planned answers.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms

Public Module TestKit
    Private Class Planned
        Public Result As DialogResult
        Public Text As String
        Public Before As Action
    End Class

    Private ReadOnly Answers As New Queue(Of Planned)
    ''' <summary>Title and text of each box answered in the running test, in order.</summary>
    Public ReadOnly Boxes As New List(Of String)
    ''' <summary>The form under test: never answered as a box.</summary>
    Public UnderTest As Form
    Private Unplanned As String
    Private WithEvents Poll As Timer
    Private Waiting As Form
    Private Ticks As Integer

    ''' <summary>Plans the answer to the next modal box: its result, and for an InputBox or a
    ''' file dialog the text to type first, and what to run just before answering.</summary>
    Public Sub Answer(ByVal Result As DialogResult, Optional ByVal Text As String = Nothing, Optional ByVal Before As Action = Nothing)
        Answers.Enqueue(New Planned With {.Result = Result, .Text = Text, .Before = Before})
    End Sub

    Public Sub Check(ByVal Condition As Boolean, ByVal What As String)
        If Not Condition Then Throw New Exception("check failed: " & What)
    End Sub

    Public Sub Same(ByVal Expected As Object, ByVal Actual As Object, ByVal What As String)
        If CStr(Expected) <> CStr(Actual) Then Throw New Exception(What & ": expected <" & CStr(Expected) & "> got <" & CStr(Actual) & ">")
    End Sub

    ''' <summary>True when a box whose title and text contain Part was answered.</summary>
    Public Function Saw(ByVal Part As String) As Boolean
        Return Boxes.Exists(Function(b) b.Contains(Part))
    End Function

    ''' <summary>Runs each test, prints "N passed, N failed" last and gives the exit code.</summary>
    Public Function Run(ByVal ParamArray Tests() As Action) As Integer
        Dim Passed, Failed As Integer
        Poll = New Timer With {.Interval = 150}
        Poll.Start()
        For Each T As Action In Tests
            Answers.Clear() : Boxes.Clear() : Unplanned = Nothing
            Dim Err As String = Nothing
            Try
                T()
                If Unplanned IsNot Nothing Then Err = Unplanned
                If Answers.Count > 0 Then Err = Answers.Count & " planned answer(s) not used"
            Catch ex As Exception
                Err = If(Unplanned, ex.GetBaseException().Message)
            End Try
            If UnderTest IsNot Nothing Then UnderTest.Dispose() : UnderTest = Nothing
            ' Mono runs the finalizers of the test's controls on a thread of its own; run them now,
            ' between tests, and not while the next test drives the window system (Mono 6.8 corrupted
            ' its heap and crashed now and then without this).
            GC.Collect() : GC.WaitForPendingFinalizers()
            If Err Is Nothing Then
                Passed += 1 : Console.WriteLine("PASS " & T.Method.Name)
            Else
                Failed += 1 : Console.WriteLine("FAIL " & T.Method.Name & ": " & Err)
            End If
        Next
        Poll.Stop()
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Return If(Failed = 0, 0, 1)
    End Function

    ' Answers the newest modal form once it has stood for two ticks (so it has painted).
    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        Dim Box As Form = Nothing
        For Each F As Form In Application.OpenForms
            If F IsNot UnderTest AndAlso F.Visible AndAlso F.Modal Then Box = F
        Next
        If Box Is Nothing Then Return
        If Box IsNot Waiting Then Waiting = Box : Ticks = 0
        Ticks += 1
        If Ticks < 2 Then Return
        Waiting = Nothing
        Boxes.Add(Box.Text & "|" & TextOf(Box))
        If Answers.Count = 0 Then
            If Unplanned Is Nothing Then Unplanned = "unplanned box: " & Boxes(Boxes.Count - 1)
            Box.DialogResult = DialogResult.Cancel
            Return
        End If
        Dim A As Planned = Answers.Dequeue()
        If A.Before IsNot Nothing Then A.Before()
        If A.Text IsNot Nothing Then
            ' An InputBox has one TextBox; Mono's file dialog has one editable ComboBox, the file
            ' name, and takes it only through its Open/Save button.
            Find(Box, Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = A.Text
            Dim Ok As Button = Find(Box, Function(c) TypeOf c Is Button AndAlso (c.Text = "Open" OrElse c.Text = "Save"))
            If Ok IsNot Nothing AndAlso A.Result = DialogResult.OK Then Ok.PerformClick() : Return
        End If
        ' Mono's own boxes (PrintDialog) decide their result in their buttons' Click.
        Dim Btn As Button = Find(Box, Function(c) TypeOf c Is Button AndAlso c.Text.Replace("&", "") = A.Result.ToString())
        If Btn IsNot Nothing Then Btn.PerformClick() Else Box.DialogResult = A.Result
    End Sub

    Private Function Find(ByVal Parent As Control, ByVal Match As Predicate(Of Control)) As Control
        For Each C As Control In Parent.Controls
            If Match(C) AndAlso C.Visible Then Return C
            Dim Inner As Control = Find(C, Match)
            If Inner IsNot Nothing Then Return Inner
        Next
        Return Nothing
    End Function

    ' The text a box shows: its controls' texts and, for Mono's MessageBoxForm, which draws
    ' its message, the string fields of the form's own class.
    Private Function TextOf(ByVal Box As Form) As String
        Dim S As String = ""
        For Each F As FieldInfo In Box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If F.FieldType Is GetType(String) Then S &= CStr(F.GetValue(Box)) & "|"
        Next
        Dim Stack As New Stack(Of Control)(Box.Controls.Cast(Of Control)())
        While Stack.Count > 0
            Dim C As Control = Stack.Pop()
            S &= C.Text & "|"
            For Each Child As Control In C.Controls
                Stack.Push(Child)
            Next
        End While
        Return S
    End Function
End Module
