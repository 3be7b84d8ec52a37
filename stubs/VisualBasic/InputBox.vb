' Stands in for Microsoft.VisualBasic's InputBox (compiled into 001 so that its unqualified call
' finds this first): Mono's puts the text box at a fixed height, over the later lines of a long
' prompt, so 認証 hid its 登録ID. Same box, with the text box below the whole prompt.
Friend Module InputBoxStandIn
    Friend Function InputBox(ByVal Prompt As String) As String
        Using F As New Form With {.Text = Application.ProductName, .FormBorderStyle = FormBorderStyle.FixedDialog,
                                  .MinimizeBox = False, .MaximizeBox = False, .StartPosition = FormStartPosition.CenterScreen}
            Dim L As New Label With {.Text = Prompt, .Location = New Point(10, 10)}
            L.Size = TextRenderer.MeasureText(Prompt, L.Font, New Size(260, 0), TextFormatFlags.WordBreak)
            Dim Ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(280, 10)}
            Dim Cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(280, 40)}
            Dim T As New TextBox With {.Width = 345, .Location = New Point(10, Math.Max(80, L.Bottom + 10))}
            F.ClientSize = New Size(365, T.Bottom + 10)
            F.Controls.AddRange({T, Ok, Cancel, L})
            F.AcceptButton = Ok : F.CancelButton = Cancel
            Return If(F.ShowDialog() = DialogResult.OK, T.Text, "")
        End Using
    End Function
End Module
